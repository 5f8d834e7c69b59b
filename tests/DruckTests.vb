Imports System.Windows.Forms

''' <summary>
''' Transportauftrag drucken, wie die Eigentümeransicht ihn öffnet: frmAuftragPrint rendert
''' rptAuftrag.rdlc zu einem PDF im Anwendungsordner.
''' </summary>
Public Class DruckTests

    ''' <summary>
    ''' xUnit builds a new instance of this class for every test, so the test environment is
    ''' prepared again before each test.
    ''' </summary>
    Public Sub New()
        Testumgebung.Vorbereiten()
    End Sub

    ''' <summary>
    ''' Registers this machine's client the way a customer does: it sends the MAC rows with company,
    ''' contact name and fax, lets the operator grant Kunde through BetreiberSetztZugang, and then
    ''' checks that authorize returns Kunde. The order matters, because authorize only reports the
    ''' level that was granted before it.
    ''' </summary>
    Private Shared Sub registrieren(Optional fax As String = "069 1234")
        Dim auth = neuerClient()
        Dim mac = cAuthClient.getMACAdresses
        For Each row As dsConfig.dtMACRow In mac.Rows
            row.ClientFirma = "Muster GmbH"
            row.ClientName = "Erika Muster"
            ' Passing fax:=Nothing leaves the fax column null; the last test uses this to get a
            ' profile that is not complete.
            If fax Is Nothing Then row.SetClientFaxNull() Else row.ClientFax = fax
        Next
        Assert.Equal(eAuthResponse.OK, auth.requestAuth(mac))
        BetreiberSetztZugang(auth.firstRow.ClientID, eAccess.Kunde)
        Assert.Equal(eAccess.Kunde, auth.authorize())
    End Sub

    ''' <summary>
    ''' Drückt "Drucken" in der Eigentümeransicht, füllt das Auftragsformular und erstellt das PDF.
    ''' Gibt den Text des neuen PDFs zurück (Nothing, wenn keines entstand).
    ''' </summary>
    Private Shared Function drucken(l As cLieferung, helfer As Func(Of Action(Of Form), Dialoghelfer), ByRef meldungen As List(Of String)) As String
        ' Starting one second early still accepts a PDF written in the same second as the click,
        ' even when its LastWriteTime is rounded down.
        Dim start = Now.AddSeconds(-1)
        Using uc As New ucPartner_Owneransicht
            uc.partner = l.partners(2)
            uc.compute()
            ' The helper gets every window except message boxes. Any window other than the print
            ' form is closed without input. The print form is filled, its preview button writes
            ' the PDF, and then it is closed, which lets the print click return.
            Using h = helfer(Sub(f)
                                 Dim druck = TryCast(f, frmAuftragPrint)
                                 If druck Is Nothing Then
                                     f.Close()
                                     Exit Sub
                                 End If
                                 druck.txtLade_Firma.Text = "Lager Nord"
                                 druck.txtLade_Strasse.Text = "Hauptstr. 1"
                                 druck.txtLade_PLZ.Text = "60311"
                                 druck.txtLade_Ort.Text = "Frankfurt"
                                 ' The unloading street stays empty, so the first test expects
                                 ' "Kunde Sued /  / 80331 Muenchen" with an empty middle part.
                                 druck.txtEntlade_Firma.Text = "Kunde Sued"
                                 druck.txtEntlade_PLZ.Text = "80331"
                                 druck.txtEntlade_Ort.Text = "Muenchen"
                                 druck.txtGefahrengut_Klasse.Text = "3"
                                 druck.txtGefahrengut_UNNr.Text = "1203"
                                 druck.txtGefahrengut_Beschreibung.Text = "Benzin"
                                 druck.optNachnahme_Bar.Checked = True
                                 druck.txtNachnahme_Betrag.Text = "150"
                                 druck.btnPrintPreview.PerformClick()
                                 druck.Close()
                             End Sub)
                uc.btnDrucken.PerformClick()
                ' The list is taken before the helper is disposed; Dispose does not clear
                ' Meldungen, so the caller can still read it afterwards.
                meldungen = h.Meldungen
            End Using
        End Using
        ' The newest Auftrag_*.pdf written since start counts as the result. If there is none, the
        ' method returns Nothing, which the failure tests expect.
        Dim pdf = New DirectoryInfo(AppDomain.CurrentDomain.BaseDirectory).GetFiles("Auftrag_*.pdf").
            Where(Function(f) f.LastWriteTime >= start).OrderBy(Function(f) f.LastWriteTime).LastOrDefault()
        If pdf Is Nothing Then Return Nothing
        ' Code page 1252 turns each byte into one character, so the PDF's text strings can be
        ' searched. Deleting the file keeps a second call in the same second from finding this PDF
        ' again.
        Dim inhalt = System.Text.Encoding.GetEncoding(1252).GetString(File.ReadAllBytes(pdf.FullName))
        pdf.Delete()
        Return inhalt
    End Function

    Private Shared Function lieferung() As cLieferung
        ' The expected lines "Gesamtgewicht: 250 kg", "Menge: 1" and "1 Paket (40x50x30 cm)" come
        ' from these arguments.
        Return LieferungTests.neueLieferung("60311", 250, {1, 50, 40, 30})
    End Function

    <Fact>
    Public Sub Auftrag_wird_mit_geladener_Vorlage_als_PDF_gedruckt()
        registrieren()
        ' With no template in the app folder, printing must first download it; the message and the
        ' file existing afterwards prove that this happened.
        File.Delete(globalen.mapFileToAppFolder("rptAuftrag.rdlc"))
        Dim meldungen As List(Of String) = Nothing
        Dim pdf = drucken(lieferung(), Function(a) New Dialoghelfer(a), meldungen)

        Assert.Contains(modStringKonstante.msgVorlageFuerAuftragWirdHeruntergeladen, meldungen)
        Assert.True(File.Exists(globalen.mapFileToAppFolder("rptAuftrag.rdlc")))
        Assert.NotNull(pdf)
        Assert.StartsWith("%PDF-", pdf)
        ' Parentheses inside a PDF text string are escaped with a backslash, hence the \( \) in
        ' the Ware line. With freight 80.00 and a surcharge rate of 0.09, the surcharge is 7.20
        ' and the price is 87.20, all formatted through msgX_N2_Euro.
        For Each zeile In {"Firma: Muster GmbH", "AnsprechpartnerName: Erika Muster", "FirmaFax: 069 1234",
                           "Ladestelle: Lager Nord / Hauptstr. 1 / 60311 Frankfurt", "Entladestelle: Kunde Sued /  / 80331 Muenchen",
                           "Gesamtgewicht: 250 kg", "Menge: 1", "Ware: 1 Paket \(40x50x30 cm\)",
                           "Frachtpreis: " & String.Format(modStringKonstante.msgX_N2_Euro, 80.0),
                           "Dieselzuschlag: " & String.Format(modStringKonstante.msgX_N2_Euro, 80 * 0.09),
                           "Preis: " & String.Format(modStringKonstante.msgX_N2_Euro, 80 * 1.09)}
            Assert.Contains("(" & zeile & ")", pdf)
        Next
    End Sub

    <Fact>
    Public Sub Gefahrgut_und_Nachnahme_nur_wenn_die_Sendung_sie_hat()
        registrieren()
        Dim meldungen As List(Of String) = Nothing
        Dim l = lieferung()
        Dim ohne = drucken(l, Function(a) New Dialoghelfer(a), meldungen)
        ' The print form was filled with dangerous-goods and cash-on-delivery data, but the
        ' delivery has neither flag set, so the PDF shows "-" and empty fields.
        Assert.Contains("(Gefahrengut_Beschreibung: -)", ohne)
        Assert.Contains("(Nachnahme_Betrag: )", ohne)
        Assert.Contains("(Nachname_Art: )", ohne)

        l.Gefahrgut = True
        l.Nachnahme = True
        ' The same delivery with both flags set now takes over the form values: class 3, UN number
        ' 1203 and 150 euros in cash.
        Dim mit = drucken(l, Function(a) New Dialoghelfer(a), meldungen)
        Assert.Contains("(Gefahrengut_Beschreibung: Klasse 3, UN-Nr. 1203: Benzin)", mit)
        Assert.Contains("(Nachnahme_Betrag: " & String.Format(modStringKonstante.msgX_N2_Euro, 150.0) & ")", mit)
        Assert.Contains("(Nachname_Art: Bar)", mit)
    End Sub

    <Fact>
    Public Sub unlesbare_Vorlage_meldet_den_Fehler_und_oeffnet_kein_PDF()
        registrieren()
        ' A template that cannot be read as a report. The Finally deletes it even when the
        ' assertion fails, so later tests do not inherit a broken file.
        File.WriteAllText(globalen.mapFileToAppFolder("rptAuftrag.rdlc"), "kaputt")
        Dim meldungen As List(Of String) = Nothing
        Try
            Assert.Null(drucken(lieferung(), Function(a) New Dialoghelfer(a), meldungen))
        Finally
            File.Delete(globalen.mapFileToAppFolder("rptAuftrag.rdlc"))
        End Try
        ' Formatting with an empty argument gives the message text without its error detail, so
        ' StartsWith matches whatever detail follows. The second check shows that no attempt to
        ' display a PDF was made.
        Assert.Contains(meldungen, Function(m) m.StartsWith(String.Format(modStringKonstante.msgPDF_Datei_konnte_nicht_erstellt_werden_Fehlermeldung, "")))
        Assert.DoesNotContain(meldungen, Function(m) m.StartsWith(String.Format(modStringKonstante.msgPDF_Datei_konnte_nicht_angezeigt_werden_Fehler_X, "")))
    End Sub

    <Fact>
    Public Sub unvollstaendiges_Profil_fragt_nach_und_Abbrechen_bricht_den_Druck_ab()
        registrieren(fax:=Nothing)
        Dim meldungen As List(Of String) = Nothing
        Dim profilDialog As Boolean
        ' The profile dialog is recorded and closed, which counts as cancelling; every other
        ' window goes to the normal fill-in action a.
        Dim pdf = drucken(lieferung(), Function(a) New Dialoghelfer(Sub(f)
                                                                        If TypeOf f Is frmRegisterClient Then
                                                                            profilDialog = True
                                                                            f.Close()
                                                                        Else
                                                                            a(f)
                                                                        End If
                                                                    End Sub), meldungen)
        Assert.True(profilDialog)
        Assert.Contains(modStringKonstante.msgIhre_Daten_sind_nicht_vollständig_Bitte_geben_Sie_Ihre_Daten_ein, meldungen)
        Assert.Contains(modStringKonstante.msgDruckvorgangWurdeAbgebrochen, meldungen)
        Assert.Null(pdf)
    End Sub
End Class
