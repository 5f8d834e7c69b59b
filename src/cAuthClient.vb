Imports Tarifrechner.wsTarifrechner

Public Class cAuthClient


    Public Shared ConfigFile As String = AppDomain.CurrentDomain.BaseDirectory & "Files\auth.xml"

    ''' <summary>
    ''' MAC Adressdateien dieses Client
    ''' </summary>
    Public dtMAC As wsTarifrechner.dsConfig.dtMACDataTable
    Public adminPass As String = ""

    Public Sub New()
        loadLocalAuth()
    End Sub


    ''' <summary>
    ''' Gibt MAC Adressdaten zurück. Es gibt nur eine gültige für diesen Client.
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public ReadOnly Property firstRow As wsTarifrechner.dsConfig.dtMACRow
        Get
            Return dtMAC.Rows(0)
        End Get
    End Property

    ''' <summary>
    ''' Speichert die MAC Adressdaten des Clients ab. Es gibt nur eine gültige für diesen Client.
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub save()
        dtMAC.WriteXml(ConfigFile, XmlWriteMode.WriteSchema)

        Dim cClCfg As New cClientConfiguration
        cClCfg.GetConfigRow.MAC_MD5 = cMD5.GetMD5FromFile(ConfigFile)
        cClCfg.save()

    End Sub

    ''' <summary>
    ''' Überprüfen, ob die Datei beim Start verändert wurde
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function checkConfigMD5() As Boolean
        Dim dateiMD5 = cMD5.GetMD5FromFile(ConfigFile)

        If Not cClientConfiguration.getConfig.IsMAC_MD5Null Then
            Return dateiMD5 = cClientConfiguration.getConfig.MAC_MD5

        Else
            Return False

        End If

    End Function

    ''' <summary>
    ''' Gibt ein konfiguriertes wsTarif Webservice-Objekt zurück
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Shared ReadOnly Property wsTarif As cTarifrechnerWS
        Get
            Dim customerConfig = cCustomerConfiguration.getConfig

            Dim tmp As New cTarifrechnerWS
            tmp.Url = customerConfig.wsURL

            Dim clientConfig = cClientConfiguration.getConfig
            If Not clientConfig.Isproxy_Use_ProxyNull AndAlso clientConfig.proxy_Use_Proxy Then
                Dim NetworkC As New Net.NetworkCredential(clientConfig.proxy_User, cCrypt.Decrypt(clientConfig.proxy_Pass), clientConfig.proxy_Domain)

                Dim Proxy As New Net.WebProxy(clientConfig.proxy_Address, clientConfig.proxy_Port)
                Proxy.Credentials = NetworkC
                tmp.Proxy = Proxy

            End If


            Return tmp

        End Get
    End Property

    ''' <summary>
    ''' Hier nur als dummy um die definierten Enumerationen anzulegen..
    ''' </summary>
    ''' <remarks></remarks>
    Private Enum eMACAuth
        OK
        Missing
        Invalid
    End Enum

    ''' <summary>
    ''' Prüft ob die lokale Authentifizierungsdatei überhaupt vorhanden ist
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function existsAuth() As Boolean
        Return IO.File.Exists(ConfigFile)

    End Function

    ''' <summary>
    ''' Lädt die MAC Adresse des Rechners und die lokalen eventuell bereits erteilten Zugriffsrechte
    ''' </summary>
    ''' <returns>Ob die Zugriffsdateien vorhanden sind und geladen werden konnten</returns>
    ''' <remarks></remarks>
    Public Function loadLocalAuth() As Boolean
        'Für den Fall dass die Datei nicht vorhanden ist, wird eine leere Exemplar-Variable geladen
        dtMAC = New wsTarifrechner.dsConfig.dtMACDataTable

        Try
            If existsAuth() AndAlso checkConfigMD5() Then
                dtMAC.ReadXml(ConfigFile)

            Else
                'Fehler beim MD5 Vergleich, oder Datei nicht existent, erst mal so weitermachen
                Return False
            End If


            Return True

        Catch ex As Exception
            'Fehler beim MD5 vergleich, erst mal so weitermachen
            AddErrorLog(Me, System.Reflection.MethodBase.GetCurrentMethod, ex, "", Nothing)
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Prüft ob die von der Datei geladenen Informationen mit der aktuellen Clientkonfiguration
    ''' übereinstimmen
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function validateLocalAuth() As eAccess

        Dim tmpAuth As eAccess = eAccess.NotDefined

        If loadLocalAuth() Then
            Dim cc = cClientConfiguration.getConfig

            For Each clientMacRow As wsTarifrechner.dsConfig.dtMACRow In dtMAC.Rows
                If Not clientMacRow.ClientID = cc.ClientID Then
                    dtMAC = New wsTarifrechner.dsConfig.dtMACDataTable
                    Me.save()
                    Return eAccess.NotValid
                Else
                    Dim temparr() As wsTarifrechner.dsConfig.dtMACRow = dtMAC.Select("MAC = '" & clientMacRow.MAC & "'")
                    If temparr.Length > 0 Then
                        If temparr(0).accessLevel = 5 Then temparr(0).accessLevel = 11
                        tmpAuth = CType(temparr(0).accessLevel, eAccess)
                    Else
                    End If
                End If
            Next

            Return tmpAuth

        Else
            Return eAccess.NotDefined

        End If

    End Function

    ''' <summary>
    ''' Holt eine Liste aller MAC-Adressen vom Client
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Overloads Shared Function getMACAdresses() As wsTarifrechner.dsConfig.dtMACDataTable
        Dim res As New wsTarifrechner.dsConfig.dtMACDataTable

        Const sLogEntry = "The MAC address {1} Enabled {5} Network= {2}/{3} Discard:{4} Name {0} is"

        For Each nic As Net.NetworkInformation.NetworkInterface In Net.NetworkInformation.NetworkInterface.GetAllNetworkInterfaces
            Debug.Print(String.Format(sLogEntry, nic.Description,
                                       nic.GetPhysicalAddress.ToString, nic.GetIPv4Statistics.BytesSent,
                                       nic.GetIPv4Statistics.BytesReceived, nic.GetIPv4Statistics.IncomingPacketsDiscarded, nic.OperationalStatus.ToString))


            If nic.Description.Contains("Virtual") = False And nic.GetPhysicalAddress.ToString.StartsWith("005056") = False And
                    nic.GetPhysicalAddress.ToString.StartsWith("000000") = False And nic.GetPhysicalAddress.ToString.Trim <> "" Then


                Try
                    Dim dr As wsTarifrechner.dsConfig.dtMACRow = res.NewdtMACRow
                    dr.ClientID = cClientConfiguration.getConfig.ClientID
                    dr.Computername = System.Environment.MachineName
                    dr.MAC = nic.GetPhysicalAddress.ToString
                    dr.Name = nic.Description
                    res.AdddtMACRow(dr)

                Catch ex As Exception
                    'Sicher hats sich schon mal einer gekracht.
                End Try

            End If


        Next

        Return res

    End Function

    ''' <summary>
    ''' Prüft ob die geladenen Informationen mit der Serverdatenbank übereinstimmen
    ''' </summary>
    ''' <param name="dtMac">Die zu prüfende MAC Adressliste</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function validateRemoteAuth(ByVal dtMac As wsTarifrechner.dsConfig.dtMACDataTable) As eAccess


        Dim res As eAccess = wsTarif.authorizeClient(dtMac)
        Return res

    End Function

    ''' <summary>
    ''' Überprüft ob der Client berechtigt wird.
    ''' Falls der Client schon bekannt ist, gibt die Funktion ein Ergebniss zurück,
    ''' ansonsten wird eine neue Autorisierungsanfrage erstellt/und am Webservice angemeldet
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function authorize() As eAccess
        Try

            'Prüfen ob der Client zumindest vom Admin eingetragen ist. (Mit gültiger MAC)
            Select Case validateLocalAuth()
                Case eAccess.NotDefined, eAccess.NotValid, eAccess.NoAccess
                    'erneute Registrierung

                    Dim dlgRes = frmRegisterClient.showRegister(Me, False, False)
                    Select Case dlgRes
                        Case eAuthResponse.ClientAlreadyRegistered
                            'Ok,
                        Case eAuthResponse.AuthRequestError  'Client Abgelehnt
                            Return eAccess.NotValid

                        Case Else
                            Return eAccess.AccessPending

                    End Select

            End Select

            'Eintragung am WS prüfen, eventuelle Adressänderung erfassen in lokaler Konfiguration
            Dim res = wsTarif.authorizeClient(getMACAdresses)

            setLocalAuthAccess(res)
            Return res

        Catch ex As Exception
            AddErrorLog(Me, System.Reflection.MethodBase.GetCurrentMethod, ex, "", Nothing)
            Return eAccess.NoAccess

        End Try


    End Function

    ''' <summary>
    ''' Setzt den lokalen Access-Level in der Konfiguration
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub setLocalAuthAccess(ByVal newAccess As eAccess)
        cDatatableUtils.setField(dtMAC, "accessLevel", CInt(newAccess))
        save()
    End Sub

    Public Function setClientInfo(ByVal auth As wsTarifrechner.dsConfig.dtMACDataTable) As eAccess
        Return wsTarif.setClientInfo(auth)
    End Function

    ''' <summary>
    ''' Holt den vom Admin festgelegten Dieselzuschlagwert
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function getDieselzuschlag() As Double
        Return wsTarif.getDieselzuschlag(dtMAC)
    End Function

#Region "Admin Funktionen"

    Public Function requestAuth(ByVal macAddr As wsTarifrechner.dsConfig.dtMACDataTable) As eAuthResponse
        Try
            Dim res As eAuthResponse = wsTarif.requestAuth(macAddr)

            Select Case res

                Case eAuthResponse.OK
                    dtMAC = macAddr
                    setLocalAuthAccess(eAccess.AccessPending)

                    Me.save()

                Case eAuthResponse.ClientAlreadyRegistered

                    dtMAC = macAddr
                    Me.save()

            End Select

            Return res

        Catch ex As Exception
            AddErrorLog(Me, System.Reflection.MethodBase.GetCurrentMethod, ex, "", Nothing)
            Throw ex
        End Try
    End Function


    Public Function getClients_Admin() As wsTarifrechner.dsConfig.dtMACDataTable
        Dim hashMD5 = cMD5.GetMD5FromString(adminPass)

        Return wsTarif.getClients(dtMAC, hashMD5)
    End Function

    Public Function setAccess_Admin(ByVal ClientID As String, ByVal newAccess As eAccess) As Boolean

        Dim hashMD5 = cMD5.GetMD5FromString(adminPass)

        Return wsTarif.setAccess(dtMAC, hashMD5, ClientID, newAccess)
    End Function

    Public Function setClientDieselzuschlag(ByVal ClientID As String, ByVal zuschlag As Double) As Boolean
        Return wsTarif.setClientDieselzuschlag(dtMAC, ClientID, zuschlag)
    End Function

    Public Function checkAdminPass(ByVal adminPass As String) As Boolean
        Me.adminPass = adminPass
        Dim hashMD5 = cMD5.GetMD5FromString(adminPass)
        Return wsTarif.checkAdminPass(dtMAC, hashMD5)
    End Function

    Public Function isSetAdminPass() As Boolean
        Return wsTarif.isSetAdminPass(dtMAC)
    End Function

    Public Function setAdminPass(newPass As String) As Boolean
        Dim hashMD5 = cMD5.GetMD5FromString(adminPass)
        Dim hashNeu = cMD5.GetMD5FromString(newPass)

        If wsTarif.setAdminPass(dtMAC, hashMD5, hashNeu) Then
            adminPass = newPass
            Return True
        Else
            Return False
        End If

    End Function
#End Region

End Class
