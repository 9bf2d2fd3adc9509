<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form4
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form4))
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.txtRpm = New System.Windows.Forms.TextBox
        Me.txtKubik = New System.Windows.Forms.TextBox
        Me.txtFaktor = New System.Windows.Forms.TextBox
        Me.txtAvgas = New System.Windows.Forms.TextBox
        Me.txtStinger = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.lblLangd1 = New System.Windows.Forms.Label
        Me.lblLangd2 = New System.Windows.Forms.Label
        Me.lblLangd3 = New System.Windows.Forms.Label
        Me.lblLangd4 = New System.Windows.Forms.Label
        Me.lblLangd5 = New System.Windows.Forms.Label
        Me.lblLangd6 = New System.Windows.Forms.Label
        Me.lblLangd7 = New System.Windows.Forms.Label
        Me.lblLangd8 = New System.Windows.Forms.Label
        Me.txtDur = New System.Windows.Forms.TextBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.lbl1 = New System.Windows.Forms.Label
        Me.lbl2 = New System.Windows.Forms.Label
        Me.lbl3 = New System.Windows.Forms.Label
        Me.lbl4 = New System.Windows.Forms.Label
        Me.lbl5 = New System.Windows.Forms.Label
        Me.lbl6 = New System.Windows.Forms.Label
        Me.cmdRakna = New System.Windows.Forms.Button
        Me.lblMos = New System.Windows.Forms.Label
        Me.lblPotatis = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.ArkivToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SparaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ÖppnaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.ÅterställFältenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.RensaFältenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AvslutaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.OmFunktionenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.lbllangd = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.lblsting = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.lblreal1 = New System.Windows.Forms.Label
        Me.lblreal2 = New System.Windows.Forms.Label
        Me.lblreal3 = New System.Windows.Forms.Label
        Me.lblreal4 = New System.Windows.Forms.Label
        Me.lblreal5 = New System.Windows.Forms.Label
        Me.lblreal6 = New System.Windows.Forms.Label
        Me.lblreal7 = New System.Windows.Forms.Label
        Me.lblreal8 = New System.Windows.Forms.Label
        Me.grb1 = New System.Windows.Forms.GroupBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.logo = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.Button4 = New System.Windows.Forms.Button
        Me.Button5 = New System.Windows.Forms.Button
        Me.Button6 = New System.Windows.Forms.Button
        Me.Button7 = New System.Windows.Forms.Button
        Me.spar = New System.Windows.Forms.CheckBox
        Me.lblspar = New System.Windows.Forms.Label
        Me.Button9 = New System.Windows.Forms.Button
        Me.MenuStrip1.SuspendLayout()
        Me.grb1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(20, 78)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(31, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "RPM"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(17, 104)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(34, 13)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Kubik"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(189, 75)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(78, 13)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "T-längds faktor"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(190, 100)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(77, 13)
        Me.Label5.TabIndex = 4
        Me.Label5.Text = "Avgasdiamater"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(198, 126)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(69, 13)
        Me.Label6.TabIndex = 5
        Me.Label6.Text = "Stinger längd"
        '
        'txtRpm
        '
        Me.txtRpm.BackColor = System.Drawing.SystemColors.Control
        Me.txtRpm.Location = New System.Drawing.Point(57, 75)
        Me.txtRpm.Name = "txtRpm"
        Me.txtRpm.Size = New System.Drawing.Size(45, 20)
        Me.txtRpm.TabIndex = 6
        Me.txtRpm.Text = "6000"
        '
        'txtKubik
        '
        Me.txtKubik.BackColor = System.Drawing.SystemColors.Control
        Me.txtKubik.Location = New System.Drawing.Point(57, 101)
        Me.txtKubik.Name = "txtKubik"
        Me.txtKubik.Size = New System.Drawing.Size(45, 20)
        Me.txtKubik.TabIndex = 6
        Me.txtKubik.Text = "55,4"
        '
        'txtFaktor
        '
        Me.txtFaktor.BackColor = System.Drawing.Color.Red
        Me.txtFaktor.Location = New System.Drawing.Point(273, 72)
        Me.txtFaktor.Name = "txtFaktor"
        Me.txtFaktor.Size = New System.Drawing.Size(48, 20)
        Me.txtFaktor.TabIndex = 6
        Me.txtFaktor.Text = "1,4"
        '
        'txtAvgas
        '
        Me.txtAvgas.BackColor = System.Drawing.Color.DarkMagenta
        Me.txtAvgas.Location = New System.Drawing.Point(273, 97)
        Me.txtAvgas.Name = "txtAvgas"
        Me.txtAvgas.Size = New System.Drawing.Size(48, 20)
        Me.txtAvgas.TabIndex = 6
        Me.txtAvgas.Text = "0,04"
        '
        'txtStinger
        '
        Me.txtStinger.BackColor = System.Drawing.Color.Green
        Me.txtStinger.Location = New System.Drawing.Point(273, 123)
        Me.txtStinger.Name = "txtStinger"
        Me.txtStinger.Size = New System.Drawing.Size(48, 20)
        Me.txtStinger.TabIndex = 6
        Me.txtStinger.Text = "0,3"
        '
        'Label7
        '
        Me.Label7.Image = CType(resources.GetObject("Label7.Image"), System.Drawing.Image)
        Me.Label7.Location = New System.Drawing.Point(20, 203)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(642, 191)
        Me.Label7.TabIndex = 7
        '
        'lblLangd1
        '
        Me.lblLangd1.BackColor = System.Drawing.Color.DarkMagenta
        Me.lblLangd1.Location = New System.Drawing.Point(97, 281)
        Me.lblLangd1.Name = "lblLangd1"
        Me.lblLangd1.Size = New System.Drawing.Size(96, 18)
        Me.lblLangd1.TabIndex = 8
        Me.lblLangd1.Text = "Header"
        Me.lblLangd1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblLangd2
        '
        Me.lblLangd2.BackColor = System.Drawing.Color.DarkKhaki
        Me.lblLangd2.Location = New System.Drawing.Point(195, 281)
        Me.lblLangd2.Name = "lblLangd2"
        Me.lblLangd2.Size = New System.Drawing.Size(72, 18)
        Me.lblLangd2.TabIndex = 9
        Me.lblLangd2.Text = "Difus"
        Me.lblLangd2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblLangd3
        '
        Me.lblLangd3.BackColor = System.Drawing.Color.DarkGreen
        Me.lblLangd3.Location = New System.Drawing.Point(269, 299)
        Me.lblLangd3.Name = "lblLangd3"
        Me.lblLangd3.Size = New System.Drawing.Size(45, 18)
        Me.lblLangd3.TabIndex = 10
        Me.lblLangd3.Text = "Difus"
        Me.lblLangd3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblLangd4
        '
        Me.lblLangd4.BackColor = System.Drawing.Color.DarkGray
        Me.lblLangd4.Location = New System.Drawing.Point(311, 317)
        Me.lblLangd4.Name = "lblLangd4"
        Me.lblLangd4.Size = New System.Drawing.Size(48, 18)
        Me.lblLangd4.TabIndex = 11
        Me.lblLangd4.Text = "Difus"
        Me.lblLangd4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblLangd5
        '
        Me.lblLangd5.BackColor = System.Drawing.Color.DarkGoldenrod
        Me.lblLangd5.Location = New System.Drawing.Point(359, 333)
        Me.lblLangd5.Name = "lblLangd5"
        Me.lblLangd5.Size = New System.Drawing.Size(46, 18)
        Me.lblLangd5.TabIndex = 12
        Me.lblLangd5.Text = "Belly"
        Me.lblLangd5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblLangd6
        '
        Me.lblLangd6.BackColor = System.Drawing.Color.DarkCyan
        Me.lblLangd6.Location = New System.Drawing.Point(408, 315)
        Me.lblLangd6.Name = "lblLangd6"
        Me.lblLangd6.Size = New System.Drawing.Size(48, 18)
        Me.lblLangd6.TabIndex = 13
        Me.lblLangd6.Text = "Cone"
        Me.lblLangd6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblLangd7
        '
        Me.lblLangd7.BackColor = System.Drawing.Color.Cyan
        Me.lblLangd7.Location = New System.Drawing.Point(455, 299)
        Me.lblLangd7.Name = "lblLangd7"
        Me.lblLangd7.Size = New System.Drawing.Size(87, 18)
        Me.lblLangd7.TabIndex = 14
        Me.lblLangd7.Text = "Cone"
        Me.lblLangd7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblLangd8
        '
        Me.lblLangd8.BackColor = System.Drawing.Color.Green
        Me.lblLangd8.Location = New System.Drawing.Point(540, 281)
        Me.lblLangd8.Name = "lblLangd8"
        Me.lblLangd8.Size = New System.Drawing.Size(99, 18)
        Me.lblLangd8.TabIndex = 15
        Me.lblLangd8.Text = "Stinger"
        Me.lblLangd8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtDur
        '
        Me.txtDur.BackColor = System.Drawing.SystemColors.Control
        Me.txtDur.Location = New System.Drawing.Point(57, 127)
        Me.txtDur.Name = "txtDur"
        Me.txtDur.Size = New System.Drawing.Size(45, 20)
        Me.txtDur.TabIndex = 6
        Me.txtDur.Text = "152"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(4, 130)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(47, 13)
        Me.Label16.TabIndex = 1
        Me.Label16.Text = "Duration"
        '
        'lbl1
        '
        Me.lbl1.BackColor = System.Drawing.Color.Gold
        Me.lbl1.Location = New System.Drawing.Point(175, 256)
        Me.lbl1.Name = "lbl1"
        Me.lbl1.Size = New System.Drawing.Size(36, 13)
        Me.lbl1.TabIndex = 16
        '
        'lbl2
        '
        Me.lbl2.BackColor = System.Drawing.Color.Gold
        Me.lbl2.Location = New System.Drawing.Point(250, 256)
        Me.lbl2.Name = "lbl2"
        Me.lbl2.Size = New System.Drawing.Size(34, 13)
        Me.lbl2.TabIndex = 16
        '
        'lbl3
        '
        Me.lbl3.BackColor = System.Drawing.Color.Gold
        Me.lbl3.Location = New System.Drawing.Point(301, 256)
        Me.lbl3.Name = "lbl3"
        Me.lbl3.Size = New System.Drawing.Size(30, 13)
        Me.lbl3.TabIndex = 16
        '
        'lbl4
        '
        Me.lbl4.BackColor = System.Drawing.Color.Gold
        Me.lbl4.Location = New System.Drawing.Point(352, 256)
        Me.lbl4.Name = "lbl4"
        Me.lbl4.Size = New System.Drawing.Size(30, 13)
        Me.lbl4.TabIndex = 16
        '
        'lbl5
        '
        Me.lbl5.BackColor = System.Drawing.Color.Gold
        Me.lbl5.Location = New System.Drawing.Point(444, 256)
        Me.lbl5.Name = "lbl5"
        Me.lbl5.Size = New System.Drawing.Size(31, 13)
        Me.lbl5.TabIndex = 16
        '
        'lbl6
        '
        Me.lbl6.BackColor = System.Drawing.Color.Gold
        Me.lbl6.Location = New System.Drawing.Point(527, 256)
        Me.lbl6.Name = "lbl6"
        Me.lbl6.Size = New System.Drawing.Size(30, 13)
        Me.lbl6.TabIndex = 16
        '
        'cmdRakna
        '
        Me.cmdRakna.Location = New System.Drawing.Point(23, 176)
        Me.cmdRakna.Name = "cmdRakna"
        Me.cmdRakna.Size = New System.Drawing.Size(96, 23)
        Me.cmdRakna.TabIndex = 17
        Me.cmdRakna.Text = "Kalkylera"
        Me.cmdRakna.UseVisualStyleBackColor = True
        '
        'lblMos
        '
        Me.lblMos.BackColor = System.Drawing.Color.DarkKhaki
        Me.lblMos.Location = New System.Drawing.Point(371, 353)
        Me.lblMos.Name = "lblMos"
        Me.lblMos.Size = New System.Drawing.Size(34, 17)
        Me.lblMos.TabIndex = 18
        '
        'lblPotatis
        '
        Me.lblPotatis.BackColor = System.Drawing.Color.DarkGoldenrod
        Me.lblPotatis.Location = New System.Drawing.Point(510, 377)
        Me.lblPotatis.Name = "lblPotatis"
        Me.lblPotatis.Size = New System.Drawing.Size(32, 17)
        Me.lblPotatis.TabIndex = 19
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.DarkKhaki
        Me.Label3.Location = New System.Drawing.Point(100, 353)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(271, 17)
        Me.Label3.TabIndex = 22
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.DarkGoldenrod
        Me.Label8.Location = New System.Drawing.Point(100, 377)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(410, 17)
        Me.Label8.TabIndex = 23
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.SlateGray
        Me.Label10.Location = New System.Drawing.Point(540, 78)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(102, 83)
        Me.Label10.TabIndex = 29
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.Lime
        Me.Label11.Location = New System.Drawing.Point(443, 78)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(97, 83)
        Me.Label11.TabIndex = 29
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Yellow
        Me.Label12.Location = New System.Drawing.Point(649, 84)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(105, 13)
        Me.Label12.TabIndex = 30
        Me.Label12.Text = "Race (11000-15000)"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.SlateGray
        Me.Label13.Location = New System.Drawing.Point(540, 84)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(99, 13)
        Me.Label13.TabIndex = 30
        Me.Label13.Text = "Cross (9000-12000)"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.Lime
        Me.Label14.Location = New System.Drawing.Point(444, 84)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(96, 13)
        Me.Label14.TabIndex = 30
        Me.Label14.Text = "Gata (8000-10000)"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.Color.Red
        Me.Label19.Location = New System.Drawing.Point(657, 105)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(22, 13)
        Me.Label19.TabIndex = 31
        Me.Label19.Text = "1,3"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.BackColor = System.Drawing.Color.Green
        Me.Label21.Location = New System.Drawing.Point(657, 137)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(22, 13)
        Me.Label21.TabIndex = 31
        Me.Label21.Text = "0,3"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.BackColor = System.Drawing.Color.Red
        Me.Label23.Location = New System.Drawing.Point(551, 105)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(28, 13)
        Me.Label23.TabIndex = 31
        Me.Label23.Text = "1,35"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.BackColor = System.Drawing.Color.DarkMagenta
        Me.Label24.Location = New System.Drawing.Point(657, 121)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(34, 13)
        Me.Label24.TabIndex = 31
        Me.Label24.Text = "0,033"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.BackColor = System.Drawing.Color.DarkMagenta
        Me.Label25.Location = New System.Drawing.Point(551, 121)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(34, 13)
        Me.Label25.TabIndex = 31
        Me.Label25.Text = "0,037"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.BackColor = System.Drawing.Color.Green
        Me.Label28.Location = New System.Drawing.Point(551, 137)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(22, 13)
        Me.Label28.TabIndex = 31
        Me.Label28.Text = "0,3"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.BackColor = System.Drawing.Color.Red
        Me.Label29.Location = New System.Drawing.Point(453, 105)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(22, 13)
        Me.Label29.TabIndex = 31
        Me.Label29.Text = "1,4"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.BackColor = System.Drawing.Color.DarkMagenta
        Me.Label30.Location = New System.Drawing.Point(453, 121)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(28, 13)
        Me.Label30.TabIndex = 31
        Me.Label30.Text = "0,04"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.BackColor = System.Drawing.Color.Green
        Me.Label31.Location = New System.Drawing.Point(453, 137)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(22, 13)
        Me.Label31.TabIndex = 31
        Me.Label31.Text = "0,3"
        '
        'Label32
        '
        Me.Label32.BackColor = System.Drawing.Color.Yellow
        Me.Label32.Location = New System.Drawing.Point(642, 78)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(112, 83)
        Me.Label32.TabIndex = 29
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ArkivToolStripMenuItem, Me.OmFunktionenToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(770, 24)
        Me.MenuStrip1.TabIndex = 32
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'ArkivToolStripMenuItem
        '
        Me.ArkivToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SparaToolStripMenuItem, Me.ÖppnaToolStripMenuItem, Me.ToolStripSeparator1, Me.ÅterställFältenToolStripMenuItem, Me.RensaFältenToolStripMenuItem, Me.AvslutaToolStripMenuItem})
        Me.ArkivToolStripMenuItem.Name = "ArkivToolStripMenuItem"
        Me.ArkivToolStripMenuItem.Size = New System.Drawing.Size(43, 20)
        Me.ArkivToolStripMenuItem.Text = "Arkiv"
        '
        'SparaToolStripMenuItem
        '
        Me.SparaToolStripMenuItem.Name = "SparaToolStripMenuItem"
        Me.SparaToolStripMenuItem.Size = New System.Drawing.Size(156, 22)
        Me.SparaToolStripMenuItem.Text = "Spara"
        '
        'ÖppnaToolStripMenuItem
        '
        Me.ÖppnaToolStripMenuItem.Name = "ÖppnaToolStripMenuItem"
        Me.ÖppnaToolStripMenuItem.Size = New System.Drawing.Size(156, 22)
        Me.ÖppnaToolStripMenuItem.Text = "Öppna"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(153, 6)
        '
        'ÅterställFältenToolStripMenuItem
        '
        Me.ÅterställFältenToolStripMenuItem.Name = "ÅterställFältenToolStripMenuItem"
        Me.ÅterställFältenToolStripMenuItem.Size = New System.Drawing.Size(156, 22)
        Me.ÅterställFältenToolStripMenuItem.Text = "Återställ fälten"
        '
        'RensaFältenToolStripMenuItem
        '
        Me.RensaFältenToolStripMenuItem.Name = "RensaFältenToolStripMenuItem"
        Me.RensaFältenToolStripMenuItem.Size = New System.Drawing.Size(156, 22)
        Me.RensaFältenToolStripMenuItem.Text = "Rensa fälten"
        '
        'AvslutaToolStripMenuItem
        '
        Me.AvslutaToolStripMenuItem.Name = "AvslutaToolStripMenuItem"
        Me.AvslutaToolStripMenuItem.Size = New System.Drawing.Size(156, 22)
        Me.AvslutaToolStripMenuItem.Text = "Avsluta"
        '
        'OmFunktionenToolStripMenuItem
        '
        Me.OmFunktionenToolStripMenuItem.Name = "OmFunktionenToolStripMenuItem"
        Me.OmFunktionenToolStripMenuItem.Size = New System.Drawing.Size(89, 20)
        Me.OmFunktionenToolStripMenuItem.Text = "Om funktionen"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.White
        Me.Label9.Location = New System.Drawing.Point(54, 223)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(122, 13)
        Me.Label9.TabIndex = 33
        Me.Label9.Text = "Avgaspipa trestegs difus"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(102, 104)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(19, 13)
        Me.Label15.TabIndex = 35
        Me.Label15.Text = "cc"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(102, 130)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(11, 13)
        Me.Label17.TabIndex = 35
        Me.Label17.Text = "°"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(339, 172)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(64, 13)
        Me.Label20.TabIndex = 38
        Me.Label20.Text = "Total Längd"
        '
        'lbllangd
        '
        Me.lbllangd.BackColor = System.Drawing.Color.DarkOrange
        Me.lbllangd.Location = New System.Drawing.Point(401, 172)
        Me.lbllangd.Name = "lbllangd"
        Me.lbllangd.Size = New System.Drawing.Size(47, 13)
        Me.lbllangd.TabIndex = 39
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.Color.Gold
        Me.Label22.Location = New System.Drawing.Point(391, 256)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(30, 13)
        Me.Label22.TabIndex = 16
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(238, 189)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(165, 13)
        Me.Label33.TabIndex = 38
        Me.Label33.Text = "Total Längd med indragen stinger"
        '
        'lblsting
        '
        Me.lblsting.BackColor = System.Drawing.Color.DarkOrange
        Me.lblsting.Location = New System.Drawing.Point(401, 189)
        Me.lblsting.Name = "lblsting"
        Me.lblsting.Size = New System.Drawing.Size(47, 13)
        Me.lblsting.TabIndex = 39
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(448, 172)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(23, 13)
        Me.Label34.TabIndex = 41
        Me.Label34.Text = "mm"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(448, 189)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(23, 13)
        Me.Label35.TabIndex = 41
        Me.Label35.Text = "mm"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.BackColor = System.Drawing.Color.White
        Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.Location = New System.Drawing.Point(102, 333)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(140, 16)
        Me.Label36.TabIndex = 42
        Me.Label36.Text = "Alla mått är i millimeter"
        '
        'Label18
        '
        Me.Label18.Image = CType(resources.GetObject("Label18.Image"), System.Drawing.Image)
        Me.Label18.Location = New System.Drawing.Point(33, 16)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(504, 217)
        Me.Label18.TabIndex = 44
        '
        'lblreal1
        '
        Me.lblreal1.BackColor = System.Drawing.Color.DarkMagenta
        Me.lblreal1.Location = New System.Drawing.Point(411, 224)
        Me.lblreal1.Name = "lblreal1"
        Me.lblreal1.Size = New System.Drawing.Size(79, 18)
        Me.lblreal1.TabIndex = 45
        Me.lblreal1.Text = "Header"
        Me.lblreal1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblreal2
        '
        Me.lblreal2.BackColor = System.Drawing.Color.DarkKhaki
        Me.lblreal2.Location = New System.Drawing.Point(335, 224)
        Me.lblreal2.Name = "lblreal2"
        Me.lblreal2.Size = New System.Drawing.Size(76, 18)
        Me.lblreal2.TabIndex = 46
        Me.lblreal2.Text = "Difus"
        Me.lblreal2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblreal3
        '
        Me.lblreal3.BackColor = System.Drawing.Color.DarkGreen
        Me.lblreal3.Location = New System.Drawing.Point(284, 224)
        Me.lblreal3.Name = "lblreal3"
        Me.lblreal3.Size = New System.Drawing.Size(45, 18)
        Me.lblreal3.TabIndex = 47
        Me.lblreal3.Text = "Difus"
        Me.lblreal3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblreal4
        '
        Me.lblreal4.BackColor = System.Drawing.Color.DarkGray
        Me.lblreal4.Location = New System.Drawing.Point(243, 242)
        Me.lblreal4.Name = "lblreal4"
        Me.lblreal4.Size = New System.Drawing.Size(44, 18)
        Me.lblreal4.TabIndex = 48
        Me.lblreal4.Text = "Difus"
        Me.lblreal4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblreal5
        '
        Me.lblreal5.BackColor = System.Drawing.Color.DarkGoldenrod
        Me.lblreal5.Location = New System.Drawing.Point(206, 224)
        Me.lblreal5.Name = "lblreal5"
        Me.lblreal5.Size = New System.Drawing.Size(41, 18)
        Me.lblreal5.TabIndex = 49
        Me.lblreal5.Text = "Belly"
        Me.lblreal5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblreal6
        '
        Me.lblreal6.BackColor = System.Drawing.Color.DarkCyan
        Me.lblreal6.Location = New System.Drawing.Point(172, 215)
        Me.lblreal6.Name = "lblreal6"
        Me.lblreal6.Size = New System.Drawing.Size(34, 18)
        Me.lblreal6.TabIndex = 50
        Me.lblreal6.Text = "Cone"
        Me.lblreal6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblreal7
        '
        Me.lblreal7.BackColor = System.Drawing.Color.Cyan
        Me.lblreal7.Location = New System.Drawing.Point(106, 202)
        Me.lblreal7.Name = "lblreal7"
        Me.lblreal7.Size = New System.Drawing.Size(65, 18)
        Me.lblreal7.TabIndex = 51
        Me.lblreal7.Text = "Cone"
        Me.lblreal7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblreal8
        '
        Me.lblreal8.BackColor = System.Drawing.Color.Green
        Me.lblreal8.Location = New System.Drawing.Point(5, 184)
        Me.lblreal8.Name = "lblreal8"
        Me.lblreal8.Size = New System.Drawing.Size(99, 18)
        Me.lblreal8.TabIndex = 52
        Me.lblreal8.Text = "Stinger"
        Me.lblreal8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'grb1
        '
        Me.grb1.Controls.Add(Me.lblreal8)
        Me.grb1.Controls.Add(Me.lblreal7)
        Me.grb1.Controls.Add(Me.lblreal4)
        Me.grb1.Controls.Add(Me.lblreal6)
        Me.grb1.Controls.Add(Me.lblreal5)
        Me.grb1.Controls.Add(Me.lblreal3)
        Me.grb1.Controls.Add(Me.lblreal2)
        Me.grb1.Controls.Add(Me.lblreal1)
        Me.grb1.Controls.Add(Me.Label18)
        Me.grb1.Location = New System.Drawing.Point(7, 412)
        Me.grb1.Name = "grb1"
        Me.grb1.Size = New System.Drawing.Size(601, 262)
        Me.grb1.TabIndex = 53
        Me.grb1.TabStop = False
        Me.grb1.Visible = False
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(543, 175)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(121, 26)
        Me.Button1.TabIndex = 54
        Me.Button1.Text = "Visa/dölj riktig bild"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'logo
        '
        Me.logo.Image = CType(resources.GetObject("logo.Image"), System.Drawing.Image)
        Me.logo.Location = New System.Drawing.Point(714, 361)
        Me.logo.Name = "logo"
        Me.logo.Size = New System.Drawing.Size(56, 53)
        Me.logo.TabIndex = 56
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(519, 398)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(198, 13)
        Me.Label26.TabIndex = 55
        Me.Label26.Text = "©2008 Nils Berg. All rights reserved"
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(126, 74)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(18, 23)
        Me.Button2.TabIndex = 57
        Me.Button2.Text = "?"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(327, 121)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(18, 23)
        Me.Button3.TabIndex = 58
        Me.Button3.Text = "?"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(126, 100)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(18, 23)
        Me.Button4.TabIndex = 58
        Me.Button4.Text = "?"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(126, 125)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(18, 23)
        Me.Button5.TabIndex = 58
        Me.Button5.Text = "?"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(327, 71)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(18, 23)
        Me.Button6.TabIndex = 58
        Me.Button6.Text = "?"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(327, 97)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(18, 23)
        Me.Button7.TabIndex = 58
        Me.Button7.Text = "?"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'spar
        '
        Me.spar.AutoSize = True
        Me.spar.Location = New System.Drawing.Point(7, 27)
        Me.spar.Name = "spar"
        Me.spar.Size = New System.Drawing.Size(60, 17)
        Me.spar.TabIndex = 59
        Me.spar.Text = "Deafult"
        Me.spar.UseVisualStyleBackColor = True
        '
        'lblspar
        '
        Me.lblspar.AutoSize = True
        Me.lblspar.Location = New System.Drawing.Point(73, 28)
        Me.lblspar.Name = "lblspar"
        Me.lblspar.Size = New System.Drawing.Size(23, 13)
        Me.lblspar.TabIndex = 60
        Me.lblspar.Text = "Nej"
        Me.lblspar.Visible = False
        '
        'Button9
        '
        Me.Button9.Location = New System.Drawing.Point(325, 393)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(75, 23)
        Me.Button9.TabIndex = 62
        Me.Button9.Text = "Exit"
        Me.Button9.UseVisualStyleBackColor = True
        '
        'Form4
        '
        Me.AcceptButton = Me.cmdRakna
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.CornflowerBlue
        Me.ClientSize = New System.Drawing.Size(770, 416)
        Me.ControlBox = False
        Me.Controls.Add(Me.Button9)
        Me.Controls.Add(Me.lblspar)
        Me.Controls.Add(Me.spar)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.logo)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.grb1)
        Me.Controls.Add(Me.Label36)
        Me.Controls.Add(Me.Label35)
        Me.Controls.Add(Me.Label34)
        Me.Controls.Add(Me.lblsting)
        Me.Controls.Add(Me.lbllangd)
        Me.Controls.Add(Me.Label33)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label31)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.Label30)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.Label29)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label32)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.lblPotatis)
        Me.Controls.Add(Me.lblMos)
        Me.Controls.Add(Me.cmdRakna)
        Me.Controls.Add(Me.lbl6)
        Me.Controls.Add(Me.lbl5)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.lbl4)
        Me.Controls.Add(Me.lbl3)
        Me.Controls.Add(Me.lbl2)
        Me.Controls.Add(Me.lbl1)
        Me.Controls.Add(Me.lblLangd8)
        Me.Controls.Add(Me.lblLangd7)
        Me.Controls.Add(Me.lblLangd6)
        Me.Controls.Add(Me.lblLangd5)
        Me.Controls.Add(Me.lblLangd4)
        Me.Controls.Add(Me.lblLangd3)
        Me.Controls.Add(Me.lblLangd2)
        Me.Controls.Add(Me.lblLangd1)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.txtStinger)
        Me.Controls.Add(Me.txtAvgas)
        Me.Controls.Add(Me.txtFaktor)
        Me.Controls.Add(Me.txtDur)
        Me.Controls.Add(Me.txtKubik)
        Me.Controls.Add(Me.txtRpm)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "Form4"
        Me.RightToLeftLayout = True
        Me.Text = "Dalrerix Special Pipedesign (trestegs difus)"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.grb1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtRpm As System.Windows.Forms.TextBox
    Friend WithEvents txtKubik As System.Windows.Forms.TextBox
    Friend WithEvents txtFaktor As System.Windows.Forms.TextBox
    Friend WithEvents txtAvgas As System.Windows.Forms.TextBox
    Friend WithEvents txtStinger As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents lblLangd1 As System.Windows.Forms.Label
    Friend WithEvents lblLangd2 As System.Windows.Forms.Label
    Friend WithEvents lblLangd3 As System.Windows.Forms.Label
    Friend WithEvents lblLangd4 As System.Windows.Forms.Label
    Friend WithEvents lblLangd5 As System.Windows.Forms.Label
    Friend WithEvents lblLangd6 As System.Windows.Forms.Label
    Friend WithEvents lblLangd7 As System.Windows.Forms.Label
    Friend WithEvents lblLangd8 As System.Windows.Forms.Label
    Friend WithEvents txtDur As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents lbl1 As System.Windows.Forms.Label
    Friend WithEvents lbl2 As System.Windows.Forms.Label
    Friend WithEvents lbl3 As System.Windows.Forms.Label
    Friend WithEvents lbl4 As System.Windows.Forms.Label
    Friend WithEvents lbl5 As System.Windows.Forms.Label
    Friend WithEvents lbl6 As System.Windows.Forms.Label
    Friend WithEvents cmdRakna As System.Windows.Forms.Button
    Friend WithEvents lblMos As System.Windows.Forms.Label
    Friend WithEvents lblPotatis As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents ArkivToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AvslutaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RensaFältenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents ÅterställFältenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents lbllangd As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents lblsting As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents lblreal1 As System.Windows.Forms.Label
    Friend WithEvents lblreal2 As System.Windows.Forms.Label
    Friend WithEvents lblreal3 As System.Windows.Forms.Label
    Friend WithEvents lblreal4 As System.Windows.Forms.Label
    Friend WithEvents lblreal5 As System.Windows.Forms.Label
    Friend WithEvents lblreal6 As System.Windows.Forms.Label
    Friend WithEvents lblreal7 As System.Windows.Forms.Label
    Friend WithEvents lblreal8 As System.Windows.Forms.Label
    Friend WithEvents grb1 As System.Windows.Forms.GroupBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents logo As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents OmFunktionenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents spar As System.Windows.Forms.CheckBox
    Friend WithEvents lblspar As System.Windows.Forms.Label
    Friend WithEvents SparaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ÖppnaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Button9 As System.Windows.Forms.Button
End Class
