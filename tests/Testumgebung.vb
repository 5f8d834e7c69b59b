Imports System.Reflection

''' <summary>
''' Bereitet die Tests so vor, wie das Programm startet: Anwendungsordner mit abschließendem
''' Schrägstrich und die Kundenkonfiguration für den Tarifserver-Stand-in in Files\customconfig.xml.
''' </summary>
Public Module Testumgebung
    Private vorbereitet As Boolean

    Public Sub Vorbereiten()
        If vorbereitet Then Exit Sub
        vorbereitet = True
        ' Der xunit-Runner legt die AppDomain unter Mono ohne abschließenden Schrägstrich an; das
        ' Programm hängt Pfade wie "Files\clientconfig.xml" direkt an BaseDirectory an.
        Dim basis = AppDomain.CurrentDomain.BaseDirectory
        If Not basis.EndsWith("/") Then
            Dim setup = CType(GetType(AppDomain).GetProperty("SetupInformationNoCopy", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(AppDomain.CurrentDomain), AppDomainSetup)
            setup.ApplicationBase = basis & "/"
        End If
        Directory.CreateDirectory(globalen.mapFileToAppFolder("Files"))
        File.Copy(Path.Combine(Projektordner, "stubs", "customconfig.xml"), AppDomain.CurrentDomain.BaseDirectory & "Files\customconfig.xml", True)
        cCustomerConstants.SetConstants(eCustomer.WelrivexInternational)
    End Sub

    Public ReadOnly Property Projektordner As String
        Get
            Dim d = New DirectoryInfo(AppDomain.CurrentDomain.BaseDirectory)
            While Not Directory.Exists(Path.Combine(d.FullName, "stubs"))
                d = d.Parent
            End While
            Return d.FullName
        End Get
    End Property

    ''' <summary>
    ''' Ein neuer Client auf diesem Rechner: ohne Client- und Zugriffsdatei entsteht eine neue ClientID.
    ''' </summary>
    Public Function neuerClient() As cAuthClient
        File.Delete(cClientConfiguration.ClientConfigFile)
        File.Delete(cAuthClient.ConfigFile)
        Return New cAuthClient
    End Function

    ''' <summary>
    ''' Was der Betreiber des Tarifservers tut: accessLevel eines Clients in der Clientdatei setzen.
    ''' </summary>
    Public Sub BetreiberSetztZugang(clientID As String, stufe As eAccess)
        Dim datei = Path.Combine(Projektordner, "stubs", "wsTarifrechner", "App_Data", "Clients.xml")
        Dim dt As New dsConfig.dtMACDataTable
        dt.ReadXml(datei)
        cDatatableUtils.setField(dt.Select("ClientID = '" & clientID & "'"), "accessLevel", CInt(stufe))
        dt.WriteXml(datei, XmlWriteMode.WriteSchema)
    End Sub
End Module
