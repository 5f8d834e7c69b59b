''' <summary>
''' Collects a client's contact details and proxy settings, then either registers the client or
''' updates an existing profile through a cAuthClient. showRegister sets the mode fields before
''' showing the dialog, so they are in place when Load runs. Load picks the MAC table, either the
''' one stored on the auth client or a fresh read, and refreshForm copies its first row and the
''' saved proxy settings into the controls. Change handlers raise the isChangedProfil and
''' isChangedProxy flags. The register button saves the proxy settings only when the proxy flag is
''' set, and contacts the server only when the profile flag is set.
''' </summary>
Public Class frmRegisterClient
    Private authClient As cAuthClient
    ''' <summary>
    ''' Filled by registerClient and returned by showRegister on OK; if the profile was not changed
    ''' it keeps its default value 0.
    ''' </summary>
    Protected rslt As wsTarifrechner.eAuthResponse
    Private mac As wsTarifrechner.dsConfig.dtMACDataTable
    ''' <summary>
    ''' Load may force this to False even when the caller asked for edit mode.
    ''' </summary>
    Private editProfil As Boolean
    Private isChangedProfil As Boolean
    Private isChangedProxy As Boolean
    ''' <summary>
    ''' Only decides whether the reset button is shown.
    ''' </summary>
    Private mVerbindungsproblem As Boolean


    Public Sub New()
        ' This call is required by the designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
        Me.Icon = cCustomerConfiguration.getIcon(cCustomerConfiguration.getConfig().Customer)
    End Sub

    ''' <summary>
    ''' Fields are assigned before ShowDialog so Load and refreshForm see them. Any close other than
    ''' OK, such as the window's close box, yields AuthRequestError.
    ''' </summary>
    Public Shared Function showRegister(ByVal authClient As cAuthClient, ByVal editProfil As Boolean, _
                                 ByVal Verbindungsproblem As Boolean) As wsTarifrechner.eAuthResponse
        'Setzt den Auth-Client
        Dim dlg As New frmRegisterClient
        dlg.editProfil = editProfil
        dlg.authClient = authClient
        dlg.mVerbindungsproblem = Verbindungsproblem
        If dlg.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            Return dlg.rslt
        End If
        Return wsTarifrechner.eAuthResponse.AuthRequestError
    End Function

    Private Function isEnabledReset() As Boolean
        ' Reset is offered only when a connection problem was reported and at least one of the two
        ' config files exists.
        Return mVerbindungsproblem AndAlso ((IO.File.Exists(cClientConfiguration.ClientConfigFile)) OrElse _
                                            (IO.File.Exists(cAuthClient.ConfigFile)))
    End Function

    Private Sub refreshForm()
        ' With no MAC table the fields stay empty and the change flags are not reset; only the
        ' reset button's visibility is updated.
        If Not (mac Is Nothing) Then
            ' Only the first row is shown; Exit For skips the rest.
            For Each macRow As wsTarifrechner.dsConfig.dtMACRow In mac.Rows
                txtName.Text = macRow.ClientName
                txtFirma.Text = macRow.ClientFirma
                txtEMail.Text = macRow.ClientEMail
                txtTel.Text = macRow.ClientTelefon
                If Not macRow.IsClientFaxNull Then txtFax.Text = macRow.ClientFax.ToString
                Exit For
            Next
            Dim config As New cClientConfiguration
            If Not config.GetConfigRow.Isproxy_Use_ProxyNull Then chkUseProxy.Checked = config.GetConfigRow.proxy_Use_Proxy
            If Not config.GetConfigRow.Isproxy_AddressNull Then txtProxyAddress.Text = config.GetConfigRow.proxy_Address
            If Not config.GetConfigRow.Isproxy_PortNull Then txtProxyPort.Value = config.GetConfigRow.proxy_Port
            If Not config.GetConfigRow.Isproxy_UserNull Then txtProxyUser.Text = config.GetConfigRow.proxy_User
            ' The password is stored encrypted; an empty stored value is not passed to Decrypt.
            If Not config.GetConfigRow.Isproxy_PassNull AndAlso config.GetConfigRow.proxy_Pass <> "" Then txtProxyPass.Text = cCrypt.Decrypt(config.GetConfigRow.proxy_Pass)
            If Not config.GetConfigRow.Isproxy_DomainNull Then txtProxyDomain.Text = config.GetConfigRow.proxy_Domain

            If editProfil Then
                lblWindowInfo.Text = _
                    "Ihr Client wurde bereits freigeschaltet. Sie können Ihre Informationen aktualisieren."
                btnRegister.Text = "Übernehmen"
                Me.Text = "Tarifrechner - Profil bearbeiten"
            End If
            ' Filling the controls above fires their change handlers and sets both flags, so they
            ' are cleared here so loaded values don't count as edits.
            isChangedProfil = False
            isChangedProxy = False
        End If
        btnZuruecksetzen.Visible = isEnabledReset()
    End Sub

    Private Sub showError(ByVal msg As String)
        lblInfo.Text = msg
        ' A blank message hides the label, so showError("") clears any earlier error.
        lblInfo.Visible = msg.Trim <> ""
        ' Forces an immediate repaint so progress text appears before the blocking server call.
        lblInfo.Refresh()
    End Sub

    Private Function validateForm() As Boolean
        showError("")
        If txtName.Text.Trim = "" Then
            showError("Bitte geben Sie Ihren Namen ein.")
        ElseIf txtFirma.Text.Trim = "" Then
            showError("Bitte geben Sie Firma ein.")
        ElseIf txtTel.Text.Trim = "" And txtEMail.Text.Trim = "" Then
            showError("Bitte geben Sie Ihre E-Mail Adresse oder Telefonnummer ein.")
        ElseIf txtFax.Text.Trim = "" Then
            showError("Bitte geben Sie Faxnummer ein.")
        Else
            Return True
        End If
        Return False
    End Function

    Private Function createNewMacDT() As wsTarifrechner.dsConfig.dtMACDataTable
        ' Writes the form values into the existing table in place and returns the same instance. A
        ' missing or empty table is returned unchanged.
        If Not (mac Is Nothing) AndAlso mac.Rows.Count > 0 Then
            cDatatableUtils.setField(mac, "ClientName", txtName.Text)
            cDatatableUtils.setField(mac, "ClientFirma", txtFirma.Text)
            cDatatableUtils.setField(mac, "ClientEMail", txtEMail.Text)
            cDatatableUtils.setField(mac, "ClientTelefon", txtTel.Text)
            cDatatableUtils.setField(mac, "ClientFax", txtFax.Text)
        End If
        Return mac
    End Function

    Private Sub btnRegister_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
             Handles btnRegister.Click
        ' Proxy settings are saved even if registration below fails and the dialog stays open.
        If isChangedProxy Then
            'Proxy-Server speichern
            Dim config As New cClientConfiguration
            config.GetConfigRow.proxy_Use_Proxy = chkUseProxy.Checked
            config.GetConfigRow.proxy_Address = txtProxyAddress.Text
            ' CShort throws OverflowException for values above 32767.
            config.GetConfigRow.proxy_Port = CShort(txtProxyPort.Value)
            config.GetConfigRow.proxy_User = txtProxyUser.Text
            ' Encrypted to match the Decrypt in refreshForm.
            config.GetConfigRow.proxy_Pass = cCrypt.Encrypt(txtProxyPass.Text)
            config.GetConfigRow.proxy_Domain = txtProxyDomain.Text
            config.save()
        End If

        ' With no profile edits the dialog closes with OK without contacting the server.
        If isChangedProfil Then
            If registerClient() Then
                Me.DialogResult = Windows.Forms.DialogResult.OK
            End If
        Else
            Me.DialogResult = Windows.Forms.DialogResult.OK
        End If
    End Sub

    Private Function registerClient() As Boolean
        Try
            If validateForm() Then
                If editProfil Then
                    showError("Einstellungen werden übernommen...")
                Else
                    showError("Ihr Client wird registriert...")
                End If
                ' Return value is ignored because the table in mac is updated in place.
                createNewMacDT()
                If editProfil Then
                    rslt = authClient.setClientInfo(mac)
                    ' Profile is saved locally only when setClientInfo returns a nonzero result.
                    If rslt <> 0 Then
                        authClient.save()
                    End If
                Else
                    rslt = authClient.requestAuth(mac)
                End If
                ' Returns True whatever rslt holds, so the dialog closes and the caller must
                ' inspect rslt.
                Return True
            End If
        Catch ex As Exception
            ' Errors are logged and shown, and False keeps the dialog open for another try.
            AddLog(ex.Message, Nothing)
            showError("Fehler bei der Anmeldung: " & ex.Message)
        End Try
        Return False
    End Function

    Private Sub frmRegisterClient_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Without a stored table, or when validateLocalAuth returns less than 2, the MAC data is
        ' read afresh and the dialog switches to registration mode.
        If (authClient.dtMAC Is Nothing OrElse authClient.validateLocalAuth() < 2) Then
            mac = cAuthClient.getMACAdresses() ' Eigene Client-Informationen auslesen
            editProfil = False
        Else
            mac = authClient.dtMAC
        End If
        refreshForm()
    End Sub

    Private Sub chkUseProxy_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkUseProxy.CheckedChanged
        pnlProxyProperties.Enabled = chkUseProxy.Checked
        isChangedProxy = True
    End Sub

    Private Sub txtName_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) _
                Handles txtName.TextChanged, txtFirma.TextChanged, _
                        txtTel.TextChanged, txtEMail.TextChanged, txtFax.TextChanged
        isChangedProfil = True
    End Sub

    Private Sub txtProxy_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles txtProxyAddress.TextChanged, txtProxyDomain.TextChanged, txtProxyUser.TextChanged, txtProxyPass.TextChanged
        isChangedProxy = True
    End Sub

    Private Sub txtProxyPort_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) _
            Handles txtProxyPort.ValueChanged
        isChangedProxy = True
    End Sub

    Private Sub btnZuruecksetzen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
            Handles btnZuruecksetzen.Click
        Dim msg As String = "Ihre Zugriffsdaten werden zurückgesetzt. Sind Sie sicher?"
        ' Only Yes deletes; No and Cancel do nothing.
        If MessageBox.Show(msg, "Daten zurücksetzen", MessageBoxButtons.YesNoCancel) = Windows.Forms.DialogResult.Yes Then
            Try
                ' If this delete throws, the second file is left in place. The form is not
                ' reloaded afterwards.
                IO.File.Delete(cClientConfiguration.ClientConfigFile)
                IO.File.Delete(cAuthClient.ConfigFile)
            Catch ex As Exception
                MessageBox.Show(ex.Message, "Fehler beim Löschen", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            End Try
        End If

    End Sub
End Class
