<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAuftragPrint
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAuftragPrint))
        Me.optExport = New System.Windows.Forms.RadioButton()
        Me.optImport = New System.Windows.Forms.RadioButton()
        Me.txtHinweis = New System.Windows.Forms.TextBox()
        Me.btnPrintPreview = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.txtPosNummer = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtAbrechnungsreferenz = New System.Windows.Forms.TextBox()
        Me.dtpLadetermin = New System.Windows.Forms.DateTimePicker()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.chkLadestelleBekannt = New System.Windows.Forms.CheckBox()
        Me.chkLadetermin_Uhrzeit_Ab = New System.Windows.Forms.CheckBox()
        Me.txtLadestelleAirline = New System.Windows.Forms.TextBox()
        Me.txtLade_Strasse = New System.Windows.Forms.TextBox()
        Me.txtLade_Ort = New System.Windows.Forms.TextBox()
        Me.txtLade_PLZ = New System.Windows.Forms.TextBox()
        Me.txtLade_Firma = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.lblLadestelleAirline = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.dtpLadetermin_Uhrzeit_Bis = New System.Windows.Forms.DateTimePicker()
        Me.dtpLadetermin_Uhrzeit_Ab = New System.Windows.Forms.DateTimePicker()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.chkEntladetermin_Uhrzeit_Ab = New System.Windows.Forms.CheckBox()
        Me.txtEntladestelleAirline = New System.Windows.Forms.TextBox()
        Me.dtpEntladetermin_Uhrzeit_Ab = New System.Windows.Forms.DateTimePicker()
        Me.txtEntlade_Strasse = New System.Windows.Forms.TextBox()
        Me.txtEntlade_Ort = New System.Windows.Forms.TextBox()
        Me.txtEntlade_PLZ = New System.Windows.Forms.TextBox()
        Me.txtEntlade_Firma = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.lblEntladestelleAirline = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.dtpEntladetermin_Uhrzeit_Bis = New System.Windows.Forms.DateTimePicker()
        Me.dtpEntladetermin = New System.Windows.Forms.DateTimePicker()
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
        Me.repView = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.txtLadereferenz = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtDestination = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txtGefahrengut_Klasse = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.gbGefahrengut = New System.Windows.Forms.GroupBox()
        Me.txtGefahrengut_Beschreibung = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.txtGefahrengut_UNNr = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.txtNachnahme_Betrag = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.gbNachnahme = New System.Windows.Forms.GroupBox()
        Me.optNachnahme_Scheck = New System.Windows.Forms.RadioButton()
        Me.optNachnahme_Bar = New System.Windows.Forms.RadioButton()
        Me.txtInhalt = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.txtWarenwert = New System.Windows.Forms.TextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.chkAlsEMail = New System.Windows.Forms.CheckBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.gbGefahrengut.SuspendLayout()
        Me.gbNachnahme.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.SuspendLayout()
        '
        'optExport
        '
        Me.optExport.AutoSize = True
        Me.optExport.Checked = True
        Me.optExport.Location = New System.Drawing.Point(13, 19)
        Me.optExport.Name = "optExport"
        Me.optExport.Size = New System.Drawing.Size(55, 17)
        Me.optExport.TabIndex = 0
        Me.optExport.TabStop = True
        Me.optExport.Text = "Export"
        Me.optExport.UseVisualStyleBackColor = True
        '
        'optImport
        '
        Me.optImport.AutoSize = True
        Me.optImport.Location = New System.Drawing.Point(14, 42)
        Me.optImport.Name = "optImport"
        Me.optImport.Size = New System.Drawing.Size(54, 17)
        Me.optImport.TabIndex = 1
        Me.optImport.TabStop = True
        Me.optImport.Text = "Import"
        Me.optImport.UseVisualStyleBackColor = True
        '
        'txtHinweis
        '
        Me.txtHinweis.Location = New System.Drawing.Point(20, 582)
        Me.txtHinweis.Multiline = True
        Me.txtHinweis.Name = "txtHinweis"
        Me.txtHinweis.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtHinweis.Size = New System.Drawing.Size(630, 46)
        Me.txtHinweis.TabIndex = 33
        '
        'btnPrintPreview
        '
        Me.btnPrintPreview.Location = New System.Drawing.Point(547, 644)
        Me.btnPrintPreview.Name = "btnPrintPreview"
        Me.btnPrintPreview.Size = New System.Drawing.Size(101, 23)
        Me.btnPrintPreview.TabIndex = 34
        Me.btnPrintPreview.Text = "PDF"
        Me.btnPrintPreview.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(17, 566)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(47, 13)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Hinweis:"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.optImport)
        Me.GroupBox1.Controls.Add(Me.optExport)
        Me.GroupBox1.Controls.Add(Me.Label20)
        Me.GroupBox1.Controls.Add(Me.txtPosNummer)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.txtAbrechnungsreferenz)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(635, 73)
        Me.GroupBox1.TabIndex = 4
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Auftrag"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(204, 44)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(89, 13)
        Me.Label20.TabIndex = 21
        Me.Label20.Text = "Positionsnummer:"
        '
        'txtPosNummer
        '
        Me.txtPosNummer.Location = New System.Drawing.Point(321, 41)
        Me.txtPosNummer.Name = "txtPosNummer"
        Me.txtPosNummer.Size = New System.Drawing.Size(300, 20)
        Me.txtPosNummer.TabIndex = 3
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(204, 21)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(111, 13)
        Me.Label5.TabIndex = 21
        Me.Label5.Text = "Abrechnungsreferenz:"
        '
        'txtAbrechnungsreferenz
        '
        Me.txtAbrechnungsreferenz.Location = New System.Drawing.Point(321, 18)
        Me.txtAbrechnungsreferenz.Name = "txtAbrechnungsreferenz"
        Me.txtAbrechnungsreferenz.Size = New System.Drawing.Size(300, 20)
        Me.txtAbrechnungsreferenz.TabIndex = 2
        '
        'dtpLadetermin
        '
        Me.dtpLadetermin.CustomFormat = "ddddd, dd. MMMM yyyy hh:mm"
        Me.dtpLadetermin.Location = New System.Drawing.Point(68, 158)
        Me.dtpLadetermin.Name = "dtpLadetermin"
        Me.dtpLadetermin.Size = New System.Drawing.Size(232, 20)
        Me.dtpLadetermin.TabIndex = 10
        Me.dtpLadetermin.Value = New Date(2012, 7, 20, 18, 4, 0, 0)
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.chkLadestelleBekannt)
        Me.GroupBox2.Controls.Add(Me.chkLadetermin_Uhrzeit_Ab)
        Me.GroupBox2.Controls.Add(Me.txtLadestelleAirline)
        Me.GroupBox2.Controls.Add(Me.txtLade_Strasse)
        Me.GroupBox2.Controls.Add(Me.txtLade_Ort)
        Me.GroupBox2.Controls.Add(Me.txtLade_PLZ)
        Me.GroupBox2.Controls.Add(Me.txtLade_Firma)
        Me.GroupBox2.Controls.Add(Me.Label14)
        Me.GroupBox2.Controls.Add(Me.Label15)
        Me.GroupBox2.Controls.Add(Me.Label10)
        Me.GroupBox2.Controls.Add(Me.lblLadestelleAirline)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.dtpLadetermin_Uhrzeit_Bis)
        Me.GroupBox2.Controls.Add(Me.dtpLadetermin_Uhrzeit_Ab)
        Me.GroupBox2.Controls.Add(Me.dtpLadetermin)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 91)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(315, 231)
        Me.GroupBox2.TabIndex = 6
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Ladestelle"
        '
        'chkLadestelleBekannt
        '
        Me.chkLadestelleBekannt.AutoSize = True
        Me.chkLadestelleBekannt.Location = New System.Drawing.Point(68, 0)
        Me.chkLadestelleBekannt.Name = "chkLadestelleBekannt"
        Me.chkLadestelleBekannt.Size = New System.Drawing.Size(123, 17)
        Me.chkLadestelleBekannt.TabIndex = 4
        Me.chkLadestelleBekannt.Text = "Bekannte Versender"
        Me.chkLadestelleBekannt.UseVisualStyleBackColor = True
        '
        'chkLadetermin_Uhrzeit_Ab
        '
        Me.chkLadetermin_Uhrzeit_Ab.AutoSize = True
        Me.chkLadetermin_Uhrzeit_Ab.Location = New System.Drawing.Point(68, 186)
        Me.chkLadetermin_Uhrzeit_Ab.Name = "chkLadetermin_Uhrzeit_Ab"
        Me.chkLadetermin_Uhrzeit_Ab.Size = New System.Drawing.Size(45, 17)
        Me.chkLadetermin_Uhrzeit_Ab.TabIndex = 11
        Me.chkLadetermin_Uhrzeit_Ab.Text = "Von"
        Me.chkLadetermin_Uhrzeit_Ab.UseVisualStyleBackColor = True
        '
        'txtLadestelleAirline
        '
        Me.txtLadestelleAirline.Enabled = False
        Me.txtLadestelleAirline.Location = New System.Drawing.Point(68, 111)
        Me.txtLadestelleAirline.Name = "txtLadestelleAirline"
        Me.txtLadestelleAirline.Size = New System.Drawing.Size(232, 20)
        Me.txtLadestelleAirline.TabIndex = 9
        '
        'txtLade_Strasse
        '
        Me.txtLade_Strasse.Location = New System.Drawing.Point(68, 46)
        Me.txtLade_Strasse.Name = "txtLade_Strasse"
        Me.txtLade_Strasse.Size = New System.Drawing.Size(232, 20)
        Me.txtLade_Strasse.TabIndex = 6
        '
        'txtLade_Ort
        '
        Me.txtLade_Ort.Location = New System.Drawing.Point(141, 72)
        Me.txtLade_Ort.Name = "txtLade_Ort"
        Me.txtLade_Ort.Size = New System.Drawing.Size(159, 20)
        Me.txtLade_Ort.TabIndex = 8
        '
        'txtLade_PLZ
        '
        Me.txtLade_PLZ.Location = New System.Drawing.Point(68, 72)
        Me.txtLade_PLZ.Name = "txtLade_PLZ"
        Me.txtLade_PLZ.Size = New System.Drawing.Size(67, 20)
        Me.txtLade_PLZ.TabIndex = 7
        '
        'txtLade_Firma
        '
        Me.txtLade_Firma.Location = New System.Drawing.Point(68, 20)
        Me.txtLade_Firma.Name = "txtLade_Firma"
        Me.txtLade_Firma.Size = New System.Drawing.Size(232, 20)
        Me.txtLade_Firma.TabIndex = 5
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(209, 187)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(24, 13)
        Me.Label14.TabIndex = 6
        Me.Label14.Text = "Bis:"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(6, 187)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(43, 13)
        Me.Label15.TabIndex = 6
        Me.Label15.Text = "Uhrzeit:"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(6, 162)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(41, 13)
        Me.Label10.TabIndex = 6
        Me.Label10.Text = "Datum:"
        '
        'lblLadestelleAirline
        '
        Me.lblLadestelleAirline.AutoSize = True
        Me.lblLadestelleAirline.Enabled = False
        Me.lblLadestelleAirline.Location = New System.Drawing.Point(6, 114)
        Me.lblLadestelleAirline.Name = "lblLadestelleAirline"
        Me.lblLadestelleAirline.Size = New System.Drawing.Size(35, 13)
        Me.lblLadestelleAirline.TabIndex = 6
        Me.lblLadestelleAirline.Text = "Airline"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(6, 75)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(52, 13)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "PLZ / Ort"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(6, 49)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(55, 13)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "Straße, Nr"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(6, 23)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(32, 13)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "Firma"
        '
        'dtpLadetermin_Uhrzeit_Bis
        '
        Me.dtpLadetermin_Uhrzeit_Bis.CustomFormat = "HH:mm"
        Me.dtpLadetermin_Uhrzeit_Bis.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpLadetermin_Uhrzeit_Bis.Location = New System.Drawing.Point(235, 184)
        Me.dtpLadetermin_Uhrzeit_Bis.Name = "dtpLadetermin_Uhrzeit_Bis"
        Me.dtpLadetermin_Uhrzeit_Bis.ShowUpDown = True
        Me.dtpLadetermin_Uhrzeit_Bis.Size = New System.Drawing.Size(65, 20)
        Me.dtpLadetermin_Uhrzeit_Bis.TabIndex = 13
        Me.dtpLadetermin_Uhrzeit_Bis.Value = New Date(2012, 5, 21, 8, 0, 0, 0)
        '
        'dtpLadetermin_Uhrzeit_Ab
        '
        Me.dtpLadetermin_Uhrzeit_Ab.CustomFormat = "HH:mm"
        Me.dtpLadetermin_Uhrzeit_Ab.Enabled = False
        Me.dtpLadetermin_Uhrzeit_Ab.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpLadetermin_Uhrzeit_Ab.Location = New System.Drawing.Point(119, 183)
        Me.dtpLadetermin_Uhrzeit_Ab.Name = "dtpLadetermin_Uhrzeit_Ab"
        Me.dtpLadetermin_Uhrzeit_Ab.ShowUpDown = True
        Me.dtpLadetermin_Uhrzeit_Ab.Size = New System.Drawing.Size(65, 20)
        Me.dtpLadetermin_Uhrzeit_Ab.TabIndex = 12
        Me.dtpLadetermin_Uhrzeit_Ab.Value = New Date(2012, 5, 21, 8, 0, 0, 0)
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.chkEntladetermin_Uhrzeit_Ab)
        Me.GroupBox3.Controls.Add(Me.txtEntladestelleAirline)
        Me.GroupBox3.Controls.Add(Me.dtpEntladetermin_Uhrzeit_Ab)
        Me.GroupBox3.Controls.Add(Me.txtEntlade_Strasse)
        Me.GroupBox3.Controls.Add(Me.txtEntlade_Ort)
        Me.GroupBox3.Controls.Add(Me.txtEntlade_PLZ)
        Me.GroupBox3.Controls.Add(Me.txtEntlade_Firma)
        Me.GroupBox3.Controls.Add(Me.Label18)
        Me.GroupBox3.Controls.Add(Me.Label16)
        Me.GroupBox3.Controls.Add(Me.lblEntladestelleAirline)
        Me.GroupBox3.Controls.Add(Me.Label7)
        Me.GroupBox3.Controls.Add(Me.Label9)
        Me.GroupBox3.Controls.Add(Me.Label12)
        Me.GroupBox3.Controls.Add(Me.Label13)
        Me.GroupBox3.Controls.Add(Me.dtpEntladetermin_Uhrzeit_Bis)
        Me.GroupBox3.Controls.Add(Me.dtpEntladetermin)
        Me.GroupBox3.Location = New System.Drawing.Point(333, 91)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(315, 231)
        Me.GroupBox3.TabIndex = 6
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Entladestelle"
        '
        'chkEntladetermin_Uhrzeit_Ab
        '
        Me.chkEntladetermin_Uhrzeit_Ab.AutoSize = True
        Me.chkEntladetermin_Uhrzeit_Ab.Location = New System.Drawing.Point(68, 188)
        Me.chkEntladetermin_Uhrzeit_Ab.Name = "chkEntladetermin_Uhrzeit_Ab"
        Me.chkEntladetermin_Uhrzeit_Ab.Size = New System.Drawing.Size(45, 17)
        Me.chkEntladetermin_Uhrzeit_Ab.TabIndex = 20
        Me.chkEntladetermin_Uhrzeit_Ab.Text = "Von"
        Me.chkEntladetermin_Uhrzeit_Ab.UseVisualStyleBackColor = True
        '
        'txtEntladestelleAirline
        '
        Me.txtEntladestelleAirline.Enabled = False
        Me.txtEntladestelleAirline.Location = New System.Drawing.Point(68, 114)
        Me.txtEntladestelleAirline.Name = "txtEntladestelleAirline"
        Me.txtEntladestelleAirline.Size = New System.Drawing.Size(232, 20)
        Me.txtEntladestelleAirline.TabIndex = 18
        '
        'dtpEntladetermin_Uhrzeit_Ab
        '
        Me.dtpEntladetermin_Uhrzeit_Ab.CustomFormat = "HH:mm"
        Me.dtpEntladetermin_Uhrzeit_Ab.Enabled = False
        Me.dtpEntladetermin_Uhrzeit_Ab.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpEntladetermin_Uhrzeit_Ab.Location = New System.Drawing.Point(119, 186)
        Me.dtpEntladetermin_Uhrzeit_Ab.Name = "dtpEntladetermin_Uhrzeit_Ab"
        Me.dtpEntladetermin_Uhrzeit_Ab.ShowUpDown = True
        Me.dtpEntladetermin_Uhrzeit_Ab.Size = New System.Drawing.Size(65, 20)
        Me.dtpEntladetermin_Uhrzeit_Ab.TabIndex = 21
        Me.dtpEntladetermin_Uhrzeit_Ab.Value = New Date(2012, 5, 21, 8, 0, 0, 0)
        '
        'txtEntlade_Strasse
        '
        Me.txtEntlade_Strasse.Location = New System.Drawing.Point(68, 46)
        Me.txtEntlade_Strasse.Name = "txtEntlade_Strasse"
        Me.txtEntlade_Strasse.Size = New System.Drawing.Size(232, 20)
        Me.txtEntlade_Strasse.TabIndex = 15
        '
        'txtEntlade_Ort
        '
        Me.txtEntlade_Ort.Location = New System.Drawing.Point(141, 72)
        Me.txtEntlade_Ort.Name = "txtEntlade_Ort"
        Me.txtEntlade_Ort.Size = New System.Drawing.Size(159, 20)
        Me.txtEntlade_Ort.TabIndex = 17
        '
        'txtEntlade_PLZ
        '
        Me.txtEntlade_PLZ.Location = New System.Drawing.Point(68, 72)
        Me.txtEntlade_PLZ.Name = "txtEntlade_PLZ"
        Me.txtEntlade_PLZ.Size = New System.Drawing.Size(67, 20)
        Me.txtEntlade_PLZ.TabIndex = 16
        '
        'txtEntlade_Firma
        '
        Me.txtEntlade_Firma.Location = New System.Drawing.Point(68, 20)
        Me.txtEntlade_Firma.Name = "txtEntlade_Firma"
        Me.txtEntlade_Firma.Size = New System.Drawing.Size(232, 20)
        Me.txtEntlade_Firma.TabIndex = 14
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(209, 189)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(24, 13)
        Me.Label18.TabIndex = 6
        Me.Label18.Text = "Bis:"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(6, 189)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(43, 13)
        Me.Label16.TabIndex = 6
        Me.Label16.Text = "Uhrzeit:"
        '
        'lblEntladestelleAirline
        '
        Me.lblEntladestelleAirline.AutoSize = True
        Me.lblEntladestelleAirline.Enabled = False
        Me.lblEntladestelleAirline.Location = New System.Drawing.Point(6, 117)
        Me.lblEntladestelleAirline.Name = "lblEntladestelleAirline"
        Me.lblEntladestelleAirline.Size = New System.Drawing.Size(35, 13)
        Me.lblEntladestelleAirline.TabIndex = 6
        Me.lblEntladestelleAirline.Text = "Airline"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(6, 162)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(41, 13)
        Me.Label7.TabIndex = 6
        Me.Label7.Text = "Datum:"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(6, 75)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(52, 13)
        Me.Label9.TabIndex = 6
        Me.Label9.Text = "PLZ / Ort"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(6, 49)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(55, 13)
        Me.Label12.TabIndex = 6
        Me.Label12.Text = "Straße, Nr"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(6, 23)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(32, 13)
        Me.Label13.TabIndex = 6
        Me.Label13.Text = "Firma"
        '
        'dtpEntladetermin_Uhrzeit_Bis
        '
        Me.dtpEntladetermin_Uhrzeit_Bis.CustomFormat = "HH:mm"
        Me.dtpEntladetermin_Uhrzeit_Bis.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpEntladetermin_Uhrzeit_Bis.Location = New System.Drawing.Point(235, 186)
        Me.dtpEntladetermin_Uhrzeit_Bis.Name = "dtpEntladetermin_Uhrzeit_Bis"
        Me.dtpEntladetermin_Uhrzeit_Bis.ShowUpDown = True
        Me.dtpEntladetermin_Uhrzeit_Bis.Size = New System.Drawing.Size(65, 20)
        Me.dtpEntladetermin_Uhrzeit_Bis.TabIndex = 22
        Me.dtpEntladetermin_Uhrzeit_Bis.Value = New Date(2012, 5, 28, 17, 0, 0, 0)
        '
        'dtpEntladetermin
        '
        Me.dtpEntladetermin.CustomFormat = "ddddd, dd. MMMM yyyy hh:mm"
        Me.dtpEntladetermin.Location = New System.Drawing.Point(68, 158)
        Me.dtpEntladetermin.Name = "dtpEntladetermin"
        Me.dtpEntladetermin.Size = New System.Drawing.Size(232, 20)
        Me.dtpEntladetermin.TabIndex = 19
        Me.dtpEntladetermin.Value = New Date(2012, 7, 20, 18, 4, 0, 0)
        '
        'repView
        '
        Me.repView.Location = New System.Drawing.Point(191, 663)
        Me.repView.Name = "repView"
        Me.repView.Size = New System.Drawing.Size(211, 175)
        Me.repView.TabIndex = 7
        Me.repView.Visible = False
        '
        'txtLadereferenz
        '
        Me.txtLadereferenz.Location = New System.Drawing.Point(26, 344)
        Me.txtLadereferenz.Name = "txtLadereferenz"
        Me.txtLadereferenz.Size = New System.Drawing.Size(294, 20)
        Me.txtLadereferenz.TabIndex = 23
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(23, 328)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(72, 13)
        Me.Label6.TabIndex = 21
        Me.Label6.Text = "Ladereferenz:"
        '
        'txtDestination
        '
        Me.txtDestination.Location = New System.Drawing.Point(26, 383)
        Me.txtDestination.Name = "txtDestination"
        Me.txtDestination.Size = New System.Drawing.Size(294, 20)
        Me.txtDestination.TabIndex = 24
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(23, 367)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(156, 13)
        Me.Label8.TabIndex = 21
        Me.Label8.Text = "Destination / Bestimmungsland:"
        '
        'txtGefahrengut_Klasse
        '
        Me.txtGefahrengut_Klasse.Location = New System.Drawing.Point(100, 29)
        Me.txtGefahrengut_Klasse.Name = "txtGefahrengut_Klasse"
        Me.txtGefahrengut_Klasse.Size = New System.Drawing.Size(200, 20)
        Me.txtGefahrengut_Klasse.TabIndex = 28
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(6, 32)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(77, 13)
        Me.Label11.TabIndex = 21
        Me.Label11.Text = "Klasse / Class:"
        '
        'gbGefahrengut
        '
        Me.gbGefahrengut.Controls.Add(Me.txtGefahrengut_Beschreibung)
        Me.gbGefahrengut.Controls.Add(Me.Label19)
        Me.gbGefahrengut.Controls.Add(Me.txtGefahrengut_UNNr)
        Me.gbGefahrengut.Controls.Add(Me.Label17)
        Me.gbGefahrengut.Controls.Add(Me.txtGefahrengut_Klasse)
        Me.gbGefahrengut.Controls.Add(Me.Label11)
        Me.gbGefahrengut.Location = New System.Drawing.Point(334, 328)
        Me.gbGefahrengut.Name = "gbGefahrengut"
        Me.gbGefahrengut.Size = New System.Drawing.Size(314, 159)
        Me.gbGefahrengut.TabIndex = 22
        Me.gbGefahrengut.TabStop = False
        Me.gbGefahrengut.Text = "Gefahrengut / Dangerous Goods"
        '
        'txtGefahrengut_Beschreibung
        '
        Me.txtGefahrengut_Beschreibung.Location = New System.Drawing.Point(100, 81)
        Me.txtGefahrengut_Beschreibung.Multiline = True
        Me.txtGefahrengut_Beschreibung.Name = "txtGefahrengut_Beschreibung"
        Me.txtGefahrengut_Beschreibung.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtGefahrengut_Beschreibung.Size = New System.Drawing.Size(200, 60)
        Me.txtGefahrengut_Beschreibung.TabIndex = 30
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(6, 84)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(75, 13)
        Me.Label19.TabIndex = 21
        Me.Label19.Text = "Beschreibung:"
        '
        'txtGefahrengut_UNNr
        '
        Me.txtGefahrengut_UNNr.Location = New System.Drawing.Point(100, 55)
        Me.txtGefahrengut_UNNr.Name = "txtGefahrengut_UNNr"
        Me.txtGefahrengut_UNNr.Size = New System.Drawing.Size(200, 20)
        Me.txtGefahrengut_UNNr.TabIndex = 29
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(6, 58)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(40, 13)
        Me.Label17.TabIndex = 21
        Me.Label17.Text = "UN-Nr:"
        '
        'txtNachnahme_Betrag
        '
        Me.txtNachnahme_Betrag.Location = New System.Drawing.Point(118, 47)
        Me.txtNachnahme_Betrag.Name = "txtNachnahme_Betrag"
        Me.txtNachnahme_Betrag.Size = New System.Drawing.Size(182, 20)
        Me.txtNachnahme_Betrag.TabIndex = 27
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(115, 31)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(72, 13)
        Me.Label21.TabIndex = 21
        Me.Label21.Text = "Betrag (Euro):"
        '
        'gbNachnahme
        '
        Me.gbNachnahme.Controls.Add(Me.optNachnahme_Scheck)
        Me.gbNachnahme.Controls.Add(Me.optNachnahme_Bar)
        Me.gbNachnahme.Controls.Add(Me.txtNachnahme_Betrag)
        Me.gbNachnahme.Controls.Add(Me.Label21)
        Me.gbNachnahme.Location = New System.Drawing.Point(20, 412)
        Me.gbNachnahme.Name = "gbNachnahme"
        Me.gbNachnahme.Size = New System.Drawing.Size(307, 75)
        Me.gbNachnahme.TabIndex = 23
        Me.gbNachnahme.TabStop = False
        Me.gbNachnahme.Text = "Nachnahme"
        '
        'optNachnahme_Scheck
        '
        Me.optNachnahme_Scheck.AutoSize = True
        Me.optNachnahme_Scheck.Location = New System.Drawing.Point(13, 48)
        Me.optNachnahme_Scheck.Name = "optNachnahme_Scheck"
        Me.optNachnahme_Scheck.Size = New System.Drawing.Size(62, 17)
        Me.optNachnahme_Scheck.TabIndex = 26
        Me.optNachnahme_Scheck.TabStop = True
        Me.optNachnahme_Scheck.Text = "Scheck"
        Me.optNachnahme_Scheck.UseVisualStyleBackColor = True
        '
        'optNachnahme_Bar
        '
        Me.optNachnahme_Bar.AutoSize = True
        Me.optNachnahme_Bar.Location = New System.Drawing.Point(13, 27)
        Me.optNachnahme_Bar.Name = "optNachnahme_Bar"
        Me.optNachnahme_Bar.Size = New System.Drawing.Size(41, 17)
        Me.optNachnahme_Bar.TabIndex = 25
        Me.optNachnahme_Bar.TabStop = True
        Me.optNachnahme_Bar.Text = "Bar"
        Me.optNachnahme_Bar.UseVisualStyleBackColor = True
        '
        'txtInhalt
        '
        Me.txtInhalt.Location = New System.Drawing.Point(6, 32)
        Me.txtInhalt.Name = "txtInhalt"
        Me.txtInhalt.Size = New System.Drawing.Size(294, 20)
        Me.txtInhalt.TabIndex = 31
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(6, 16)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(131, 13)
        Me.Label22.TabIndex = 21
        Me.Label22.Text = "Zu transportierende Inhalt:"
        '
        'txtWarenwert
        '
        Me.txtWarenwert.Location = New System.Drawing.Point(415, 32)
        Me.txtWarenwert.Name = "txtWarenwert"
        Me.txtWarenwert.Size = New System.Drawing.Size(197, 20)
        Me.txtWarenwert.TabIndex = 32
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(319, 35)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(90, 13)
        Me.Label23.TabIndex = 21
        Me.Label23.Text = "Warenwert (Euro)"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Label22)
        Me.GroupBox4.Controls.Add(Me.txtInhalt)
        Me.GroupBox4.Controls.Add(Me.txtWarenwert)
        Me.GroupBox4.Controls.Add(Me.Label23)
        Me.GroupBox4.Location = New System.Drawing.Point(21, 493)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(626, 70)
        Me.GroupBox4.TabIndex = 32
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Ware"
        '
        'chkAlsEMail
        '
        Me.chkAlsEMail.AutoSize = True
        Me.chkAlsEMail.Checked = True
        Me.chkAlsEMail.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkAlsEMail.Location = New System.Drawing.Point(408, 648)
        Me.chkAlsEMail.Name = "chkAlsEMail"
        Me.chkAlsEMail.Size = New System.Drawing.Size(133, 17)
        Me.chkAlsEMail.TabIndex = 35
        Me.chkAlsEMail.Text = "Als E-Mail verschicken"
        Me.chkAlsEMail.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(21, 644)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(104, 23)
        Me.Button1.TabIndex = 36
        Me.Button1.Text = "Speicherort"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'frmAuftragPrint
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(659, 679)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.chkAlsEMail)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.gbNachnahme)
        Me.Controls.Add(Me.gbGefahrengut)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.txtLadereferenz)
        Me.Controls.Add(Me.txtDestination)
        Me.Controls.Add(Me.repView)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btnPrintPreview)
        Me.Controls.Add(Me.txtHinweis)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmAuftragPrint"
        Me.Text = "Auftrag Ausdrucken"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.gbGefahrengut.ResumeLayout(False)
        Me.gbGefahrengut.PerformLayout()
        Me.gbNachnahme.ResumeLayout(False)
        Me.gbNachnahme.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents optExport As System.Windows.Forms.RadioButton
    Friend WithEvents optImport As System.Windows.Forms.RadioButton
    Friend WithEvents txtHinweis As System.Windows.Forms.TextBox
    Friend WithEvents btnPrintPreview As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents txtLade_Strasse As System.Windows.Forms.TextBox
    Friend WithEvents txtLade_Ort As System.Windows.Forms.TextBox
    Friend WithEvents txtLade_PLZ As System.Windows.Forms.TextBox
    Friend WithEvents txtLade_Firma As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents dtpLadetermin As System.Windows.Forms.DateTimePicker
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents dtpLadetermin_Uhrzeit_Ab As System.Windows.Forms.DateTimePicker
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents txtEntlade_Strasse As System.Windows.Forms.TextBox
    Friend WithEvents txtEntlade_Ort As System.Windows.Forms.TextBox
    Friend WithEvents txtEntlade_PLZ As System.Windows.Forms.TextBox
    Friend WithEvents txtEntlade_Firma As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents dtpEntladetermin_Uhrzeit_Bis As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtpEntladetermin As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents dtpLadetermin_Uhrzeit_Bis As System.Windows.Forms.DateTimePicker
    Friend WithEvents chkLadetermin_Uhrzeit_Ab As System.Windows.Forms.CheckBox
    Friend WithEvents chkEntladetermin_Uhrzeit_Ab As System.Windows.Forms.CheckBox
    Friend WithEvents dtpEntladetermin_Uhrzeit_Ab As System.Windows.Forms.DateTimePicker
    Friend WithEvents txtAbrechnungsreferenz As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtLadereferenz As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtDestination As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtGefahrengut_Klasse As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents txtPosNummer As System.Windows.Forms.TextBox
    Friend WithEvents gbGefahrengut As System.Windows.Forms.GroupBox
    Friend WithEvents txtGefahrengut_Beschreibung As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents txtGefahrengut_UNNr As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents txtLadestelleAirline As System.Windows.Forms.TextBox
    Friend WithEvents lblLadestelleAirline As System.Windows.Forms.Label
    Friend WithEvents txtEntladestelleAirline As System.Windows.Forms.TextBox
    Friend WithEvents lblEntladestelleAirline As System.Windows.Forms.Label
    Friend WithEvents txtNachnahme_Betrag As System.Windows.Forms.TextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents gbNachnahme As System.Windows.Forms.GroupBox
    Friend WithEvents optNachnahme_Scheck As System.Windows.Forms.RadioButton
    Friend WithEvents optNachnahme_Bar As System.Windows.Forms.RadioButton
    Friend WithEvents chkLadestelleBekannt As System.Windows.Forms.CheckBox
    Friend WithEvents txtInhalt As System.Windows.Forms.TextBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents txtWarenwert As System.Windows.Forms.TextBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents chkAlsEMail As System.Windows.Forms.CheckBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Private WithEvents repView As Microsoft.Reporting.WinForms.ReportViewer
End Class
