''' <summary>
''' Client- und Kundenkonfiguration im Ordner Files der Anwendung, und die Preisliste als XML.
''' </summary>
<Collection("Dateien")>
Public Class KonfigurationTests

    Public Sub New()
        ' This runs before every test of the class, like in the print tests.
        Testumgebung.Vorbereiten()
    End Sub

    <Fact>
    Public Sub fehlende_Konfiguration_wird_mit_Vorgaben_angelegt_und_gespeichert()
        Dim kundenDatei = AppDomain.CurrentDomain.BaseDirectory & "Files\customconfig.xml"
        ' The customer file is restored in the Finally if it existed, while the client file is
        ' simply deleted again.
        Dim kundenAlt As String = If(File.Exists(kundenDatei), File.ReadAllText(kundenDatei), Nothing)
        File.Delete(cClientConfiguration.ClientConfigFile)
        File.Delete(kundenDatei)
        Try
            Dim client = cClientConfiguration.getConfig
            Assert.True(File.Exists(cClientConfiguration.ClientConfigFile))
            ' With no file present, getConfig writes one and gives the client a new GUID as
            ' ClientID.
            Assert.True(Guid.TryParse(client.ClientID, Nothing))

            Dim cfg As New cClientConfiguration
            cfg.GetConfigRow.proxy_User = "meier"
            cfg.save()
            Assert.Equal("meier", cClientConfiguration.getConfig.proxy_User)
            Assert.Equal(client.ClientID, cClientConfiguration.getConfig.ClientID)

            ' Eine Datei ohne ClientID bekommt beim Laden eine, und die bleibt gespeichert.
            cfg.GetConfigRow.SetClientIDNull()
            cfg.save()
            Dim neueID = cClientConfiguration.getConfig.ClientID
            ' Reading twice gives the same ID, so the ID created while loading was saved, and
            ' proxy_User survived that save.
            Assert.Equal(neueID, cClientConfiguration.getConfig.ClientID)
            Assert.Equal("meier", cClientConfiguration.getConfig.proxy_User)

            Dim kunde = cCustomerConfiguration.getConfig
            Assert.True(File.Exists(kundenDatei))
            ' These are the default values written when no customer file exists.
            Assert.Equal("https://wellenia.example/Tarifrechner/Tarifrechner.asmx", kunde.wsURL)
            Assert.Equal(eCustomer.WelrivexInternational, CType(kunde.Customer, eCustomer))
        Finally
            File.Delete(cClientConfiguration.ClientConfigFile)
            If kundenAlt IsNot Nothing Then File.WriteAllText(kundenDatei, kundenAlt)
        End Try
    End Sub

    <Fact>
    Public Sub Preisliste_WriteXml_ReadXml_gibt_dieselben_Zeilen()
        Dim ds As New dsPreisliste
        ' Each of the eight tables gets one row, so the round trip below covers every table in the
        ' set.
        ds.Properties.AddPropertiesRow(1, 17, New Date(2026, 12, 1))
        ds.Partner.AddPartnerRow("Nahverkehr", New Byte() {1, 2, 3}, 250)
        ds.Zonenliste.AddZonenlisteRow(60000, 60999, "Frankfurt", 1, "Z1", 1)
        ds.Formelklasse.AddFormelklasseRow("Volumengewicht")
        ds.Preisliste.AddPreislisteRow("Fracht", 1, "", "Z1", 1, 45.5, 0, 100, 0)
        ds.PLZListe.AddPLZListeRow("60311", "Frankfurt am Main", "Hessen")
        ds.Laufzeit.AddLaufzeitRow("60311", 24)
        ds.Paket.AddPaketRow(2, 120, 80, 100, 320, 1.92, 47.2, 31.5, 39.4)
        Dim datei = Path.GetTempFileName()
        ds.WriteXml(datei)

        Dim gelesen As New dsPreisliste
        gelesen.ReadXml(datei)
        File.Delete(datei)
        ' Tables are matched by name and rows in order, so the row order must survive WriteXml and
        ' ReadXml.
        For Each t As DataTable In ds.Tables
            Dim g = gelesen.Tables(t.TableName)
            Assert.Equal(t.Rows.Count, g.Rows.Count)
            For i = 0 To t.Rows.Count - 1
                Assert.Equal(t.Rows(i).ItemArray, g.Rows(i).ItemArray)
            Next
        Next
        Assert.Equal(17, gelesen.Properties(0).Version)
        Assert.Equal("Hessen", gelesen.PLZListe(0).Bundesland)
        Assert.Equal(24, gelesen.Laufzeit(0).Lieferzeit)
    End Sub
End Class
