Imports System.Threading

''' <summary>
''' Anmeldung, Freischaltung, Admin-Funktionen, Preisliste und Entfernung gegen den Tarifserver-Stand-in.
''' </summary>
Public Class ServerTests

    Public Sub New()
        Testumgebung.Vorbereiten()
    End Sub

    <Fact>
    Public Sub Anmeldung_Freischaltung_und_Admin_Funktionen()
        ' A fresh client registers with its MAC addresses and stays pending until the operator
        ' edits the server's client file.
        Dim admin = neuerClient()
        Assert.Equal(eAuthResponse.OK, admin.requestAuth(cAuthClient.getMACAdresses))
        Assert.Equal(eAccess.AccessPending, admin.authorize())
        Dim adminID = admin.firstRow.ClientID
        BetreiberSetztZugang(adminID, eAccess.Admin)
        Assert.Equal(eAccess.Admin, admin.authorize())

        ' Das erste Admin-Passwort braucht kein altes
        Assert.False(admin.isSetAdminPass)
        Assert.True(admin.setAdminPass("geheim"))
        Assert.True(admin.isSetAdminPass)
        ' After a failed password check the admin calls return an empty client table; only a
        ' successful check unlocks them.
        Assert.False(admin.checkAdminPass("falsch"))
        Assert.Equal(0, admin.getClients_Admin.Rows.Count)
        Assert.True(admin.checkAdminPass("geheim"))
        Assert.True(admin.getClients_Admin.Select("ClientID = '" & adminID & "'").Length > 0)

        ' neuerClient deletes both local config files, so the second client gets its own ClientID.
        Dim kunde = neuerClient()
        Assert.Equal(eAuthResponse.OK, kunde.requestAuth(cAuthClient.getMACAdresses))
        Dim kundeID = kunde.firstRow.ClientID
        Assert.NotEqual(adminID, kundeID)
        Assert.Equal(eAccess.AccessPending, kunde.authorize())
        ' A pending client is refused admin actions such as setting access or a diesel surcharge.
        Assert.False(kunde.setAccess_Admin(kundeID, eAccess.Admin))
        Assert.False(kunde.setClientDieselzuschlag(kundeID, 0.5))

        Assert.True(admin.setAccess_Admin(kundeID, eAccess.Kunde))
        Assert.Equal(eAccess.Kunde, kunde.authorize())
        Assert.True(admin.setClientDieselzuschlag(kundeID, 0.12))
        ' The surcharge set by the admin is what the customer's client reads back.
        Assert.Equal(0.12, kunde.getDieselzuschlag(), 6)

        ' Changing the password locks admin calls again until checkAdminPass succeeds with the new
        ' one.
        Assert.True(admin.setAdminPass("neu"))
        Assert.False(admin.checkAdminPass("geheim"))
        Assert.False(admin.setAccess_Admin(kundeID, eAccess.NoAccess))
        Assert.True(admin.checkAdminPass("neu"))
        Assert.True(admin.setAccess_Admin(kundeID, eAccess.NoAccess))
        ' Revoked access does not free the ID: registering again reports the client as already
        ' registered.
        Assert.Equal(eAuthResponse.ClientAlreadyRegistered, kunde.requestAuth(cAuthClient.getMACAdresses))
    End Sub

    <Fact>
    Public Sub Preisliste_wird_nur_bei_alter_Version_geladen()
        ' The server offers version 3, so a local file at version 2 is replaced by the download.
        Dim datei = cPreislisteManager.ConfigFile
        Dim ds As New dsPreisliste
        ds.ReadXml(datei)
        ds.Properties(0).Version = 2
        ds.WriteXml(datei)
        Call New cPreislisteManager().renewPreislisteAusWebservice()
        Assert.Equal(3, New cPreislisteManager().dsProperties.Version)

        ' Aktuelle Version: die Datei bleibt, wie sie ist
        ds.Properties(0).Version = 3
        ' The changed partner name marks the local file, showing afterwards whether it was
        ' overwritten.
        ds.Partner(0).PartnerName = "Lokal"
        ds.WriteXml(datei)
        Call New cPreislisteManager().renewPreislisteAusWebservice()
        Assert.Equal("Lokal", New cPreislisteManager().ds.Partner(0).PartnerName)

        ' Scheitert der Download einer neuen Version, bleibt die alte Preisliste.
        ds.Properties(0).Version = 2
        ds.WriteXml(datei)
        Dim kundenDatei = AppDomain.CurrentDomain.BaseDirectory & "Files\customconfig.xml"
        Dim original = File.ReadAllText(kundenDatei)
        ' Pointing wsRoot at a path that does not exist makes the download throw; the Finally
        ' restores the customer config for later tests.
        File.WriteAllText(kundenDatei, original.Replace("<wsRoot>http://localhost:8780", "<wsRoot>http://localhost:8780/fehlt"))
        Try
            Assert.ThrowsAny(Of Exception)(Sub() Call New cPreislisteManager().renewPreislisteAusWebservice())
        Finally
            File.WriteAllText(kundenDatei, original)
        End Try
        Assert.Equal("Lokal", New cPreislisteManager().ds.Partner(0).PartnerName)
        ' Restores the server's price list so other tests see the original data.
        File.Copy(Path.Combine(Projektordner, "stubs", "wsTarifrechner", "Data", "Preisliste.xml"), datei, True)
    End Sub

    <Fact>
    Public Sub Entfernung_fuer_bekannte_und_unbekannte_PLZ()
        For Each fall In {New With {.PLZ = "60311", .Erfolg = True, .Meter = 21400.0, .Fehler = ""},
                          New With {.PLZ = "99999", .Erfolg = False, .Meter = 0.0, .Fehler = "Kein Ergebnis."}}
            ' The distance arrives through an event; the test blocks up to 20 s on the reset
            ' event, then compares metres, success flag and error text together.
            Dim fertig As New ManualResetEventSlim
            Dim ergebnis As Object() = Nothing
            Dim e As New cEntfernung
            AddHandler e.EntfernungGetComplete, Sub(m, ok, fehler)
                                                    ergebnis = {m, ok, fehler}
                                                    fertig.Set()
                                                End Sub
            e.GetEntfernung(fall.PLZ)
            Assert.True(fertig.Wait(20000))
            Assert.Equal(New Object() {fall.Meter, fall.Erfolg, fall.Fehler}, ergebnis)
        Next
    End Sub
End Class
