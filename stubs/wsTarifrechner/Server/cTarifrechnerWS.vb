' Stand-in für den Tarifserver der Firma: die 16 Operationen des SOAP-Dienstes, den der Client in
' src/wsTarifrechner/Reference.vb aufruft. Die Clients liegen in einer eigenen XML-Datei (dtMAC-Zeilen,
' Einstellung Clientspeicher in web.config); der Zugang wird von einem Admin-Client per setAccess
' oder vom Betreiber über accessLevel in dieser Datei erteilt.
Imports System.Web.Services
Imports TarifrechnerServer.wsTarifrechner

<System.Xml.Serialization.XmlType([Namespace]:="http://soltemex.de/")>
Public Enum eAccess
    NotDefined = 0
    NotValid = 1
    NoAccess = 2
    AccessPending = 3
    Kunde = 4
    Mitarbeiter = 10
    Admin = 11
End Enum

<System.Xml.Serialization.XmlType([Namespace]:="http://soltemex.de/")>
Public Enum eAuthResponse
    OK
    ClientAlreadyRegistered
    AuthRequestError
End Enum

<WebService([Namespace]:="http://soltemex.de/")>
<WebServiceBinding(Name:="cTarifrechnerWSSoap", ConformsTo:=WsiProfiles.BasicProfile1_1)>
Public Class cTarifrechnerWS
    Inherits WebService

    Private Shared ReadOnly sperre As New Object

    Private Shared Function einstellung(name As String) As String
        Return System.Configuration.ConfigurationManager.AppSettings(name)
    End Function

    Private Shared ReadOnly Property speicherDatei As String
        Get
            Return Path.Combine(System.Web.HttpRuntime.AppDomainAppPath, einstellung("Clientspeicher"))
        End Get
    End Property

    Private Shared Function ladeClients() As dsConfig.dtMACDataTable
        Dim dt As New dsConfig.dtMACDataTable
        If File.Exists(speicherDatei) Then dt.ReadXml(speicherDatei)
        Return dt
    End Function

    Private Shared Sub speichereClients(dt As dsConfig.dtMACDataTable)
        Directory.CreateDirectory(Path.GetDirectoryName(speicherDatei))
        dt.WriteXml(speicherDatei, XmlWriteMode.WriteSchema)
    End Sub

    Private Shared Function clientID(dt As dsConfig.dtMACDataTable) As String
        If dt Is Nothing OrElse dt.Rows.Count = 0 Then Return Nothing
        Return dt(0).ClientID
    End Function

    Private Shared Function zeilenDesClients(clients As dsConfig.dtMACDataTable, id As String) As dsConfig.dtMACRow()
        If id Is Nothing Then Return New dsConfig.dtMACRow() {}
        Return CType(clients.Select("ClientID = '" & id.Replace("'", "''") & "'"), dsConfig.dtMACRow())
    End Function

    Private Shared Function stufe(zeilen As dsConfig.dtMACRow()) As eAccess
        If zeilen.Length = 0 OrElse zeilen(0).IsaccessLevelNull Then Return eAccess.NotDefined
        Return CType(zeilen(0).accessLevel, eAccess)
    End Function

    Private Shared Function passwort(zeilen As dsConfig.dtMACRow()) As String
        If zeilen.Length = 0 OrElse zeilen(0).IsadminPassNull Then Return ""
        Return zeilen(0).adminPass
    End Function

    Private Shared Function istAdmin(zeilen As dsConfig.dtMACRow(), passHash As String) As Boolean
        Return stufe(zeilen) = eAccess.Admin AndAlso passwort(zeilen) <> "" AndAlso passwort(zeilen) = passHash
    End Function

    ''' <summary>Übernimmt eine Zeile des Clients (ohne ID) in den Speicher.</summary>
    Private Shared Function uebernehmen(clients As dsConfig.dtMACDataTable, zeile As dsConfig.dtMACRow) As dsConfig.dtMACRow
        Dim neu = clients.NewdtMACRow
        For Each col As DataColumn In clients.Columns
            If col.ColumnName <> "ID" AndAlso zeile.Table.Columns.Contains(col.ColumnName) Then neu(col.ColumnName) = zeile(col.ColumnName)
        Next
        clients.AdddtMACRow(neu)
        Return neu
    End Function

    <WebMethod>
    Public Function HelloWorld() As String
        Return "Hello World"
    End Function

    <WebMethod>
    Public Function dummy() As dsPreisliste
        Dim ds As New dsPreisliste
        ds.ReadXml(Path.Combine(System.Web.HttpRuntime.AppDomainAppPath, "Data/Preisliste.xml"))
        Return ds
    End Function

    <WebMethod>
    Public Function getServiceVersion() As String
        Return GetType(cTarifrechnerWS).Assembly.GetName().Version.ToString
    End Function

    <WebMethod>
    Public Function checkClientVersion(clientVersion As String) As Boolean
        Return clientVersion = einstellung("ClientVersion")
    End Function

    <WebMethod>
    Public Function checkLauncherVersion(clientLauncherVersion As String) As Boolean
        Return clientLauncherVersion = einstellung("LauncherVersion")
    End Function

    <WebMethod>
    Public Function authorizeClient(dt As dsConfig.dtMACDataTable) As eAccess
        SyncLock sperre
            Dim clients = ladeClients()
            Dim zeilen = zeilenDesClients(clients, clientID(dt))
            Dim res = stufe(zeilen)
            If res = eAccess.NotDefined Then Return res
            ' Neue MAC-Adressen oder Rechnernamen des Clients mit dessen Stufe aufnehmen
            For Each zeile As dsConfig.dtMACRow In dt.Rows
                If Not zeilen.Any(Function(z) z.MAC = zeile.MAC AndAlso z.Computername = zeile.Computername) Then
                    Dim neu = uebernehmen(clients, zeilen(0))
                    neu.MAC = zeile.MAC
                    neu.Computername = zeile.Computername
                    neu.Name = zeile.Name
                End If
            Next
            For Each zeile In zeilenDesClients(clients, clientID(dt))
                zeile.lastAccess = Now
            Next
            speichereClients(clients)
            Return res
        End SyncLock
    End Function

    <WebMethod>
    Public Function getDieselzuschlag(dt As dsConfig.dtMACDataTable) As Double
        Dim zeilen = zeilenDesClients(ladeClients(), clientID(dt))
        If zeilen.Length > 0 AndAlso Not zeilen(0).IsClient_DieselZuschlagNull Then Return zeilen(0).Client_DieselZuschlag
        Return Double.Parse(einstellung("Dieselzuschlag"), Globalization.CultureInfo.InvariantCulture)
    End Function

    <WebMethod>
    Public Function checkPriceVersion(dt As dsConfig.dtMACDataTable, PreisVersion As Integer) As Boolean
        Dim ds = dummy()
        Return ds.Properties.Count > 0 AndAlso ds.Properties(0).Version = PreisVersion
    End Function

    <WebMethod>
    Public Function requestAuth(dt As dsConfig.dtMACDataTable) As eAuthResponse
        SyncLock sperre
            If clientID(dt) Is Nothing Then Return eAuthResponse.AuthRequestError
            Dim clients = ladeClients()
            If zeilenDesClients(clients, clientID(dt)).Length > 0 Then Return eAuthResponse.ClientAlreadyRegistered
            For Each zeile As dsConfig.dtMACRow In dt.Rows
                Dim neu = uebernehmen(clients, zeile)
                neu.accessLevel = eAccess.AccessPending
                neu.createDate = Now
                neu.adminPass = ""
            Next
            speichereClients(clients)
            Return eAuthResponse.OK
        End SyncLock
    End Function

    <WebMethod>
    Public Function setClientInfo(dt As dsConfig.dtMACDataTable) As eAccess
        SyncLock sperre
            Dim clients = ladeClients()
            Dim zeilen = zeilenDesClients(clients, clientID(dt))
            For Each zeile In zeilen
                For Each feld In {"ClientName", "ClientFirma", "ClientEMail", "ClientTelefon", "ClientFax"}
                    zeile(feld) = dt(0)(feld)
                Next
            Next
            speichereClients(clients)
            Return stufe(zeilen)
        End SyncLock
    End Function

    <WebMethod>
    Public Function setAccess(dtAdmin As dsConfig.dtMACDataTable, adminPass As String, clientID As String, newAccessLevel As eAccess) As Boolean
        SyncLock sperre
            Dim clients = ladeClients()
            If Not istAdmin(zeilenDesClients(clients, cTarifrechnerWS.clientID(dtAdmin)), adminPass) Then Return False
            Dim zeilen = zeilenDesClients(clients, clientID)
            If zeilen.Length = 0 Then Return False
            For Each zeile In zeilen
                zeile.accessLevel = newAccessLevel
            Next
            speichereClients(clients)
            Return True
        End SyncLock
    End Function

    <WebMethod>
    Public Function getClients(dtAdmin As dsConfig.dtMACDataTable, adminPass As String) As dsConfig.dtMACDataTable
        Dim clients = ladeClients()
        If istAdmin(zeilenDesClients(clients, clientID(dtAdmin)), adminPass) Then Return clients
        Return New dsConfig.dtMACDataTable
    End Function

    <WebMethod>
    Public Function setAdminPass(dtAdmin As dsConfig.dtMACDataTable, oldPass As String, newPass As String) As Boolean
        SyncLock sperre
            Dim clients = ladeClients()
            Dim zeilen = zeilenDesClients(clients, clientID(dtAdmin))
            If zeilen.Length = 0 OrElse (passwort(zeilen) <> "" AndAlso passwort(zeilen) <> oldPass) Then Return False
            For Each zeile In zeilen
                zeile.adminPass = newPass
            Next
            speichereClients(clients)
            Return True
        End SyncLock
    End Function

    <WebMethod>
    Public Function isSetAdminPass(dtAdmin As dsConfig.dtMACDataTable) As Boolean
        Dim zeilen = zeilenDesClients(ladeClients(), clientID(dtAdmin))
        Return passwort(zeilen) <> ""
    End Function

    ''' <summary>
    ''' Ohne gesetztes Passwort gibt es nichts zu prüfen.
    ''' </summary>
    <WebMethod>
    Public Function checkAdminPass(dtAdmin As dsConfig.dtMACDataTable, adminPass As String) As Boolean
        Dim zeilen = zeilenDesClients(ladeClients(), clientID(dtAdmin))
        Return zeilen.Length > 0 AndAlso (passwort(zeilen) = "" OrElse passwort(zeilen) = adminPass)
    End Function

    <WebMethod>
    Public Function setClientDieselzuschlag(dtAdmin As dsConfig.dtMACDataTable, clientID As String, newZuschlag As Double) As Boolean
        SyncLock sperre
            Dim clients = ladeClients()
            If stufe(zeilenDesClients(clients, cTarifrechnerWS.clientID(dtAdmin))) <> eAccess.Admin Then Return False
            Dim zeilen = zeilenDesClients(clients, clientID)
            For Each zeile In zeilen
                zeile.Client_DieselZuschlag = newZuschlag
            Next
            speichereClients(clients)
            Return zeilen.Length > 0
        End SyncLock
    End Function
End Class
