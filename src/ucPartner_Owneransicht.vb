''' <summary>
''' A user control that shows the price breakdown for one partner's delivery. It has no data of its
''' own: compute reruns the partner's calculation, then fills the weight and volume fields, picks
''' the transport label and info tooltip, checks the input and shows freight, diesel surcharge and
''' total. setAccessMode should run before compute, because the stored access level decides whether
''' the surcharge control is shown and whether the freight price can be typed over. Editing the
''' freight price writes back into the partner and refreshes the totals. Changing the surcharge
''' percentage updates the shared global rate and recomputes.
''' </summary>
Public Class ucPartner_Owneransicht
    ''' <summary>
    ''' Must be assigned before compute; while it is Nothing, compute and both freight-price
    ''' handlers do nothing.
    ''' </summary>
    Public partner As cPartner

   
    ''' <summary>
    ''' Set from partner.preis_VolGew on each compute that gets past the guards.
    ''' </summary>
    Public Property Preis As Double
    ''' <summary>
    ''' Holds the enum's default value until setAccessMode is called.
    ''' </summary>
    Private mAccess As wsTarifrechner.eAccess

    ''' <summary>
    ''' True only for Admin or Mitarbeiter; the same test makes the freight price editable in
    ''' setAccessMode.
    ''' </summary>
    Private Function isDieselzuschlagManuell() As Boolean

        Return mAccess = wsTarifrechner.eAccess.Admin Or mAccess = wsTarifrechner.eAccess.Mitarbeiter
    End Function

    Public Sub compute()
        Dim _Dieselzuschlag As Double

        If (partner Is Nothing) Then Exit Sub
        If (partner.lieferung Is Nothing) Then Exit Sub

        'Berechnung mit id
        partner.compute()
        Dim gueltigeVolumengewicht As wsTarifrechner.dsPreisliste.PreislisteRow = partner.gueltigeVolumengewicht
        Preis = partner.preis_VolGew
        'FÜLLEN

        txtTotalVolumen.Text = partner.lieferung.Volumengewicht().ToString("N0")
        txtLademeter.Text = partner.lieferung.preisManager.getLademeter(partner.lieferung.stapel).ToString("N2")
        txt_m3.Text = partner.lieferung.cbm.ToString("N2")

        'Berechnung Dieselzuschlag
        If partner.partner.ID = cPartner.PartnerDieselzuschlag Then
            _Dieselzuschlag = globalen.clientDieselZuschlag
            numDieselzuschlag.Enabled = True
        Else
            numDieselzuschlag.Enabled = False
            _Dieselzuschlag = 0
        End If
        If isDieselzuschlagManuell() Then
            lblDieselzuschlag.Text = "Dieselzuschlag:"
            ' A global rate of 0.12 shows as 12. If this changes the value, ValueChanged fires and
            ' calls compute again; that second pass sets the same value, so no further event
            ' follows.
            numDieselzuschlag.Value = CDec(globalen.clientDieselZuschlag * 100)
        Else
            ' A surcharge partner at rate 0.12 reads "Dieselzuschlag (12%):"; any other partner
            ' reads "(0%)".
            lblDieselzuschlag.Text = String.Format("Dieselzuschlag ({0}%):", _Dieselzuschlag * 100)
        End If

        ' This case is tested before the airline case, so heavy long-distance freight always gets
        ' the red icon. A counted weight of exactly 2500 falls through to the branches below.
        If partner.lieferung.isNahverkehr = False And partner.lieferung.GewichtAngerechnet >= 2501 Then
            'Fernverkehr
            lblPartnerName.Text = "Fernverkehr"
            lblInfoImportExportZustell.Text = cCustomerConstants.InfoExport_Fern_Gewicht2500_Label
            setTooltipInfo(cCustomerConstants.InfoExport_Fern_Gewicht2500_TooltipTitel, _
                           cCustomerConstants.InfoExport_Fern_Gewicht2500_TooltipInhalt)
            picInfo.Image = Global.Tarifrechner.My.Resources.Resources.info_rot

        ElseIf partner.lieferung.AnlieferungAirline Then
            ' In both the airline and the non-airline branch, partner ID 1 is treated as
            ' Nahverkehr and every other ID as Fernverkehr.
            If partner.partner.ID = 1 Then
                'Nahverkehr
                lblPartnerName.Text = "Nahverkehr"
                lblInfoImportExportZustell.Text = cCustomerConstants.InfoExport_Airline_Nah_Label
                setTooltipInfo(cCustomerConstants.InfoExport_Airline_Nah_TooltipTitel, _
                               cCustomerConstants.InfoExport_Airline_Nah_TooltipInhalt)
                picInfo.Image = Global.Tarifrechner.My.Resources.Resources.info
            Else
                'Fernverkehr
                lblPartnerName.Text = "Fernverkehr"
                lblInfoImportExportZustell.Text = cCustomerConstants.InfoExport_Airline_Fern_Label
                setTooltipInfo(cCustomerConstants.InfoExport_Airline_Fern_TooltipTitel, _
                               cCustomerConstants.InfoExport_Airline_Fern_TooltipInhalt)
                picInfo.Image = Global.Tarifrechner.My.Resources.Resources.info
            End If
        Else
            If partner.partner.ID = 1 Then
                'Nahverkehr
                lblPartnerName.Text = "Nahverkehr"
                lblInfoImportExportZustell.Text = cCustomerConstants.InfoImport_NICHTAirline_Nah_Label
                setTooltipInfo(cCustomerConstants.InfoImport_NICHTAirline_Nah_TooltipTitel, _
                               cCustomerConstants.InfoImport_NICHTAirline_Nah_TooltipInhalt)
                picInfo.Image = Global.Tarifrechner.My.Resources.Resources.info
            Else
                'Fernverkehr
                lblPartnerName.Text = "Fernverkehr"
                lblInfoImportExportZustell.Text = cCustomerConstants.InfoImport_NICHTAirline_Fern_Label
                setTooltipInfo(cCustomerConstants.InfoImport_NICHTAirline_Fern_TooltipTitel, _
                               cCustomerConstants.InfoImport_NICHTAirline_Fern_TooltipInhalt)
                picInfo.Image = Global.Tarifrechner.My.Resources.Resources.info
            End If
        End If

       
        lblInfoImportExportZustell.Visible = True
        picInfo.Visible = True
        txtGesPaket.Text = partner.lieferung.AnzahlPaket.ToString


        'Info löschen
        lblInfo.Text = ""
        'Bedingungen überprüfen
        If partner.lieferung.KG = 0 Then
            lblInfo.Text += "Bitte geben Sie Gewicht(KG) ein."
            txtGesPreis.Text = "-"
            txtFrachtpreis.Text = "-"
            txtDieselzuschlag.Text = "-"
        ElseIf partner.lieferung.AnzahlPaket = 0 And partner.lieferung.Sonderfahrt = False Then
            lblInfo.Text += "Bitte geben Sie midestens ein Paket ein."
            txtGesPreis.Text = "-"
            txtFrachtpreis.Text = "-"
            txtDieselzuschlag.Text = "-"
        ElseIf gueltigeVolumengewicht Is Nothing And Not (partner.lieferung.Sonderfahrt And partner.lieferung.KG <= 1000) Then
            'kein preis gefunden! oder Gewicht zu groß
            lblInfo.Text += "Keine passende Zone oder Gesamtgewicht"

            txtGesPreis.Text = "-"
            txtFrachtpreis.Text = "-"
            txtDieselzuschlag.Text = "-"
        Else
            ' In a Sonderfahrt the price row may be Nothing, so its zone is not read here.
            If partner.lieferung.Sonderfahrt = True Then
                lblInfo.Text += "Sonderfahrt"
                txtFrachtpreis.Text = "-"
                showDieselzuschlagUndGesamtpreis()
            Else
                ' The row cannot be Nothing here, because a non-Sonderfahrt without a row was
                ' caught above.
                lblInfo.Text += "Zone: " & gueltigeVolumengewicht.Zone
                'Frachtkosten
                txtFrachtpreis.Text = partner.preis_VolGew.ToString("N2")
                'dieselzuschlag, umsatzsteuer und gesamt
                showDieselzuschlagUndGesamtpreis()
            End If

        End If

        ' Pads with X and cuts to five characters: "123" becomes "123XX" and "1234567" becomes
        ' "12345".
        lblInfo.Text += vbCrLf & "PLZ: " & (partner.lieferung.PLZ & "XXXXX").Substring(0, 5) & vbCrLf


    End Sub

    ''' <summary>
    ''' Called from compute and after a manual freight-price edit, so the total always comes from
    ''' the partner's current figures.
    ''' </summary>
    Private Sub showDieselzuschlagUndGesamtpreis()
        
        'gesamt
        txtGesPreis.Text = partner.getPreis_Gesamt.ToString("N2")

        Dim diesel As Double
        ' A Sonderfahrt shows no surcharge amount, which matches the freight field showing "-".
        If partner.partner.ID = cPartner.PartnerDieselzuschlag And partner.lieferung.Sonderfahrt = False Then
            ' For example, a freight price of 200.00 at a rate of 0.12 gives 24.00.
            diesel = partner.preis_VolGew * globalen.clientDieselZuschlag
            txtDieselzuschlag.Text = diesel.ToString("N2")

        Else
            diesel = 0
            txtDieselzuschlag.Text = "-"
        End If
    End Sub
    ''' <summary>
    ''' Attaches the same wrapped text to both the icon and the label, so hovering over either shows
    ''' it. The title is set on ToolTip1 itself and is therefore shared by every control it serves.
    ''' </summary>
    Private Sub setTooltipInfo(ByVal toolTitle As String, ByVal toolBody As String)
        ToolTip1.ToolTipTitle = toolTitle
        ToolTip1.SetToolTip(picInfo, SplitToolTip(ToolTip1, toolBody, 50))
        ToolTip1.SetToolTip(lblInfoImportExportZustell, SplitToolTip(ToolTip1, toolBody, 50))
    End Sub
    Public Sub New()

        ' Dieser Aufruf ist für den Designer erforderlich.
        InitializeComponent()

    End Sub

    Private Sub lblInfoAGB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblInfoAGB.Click, picInfoAGB.Click
        MsgBox(cCustomerConstants.ToolTipAGB, MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "Allgemeine Geschäftsbedingungen")
    End Sub

    Private Sub numDieselzuschlag_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numDieselzuschlag.ValueChanged
        ' Writes the shared rate as a fraction (12 becomes 0.12), then recomputes so the labels
        ' and totals pick it up.
        clientDieselZuschlag = CDbl(numDieselzuschlag.Value / 100)

        compute()
    End Sub

    ''' <summary>
    ''' On leaving, valid numeric text is replaced by the partner's stored value formatted with two
    ''' decimals; text that is not numeric is left as typed.
    ''' </summary>
    Private Sub txtFrachtpreis_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFrachtpreis.Leave
        If IsNumeric(txtFrachtpreis.Text) Then
            If partner IsNot Nothing Then
                txtFrachtpreis.Text = partner.preis_VolGew.ToString("N2")

            End If
        End If
    End Sub

    ''' <summary>
    ''' This fires on every change, including text set by compute, and pushes each numeric value
    ''' into the partner before refreshing the totals. Text that IsNumeric rejects is ignored.
    ''' </summary>
    Private Sub txtFrachtpreis_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFrachtpreis.TextChanged
        If IsNumeric(txtFrachtpreis.Text) Then
            If partner IsNot Nothing Then
                partner.modifyPreisVolGew(CDbl(txtFrachtpreis.Text))
                showDieselzuschlagUndGesamtpreis()
            End If
        End If
    End Sub

    Public Sub setCustomer(ByVal CustomerConfig As dsClientConfig.dtCustomerConfigRow)
        'Ttips
        ttipAGB.SetToolTip(picInfoAGB, SplitToolTip(ToolTip1, cCustomerConstants.ToolTipAGB, 90))
        ttipAGB.SetToolTip(lblInfoAGB, SplitToolTip(ToolTip1, cCustomerConstants.ToolTipAGB, 90))
        lblInfoAGB.Text = cCustomerConstants.InfoAgb
    End Sub


    ''' <summary>
    ''' Disables the measurement and price fields while a Sonderfahrt is selected.
    ''' </summary>
    Public Sub AppearanceSonderfahrt(ByVal istSonderfahrt As Boolean)
        txtTotalVolumen.Enabled = Not istSonderfahrt
        txt_m3.Enabled = Not istSonderfahrt
        txtLademeter.Enabled = Not istSonderfahrt
        txtGesPaket.Enabled = Not istSonderfahrt
        txtFrachtpreis.Enabled = Not istSonderfahrt
        txtDieselzuschlag.Enabled = Not istSonderfahrt

    End Sub

    Public Sub setAccessMode(ByVal accesMode As wsTarifrechner.eAccess)
        mAccess = accesMode
        ' The freight price can be typed over only by Admin or Mitarbeiter; for everyone else it
        ' stays read-only.
        txtFrachtpreis.ReadOnly = Not (mAccess = wsTarifrechner.eAccess.Admin Or mAccess = wsTarifrechner.eAccess.Mitarbeiter)

        If isDieselzuschlagManuell() Then
            numDieselzuschlag.Visible = True
            ' Puts the label 4 pixels to the left of the visible control. When the control is
            ' hidden, the label is right-aligned to where the control's right edge would be.
            lblDieselzuschlag.Left = numDieselzuschlag.Left - lblDieselzuschlag.Width - 4
        Else
            numDieselzuschlag.Visible = False
            lblDieselzuschlag.Left = numDieselzuschlag.Left + numDieselzuschlag.Width - lblDieselzuschlag.Width
        End If
    End Sub

    Private Sub btnDrucken_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnDrucken.Click
        Try

            ' The print form is shown modally for the current partner and disposed once it closes.
            Dim _print As New frmAuftragPrint(Me.partner)
            _print.ShowDialog()
            _print.Dispose()
        Catch ex As IO.FileNotFoundException
            'Verzeichniss nicht gefunden!
            'oder Datei nicht gefunden
            Dim au As New frmAutoupdate(False)
            au.Show()
            au.installReports()
        Catch ex As Exception
            ' Any other failure is logged instead of being shown to the user.
            AddErrorLog(Me, System.Reflection.MethodBase.GetCurrentMethod, ex, ex.GetType.ToString)
        End Try
       
    End Sub

End Class
