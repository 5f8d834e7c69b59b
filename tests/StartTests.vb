Imports System.Windows.Forms

''' <summary>
''' Der Start des Programms (modStart.Main) gegen den Tarifserver-Stand-in: Registrierung, Zugang,
''' Hauptfenster, Admin-Funktionen und ein nicht erreichbarer Server.
''' </summary>
Public Class StartTests

    Public Sub New()
        Testumgebung.Vorbereiten()
    End Sub

    ''' <summary>
    ''' Startet das Programm; jedes Fenster geht an aktion. Gibt die Meldungen zurück.
    ''' </summary>
    Private Shared Function starten(aktion As Action(Of Form)) As List(Of String)
        ' Main runs to completion on the test thread; returning inside Using reads the messages
        ' before the helper is disposed.
        Using h As New Dialoghelfer(aktion)
            modStart.Main()
            Return h.Meldungen
        End Using
    End Function

    Private Shared Sub warten(bedingung As Func(Of Boolean))
        ' Polls for up to 20 s, pumping the message loop so pending window messages and callbacks
        ' are processed; on timeout it returns quietly, and the caller's assertions report the
        ' failure.
        Dim bis = Now.AddSeconds(20)
        While Not bedingung() AndAlso Now < bis
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        End While
    End Sub

    ''' <summary>
    ''' Gibt PLZ, 250 kg und ein Packstück (2 × 50×40×30) ins Hauptfenster ein. Monos DataGridView
    ''' übernimmt keine Zeile, die einer Tabelle eines DataSets im Code hinzugefügt wird; neu
    ''' gebunden zeigt er sie, dann geht die Colli-Zahl durch das Raster.
    ''' </summary>
    Private Shared Sub sendungEingeben(haupt As frmTarifrechner, plz As String)
        haupt.txtPLZ.Text = plz
        haupt.txtKG.Text = "250"
        ' Two colli of 50×40×30 cm give a volume weight of 20 kg, so the 250 kg entered is the
        ' larger weight.
        haupt.lieferung.Paket.AddPaketRow(1, 50, 40, 30, 0, 0, 0, 0, 0)
        haupt.dgvPaket.DataSource = Nothing
        haupt.dgvPaket.DataSource = haupt.lieferung.Paket
        haupt.dgvPaket.Rows(0).Cells("Colli").Value = 2
    End Sub

    ''' <summary>
    ''' Ein Client mit Zugang auf Stufe stufe; gibt seine ClientID zurück.
    ''' </summary>
    Private Shared Function freigeschalteterClient(stufe As eAccess) As cAuthClient
        Dim auth = neuerClient()
        Dim mac = cAuthClient.getMACAdresses
        ' The request sends the MAC table with a company name already filled in.
        cDatatableUtils.setField(mac, "ClientFirma", "Muster GmbH")
        Assert.Equal(eAuthResponse.OK, auth.requestAuth(mac))
        ' Returns the client object, whose firstRow holds the ClientID assigned on registration.
        BetreiberSetztZugang(auth.firstRow.ClientID, stufe)
        Return auth
    End Function

    <Fact>
    Public Sub neuer_Client_wird_registriert_und_wartet_auf_Freischaltung()
        ' Without the local files, Main treats the machine as unregistered and opens the
        ' registration dialog, which is the only form the callback expects.
        neuerClient()
        ' Ein eingerichteter Proxy (der Stand-in selbst); im Dialog ändert der Benutzer nur den Benutzernamen.
        Dim proxy As New cClientConfiguration
        With proxy.GetConfigRow
            .proxy_Use_Proxy = True
            .proxy_Address = "localhost"
            .proxy_Port = 8780
            .proxy_User = ""
            ' The password field holds the encrypted form, so even an empty password goes through
            ' cCrypt.
            .proxy_Pass = cCrypt.Encrypt("")
            .proxy_Domain = ""
        End With
        proxy.save()
        Dim fehler As String = Nothing
        ' The first click lacks a name and leaves an error in lblInfo; the second, complete click
        ' registers, after which Main only reports that access is pending.
        Dim meldungen = starten(Sub(f)
                                    Dim dlg = CType(f, frmRegisterClient)
                                    dlg.txtFirma.Text = "Muster GmbH"
                                    dlg.txtEMail.Text = "info@muster.example"
                                    dlg.txtFax.Text = "069 1234"
                                    dlg.txtProxyUser.Text = "meier"
                                    dlg.btnRegister.PerformClick()
                                    fehler = dlg.lblInfo.Text
                                    dlg.txtName.Text = "Erika Muster"
                                    dlg.btnRegister.PerformClick()
                                End Sub)
        Assert.Equal("Bitte geben Sie Ihren Namen ein.", fehler)
        Assert.Equal({modStringKonstante.msgZugang_noch_nicht_freigeschaltet}, meldungen)
        Assert.Equal(eAccess.AccessPending, New cAuthClient().validateLocalAuth())
        ' The proxy user typed in the dialog is saved to the client configuration.
        Assert.Equal("meier", cClientConfiguration.getConfig.proxy_User)
    End Sub

    <Fact>
    Public Sub Kunde_rechnet_im_Hauptfenster_auch_eine_Sonderfahrt()
        freigeschalteterClient(eAccess.Kunde)
        Dim werte As New Dictionary(Of String, Object)
        Dim meldungen = starten(Sub(f)
                                    Dim haupt = CType(f, frmTarifrechner)
                                    ' At 60311 with 250 kg, the owner panel shows the
                                    ' local-traffic partner at 60.00, and three partner panels are
                                    ' visible.
                                    sendungEingeben(haupt, "60311")
                                    werte("Ort") = haupt.lblOrt.Text
                                    werte("Volumengewicht") = haupt.dgvPaket.Rows(0).Cells("Volumengewicht").Value
                                    werte("Nahverkehr") = haupt.ucOwner.lblPartnerName.Text
                                    werte("Gesamt") = haupt.ucOwner.txtGesPreis.Text
                                    werte("Panels") = haupt.ucPartners.Where(Function(uc) uc.Visible).Count
                                    werte("Frachtpreis gesperrt") = haupt.ucOwner.txtFrachtpreis.ReadOnly
                                    ' Ticking the special trip starts an asynchronous distance
                                    ' lookup; warten pumps messages until Entfernung has a value.
                                    haupt.chkZuschlag("Sonderfahrt").Checked = True
                                    warten(Function() haupt.lieferung.Entfernung.HasValue)
                                    werte("Sonderfahrt") = haupt.ucOwner.txtGesPreis.Text
                                    haupt.Close()
                                End Sub)
        Assert.Empty(meldungen)
        Assert.Equal("Frankfurt Am Main", werte("Ort"))
        Assert.Equal(20.0, CDbl(werte("Volumengewicht")), 6)
        Assert.Equal("Nahverkehr", werte("Nahverkehr"))
        Assert.Equal(60.0.ToString("N2"), werte("Gesamt"))
        Assert.Equal(3, werte("Panels"))
        Assert.Equal(True, werte("Frachtpreis gesperrt"))
        ' 21400 m × 0.00085 = 18.19, and the total then holds only the special-trip charge.
        Assert.Equal((21400 * 0.00085).ToString("N2"), werte("Sonderfahrt"))
    End Sub

    <Fact>
    Public Sub Jedes_Packstueck_in_der_neuen_Zeile_des_Rasters_wird_eine_Zeile()
        freigeschalteterClient(eAccess.Kunde)
        Dim zeilen As New List(Of String)
        Dim anzahl As String = Nothing
        starten(Sub(f)
                    Dim haupt = CType(f, frmTarifrechner)
                    Dim raster = haupt.dgvPaket
                    haupt.txtPLZ.Text = "10115"
                    haupt.txtKG.Text = "250"
                    For Each paket In {({"2", "120", "80", "100"}), ({"3", "60", "40", "50"})}
                        ' Klick in die neue Zeile, dann Spalte für Spalte tippen
                        raster.CurrentCell = raster.Rows(raster.NewRowIndex).Cells("Colli")
                        ' Each column is re-selected on the current row index, because the first
                        ' committed edit turns the new row into a data row and a fresh new row
                        ' appears below it.
                        For i = 0 To 3
                            raster.CurrentCell = raster.Rows(raster.CurrentCell.RowIndex).Cells({"Colli", "Laenge", "Breite", "Hoehe"}(i))
                            raster.BeginEdit(True)
                            raster.EditingControl.Text = paket(i)
                            raster.EndEdit()
                        Next
                    Next
                    ' The owner panel's colli total must be 2 + 3 = 5.
                    anzahl = haupt.ucOwner.txtGesPaket.Text
                    ' Each grid row must land as exactly one row in the shipment's package table.
                    For Each zeile In haupt.lieferung.Paket
                        zeilen.Add(String.Join(" ", zeile.Colli, zeile.Laenge, zeile.Breite, zeile.Hoehe))
                    Next
                    haupt.Close()
                End Sub)
        Assert.Equal({"2 120 80 100", "3 60 40 50"}, zeilen)
        Assert.Equal("5", anzahl)
    End Sub

    <Fact>
    Public Sub Dieselzuschlag_des_Clients_gilt_ab_Start_Mitarbeiter_darf_Frachtpreis_aendern()
        ' freigeschalteterClient deletes the local files each time, so the client Main starts is
        ' the customer; the admin object is used only for the server call.
        Dim admin = freigeschalteterClient(eAccess.Admin)
        Dim clientID = freigeschalteterClient(eAccess.Kunde).firstRow.ClientID
        ' The client-specific surcharge of 12 % replaces the default from the first start on.
        Assert.True(admin.setClientDieselzuschlag(clientID, 0.12))
        Dim werte As New List(Of String)
        For Each stufe In {eAccess.Kunde, eAccess.Mitarbeiter}
            ' The same client and surcharge are started once as a customer and once as an
            ' employee.
            BetreiberSetztZugang(clientID, stufe)
            starten(Sub(f)
                        Dim haupt = CType(f, frmTarifrechner)
                        sendungEingeben(haupt, "10115")
                        Dim owner = haupt.ucOwner
                        werte.Add(String.Join(" | ", stufe, owner.lblDieselzuschlag.Text, If(owner.numDieselzuschlag.Visible, CStr(owner.numDieselzuschlag.Value), "-"),
                                              If(owner.txtFrachtpreis.ReadOnly, "gesperrt", "frei"), owner.txtGesPreis.Text))
                        haupt.Close()
                    End Sub)
        Next
        ' Freight of 100 for 10115 at 250 kg plus 12 % gives 112.00 at both levels; only the
        ' controls differ.
        Dim gesamt = (100 * 1.12).ToString("N2")
        ' A customer sees the rate in the label, no editable surcharge and a locked freight field;
        ' an employee gets the spinner showing 12 and an editable freight price.
        Assert.Equal({"Kunde | Dieselzuschlag (12%): | - | gesperrt | " & gesamt,
                      "Mitarbeiter | Dieselzuschlag: | 12 | frei | " & gesamt}, werte)
    End Sub

    <Fact>
    Public Sub Admin_aendert_Frachtpreis_Dieselzuschlag_Profil_und_Passwort()
        Dim admin = freigeschalteterClient(eAccess.Admin)
        Dim werte As New Dictionary(Of String, Object)
        ' One callback serves every window Main opens, so it branches on the form type.
        starten(Sub(f)
                    Select Case True
                        Case TypeOf f Is frmTarifrechner
                            Dim haupt = CType(f, frmTarifrechner)
                            sendungEingeben(haupt, "10115")
                            Dim owner = haupt.ucOwner
                            werte("Gesamt") = owner.txtGesPreis.Text
                            werte("Frachtpreis gesperrt") = owner.txtFrachtpreis.ReadOnly
                            werte("Diesel sichtbar") = owner.numDieselzuschlag.Visible
                            ' A manual freight of 200 gives 200 × 1.09 = 218.00.
                            owner.txtFrachtpreis.Text = "200"
                            werte("Gesamt Fracht") = owner.txtGesPreis.Text
                            ' The expected 110.00 is 100 × 1.10, so setting the surcharge
                            ' recomputes from the list freight of 100, and the manual 200 no
                            ' longer counts.
                            owner.numDieselzuschlag.Value = 10
                            werte("Gesamt Diesel") = owner.txtGesPreis.Text
                            ' The first two entries of the first menu open the dialogs handled by
                            ' the other two branches; both run while the main window is still
                            ' open.
                            Dim extras = CType(haupt.MainMenuStrip.Items(0), ToolStripMenuItem)
                            extras.DropDownItems(0).PerformClick()
                            extras.DropDownItems(1).PerformClick()
                            haupt.Close()
                        Case TypeOf f Is frmRegisterClient
                            Dim dlg = CType(f, frmRegisterClient)
                            ' All fields are filled, since registration without a name is
                            ' rejected, as the first test shows.
                            dlg.txtName.Text = "Erika Muster"
                            dlg.txtFirma.Text = "Neue Firma GmbH"
                            dlg.txtFax.Text = "069 9999"
                            dlg.txtEMail.Text = "info@neue-firma.example"
                            dlg.btnRegister.PerformClick()
                        Case TypeOf f Is frmChangePass
                            Dim dlg = CType(f, frmChangePass)
                            dlg.txtNewPass1.Text = "geheim"
                            dlg.txtNewPass2.Text = "geheim"
                            dlg.btnOK.PerformClick()
                    End Select
                End Sub)
        ' Without a client-specific surcharge the admin sees 9 %: 100 × 1.09 = 109.00.
        Assert.Equal((100 * 1.09).ToString("N2"), werte("Gesamt"))
        Assert.Equal(False, werte("Frachtpreis gesperrt"))
        Assert.Equal(True, werte("Diesel sichtbar"))
        Assert.Equal((200 * 1.09).ToString("N2"), werte("Gesamt Fracht"))
        Assert.Equal((100 * 1.1).ToString("N2"), werte("Gesamt Diesel"))

        ' Profil und Passwort sind beim Tarifserver angekommen
        Assert.True(admin.checkAdminPass("geheim"))
        ' Reading the client list depends on the successful password check just above.
        Dim clients = admin.getClients_Admin()
        Assert.Equal("Neue Firma GmbH", clients.Select("ClientID = '" & admin.firstRow.ClientID & "'")(0)("ClientFirma"))
    End Sub

    <Fact>
    Public Sub Server_nicht_erreichbar_bietet_Zuruecksetzen_an()
        ' The registered customer's ID is kept to prove that the reset produces a new one.
        Dim alteID = freigeschalteterClient(eAccess.Kunde).firstRow.ClientID
        Dim kundenDatei = AppDomain.CurrentDomain.BaseDirectory & "Files\customconfig.xml"
        Dim original = File.ReadAllText(kundenDatei)
        ' Redirects the server entry to a port where nothing answers, so Main cannot reach the
        ' server.
        File.WriteAllText(kundenDatei, original.Replace("localhost:8780", "localhost:9"))
        Dim zuruecksetzen As Boolean
        Try
            Dim meldungen = starten(Sub(f)
                                        Dim dlg = CType(f, frmRegisterClient)
                                        ' The reset button's visibility is recorded before
                                        ' clicking; the click removes the local access file.
                                        zuruecksetzen = dlg.btnZuruecksetzen.Visible
                                        dlg.btnZuruecksetzen.PerformClick()
                                        dlg.Close()
                                    End Sub)
            Assert.Contains(modStringKonstante.msgTarifserver_nicht_erreichbar, meldungen)
        Finally
            ' Restoring in Finally keeps the customer config intact for later tests even if Main
            ' throws.
            File.WriteAllText(kundenDatei, original)
        End Try
        Assert.True(zuruecksetzen)
        Assert.False(File.Exists(cAuthClient.ConfigFile))
        ' Der zweite Versuch legt die Clientkonfiguration mit neuer ClientID wieder an.
        Assert.NotEqual(alteID, cClientConfiguration.getConfig.ClientID)
    End Sub
End Class
