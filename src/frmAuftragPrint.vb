' Builds a transport order for one shipping partner's quote, renders it as a PDF through a local
' RDLC report, writes it to a timestamped file and opens that file. The constructor takes the
' cPartner whose delivery and prices feed the order, and sets form defaults. The preview button
' runs printToPDF, which makes sure the template file exists and calls createReportDs to merge the
' form fields, the client record from cAuthClient and the partner's figures into a single report
' row. It then loads the template, renders and writes the PDF. The e-mail checkbox is kept in step
' with a stored setting.
Imports Microsoft.Reporting.WinForms
Imports Tarifrechner.TarifrechnerReports

Public Class frmAuftragPrint

    Private partner As cPartner
    Private outputFile As String


    Public Sub New(ByVal partner As cPartner)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Me.partner = partner
        dtpLadetermin.Value = Today.AddDays(1)
        dtpEntladetermin.Value = Today.AddDays(2)
        ' The name is fixed when the form is built, with the time to the second. Each form
        ' instance therefore gets its own file, and repeated previews from the same form overwrite
        ' it, because FileMode.Create truncates.
        outputFile = mapFileToAppFolder(String.Format(AuftragPrintOutputFile, Now.ToString("yyyy-MM-dd_HH.mm.ss")))

        ' The dangerous-goods and cash-on-delivery inputs can only be edited when the partner's
        ' delivery has that flag set.
        gbGefahrengut.Enabled = partner.lieferung.Gefahrgut
        gbNachnahme.Enabled = partner.lieferung.Nachnahme

        Me.Icon = cCustomerConfiguration.getIcon(cCustomerConfiguration.getConfig.Customer)

    End Sub

    Private Property sendAsEmail As Boolean
        Get
            ' Read through Reg_Value with 1 as its second argument. The setter stores True as 1
            ' and False as 0.
            Return Reg_Value("SendAsEmail", 1)
        End Get
        Set(ByVal value As Boolean)
            Reg_Value("SendAsEmail") = IIf(value, 1, 0)
        End Set
    End Property

    Private Property OutputPath As String
        Get
            Return Reg_String("OutputPath")
        End Get
        Set(ByVal value As String)
            Reg_String("OutputPath") = value
        End Set
    End Property


    Private Sub btnPrintPreview_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrintPreview.Click
        printToPDF()
    End Sub

    Private Sub printToPDF()

        ' If the template file is missing, frmAutoupdate is asked to fetch it before the report
        ' path is set.
        If Not IO.File.Exists(mapFileToAppFolder("rptAuftrag.rdlc")) Then
            MsgBox(msgVorlageFuerAuftragWirdHeruntergeladen, vbInformation)
            Dim frmUpdate As New frmAutoupdate(True)
            frmUpdate.updateVorlage()
            frmUpdate.Close()
        End If

        Dim reportDs As AuftragDataTable = createReportDs()

        ' createReportDs returns Nothing when the user cancels client registration, so the print
        ' is stopped here.
        If reportDs Is Nothing Then
            MsgBox(msgDruckvorgangWurdeAbgebrochen, vbExclamation)
            Exit Sub
        End If

        Me.repView.LocalReport.DataSources.Clear()

        Try
            Me.repView.LocalReport.ReportPath = mapFileToAppFolder("rptAuftrag.rdlc")
        Catch ex As Exception
            AddErrorLog(Me, System.Reflection.MethodBase.GetCurrentMethod, ex, msgReport_kann_nicht_geladen_werden)
            MsgBox(String.Format(msgAuftragsvorlage_konnte_nicht_geladen_werden_Fehlermeldung_X, ex.Message), MsgBoxStyle.OkOnly)
        End Try

        ' "DataSet1" is the data source name that the template is bound to. The one-row Auftrag
        ' table is passed as its data.
        Dim ds As New ReportDataSource("DataSet1", reportDs)
        Me.repView.LocalReport.DataSources.Add(ds)
        Me.repView.SetDisplayMode(DisplayMode.PrintLayout)
        Me.repView.ShowProgress = True
        Me.repView.RefreshReport()

        Dim mimeType As String = ""
        Dim encoding As String = ""
        Dim filenameExtension As String = ""
        Dim streamids As String() = {}
        Dim warnings As Microsoft.Reporting.WinForms.Warning() = {}
        Dim bytes As Byte() = Nothing
        Dim fs As IO.FileStream = Nothing
        Dim format As String = "PDF"
        Try
            ' Renders the report to PDF bytes. The mime type, encoding, extension, stream ids and
            ' warnings come back through ByRef arguments and are not used afterwards.
            bytes = Me.repView.LocalReport.Render(
                format, "", mimeType, encoding, filenameExtension, streamids, warnings)
            fs = New IO.FileStream(outputFile, IO.FileMode.Create)
            fs.Write(bytes, 0, bytes.Length)

        Catch ex As Microsoft.Reporting.WinForms.LocalProcessingException
            AddErrorLog(Me, System.Reflection.MethodBase.GetCurrentMethod, ex.InnerException, logMsg_PDF_konnte_nicht_erstellt_werden)
            MsgBox(String.Format(msgPDF_Datei_konnte_nicht_erstellt_werden_Fehlermeldung, ex.InnerException.Message), MsgBoxStyle.OkOnly)
            Exit Sub
        Catch ex As Exception
            AddErrorLog(Me, System.Reflection.MethodBase.GetCurrentMethod, ex, logMsg_PDF_konnte_nicht_erstellt_werden)
            MsgBox(String.Format(msgPDF_Datei_konnte_nicht_erstellt_werden_Fehlermeldung, ex.Message), MsgBoxStyle.OkOnly)
            Exit Sub
        Finally
            ' Closing the stream in Finally releases the file, so the external viewer started next
            ' can open it.
            If Not IsNothing(fs) Then
                fs.Close()
                fs.Dispose()
            End If
        End Try

        Try
            ' Opens the written PDF with the program the system associates with that file type.
            Process.Start(outputFile)
        Catch ex As Exception
            AddErrorLog(Me, System.Reflection.MethodBase.GetCurrentMethod, ex, logMsgPDF_Datei_konnte_nicht_angezeigt_werden)
            MsgBox(String.Format(msgPDF_Datei_konnte_nicht_angezeigt_werden_Fehler_X, ex.Message), MsgBoxStyle.Exclamation)
        End Try


    End Sub

    Private Function createReportDs() As TarifrechnerReports.AuftragDataTable

        Dim ds As New TarifrechnerReports

        Dim dt As TarifrechnerReports.AuftragDataTable = ds.Auftrag
        ' The row is added to the table right away and then filled in place. The returned table
        ' always holds exactly this one row.
        Dim row As TarifrechnerReports.AuftragRow = dt.NewRow()
        dt.Rows.Add(row)

        row.Hinweis = txtHinweis.Text

        If optExport.Checked Then
            row.Auftragstyp = "Export"
        Else
            row.Auftragstyp = "Import"
        End If


        row.Einheit = "Stück"


        Dim mac As New cAuthClient

        ' If the first client record lacks a fax, company or name, the user is sent to
        ' registration again and again until all three are present. An AuthRequestError from
        ' registration aborts the order by returning Nothing.
        If mac.dtMAC.Rows.Count > 0 Then
            Dim client As wsTarifrechner.dsConfig.dtMACRow = mac.dtMAC.Rows.Item(0)
            While client.IsClientFaxNull Or client.IsClientFirmaNull Or client.IsClientNameNull
                MsgBox(msgIhre_Daten_sind_nicht_vollständig_Bitte_geben_Sie_Ihre_Daten_ein, vbInformation)
                If frmRegisterClient.showRegister(mac, True, False) = wsTarifrechner.eAuthResponse.AuthRequestError Then
                    Return Nothing
                End If
                ' Re-reads the first row so that data entered during registration is checked on
                ' the next pass of the loop.
                client = mac.dtMAC.Rows.Item(0)
            End While
            row.Firma = client.ClientFirma
            row.AnsprechpartnerName = client.ClientName
            row.FirmaFax = client.ClientFax

        Else
            AddLog(msgClient_Daten_sind_fehlerhaft)
            MsgBox(msgClient_Daten_sind_fehlerhaft, vbCritical)
        End If


        ' Math.Round uses banker's rounding, so 12.5 kg becomes 12 and 13.5 becomes 14.
        row.Gesamtgewicht = String.Format(msgX_kg, Math.Round(partner.lieferung.KG))
        row.Ladestelle = txtLade_Firma.Text & vbNewLine & txtLade_Strasse.Text & vbNewLine & txtLade_PLZ.Text & " " & txtLade_Ort.Text
        row.Entladestelle = txtEntlade_Firma.Text & vbNewLine & txtEntlade_Strasse.Text & vbNewLine & txtEntlade_PLZ.Text & " " & txtEntlade_Ort.Text
        row.Menge = partner.lieferung.AnzahlPaket.ToString
        row.Frachtpreis = String.Format(msgX_N2_Euro, partner.preis_VolGew)
        row.Preis = String.Format(msgX_N2_Euro, partner.getPreis_Gesamt)
        ' Only the partner whose ID equals PartnerDieselzuschlag gets a surcharge, computed as
        ' preis_VolGew times clientDieselZuschlag. For example, 200 with 0.05 gives 10, formatted
        ' as euros. All other partners show " - ".
        If partner.partner.ID = cPartner.PartnerDieselzuschlag Then
            row.Dieselzuschlag = String.Format(msgX_N2_Euro, partner.preis_VolGew * clientDieselZuschlag)
        Else
            row.Dieselzuschlag = " - "
        End If

        ' The loading term is the date text, then an optional formatted "from" time if that
        ' checkbox is ticked, then a formatted "until" time that is always added. Unloading below
        ' is built the same way.
        row.TerminLaden = dtpLadetermin.Text
        If chkLadetermin_Uhrzeit_Ab.Checked Then
            row.TerminLaden += String.Format(msgAb_X_Uhr, dtpLadetermin_Uhrzeit_Ab.Text)
        End If
        row.TerminLaden += String.Format(msgBis_X_Uhr, dtpLadetermin_Uhrzeit_Bis.Text)
        row.Lademeter = String.Format(msgX_N2_m, partner.lieferung.getLademeter)
        row.Volumengewicht = String.Format(msgX_N2_kg, partner.lieferung.Volumengewicht)
        row.Volumen_m3 = String.Format(msgX_N2_m3, partner.lieferung.cbm)
        row.TerminEntladen = dtpEntladetermin.Text
        If chkEntladetermin_Uhrzeit_Ab.Checked Then
            row.TerminEntladen += String.Format(msgAb_X_Uhr, dtpEntladetermin_Uhrzeit_Ab.Text)
        End If
        row.TerminEntladen += String.Format(msgBis_X_Uhr, dtpEntladetermin_Uhrzeit_Bis.Text)
        row.Auftragsdatum = Today.ToShortDateString

        row.Ware = paketToString(partner.lieferung)
        row.Abrechnungsreferenz = txtAbrechnungsreferenz.Text
        row.Ladereferenz = txtLadereferenz.Text
        ' Amounts that IsNumeric rejects, including an empty box, become empty text instead of
        ' failing in CDbl.
        If IsNumeric(txtNachnahme_Betrag.Text) Then
            row.Nachnahme_Betrag = String.Format(msgX_N2_Euro, CDbl(txtNachnahme_Betrag.Text))
        Else
            row.Nachnahme_Betrag = String.Empty
        End If

        If optNachnahme_Bar.Checked Then
            row.Nachname_Art = msgBar
        ElseIf optNachnahme_Scheck.Checked Then
            row.Nachname_Art = msgScheck
        Else
            row.Nachname_Art = ""
        End If

        row.Ladereferenz = txtLadereferenz.Text()
        row.Destination = txtDestination.Text
        row.Inhalt = txtInhalt.Text
        If IsNumeric(txtWarenwert.Text) Then
            row.Warenwert = String.Format(msgX_N2_Euro, CDbl(txtWarenwert.Text))
        Else
            row.Warenwert = ""
        End If

        If partner.lieferung.Gefahrgut Then
            row.Gefahrengut_Beschreibung = String.Format(msgGefahrengut_Beschreibung, txtGefahrengut_Klasse.Text, txtGefahrengut_UNNr.Text, txtGefahrengut_Beschreibung.Text)
        Else
            row.Gefahrengut_Beschreibung = "-"
        End If

        row.PosNummer = Me.txtPosNummer.Text

        row.BekannteVersender = IIf(chkLadestelleBekannt.Checked, msgBekannteVersender, "")

        ' This block decides the final cash-on-delivery values, replacing those set above. When
        ' the delivery has no cash on delivery, both fields are emptied. When it does, any choice
        ' other than cash yields msgScheck, even if neither option is checked.
        If partner.lieferung.Nachnahme Then
            row.Nachname_Art = IIf(optNachnahme_Bar.Checked, msgBar, msgScheck)

            If IsNumeric(txtNachnahme_Betrag.Text) Then
                row.Nachnahme_Betrag = String.Format(msgX_N2_Euro, CDbl(txtNachnahme_Betrag.Text))
            Else
                row.Nachnahme_Betrag = ""
            End If
        Else
            row.Nachname_Art = ""
            row.Nachnahme_Betrag = ""
        End If

        Return dt
    End Function

    ''' <summary>
    ''' Joins the delivery's package rows with ", ". For example, Colli 1 at 30x40x20 and Colli 3 at
    ''' 10x10x10 give "1 Paket (30x40x20 cm), 3 Pakete (10x10x10 cm)". No rows give an empty string.
    ''' </summary>
    Private Function paketToString(ByVal lieferung As cLieferung) As String
        Dim str As String = ""
        For Each paket As wsTarifrechner.dsPreisliste.PaketRow In lieferung.Paket.Rows
            If str <> "" Then
                str &= ", "
            End If
            ' Dimensions are written in the order width x length x height. The singular "Paket" is
            ' used only when Colli equals 1.
            str += paket.Colli.ToString + IIf(paket.Colli = 1, " Paket ", " Pakete ") + "(" + paket.Breite.ToString + "x" + paket.Laenge.ToString + "x" + paket.Hoehe.ToString + " cm)"
        Next
        Return str
    End Function

    Private Sub frmAuftragPrint_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Restores the checkbox from the stored setting. If this changes its state, CheckedChanged
        ' writes the same value back.
        chkAlsEMail.Checked = sendAsEmail
        repView.RefreshReport()
    End Sub

    Private Sub chkLadetermin_Uhrzeit_Ab_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkLadetermin_Uhrzeit_Ab.CheckedChanged
        ' The "from" time picker can only be used while its checkbox is ticked, which matches when
        ' createReportDs adds that time.
        dtpLadetermin_Uhrzeit_Ab.Enabled = chkLadetermin_Uhrzeit_Ab.Checked
    End Sub

    Private Sub chkEntladetermin_Uhrzeit_Ab_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkEntladetermin_Uhrzeit_Ab.CheckedChanged
        dtpEntladetermin_Uhrzeit_Ab.Enabled = chkEntladetermin_Uhrzeit_Ab.Checked
    End Sub

    Private Sub txtDestination_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDestination.TextChanged

    End Sub

    Private Sub chkAlsEMail_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkAlsEMail.CheckedChanged
        ' Every change of the checkbox is saved at once through the sendAsEmail property.
        sendAsEmail = chkAlsEMail.Checked
    End Sub


End Class
