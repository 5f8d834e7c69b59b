Imports Tarifrechner.wsTarifrechner

''' <summary>
''' Hauptfenster: die Eingaben einer Sendung (an ein cLieferung gebunden), die Ansicht des Eigentümers
''' und ein Panel je Partner der Preisliste.
''' </summary>
Public Class frmTarifrechner
    Inherits System.Windows.Forms.Form

    Private ReadOnly authClient As cAuthClient
    ''' <summary>
    ''' Created with the form, so lieferung.partners already holds the partners when the constructor
    ''' builds one panel per partner. WithEvents lets the handlers below react to its events.
    ''' </summary>
    Friend WithEvents lieferung As New cLieferung
    Private WithEvents entfernung As New cEntfernung

    Friend WithEvents txtPLZ As New TextBox With {.Width = 70, .MaxLength = 5}
    Friend lblOrt As New Label With {.AutoSize = True, .MaximumSize = New Size(330, 0)}
    Friend WithEvents txtKG As New TextBox With {.Width = 70}
    ''' <summary>
    ''' Minimum 1 keeps the stacking factor passed to lieferung.stapel at 1 or more.
    ''' </summary>
    Friend WithEvents numStapel As New NumericUpDown With {.Width = 50, .Minimum = 1, .Maximum = 10, .Value = 1}
    Friend WithEvents dgvPaket As New PaketGrid With {.Width = 330, .Height = 140}
    Friend WithEvents cboZustellungBis As New ComboBox With {.Width = 200, .DropDownStyle = ComboBoxStyle.DropDownList}
    ''' <summary>
    ''' Keyed by the cLieferung property that zuschlagGeaendert sets through CallByName.
    ''' </summary>
    Friend ReadOnly chkZuschlag As New Dictionary(Of String, CheckBox)
    Friend ucOwner As New ucPartner_Owneransicht
    Friend ReadOnly ucPartners As New List(Of ucPartner)
    ''' <summary>
    ''' False until the constructor is done. Events raised while the controls are set up, such as
    ''' the one from binding cboZustellungBis, then skip berechnen before the panels and the diesel
    ''' surcharge exist.
    ''' </summary>
    Private mitBerechnen As Boolean

    Public Sub New(authClient As cAuthClient, access As eAccess)
        Me.authClient = authClient
        Dim kunde = cCustomerConfiguration.getConfig
        Me.Text = "Tarifrechner"
        Me.Icon = cCustomerConfiguration.getIcon(kunde.Customer)
        Me.Size = New Size(1060, 720)

        Dim menu As New MenuStrip
        Dim extras As New ToolStripMenuItem("Extras")
        extras.DropDownItems.Add("Profil bearbeiten", Nothing, Sub() frmRegisterClient.showRegister(authClient, True, False))
        extras.DropDownItems.Add("Admin-Passwort ändern", Nothing, Sub()
                                                                       Using dlg As New frmChangePass(authClient, True)
                                                                           dlg.ShowDialog(Me)
                                                                       End Using
                                                                   End Sub)
        menu.Items.Add(extras)

        Dim eingaben As New FlowLayoutPanel With {.Dock = DockStyle.Left, .Width = 350, .FlowDirection = FlowDirection.TopDown, .WrapContents = False, .AutoScroll = True}
        eingaben.Controls.AddRange({New Label With {.Text = "PLZ:", .AutoSize = True}, txtPLZ, lblOrt,
                                    New Label With {.Text = "Gewicht (kg):", .AutoSize = True}, txtKG,
                                    New Label With {.Text = "Stapelfaktor:", .AutoSize = True}, numStapel,
                                    New Label With {.Text = "Packstücke:", .AutoSize = True}, dgvPaket})
        ' Eigenschaft von cLieferung und Beschriftung
        For Each zuschlag In {("Sonderfahrt", "Sonderfahrt"), ("AnlieferungAirline", "Anlieferung Airline"), ("Hebebuehne", "Hebebühne"),
                              ("Gefahrgut", "Gefahrgut"), ("Roentgen", "Röntgen"), ("Sniffing", "Sniffing"), ("Nachnahme", "Nachnahme"),
                              ("Kewill", "Kewill"), ("Befoerderungspapier", "Beförderungspapier")}
            Dim chk As New CheckBox With {.Text = zuschlag.Item2, .AutoSize = True}
            ' Each pass creates its own chk and tuple, so every handler reads its own box. A key
            ' that is not a settable property of cLieferung fails only at the first click, inside
            ' CallByName.
            AddHandler chk.CheckedChanged, Sub() zuschlagGeaendert(zuschlag.Item1, chk.Checked)
            chkZuschlag.Add(zuschlag.Item1, chk)
            eingaben.Controls.Add(chk)
        Next
        eingaben.Controls.AddRange({New Label With {.Text = "Zustellung bis:", .AutoSize = True}, cboZustellungBis})
        ' Binding raises SelectedIndexChanged, so lieferung.ZustellungBis receives the first
        ' value, KEIN, while berechnen is still blocked.
        cboZustellungBis.DataSource = [Enum].GetValues(GetType(eZustellungBis))

        Dim ansicht As New FlowLayoutPanel With {.Dock = DockStyle.Fill, .FlowDirection = FlowDirection.TopDown, .WrapContents = False, .AutoScroll = True}
        ucOwner.setCustomer(kunde)
        ucOwner.setAccessMode(access)
        ansicht.Controls.Add(ucOwner)
        For Each partner In lieferung.partners.Values
            Dim uc As New ucPartner
            uc.Partner = partner
            uc.setTheme(kunde)
            uc.Visible = False
            ucPartners.Add(uc)
            ansicht.Controls.Add(uc)
        Next

        ' WinForms docks the last added control first. So the menu takes the top, eingaben the
        ' left strip below it, and ansicht fills the rest. If ansicht were added last, it would
        ' fill the whole form under the others.
        Controls.Add(ansicht)
        Controls.Add(eingaben)
        Controls.Add(menu)
        MainMenuStrip = menu
        ' PaketGrid casts its DataSource to DataTable under Mono, so lieferung.Paket has to stay a
        ' DataTable.
        dgvPaket.DataSource = lieferung.Paket
        ' The ValueChanged handler only runs on later changes, so the starting value 1 is copied
        ' here.
        lieferung.stapel = CInt(numStapel.Value)
        ' Erst nach dem Aufbau von ucOwner: dessen InitializeComponent schreibt die 9 % des Designers hinein.
        globalen.clientDieselZuschlag = authClient.getDieselzuschlag()
        mitBerechnen = True
        berechnen()
    End Sub

    Private Sub zuschlagGeaendert(zuschlag As String, wert As Boolean)
        ' Sets the property named by zuschlag; for example, zuschlag "Hebebuehne" with wert True
        ' sets lieferung.Hebebuehne to True.
        CallByName(lieferung, zuschlag, CallType.Let, wert)
        If zuschlag = "Sonderfahrt" Then
            ucOwner.AppearanceSonderfahrt(wert)
            ' The distance is requested only when the surcharge is switched on and the PLZ has
            ' five characters. The answer comes back later through
            ' entfernung_EntfernungGetComplete, which calculates again.
            If wert AndAlso lieferung.PLZ.Length = 5 Then entfernung.GetEntfernung(lieferung.PLZ)
        End If
        berechnen()
    End Sub

    Private Sub berechnen()
        If Not mitBerechnen Then Exit Sub
        ' The owner view follows partner 1 for Nahverkehr and partner 2 otherwise. If that ID is
        ' not in partners, ucOwner keeps its previous partner and is not recomputed.
        Dim id = If(lieferung.isNahverkehr, 1, 2)
        If lieferung.partners.ContainsKey(id) Then
            ucOwner.partner = lieferung.partners(id)
            ucOwner.compute()
        End If
        For Each uc In ucPartners
            uc.compute()
        Next
    End Sub

    Private Sub txtPLZ_TextChanged(sender As Object, e As EventArgs) Handles txtPLZ.TextChanged
        ' There is no berechnen here; the form recalculates in lieferung_PLZ_Changed.
        lieferung.PLZ = txtPLZ.Text
    End Sub

    Private Sub txtKG_TextChanged(sender As Object, e As EventArgs) Handles txtKG.TextChanged
        ' Empty or non-numeric text counts as 0 kg. IsNumeric and CDbl use the current culture, so
        ' under German settings "12,5" gives 12.5.
        lieferung.KG = If(IsNumeric(txtKG.Text), CDbl(txtKG.Text), 0)
    End Sub

    Private Sub numStapel_ValueChanged(sender As Object, e As EventArgs) Handles numStapel.ValueChanged
        lieferung.stapel = CInt(numStapel.Value)
    End Sub

    Private Sub cboZustellungBis_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboZustellungBis.SelectedIndexChanged
        lieferung.ZustellungBis = CType(cboZustellungBis.SelectedItem, eZustellungBis)
        berechnen()
    End Sub

    Private Sub dgvPaket_DataBindingComplete(sender As Object, e As DataGridViewBindingCompleteEventArgs) Handles dgvPaket.DataBindingComplete
        ' Contains is checked because the columns come from the bound table, and a missing name
        ' would otherwise fail.
        For Each spalte In {"ID", "Laenge_Inch", "Breite_Inch", "Hoehe_Inch"}
            If dgvPaket.Columns.Contains(spalte) Then dgvPaket.Columns(spalte).Visible = False
        Next
    End Sub

    Private Sub dgvPaket_CellValueChanged(sender As Object, e As DataGridViewCellEventArgs) Handles dgvPaket.CellValueChanged
        ' Static, so it keeps its value between calls. Cell writes made by calculateDatagridrow
        ' raise this event again, and the flag makes those nested calls return at once.
        Static rechnet As Boolean
        ' Skips header cells (RowIndex -1) and the placeholder row for new entries.
        If rechnet OrElse e.RowIndex < 0 OrElse dgvPaket.Rows(e.RowIndex).IsNewRow Then Exit Sub
        rechnet = True
        cPaket.calculateDatagridrow(dgvPaket.Rows(e.RowIndex))
        ' Commits the pending edit of the current row to lieferung.Paket, so the recalculation
        ' that follows works with the new cell values.
        BindingContext(lieferung.Paket).EndCurrentEdit()
        rechnet = False
        lieferung.volumenGewichtMayChanged()
    End Sub

    Private Sub lieferung_PLZ_Changed() Handles lieferung.PLZ_Changed
        lblOrt.Text = lieferung.getPLZOrtString()
        If lieferung.Sonderfahrt AndAlso lieferung.PLZ.Length = 5 Then entfernung.GetEntfernung(lieferung.PLZ)
        berechnen()
    End Sub

    Private Sub lieferung_Volumen_Gewicht_Changed() Handles lieferung.Volumen_Gewicht_Changed
        ' Röntgen and Sniffing are refreshed before berechnen, so the prices see their current
        ' state.
        lieferung.refreshRoentgen()
        lieferung.refreshSniffing()
        berechnen()
    End Sub

    ''' <summary>
    ''' Kommt aus dem Hintergrund-Thread von cEntfernung.
    ''' </summary>
    Private Sub entfernung_EntfernungGetComplete(meter As Double, erfolg As Boolean, fehler As String) Handles entfernung.EntfernungGetComplete
        ' BeginInvoke runs the block on the UI thread without making the calling thread wait.
        BeginInvoke(New Action(Sub()
                                   If erfolg Then
                                       lieferung.Entfernung = meter
                                       berechnen()
                                   Else
                                       MsgBox("Entfernung konnte nicht ermittelt werden: " & fehler, MsgBoxStyle.Exclamation)
                                   End If
                               End Sub))
    End Sub

    ''' <summary>
    ''' Raster der Packstücke. Monos DataGridView legt beim Betreten der neuen Zeile über AddNew eine
    ''' Zeile an, übernimmt sie dabei mit ihren Vorgabewerten in die Tabelle und schreibt die Eingaben in
    ''' eine zweite. Unter Mono entsteht die Zeile der Tabelle deshalb erst mit der ersten Eingabe.
    ''' </summary>
    Friend Class PaketGrid
        Inherits DataGridView
        ''' <summary>
        ''' Type.GetType finds Mono.Runtime only when running on Mono.
        ''' </summary>
        Private Shared ReadOnly unterMono As Boolean = Type.GetType("Mono.Runtime") IsNot Nothing

        Protected Overrides Sub OnUserAddedRow(e As DataGridViewRowEventArgs)
            ' Under Mono, UserAddedRow and its handlers are skipped; OnCellBeginEdit adds the row
            ' instead.
            If Not unterMono Then MyBase.OnUserAddedRow(e)
        End Sub

        Protected Overrides Sub OnCellBeginEdit(e As DataGridViewCellCancelEventArgs)
            If Not unterMono OrElse Not Rows(e.RowIndex).IsNewRow Then
                MyBase.OnCellBeginEdit(e)
                Exit Sub
            End If
            ' The edit on the placeholder row is cancelled and a real row is added to the table.
            ' For example, with two rows the new one gets index 2 and the placeholder moves to 3.
            e.Cancel = True
            Dim tabelle = CType(DataSource, DataTable)
            tabelle.Rows.Add(tabelle.NewRow())
            ' Mono hängt die Zeile hinter die neue Zeile; diese kommt wieder ans Ende.
            AllowUserToAddRows = False
            AllowUserToAddRows = True
            ' NewRowIndex - 1 is the row just added; BeginEdit(True) selects the cell's content.
            CurrentCell = Rows(NewRowIndex - 1).Cells(e.ColumnIndex)
            BeginEdit(True)
        End Sub
    End Class
End Class
