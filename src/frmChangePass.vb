''' <summary>
''' Dialog that either sets a new admin password through authClient or only verifies the existing
''' one, depending on the mode fixed in the constructor. Change mode is forced when no admin
''' password exists yet, and the old-password field is enabled only when one does. In verify mode
''' the change panel is hidden. The OK handler runs validateForm then setAdminPass in change mode,
''' or checkAdminPass alone otherwise. It sets DialogResult OK only on success and otherwise reports
''' a German message through showError.
''' </summary>
Public Class frmChangePass
    Dim authClient As cAuthClient
    Dim issetAdminPass As Boolean
    Dim changePass As Boolean

    Public Sub New(ByVal authClient As cAuthClient, ByVal changePass As Boolean)
        Me.InitializeComponent()
        Me.authClient = authClient
        Me.issetAdminPass = authClient.isSetAdminPass
        Me.changePass = changePass Or Not Me.issetAdminPass

        Me.lblOldPass.Enabled = Me.issetAdminPass
        Me.txtOldPass.Enabled = Me.issetAdminPass

        If Not Me.changePass Then
            ' Shrinks the form by the panel's height so hiding the panel leaves no empty gap.
            Me.Height = Me.Height - Me.pnlChangePass.Height
        End If
        Me.pnlChangePass.Visible = Me.changePass
        Me.Icon = cCustomerConfiguration.getIcon(cCustomerConfiguration.getConfig.Customer)

    End Sub

    Private Sub showError(ByVal msg As String)
        Me.lblError.Text = msg
        ' A blank or whitespace-only message hides the label, so showError("") clears any earlier
        ' error.
        Me.lblError.Visible = (msg.Trim <> "")
        Me.lblError.Refresh()
    End Sub

    Private Function validateForm() As Boolean
        If Me.txtNewPass1.Text.Trim = "" Then
            showError("Bitte geben Sie neues Passwort ein.")
            Return False
        End If
        ' Compared untrimmed, so "abc " and "abc" count as a mismatch even though the empty check
        ' above trims.
        If Me.txtNewPass1.Text <> Me.txtNewPass2.Text Then

            showError("Eingegebene Passwörter stimmen nicht überein.")
            Me.txtNewPass2.Focus()
            Return False
        End If

        ' Checked last, so authClient is consulted only after both new-password entries pass.
        If Not Me.authClient.checkAdminPass(Me.txtOldPass.Text) Then
            showError("Bitte überprüfen Sie altes Passwort.")

            Return False
        End If
        Return True
    End Function
    Private Sub btnOK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Try
            showError("")
            If Me.changePass Then
                If validateForm() Then
                    If Me.authClient.setAdminPass(Me.txtNewPass1.Text) Then

                        Me.DialogResult = Windows.Forms.DialogResult.OK
                    Else
                        showError("Passwort konnte nicht geändert werden.")
                    End If
                End If
            Else
                If Me.authClient.checkAdminPass(Me.txtOldPass.Text) Then

                    Me.DialogResult = Windows.Forms.DialogResult.OK
                Else
                    showError("Bitte überprüfen Sie das Passwort.")
                    Me.txtOldPass.SelectAll()
                    Me.txtOldPass.Focus()
                End If
            End If
        Catch ex As Exception
            ' DialogResult stays unset here, so the dialog remains open with the error shown.
            showError("Passwort konnte nicht geändert werden. Fehler:" & ex.Message)
        End Try
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub
End Class
