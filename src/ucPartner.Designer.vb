<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucPartner
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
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
        Me.pnlDisCerceve = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.pnlIcKutu = New System.Windows.Forms.Panel()
        Me.pnlPartnerLogo = New System.Windows.Forms.Panel()
        Me.picPartnerLogo = New System.Windows.Forms.PictureBox()
        Me.txtTotalVolumen = New System.Windows.Forms.TextBox()
        Me.txtGesPaket = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtGesPreis = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtGesVolumengewicht = New System.Windows.Forms.TextBox()
        Me.lblPartnerName = New System.Windows.Forms.Label()
        Me.lblFormel = New System.Windows.Forms.Label()
        Me.lblInfo = New System.Windows.Forms.Label()
        Me.pnlDisCerceve.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.pnlIcKutu.SuspendLayout()
        Me.pnlPartnerLogo.SuspendLayout()
        CType(Me.picPartnerLogo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pnlDisCerceve
        '
        Me.pnlDisCerceve.BackColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.pnlDisCerceve.Controls.Add(Me.Panel2)
        Me.pnlDisCerceve.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlDisCerceve.Location = New System.Drawing.Point(0, 0)
        Me.pnlDisCerceve.Name = "pnlDisCerceve"
        Me.pnlDisCerceve.Size = New System.Drawing.Size(277, 107)
        Me.pnlDisCerceve.TabIndex = 268
        '
        'Panel2
        '
        Me.Panel2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel2.BackColor = System.Drawing.Color.White
        Me.Panel2.Controls.Add(Me.pnlIcKutu)
        Me.Panel2.Location = New System.Drawing.Point(3, 3)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Padding = New System.Windows.Forms.Padding(2)
        Me.Panel2.Size = New System.Drawing.Size(271, 101)
        Me.Panel2.TabIndex = 264
        '
        'pnlIcKutu
        '
        Me.pnlIcKutu.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlIcKutu.BackColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.pnlIcKutu.Controls.Add(Me.pnlPartnerLogo)
        Me.pnlIcKutu.Controls.Add(Me.txtTotalVolumen)
        Me.pnlIcKutu.Controls.Add(Me.txtGesPaket)
        Me.pnlIcKutu.Controls.Add(Me.Label3)
        Me.pnlIcKutu.Controls.Add(Me.txtGesPreis)
        Me.pnlIcKutu.Controls.Add(Me.Label2)
        Me.pnlIcKutu.Controls.Add(Me.txtGesVolumengewicht)
        Me.pnlIcKutu.Controls.Add(Me.lblPartnerName)
        Me.pnlIcKutu.Controls.Add(Me.lblFormel)
        Me.pnlIcKutu.Controls.Add(Me.lblInfo)
        Me.pnlIcKutu.Location = New System.Drawing.Point(2, 2)
        Me.pnlIcKutu.Name = "pnlIcKutu"
        Me.pnlIcKutu.Size = New System.Drawing.Size(267, 97)
        Me.pnlIcKutu.TabIndex = 263
        '
        'pnlPartnerLogo
        '
        Me.pnlPartnerLogo.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pnlPartnerLogo.BackColor = System.Drawing.Color.White
        Me.pnlPartnerLogo.Controls.Add(Me.picPartnerLogo)
        Me.pnlPartnerLogo.Location = New System.Drawing.Point(6, 23)
        Me.pnlPartnerLogo.Margin = New System.Windows.Forms.Padding(0)
        Me.pnlPartnerLogo.Name = "pnlPartnerLogo"
        Me.pnlPartnerLogo.Size = New System.Drawing.Size(81, 40)
        Me.pnlPartnerLogo.TabIndex = 266
        '
        'picPartnerLogo
        '
        Me.picPartnerLogo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.picPartnerLogo.Location = New System.Drawing.Point(0, 0)
        Me.picPartnerLogo.Name = "picPartnerLogo"
        Me.picPartnerLogo.Size = New System.Drawing.Size(81, 40)
        Me.picPartnerLogo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picPartnerLogo.TabIndex = 264
        Me.picPartnerLogo.TabStop = False
        '
        'txtTotalVolumen
        '
        Me.txtTotalVolumen.BackColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTotalVolumen.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTotalVolumen.ForeColor = System.Drawing.Color.Black
        Me.txtTotalVolumen.Location = New System.Drawing.Point(65, 3)
        Me.txtTotalVolumen.Name = "txtTotalVolumen"
        Me.txtTotalVolumen.ReadOnly = True
        Me.txtTotalVolumen.Size = New System.Drawing.Size(40, 23)
        Me.txtTotalVolumen.TabIndex = 265
        Me.txtTotalVolumen.TabStop = False
        Me.txtTotalVolumen.Text = "0"
        Me.txtTotalVolumen.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtTotalVolumen.Visible = False
        '
        'txtGesPaket
        '
        Me.txtGesPaket.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtGesPaket.BackColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtGesPaket.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtGesPaket.ForeColor = System.Drawing.Color.Black
        Me.txtGesPaket.Location = New System.Drawing.Point(160, 45)
        Me.txtGesPaket.Name = "txtGesPaket"
        Me.txtGesPaket.ReadOnly = True
        Me.txtGesPaket.Size = New System.Drawing.Size(104, 20)
        Me.txtGesPaket.TabIndex = 262
        Me.txtGesPaket.TabStop = False
        Me.txtGesPaket.Text = "0"
        Me.txtGesPaket.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(136, 48)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(26, 13)
        Me.Label3.TabIndex = 261
        Me.Label3.Text = "Stk:"
        '
        'txtGesPreis
        '
        Me.txtGesPreis.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtGesPreis.BackColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtGesPreis.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtGesPreis.ForeColor = System.Drawing.Color.Black
        Me.txtGesPreis.Location = New System.Drawing.Point(160, 72)
        Me.txtGesPreis.Name = "txtGesPreis"
        Me.txtGesPreis.ReadOnly = True
        Me.txtGesPreis.Size = New System.Drawing.Size(104, 20)
        Me.txtGesPreis.TabIndex = 262
        Me.txtGesPreis.TabStop = False
        Me.txtGesPreis.Text = "0"
        Me.txtGesPreis.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(129, 75)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(33, 13)
        Me.Label2.TabIndex = 261
        Me.Label2.Text = "Preis:"
        '
        'txtGesVolumengewicht
        '
        Me.txtGesVolumengewicht.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtGesVolumengewicht.BackColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtGesVolumengewicht.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtGesVolumengewicht.ForeColor = System.Drawing.Color.Black
        Me.txtGesVolumengewicht.Location = New System.Drawing.Point(160, 18)
        Me.txtGesVolumengewicht.Name = "txtGesVolumengewicht"
        Me.txtGesVolumengewicht.ReadOnly = True
        Me.txtGesVolumengewicht.Size = New System.Drawing.Size(104, 20)
        Me.txtGesVolumengewicht.TabIndex = 262
        Me.txtGesVolumengewicht.TabStop = False
        Me.txtGesVolumengewicht.Text = "0"
        Me.txtGesVolumengewicht.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblPartnerName
        '
        Me.lblPartnerName.AutoSize = True
        Me.lblPartnerName.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPartnerName.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPartnerName.Location = New System.Drawing.Point(3, 0)
        Me.lblPartnerName.Name = "lblPartnerName"
        Me.lblPartnerName.Size = New System.Drawing.Size(56, 18)
        Me.lblPartnerName.TabIndex = 261
        Me.lblPartnerName.Text = "Partner"
        '
        'lblFormel
        '
        Me.lblFormel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFormel.ForeColor = System.Drawing.Color.White
        Me.lblFormel.Location = New System.Drawing.Point(101, 21)
        Me.lblFormel.Name = "lblFormel"
        Me.lblFormel.Size = New System.Drawing.Size(61, 13)
        Me.lblFormel.TabIndex = 261
        Me.lblFormel.Text = "VG:"
        Me.lblFormel.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblInfo
        '
        Me.lblInfo.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblInfo.AutoSize = True
        Me.lblInfo.BackColor = System.Drawing.Color.Transparent
        Me.lblInfo.Location = New System.Drawing.Point(3, 67)
        Me.lblInfo.Name = "lblInfo"
        Me.lblInfo.Size = New System.Drawing.Size(32, 13)
        Me.lblInfo.TabIndex = 263
        Me.lblInfo.Text = "Zone"
        '
        'ucPartner
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.pnlDisCerceve)
        Me.Name = "ucPartner"
        Me.Size = New System.Drawing.Size(277, 107)
        Me.pnlDisCerceve.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.pnlIcKutu.ResumeLayout(False)
        Me.pnlIcKutu.PerformLayout()
        Me.pnlPartnerLogo.ResumeLayout(False)
        CType(Me.picPartnerLogo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pnlDisCerceve As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents pnlIcKutu As System.Windows.Forms.Panel
    Friend WithEvents picPartnerLogo As System.Windows.Forms.PictureBox
    Friend WithEvents lblInfo As System.Windows.Forms.Label
    Friend WithEvents txtGesPaket As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtGesPreis As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtGesVolumengewicht As System.Windows.Forms.TextBox
    Friend WithEvents lblPartnerName As System.Windows.Forms.Label
    Friend WithEvents lblFormel As System.Windows.Forms.Label
    Friend WithEvents txtTotalVolumen As System.Windows.Forms.TextBox
    Friend WithEvents pnlPartnerLogo As System.Windows.Forms.Panel

End Class
