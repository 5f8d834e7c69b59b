''' <summary>
''' Start des Tarifrechners: Kundenkonstanten, Zugang beim Tarifserver und Preisliste, dann das
''' Hauptfenster (es holt den Dieselzuschlag des Clients).
''' </summary>
Public Module modStart

    ''' <summary>
    ''' HelloWorld serves only as a probe: any exception means unreachable and is logged with its
    ''' message.
    ''' </summary>
    Private Function serverErreichbar() As Boolean
        Try
            cAuthClient.wsTarif.HelloWorld()
            Return True
        Catch ex As Exception
            AddLog("Tarifserver nicht erreichbar: " & ex.Message)
            Return False
        End Try
    End Function

    Public Sub Main()
        cCustomerConstants.SetConstants(cCustomerConfiguration.getConfig.Customer)
        Dim authClient As New cAuthClient

        If Not serverErreichbar() Then
            ' Proxy-Einstellungen und Zurücksetzen anbieten, dann ein weiterer Versuch
            frmRegisterClient.showRegister(authClient, False, True)
            If Not serverErreichbar() Then
                MsgBox(msgTarifserver_nicht_erreichbar, MsgBoxStyle.Critical)
                Exit Sub
            End If
        End If

        Dim access = authClient.authorize()
        Select Case access
            ' Empty case: only these three roles go on, and every other result ends with a
            ' message.
            Case wsTarifrechner.eAccess.Kunde, wsTarifrechner.eAccess.Mitarbeiter, wsTarifrechner.eAccess.Admin
            Case wsTarifrechner.eAccess.AccessPending
                MsgBox(msgZugang_noch_nicht_freigeschaltet, MsgBoxStyle.Information)
                Exit Sub
            Case wsTarifrechner.eAccess.NotDefined
                MsgBox(msgClient_beim_Tarifserver_unbekannt, MsgBoxStyle.Exclamation)
                Exit Sub
            Case Else
                MsgBox(msgKein_Zugang, MsgBoxStyle.Exclamation)
                Exit Sub
        End Select

        ' The price list is renewed before the window is built, because its constructor already
        ' calculates prices.
        Call New cPreislisteManager().renewPreislisteAusWebservice()
        Application.Run(New frmTarifrechner(authClient, access))
    End Sub
End Module
