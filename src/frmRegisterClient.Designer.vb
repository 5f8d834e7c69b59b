<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmRegisterClient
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmRegisterClient))
        Me.lblTitle = New System.Windows.Forms.Label()
        Me.lblWindowInfo = New System.Windows.Forms.Label()
        Me.btnRegister = New System.Windows.Forms.Button()
        Me.lblInfo = New System.Windows.Forms.Label()
        Me.tabBenutzerdaten = New System.Windows.Forms.TabPage()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtEMail = New System.Windows.Forms.TextBox()
        Me.txtFirma = New System.Windows.Forms.TextBox()
        Me.txtName = New System.Windows.Forms.TextBox()
        Me.txtFax = New System.Windows.Forms.TextBox()
        Me.txtTel = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.tabProxy = New System.Windows.Forms.TabPage()
        Me.pnlProxyProperties = New System.Windows.Forms.Panel()
        Me.txtProxyPass = New System.Windows.Forms.TextBox()
        Me.txtProxyUser = New System.Windows.Forms.TextBox()
        Me.txtProxyPort = New System.Windows.Forms.NumericUpDown()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txtProxyDomain = New System.Windows.Forms.TextBox()
        Me.txtProxyAddress = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.chkUseProxy = New System.Windows.Forms.CheckBox()
        Me.btnZuruecksetzen = New System.Windows.Forms.Button()
        Me.tabBenutzerdaten.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.tabProxy.SuspendLayout()
        Me.pnlProxyProperties.SuspendLayout()
        CType(Me.txtProxyPort, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblTitle
        '
        Me.lblTitle.AutoSize = True
        Me.lblTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitle.Location = New System.Drawing.Point(12, 9)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(260, 25)
        Me.lblTitle.TabIndex = 0
        Me.lblTitle.Text = "Willkommen bei Tarifrechner"
        '
        'lblWindowInfo
        '
        Me.lblWindowInfo.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblWindowInfo.Location = New System.Drawing.Point(14, 53)
        Me.lblWindowInfo.Name = "lblWindowInfo"
        Me.lblWindowInfo.Size = New System.Drawing.Size(328, 39)
        Me.lblWindowInfo.TabIndex = 1
        Me.lblWindowInfo.Text = "Ihr Client wurde noch nicht freigeschaltet. Bitte füllen Sie folgende Felder aus " & _
            "und drücken Sie anschließend auf das ""Registrieren"" Button. Ihr Client wird von u" & _
            "ns freigeschaltet."
        '
        'btnRegister
        '
        Me.btnRegister.Location = New System.Drawing.Point(204, 363)
        Me.btnRegister.Name = "btnRegister"
        Me.btnRegister.Size = New System.Drawing.Size(138, 34)
        Me.btnRegister.TabIndex = 5
        Me.btnRegister.Text = "Registrieren"
        Me.btnRegister.UseVisualStyleBackColor = True
        '
        'lblInfo
        '
        Me.lblInfo.ForeColor = System.Drawing.Color.Red
        Me.lblInfo.Location = New System.Drawing.Point(18, 320)
        Me.lblInfo.Name = "lblInfo"
        Me.lblInfo.Size = New System.Drawing.Size(320, 39)
        Me.lblInfo.TabIndex = 2
        Me.lblInfo.Text = "Fehlermeldung"
        Me.lblInfo.Visible = False
        '
        'tabBenutzerdaten
        '
        Me.tabBenutzerdaten.Controls.Add(Me.Label4)
        Me.tabBenutzerdaten.Controls.Add(Me.Label5)
        Me.tabBenutzerdaten.Controls.Add(Me.Label6)
        Me.tabBenutzerdaten.Controls.Add(Me.txtEMail)
        Me.tabBenutzerdaten.Controls.Add(Me.txtFirma)
        Me.tabBenutzerdaten.Controls.Add(Me.txtName)
        Me.tabBenutzerdaten.Controls.Add(Me.txtFax)
        Me.tabBenutzerdaten.Controls.Add(Me.txtTel)
        Me.tabBenutzerdaten.Controls.Add(Me.Label7)
        Me.tabBenutzerdaten.Controls.Add(Me.Label3)
        Me.tabBenutzerdaten.Location = New System.Drawing.Point(4, 22)
        Me.tabBenutzerdaten.Name = "tabBenutzerdaten"
        Me.tabBenutzerdaten.Padding = New System.Windows.Forms.Padding(3)
        Me.tabBenutzerdaten.Size = New System.Drawing.Size(317, 174)
        Me.tabBenutzerdaten.TabIndex = 0
        Me.tabBenutzerdaten.Text = "Benutzerdaten"
        Me.tabBenutzerdaten.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(6, 20)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(104, 13)
        Me.Label4.TabIndex = 2
        Me.Label4.Text = "Ihr Vorname, Name :"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(60, 72)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(49, 13)
        Me.Label5.TabIndex = 2
        Me.Label5.Text = "Telefon :"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(71, 46)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(38, 13)
        Me.Label6.TabIndex = 2
        Me.Label6.Text = "Firma :"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtEMail
        '
        Me.txtEMail.Location = New System.Drawing.Point(115, 121)
        Me.txtEMail.Name = "txtEMail"
        Me.txtEMail.Size = New System.Drawing.Size(186, 20)
        Me.txtEMail.TabIndex = 4
        '
        'txtFirma
        '
        Me.txtFirma.Location = New System.Drawing.Point(115, 43)
        Me.txtFirma.Name = "txtFirma"
        Me.txtFirma.Size = New System.Drawing.Size(186, 20)
        Me.txtFirma.TabIndex = 1
        '
        'txtName
        '
        Me.txtName.Location = New System.Drawing.Point(115, 17)
        Me.txtName.Name = "txtName"
        Me.txtName.Size = New System.Drawing.Size(186, 20)
        Me.txtName.TabIndex = 0
        '
        'txtFax
        '
        Me.txtFax.Location = New System.Drawing.Point(115, 95)
        Me.txtFax.Name = "txtFax"
        Me.txtFax.Size = New System.Drawing.Size(186, 20)
        Me.txtFax.TabIndex = 3
        '
        'txtTel
        '
        Me.txtTel.Location = New System.Drawing.Point(115, 69)
        Me.txtTel.Name = "txtTel"
        Me.txtTel.Size = New System.Drawing.Size(186, 20)
        Me.txtTel.TabIndex = 2
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(68, 124)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(42, 13)
        Me.Label7.TabIndex = 2
        Me.Label7.Text = "E-Mail :"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(79, 98)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(30, 13)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Fax :"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.tabBenutzerdaten)
        Me.TabControl1.Controls.Add(Me.tabProxy)
        Me.TabControl1.Location = New System.Drawing.Point(17, 105)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(325, 200)
        Me.TabControl1.TabIndex = 7
        '
        'tabProxy
        '
        Me.tabProxy.Controls.Add(Me.pnlProxyProperties)
        Me.tabProxy.Controls.Add(Me.chkUseProxy)
        Me.tabProxy.Location = New System.Drawing.Point(4, 22)
        Me.tabProxy.Name = "tabProxy"
        Me.tabProxy.Padding = New System.Windows.Forms.Padding(3)
        Me.tabProxy.Size = New System.Drawing.Size(317, 174)
        Me.tabProxy.TabIndex = 1
        Me.tabProxy.Text = "Proxy Server"
        Me.tabProxy.UseVisualStyleBackColor = True
        '
        'pnlProxyProperties
        '
        Me.pnlProxyProperties.Controls.Add(Me.txtProxyPass)
        Me.pnlProxyProperties.Controls.Add(Me.txtProxyUser)
        Me.pnlProxyProperties.Controls.Add(Me.txtProxyPort)
        Me.pnlProxyProperties.Controls.Add(Me.Label2)
        Me.pnlProxyProperties.Controls.Add(Me.Label9)
        Me.pnlProxyProperties.Controls.Add(Me.txtProxyDomain)
        Me.pnlProxyProperties.Controls.Add(Me.txtProxyAddress)
        Me.pnlProxyProperties.Controls.Add(Me.Label10)
        Me.pnlProxyProperties.Controls.Add(Me.Label8)
        Me.pnlProxyProperties.Controls.Add(Me.Label1)
        Me.pnlProxyProperties.Enabled = False
        Me.pnlProxyProperties.Location = New System.Drawing.Point(12, 38)
        Me.pnlProxyProperties.Name = "pnlProxyProperties"
        Me.pnlProxyProperties.Size = New System.Drawing.Size(299, 130)
        Me.pnlProxyProperties.TabIndex = 2
        '
        'txtProxyPass
        '
        Me.txtProxyPass.Location = New System.Drawing.Point(87, 100)
        Me.txtProxyPass.Name = "txtProxyPass"
        Me.txtProxyPass.Size = New System.Drawing.Size(117, 20)
        Me.txtProxyPass.TabIndex = 13
        Me.txtProxyPass.UseSystemPasswordChar = True
        '
        'txtProxyUser
        '
        Me.txtProxyUser.Location = New System.Drawing.Point(87, 74)
        Me.txtProxyUser.Name = "txtProxyUser"
        Me.txtProxyUser.Size = New System.Drawing.Size(117, 20)
        Me.txtProxyUser.TabIndex = 12
        '
        'txtProxyPort
        '
        Me.txtProxyPort.Location = New System.Drawing.Point(245, 11)
        Me.txtProxyPort.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.txtProxyPort.Name = "txtProxyPort"
        Me.txtProxyPort.Size = New System.Drawing.Size(51, 20)
        Me.txtProxyPort.TabIndex = 10
        Me.txtProxyPort.Value = New Decimal(New Integer() {8080, 0, 0, 0})
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(210, 13)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(29, 13)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Port:"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(3, 104)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(53, 13)
        Me.Label9.TabIndex = 1
        Me.Label9.Text = "Passwort:"
        '
        'txtProxyDomain
        '
        Me.txtProxyDomain.Location = New System.Drawing.Point(87, 36)
        Me.txtProxyDomain.Name = "txtProxyDomain"
        Me.txtProxyDomain.Size = New System.Drawing.Size(117, 20)
        Me.txtProxyDomain.TabIndex = 11
        '
        'txtProxyAddress
        '
        Me.txtProxyAddress.Location = New System.Drawing.Point(87, 10)
        Me.txtProxyAddress.Name = "txtProxyAddress"
        Me.txtProxyAddress.Size = New System.Drawing.Size(117, 20)
        Me.txtProxyAddress.TabIndex = 9
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(3, 39)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(50, 13)
        Me.Label10.TabIndex = 1
        Me.Label10.Text = "Domäne:"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(3, 78)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(78, 13)
        Me.Label8.TabIndex = 1
        Me.Label8.Text = "Benutzername:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(3, 13)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(48, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Adresse:"
        '
        'chkUseProxy
        '
        Me.chkUseProxy.AutoSize = True
        Me.chkUseProxy.Location = New System.Drawing.Point(17, 18)
        Me.chkUseProxy.Name = "chkUseProxy"
        Me.chkUseProxy.Size = New System.Drawing.Size(142, 17)
        Me.chkUseProxy.TabIndex = 8
        Me.chkUseProxy.Text = "Proxy Server verwenden"
        Me.chkUseProxy.UseVisualStyleBackColor = True
        '
        'btnZuruecksetzen
        '
        Me.btnZuruecksetzen.Location = New System.Drawing.Point(17, 363)
        Me.btnZuruecksetzen.Name = "btnZuruecksetzen"
        Me.btnZuruecksetzen.Size = New System.Drawing.Size(81, 22)
        Me.btnZuruecksetzen.TabIndex = 8
        Me.btnZuruecksetzen.Text = "Zurücksetzen"
        Me.btnZuruecksetzen.UseVisualStyleBackColor = True
        '
        'frmRegisterClient
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(354, 409)
        Me.Controls.Add(Me.btnZuruecksetzen)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.btnRegister)
        Me.Controls.Add(Me.lblInfo)
        Me.Controls.Add(Me.lblWindowInfo)
        Me.Controls.Add(Me.lblTitle)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmRegisterClient"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Tarifrechner - Neuer Client"
        Me.tabBenutzerdaten.ResumeLayout(False)
        Me.tabBenutzerdaten.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.tabProxy.ResumeLayout(False)
        Me.tabProxy.PerformLayout()
        Me.pnlProxyProperties.ResumeLayout(False)
        Me.pnlProxyProperties.PerformLayout()
        CType(Me.txtProxyPort, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblTitle As System.Windows.Forms.Label
    Friend WithEvents lblWindowInfo As System.Windows.Forms.Label
    Friend WithEvents btnRegister As System.Windows.Forms.Button
    Friend WithEvents lblInfo As System.Windows.Forms.Label
    Friend WithEvents tabBenutzerdaten As System.Windows.Forms.TabPage
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtEMail As System.Windows.Forms.TextBox
    Friend WithEvents txtFirma As System.Windows.Forms.TextBox
    Friend WithEvents txtName As System.Windows.Forms.TextBox
    Friend WithEvents txtFax As System.Windows.Forms.TextBox
    Friend WithEvents txtTel As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents tabProxy As System.Windows.Forms.TabPage
    Friend WithEvents pnlProxyProperties As System.Windows.Forms.Panel
    Friend WithEvents txtProxyPort As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtProxyAddress As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents chkUseProxy As System.Windows.Forms.CheckBox
    Friend WithEvents txtProxyPass As System.Windows.Forms.TextBox
    Friend WithEvents txtProxyUser As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtProxyDomain As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents btnZuruecksetzen As System.Windows.Forms.Button
End Class
