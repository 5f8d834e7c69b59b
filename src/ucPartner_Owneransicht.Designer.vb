<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucPartner_Owneransicht
    Inherits System.Windows.Forms.UserControl

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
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

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucPartner_Owneransicht))
        Me.PnlDisCerceve = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.pnlIcKutu = New System.Windows.Forms.Panel()
        Me.numDieselzuschlag = New System.Windows.Forms.NumericUpDown()
        Me.btnDrucken = New System.Windows.Forms.Button()
        Me.picInfoAGB = New System.Windows.Forms.PictureBox()
        Me.picInfo = New System.Windows.Forms.PictureBox()
        Me.lblInfoAGB = New System.Windows.Forms.Label()
        Me.lblInfoImportExportZustell = New System.Windows.Forms.Label()
        Me.lblInfo = New System.Windows.Forms.Label()
        Me.txtGesPaket = New System.Windows.Forms.TextBox()
        Me.lblAnzahlPakete = New System.Windows.Forms.Label()
        Me.txtFrachtpreis = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txtDieselzuschlag = New System.Windows.Forms.TextBox()
        Me.lblDieselzuschlag = New System.Windows.Forms.Label()
        Me.txtGesPreis = New System.Windows.Forms.TextBox()
        Me.lblFrachtPreis = New System.Windows.Forms.Label()
        Me.txtLademeter = New System.Windows.Forms.TextBox()
        Me.txt_m3 = New System.Windows.Forms.TextBox()
        Me.txtTotalVolumen = New System.Windows.Forms.TextBox()
        Me.lblLademeter = New System.Windows.Forms.Label()
        Me.lbl_m3 = New System.Windows.Forms.Label()
        Me.lblVolumengewichtGesamt = New System.Windows.Forms.Label()
        Me.lblPartnerName = New System.Windows.Forms.Label()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.ttipAGB = New System.Windows.Forms.ToolTip(Me.components)
        Me.PnlDisCerceve.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.pnlIcKutu.SuspendLayout()
        CType(Me.numDieselzuschlag, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picInfoAGB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picInfo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PnlDisCerceve
        '
        Me.PnlDisCerceve.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.PnlDisCerceve.Controls.Add(Me.Panel2)
        Me.PnlDisCerceve.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PnlDisCerceve.Location = New System.Drawing.Point(0, 0)
        Me.PnlDisCerceve.Margin = New System.Windows.Forms.Padding(1)
        Me.PnlDisCerceve.Name = "PnlDisCerceve"
        Me.PnlDisCerceve.Size = New System.Drawing.Size(579, 245)
        Me.PnlDisCerceve.TabIndex = 267
        '
        'Panel2
        '
        Me.Panel2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel2.BackColor = System.Drawing.Color.White
        Me.Panel2.Controls.Add(Me.pnlIcKutu)
        Me.Panel2.Location = New System.Drawing.Point(3, 3)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(1)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Padding = New System.Windows.Forms.Padding(1)
        Me.Panel2.Size = New System.Drawing.Size(573, 239)
        Me.Panel2.TabIndex = 264
        '
        'pnlIcKutu
        '
        Me.pnlIcKutu.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlIcKutu.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.pnlIcKutu.Controls.Add(Me.numDieselzuschlag)
        Me.pnlIcKutu.Controls.Add(Me.btnDrucken)
        Me.pnlIcKutu.Controls.Add(Me.picInfoAGB)
        Me.pnlIcKutu.Controls.Add(Me.picInfo)
        Me.pnlIcKutu.Controls.Add(Me.lblInfoAGB)
        Me.pnlIcKutu.Controls.Add(Me.lblInfoImportExportZustell)
        Me.pnlIcKutu.Controls.Add(Me.lblInfo)
        Me.pnlIcKutu.Controls.Add(Me.txtGesPaket)
        Me.pnlIcKutu.Controls.Add(Me.lblAnzahlPakete)
        Me.pnlIcKutu.Controls.Add(Me.txtFrachtpreis)
        Me.pnlIcKutu.Controls.Add(Me.Label7)
        Me.pnlIcKutu.Controls.Add(Me.txtDieselzuschlag)
        Me.pnlIcKutu.Controls.Add(Me.lblDieselzuschlag)
        Me.pnlIcKutu.Controls.Add(Me.txtGesPreis)
        Me.pnlIcKutu.Controls.Add(Me.lblFrachtPreis)
        Me.pnlIcKutu.Controls.Add(Me.txtLademeter)
        Me.pnlIcKutu.Controls.Add(Me.txt_m3)
        Me.pnlIcKutu.Controls.Add(Me.txtTotalVolumen)
        Me.pnlIcKutu.Controls.Add(Me.lblLademeter)
        Me.pnlIcKutu.Controls.Add(Me.lbl_m3)
        Me.pnlIcKutu.Controls.Add(Me.lblVolumengewichtGesamt)
        Me.pnlIcKutu.Controls.Add(Me.lblPartnerName)
        Me.pnlIcKutu.Location = New System.Drawing.Point(1, 1)
        Me.pnlIcKutu.Name = "pnlIcKutu"
        Me.pnlIcKutu.Size = New System.Drawing.Size(571, 237)
        Me.pnlIcKutu.TabIndex = 263
        '
        'numDieselzuschlag
        '
        Me.numDieselzuschlag.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.numDieselzuschlag.BackColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.numDieselzuschlag.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numDieselzuschlag.Location = New System.Drawing.Point(435, 142)
        Me.numDieselzuschlag.Name = "numDieselzuschlag"
        Me.numDieselzuschlag.ReadOnly = True
        Me.numDieselzuschlag.Size = New System.Drawing.Size(38, 23)
        Me.numDieselzuschlag.TabIndex = 267
        Me.numDieselzuschlag.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.numDieselzuschlag.Value = New Decimal(New Integer() {9, 0, 0, 0})
        '
        'btnDrucken
        '
        Me.btnDrucken.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnDrucken.Location = New System.Drawing.Point(478, 204)
        Me.btnDrucken.Name = "btnDrucken"
        Me.btnDrucken.Size = New System.Drawing.Size(90, 23)
        Me.btnDrucken.TabIndex = 266
        Me.btnDrucken.Text = "Drucken"
        Me.btnDrucken.UseVisualStyleBackColor = True
        '
        'picInfoAGB
        '
        Me.picInfoAGB.Image = Global.Tarifrechner.My.Resources.Resources.info
        Me.picInfoAGB.Location = New System.Drawing.Point(7, 181)
        Me.picInfoAGB.Name = "picInfoAGB"
        Me.picInfoAGB.Size = New System.Drawing.Size(22, 22)
        Me.picInfoAGB.TabIndex = 265
        Me.picInfoAGB.TabStop = False
        Me.ttipAGB.SetToolTip(Me.picInfoAGB, resources.GetString("picInfoAGB.ToolTip"))
        '
        'picInfo
        '
        Me.picInfo.Image = Global.Tarifrechner.My.Resources.Resources.info
        Me.picInfo.Location = New System.Drawing.Point(7, 66)
        Me.picInfo.Name = "picInfo"
        Me.picInfo.Size = New System.Drawing.Size(22, 22)
        Me.picInfo.TabIndex = 265
        Me.picInfo.TabStop = False
        Me.ToolTip1.SetToolTip(Me.picInfo, "Info")
        Me.picInfo.Visible = False
        '
        'lblInfoAGB
        '
        Me.lblInfoAGB.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblInfoAGB.BackColor = System.Drawing.Color.Transparent
        Me.lblInfoAGB.ForeColor = System.Drawing.Color.White
        Me.lblInfoAGB.Location = New System.Drawing.Point(32, 181)
        Me.lblInfoAGB.Name = "lblInfoAGB"
        Me.lblInfoAGB.Size = New System.Drawing.Size(331, 46)
        Me.lblInfoAGB.TabIndex = 264
        Me.lblInfoAGB.Text = "Bitte lesen Sie unsere AGB´s. Wir persönlich arbeiten ausschließlich auf Grundlage" & _
            " der Allgemeinen Deutschen Spediteurbedingungen, jeweils neuster Fassung. Klicken" & _
            " Sie hier um weiter zu lesen..."
        '
        'lblInfoImportExportZustell
        '
        Me.lblInfoImportExportZustell.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblInfoImportExportZustell.BackColor = System.Drawing.Color.Transparent
        Me.lblInfoImportExportZustell.ForeColor = System.Drawing.Color.White
        Me.lblInfoImportExportZustell.Location = New System.Drawing.Point(32, 66)
        Me.lblInfoImportExportZustell.Name = "lblInfoImportExportZustell"
        Me.lblInfoImportExportZustell.Size = New System.Drawing.Size(331, 53)
        Me.lblInfoImportExportZustell.TabIndex = 264
        Me.lblInfoImportExportZustell.Text = "Text für Import / Zustellung"
        Me.lblInfoImportExportZustell.Visible = False
        '
        'lblInfo
        '
        Me.lblInfo.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblInfo.ForeColor = System.Drawing.Color.White
        Me.lblInfo.Location = New System.Drawing.Point(4, 32)
        Me.lblInfo.Name = "lblInfo"
        Me.lblInfo.Size = New System.Drawing.Size(340, 31)
        Me.lblInfo.TabIndex = 263
        Me.lblInfo.Text = "Zone"
        '
        'txtGesPaket
        '
        Me.txtGesPaket.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtGesPaket.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtGesPaket.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtGesPaket.ForeColor = System.Drawing.Color.Black
        Me.txtGesPaket.Location = New System.Drawing.Point(478, 86)
        Me.txtGesPaket.Name = "txtGesPaket"
        Me.txtGesPaket.ReadOnly = True
        Me.txtGesPaket.Size = New System.Drawing.Size(90, 23)
        Me.txtGesPaket.TabIndex = 262
        Me.txtGesPaket.TabStop = False
        Me.txtGesPaket.Text = "0"
        Me.txtGesPaket.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblAnzahlPakete
        '
        Me.lblAnzahlPakete.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblAnzahlPakete.AutoSize = True
        Me.lblAnzahlPakete.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAnzahlPakete.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lblAnzahlPakete.Location = New System.Drawing.Point(369, 89)
        Me.lblAnzahlPakete.Name = "lblAnzahlPakete"
        Me.lblAnzahlPakete.Size = New System.Drawing.Size(103, 17)
        Me.lblAnzahlPakete.TabIndex = 261
        Me.lblAnzahlPakete.Text = "Anzahl Pakete:"
        Me.lblAnzahlPakete.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtFrachtpreis
        '
        Me.txtFrachtpreis.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtFrachtpreis.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtFrachtpreis.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFrachtpreis.ForeColor = System.Drawing.Color.Black
        Me.txtFrachtpreis.Location = New System.Drawing.Point(478, 113)
        Me.txtFrachtpreis.Name = "txtFrachtpreis"
        Me.txtFrachtpreis.Size = New System.Drawing.Size(90, 23)
        Me.txtFrachtpreis.TabIndex = 262
        Me.txtFrachtpreis.TabStop = False
        Me.txtFrachtpreis.Text = "0"
        Me.txtFrachtpreis.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.txtFrachtpreis, "Frachtpreis")
        '
        'Label7
        '
        Me.Label7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label7.Location = New System.Drawing.Point(380, 171)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(92, 17)
        Me.Label7.TabIndex = 261
        Me.Label7.Text = "Gesamtpreis:"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtDieselzuschlag
        '
        Me.txtDieselzuschlag.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtDieselzuschlag.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtDieselzuschlag.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDieselzuschlag.ForeColor = System.Drawing.Color.Black
        Me.txtDieselzuschlag.Location = New System.Drawing.Point(478, 141)
        Me.txtDieselzuschlag.Name = "txtDieselzuschlag"
        Me.txtDieselzuschlag.ReadOnly = True
        Me.txtDieselzuschlag.Size = New System.Drawing.Size(90, 23)
        Me.txtDieselzuschlag.TabIndex = 262
        Me.txtDieselzuschlag.TabStop = False
        Me.txtDieselzuschlag.Text = "0"
        Me.txtDieselzuschlag.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.txtDieselzuschlag, "Dieselzuschlag 9%")
        '
        'lblDieselzuschlag
        '
        Me.lblDieselzuschlag.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblDieselzuschlag.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDieselzuschlag.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lblDieselzuschlag.Location = New System.Drawing.Point(302, 144)
        Me.lblDieselzuschlag.Name = "lblDieselzuschlag"
        Me.lblDieselzuschlag.Size = New System.Drawing.Size(136, 17)
        Me.lblDieselzuschlag.TabIndex = 261
        Me.lblDieselzuschlag.Text = "Dieselzuschlag:"
        Me.lblDieselzuschlag.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtGesPreis
        '
        Me.txtGesPreis.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtGesPreis.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtGesPreis.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtGesPreis.ForeColor = System.Drawing.Color.Black
        Me.txtGesPreis.Location = New System.Drawing.Point(478, 168)
        Me.txtGesPreis.Name = "txtGesPreis"
        Me.txtGesPreis.ReadOnly = True
        Me.txtGesPreis.Size = New System.Drawing.Size(90, 23)
        Me.txtGesPreis.TabIndex = 262
        Me.txtGesPreis.TabStop = False
        Me.txtGesPreis.Text = "0"
        Me.txtGesPreis.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.txtGesPreis, "Gesamtpreis")
        '
        'lblFrachtPreis
        '
        Me.lblFrachtPreis.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblFrachtPreis.AutoSize = True
        Me.lblFrachtPreis.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFrachtPreis.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lblFrachtPreis.Location = New System.Drawing.Point(428, 116)
        Me.lblFrachtPreis.Name = "lblFrachtPreis"
        Me.lblFrachtPreis.Size = New System.Drawing.Size(44, 17)
        Me.lblFrachtPreis.TabIndex = 261
        Me.lblFrachtPreis.Text = "Preis:"
        Me.lblFrachtPreis.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtLademeter
        '
        Me.txtLademeter.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtLademeter.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtLademeter.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLademeter.ForeColor = System.Drawing.Color.Black
        Me.txtLademeter.Location = New System.Drawing.Point(478, 59)
        Me.txtLademeter.Name = "txtLademeter"
        Me.txtLademeter.ReadOnly = True
        Me.txtLademeter.Size = New System.Drawing.Size(90, 23)
        Me.txtLademeter.TabIndex = 262
        Me.txtLademeter.TabStop = False
        Me.txtLademeter.Text = "0"
        Me.txtLademeter.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_m3
        '
        Me.txt_m3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txt_m3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txt_m3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_m3.ForeColor = System.Drawing.Color.Black
        Me.txt_m3.Location = New System.Drawing.Point(478, 32)
        Me.txt_m3.Name = "txt_m3"
        Me.txt_m3.ReadOnly = True
        Me.txt_m3.Size = New System.Drawing.Size(90, 23)
        Me.txt_m3.TabIndex = 262
        Me.txt_m3.TabStop = False
        Me.txt_m3.Text = "0"
        Me.txt_m3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtTotalVolumen
        '
        Me.txtTotalVolumen.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtTotalVolumen.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtTotalVolumen.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTotalVolumen.ForeColor = System.Drawing.Color.Black
        Me.txtTotalVolumen.Location = New System.Drawing.Point(478, 5)
        Me.txtTotalVolumen.Name = "txtTotalVolumen"
        Me.txtTotalVolumen.ReadOnly = True
        Me.txtTotalVolumen.Size = New System.Drawing.Size(90, 23)
        Me.txtTotalVolumen.TabIndex = 262
        Me.txtTotalVolumen.TabStop = False
        Me.txtTotalVolumen.Text = "0"
        Me.txtTotalVolumen.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblLademeter
        '
        Me.lblLademeter.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblLademeter.AutoSize = True
        Me.lblLademeter.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLademeter.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lblLademeter.Location = New System.Drawing.Point(392, 62)
        Me.lblLademeter.Name = "lblLademeter"
        Me.lblLademeter.Size = New System.Drawing.Size(80, 17)
        Me.lblLademeter.TabIndex = 261
        Me.lblLademeter.Text = "Lademeter:"
        Me.lblLademeter.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_m3
        '
        Me.lbl_m3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbl_m3.AutoSize = True
        Me.lbl_m3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_m3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbl_m3.Location = New System.Drawing.Point(440, 35)
        Me.lbl_m3.Name = "lbl_m3"
        Me.lbl_m3.Size = New System.Drawing.Size(32, 17)
        Me.lbl_m3.TabIndex = 261
        Me.lbl_m3.Text = "m³ :"
        Me.lbl_m3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblVolumengewichtGesamt
        '
        Me.lblVolumengewichtGesamt.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblVolumengewichtGesamt.AutoSize = True
        Me.lblVolumengewichtGesamt.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVolumengewichtGesamt.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lblVolumengewichtGesamt.Location = New System.Drawing.Point(308, 8)
        Me.lblVolumengewichtGesamt.Name = "lblVolumengewichtGesamt"
        Me.lblVolumengewichtGesamt.Size = New System.Drawing.Size(164, 17)
        Me.lblVolumengewichtGesamt.TabIndex = 261
        Me.lblVolumengewichtGesamt.Text = "Volumengewicht gesamt:"
        Me.lblVolumengewichtGesamt.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPartnerName
        '
        Me.lblPartnerName.AutoSize = True
        Me.lblPartnerName.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPartnerName.ForeColor = System.Drawing.Color.White
        Me.lblPartnerName.Location = New System.Drawing.Point(3, 5)
        Me.lblPartnerName.Name = "lblPartnerName"
        Me.lblPartnerName.Size = New System.Drawing.Size(187, 20)
        Me.lblPartnerName.TabIndex = 261
        Me.lblPartnerName.Text = "Nahverkehr / Fernverkehr"
        '
        'ToolTip1
        '
        Me.ToolTip1.IsBalloon = True
        Me.ToolTip1.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        '
        'ttipAGB
        '
        Me.ttipAGB.IsBalloon = True
        Me.ttipAGB.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.ttipAGB.ToolTipTitle = "Allgemeine Geschäftsbedingungen"
        '
        'ucPartner_Owneransicht
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.PnlDisCerceve)
        Me.MinimumSize = New System.Drawing.Size(438, 127)
        Me.Name = "ucPartner_Owneransicht"
        Me.Size = New System.Drawing.Size(579, 245)
        Me.PnlDisCerceve.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.pnlIcKutu.ResumeLayout(False)
        Me.pnlIcKutu.PerformLayout()
        CType(Me.numDieselzuschlag, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picInfoAGB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picInfo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PnlDisCerceve As System.Windows.Forms.Panel
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents ttipAGB As System.Windows.Forms.ToolTip
    Friend WithEvents pnlIcKutu As System.Windows.Forms.Panel
    Friend WithEvents btnDrucken As System.Windows.Forms.Button
    Friend WithEvents picInfoAGB As System.Windows.Forms.PictureBox
    Friend WithEvents picInfo As System.Windows.Forms.PictureBox
    Friend WithEvents lblInfoAGB As System.Windows.Forms.Label
    Friend WithEvents lblInfoImportExportZustell As System.Windows.Forms.Label
    Friend WithEvents lblInfo As System.Windows.Forms.Label
    Friend WithEvents txtGesPaket As System.Windows.Forms.TextBox
    Friend WithEvents lblAnzahlPakete As System.Windows.Forms.Label
    Friend WithEvents txtFrachtpreis As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtDieselzuschlag As System.Windows.Forms.TextBox
    Friend WithEvents lblDieselzuschlag As System.Windows.Forms.Label
    Friend WithEvents txtGesPreis As System.Windows.Forms.TextBox
    Friend WithEvents lblFrachtPreis As System.Windows.Forms.Label
    Friend WithEvents txtLademeter As System.Windows.Forms.TextBox
    Friend WithEvents txt_m3 As System.Windows.Forms.TextBox
    Friend WithEvents txtTotalVolumen As System.Windows.Forms.TextBox
    Friend WithEvents lblLademeter As System.Windows.Forms.Label
    Friend WithEvents lbl_m3 As System.Windows.Forms.Label
    Friend WithEvents lblVolumengewichtGesamt As System.Windows.Forms.Label
    Friend WithEvents lblPartnerName As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents numDieselzuschlag As System.Windows.Forms.NumericUpDown

End Class
