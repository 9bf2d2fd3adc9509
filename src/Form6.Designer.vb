<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form6
    Inherits System.Windows.Forms.Form

    'VARNING: Följande procedur krävs av Windows Form Designer
    'Den kan ändras med hjälp av Windows Form Designer.  
    'Ändra inte den med kodredigeraren.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form6))
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.txtTDC = New System.Windows.Forms.TextBox
        Me.txtKolv = New System.Windows.Forms.TextBox
        Me.txtSlaglangd = New System.Windows.Forms.TextBox
        Me.txtVevstake = New System.Windows.Forms.TextBox
        Me.txtavgasA = New System.Windows.Forms.TextBox
        Me.txtAbgasB = New System.Windows.Forms.TextBox
        Me.lblavgasDuration = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.lblSpolduration = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.txtSpolA = New System.Windows.Forms.TextBox
        Me.txtSpolB = New System.Windows.Forms.TextBox
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.lblInsugDuration = New System.Windows.Forms.Label
        Me.Label44 = New System.Windows.Forms.Label
        Me.txtInsugA = New System.Windows.Forms.TextBox
        Me.txtInsugB = New System.Windows.Forms.TextBox
        Me.Label45 = New System.Windows.Forms.Label
        Me.Label46 = New System.Windows.Forms.Label
        Me.Button1 = New System.Windows.Forms.Button
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.ArkivToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SparaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ÖppnaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.RensaFältenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AvslutaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.OmFunktionenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HjälpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.OptionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AvanceratLägeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.logo = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Button5 = New System.Windows.Forms.Button
        Me.Button4 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.Button7 = New System.Windows.Forms.Button
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.Button6 = New System.Windows.Forms.Button
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.Button9 = New System.Windows.Forms.Button
        Me.Label54 = New System.Windows.Forms.Label
        Me.lblspol1 = New System.Windows.Forms.Label
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.Label92 = New System.Windows.Forms.Label
        Me.lblboost1 = New System.Windows.Forms.Label
        Me.Button8 = New System.Windows.Forms.Button
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.txtBboost = New System.Windows.Forms.TextBox
        Me.txtAboost = New System.Windows.Forms.TextBox
        Me.Label35 = New System.Windows.Forms.Label
        Me.txtDurrisBoost = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.Label38 = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.lblspolvis1 = New System.Windows.Forms.Label
        Me.lblavgasvis = New System.Windows.Forms.Label
        Me.lblspolvis2 = New System.Windows.Forms.Label
        Me.lblinsugvis = New System.Windows.Forms.Label
        Me.lblspar = New System.Windows.Forms.Label
        Me.spar = New System.Windows.Forms.CheckBox
        Me.Button12 = New System.Windows.Forms.Button
        Me.grp2 = New System.Windows.Forms.GroupBox
        Me.Label88 = New System.Windows.Forms.Label
        Me.lblboost3 = New System.Windows.Forms.Label
        Me.Button15 = New System.Windows.Forms.Button
        Me.Label74 = New System.Windows.Forms.Label
        Me.Label75 = New System.Windows.Forms.Label
        Me.Label76 = New System.Windows.Forms.Label
        Me.txtBboost3 = New System.Windows.Forms.TextBox
        Me.txtAboost3 = New System.Windows.Forms.TextBox
        Me.Label77 = New System.Windows.Forms.Label
        Me.lbldiration_boost3 = New System.Windows.Forms.Label
        Me.Label79 = New System.Windows.Forms.Label
        Me.Label80 = New System.Windows.Forms.Label
        Me.Label81 = New System.Windows.Forms.Label
        Me.grp1 = New System.Windows.Forms.GroupBox
        Me.Label90 = New System.Windows.Forms.Label
        Me.lblboost2 = New System.Windows.Forms.Label
        Me.Button14 = New System.Windows.Forms.Button
        Me.Label66 = New System.Windows.Forms.Label
        Me.Label67 = New System.Windows.Forms.Label
        Me.Label68 = New System.Windows.Forms.Label
        Me.txtBboost2 = New System.Windows.Forms.TextBox
        Me.txtAboost2 = New System.Windows.Forms.TextBox
        Me.Label69 = New System.Windows.Forms.Label
        Me.lblduration_boost2 = New System.Windows.Forms.Label
        Me.Label71 = New System.Windows.Forms.Label
        Me.Label72 = New System.Windows.Forms.Label
        Me.Label73 = New System.Windows.Forms.Label
        Me.grp3 = New System.Windows.Forms.GroupBox
        Me.Label62 = New System.Windows.Forms.Label
        Me.lblspolblow2 = New System.Windows.Forms.Label
        Me.Button10 = New System.Windows.Forms.Button
        Me.Label36 = New System.Windows.Forms.Label
        Me.Label40 = New System.Windows.Forms.Label
        Me.Label41 = New System.Windows.Forms.Label
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.txtspol2 = New System.Windows.Forms.TextBox
        Me.Label42 = New System.Windows.Forms.Label
        Me.lblspol2 = New System.Windows.Forms.Label
        Me.Label47 = New System.Windows.Forms.Label
        Me.Label48 = New System.Windows.Forms.Label
        Me.Label49 = New System.Windows.Forms.Label
        Me.grp4 = New System.Windows.Forms.GroupBox
        Me.Label82 = New System.Windows.Forms.Label
        Me.lblblowspol3 = New System.Windows.Forms.Label
        Me.Button11 = New System.Windows.Forms.Button
        Me.Label50 = New System.Windows.Forms.Label
        Me.Label51 = New System.Windows.Forms.Label
        Me.Label52 = New System.Windows.Forms.Label
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.txtspol3 = New System.Windows.Forms.TextBox
        Me.Label53 = New System.Windows.Forms.Label
        Me.lblspol3 = New System.Windows.Forms.Label
        Me.Label55 = New System.Windows.Forms.Label
        Me.Label56 = New System.Windows.Forms.Label
        Me.Label57 = New System.Windows.Forms.Label
        Me.grp5 = New System.Windows.Forms.GroupBox
        Me.Label84 = New System.Windows.Forms.Label
        Me.lblblowspol4 = New System.Windows.Forms.Label
        Me.Button13 = New System.Windows.Forms.Button
        Me.Label58 = New System.Windows.Forms.Label
        Me.Label59 = New System.Windows.Forms.Label
        Me.Label60 = New System.Windows.Forms.Label
        Me.TextBox5 = New System.Windows.Forms.TextBox
        Me.txtspol4 = New System.Windows.Forms.TextBox
        Me.Label61 = New System.Windows.Forms.Label
        Me.lblspol4 = New System.Windows.Forms.Label
        Me.Label63 = New System.Windows.Forms.Label
        Me.Label64 = New System.Windows.Forms.Label
        Me.Label65 = New System.Windows.Forms.Label
        Me.Button16 = New System.Windows.Forms.Button
        Me.lblava = New System.Windows.Forms.Label
        Me.MenuStrip1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.grp2.SuspendLayout()
        Me.grp1.SuspendLayout()
        Me.grp3.SuspendLayout()
        Me.grp4.SuspendLayout()
        Me.grp5.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(33, 47)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(89, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Avstånd tdc (mm)"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(30, 70)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(92, 13)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "kolvens höjd (mm)"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(43, 93)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(79, 13)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "Slaglängd (mm)"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(5, 116)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(117, 13)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "Vevstakens längd (mm)"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(43, 15)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(92, 16)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "Inställningar"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(32, 13)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(52, 16)
        Me.Label6.TabIndex = 0
        Me.Label6.Text = "Avgas"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(37, 39)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(14, 13)
        Me.Label7.TabIndex = 0
        Me.Label7.Text = "A"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(37, 62)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(14, 13)
        Me.Label8.TabIndex = 0
        Me.Label8.Text = "B"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(7, 82)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(47, 13)
        Me.Label13.TabIndex = 0
        Me.Label13.Text = "Duration"
        '
        'txtTDC
        '
        Me.txtTDC.Location = New System.Drawing.Point(128, 44)
        Me.txtTDC.Name = "txtTDC"
        Me.txtTDC.Size = New System.Drawing.Size(27, 20)
        Me.txtTDC.TabIndex = 1
        Me.txtTDC.Text = "0,5"
        '
        'txtKolv
        '
        Me.txtKolv.Location = New System.Drawing.Point(128, 67)
        Me.txtKolv.Name = "txtKolv"
        Me.txtKolv.Size = New System.Drawing.Size(27, 20)
        Me.txtKolv.TabIndex = 1
        Me.txtKolv.Text = "46,5"
        '
        'txtSlaglangd
        '
        Me.txtSlaglangd.Location = New System.Drawing.Point(128, 90)
        Me.txtSlaglangd.Name = "txtSlaglangd"
        Me.txtSlaglangd.Size = New System.Drawing.Size(27, 20)
        Me.txtSlaglangd.TabIndex = 1
        Me.txtSlaglangd.Text = "42"
        '
        'txtVevstake
        '
        Me.txtVevstake.Location = New System.Drawing.Point(128, 113)
        Me.txtVevstake.Name = "txtVevstake"
        Me.txtVevstake.Size = New System.Drawing.Size(27, 20)
        Me.txtVevstake.TabIndex = 1
        Me.txtVevstake.Text = "85"
        '
        'txtavgasA
        '
        Me.txtavgasA.Location = New System.Drawing.Point(57, 36)
        Me.txtavgasA.Name = "txtavgasA"
        Me.txtavgasA.Size = New System.Drawing.Size(47, 20)
        Me.txtavgasA.TabIndex = 1
        Me.txtavgasA.Text = "29"
        '
        'txtAbgasB
        '
        Me.txtAbgasB.Location = New System.Drawing.Point(57, 59)
        Me.txtAbgasB.Name = "txtAbgasB"
        Me.txtAbgasB.Size = New System.Drawing.Size(47, 20)
        Me.txtAbgasB.TabIndex = 1
        Me.txtAbgasB.Text = "42"
        '
        'lblavgasDuration
        '
        Me.lblavgasDuration.BackColor = System.Drawing.Color.Coral
        Me.lblavgasDuration.Location = New System.Drawing.Point(57, 82)
        Me.lblavgasDuration.Name = "lblavgasDuration"
        Me.lblavgasDuration.Size = New System.Drawing.Size(47, 13)
        Me.lblavgasDuration.TabIndex = 0
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(38, 41)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(14, 13)
        Me.Label19.TabIndex = 0
        Me.Label19.Text = "A"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(38, 64)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(14, 13)
        Me.Label20.TabIndex = 0
        Me.Label20.Text = "B"
        '
        'lblSpolduration
        '
        Me.lblSpolduration.BackColor = System.Drawing.Color.Coral
        Me.lblSpolduration.Location = New System.Drawing.Point(58, 84)
        Me.lblSpolduration.Name = "lblSpolduration"
        Me.lblSpolduration.Size = New System.Drawing.Size(46, 13)
        Me.lblSpolduration.TabIndex = 0
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(5, 84)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(47, 13)
        Me.Label31.TabIndex = 0
        Me.Label31.Text = "Duration"
        '
        'txtSpolA
        '
        Me.txtSpolA.Location = New System.Drawing.Point(58, 38)
        Me.txtSpolA.Name = "txtSpolA"
        Me.txtSpolA.Size = New System.Drawing.Size(46, 20)
        Me.txtSpolA.TabIndex = 1
        Me.txtSpolA.Text = "35"
        '
        'txtSpolB
        '
        Me.txtSpolB.Location = New System.Drawing.Point(58, 61)
        Me.txtSpolB.Name = "txtSpolB"
        Me.txtSpolB.Size = New System.Drawing.Size(46, 20)
        Me.txtSpolB.TabIndex = 1
        Me.txtSpolB.Text = "43"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(37, 41)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(14, 13)
        Me.Label32.TabIndex = 0
        Me.Label32.Text = "A"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(37, 64)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(14, 13)
        Me.Label33.TabIndex = 0
        Me.Label33.Text = "B"
        '
        'lblInsugDuration
        '
        Me.lblInsugDuration.BackColor = System.Drawing.Color.Coral
        Me.lblInsugDuration.Location = New System.Drawing.Point(57, 84)
        Me.lblInsugDuration.Name = "lblInsugDuration"
        Me.lblInsugDuration.Size = New System.Drawing.Size(46, 13)
        Me.lblInsugDuration.TabIndex = 0
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Location = New System.Drawing.Point(4, 84)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(47, 13)
        Me.Label44.TabIndex = 0
        Me.Label44.Text = "Duration"
        '
        'txtInsugA
        '
        Me.txtInsugA.Location = New System.Drawing.Point(57, 38)
        Me.txtInsugA.Name = "txtInsugA"
        Me.txtInsugA.Size = New System.Drawing.Size(47, 20)
        Me.txtInsugA.TabIndex = 1
        Me.txtInsugA.Text = "48"
        '
        'txtInsugB
        '
        Me.txtInsugB.Location = New System.Drawing.Point(57, 61)
        Me.txtInsugB.Name = "txtInsugB"
        Me.txtInsugB.Size = New System.Drawing.Size(47, 20)
        Me.txtInsugB.TabIndex = 1
        Me.txtInsugB.Text = "59"
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.Location = New System.Drawing.Point(18, 13)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(67, 16)
        Me.Label45.TabIndex = 0
        Me.Label45.Text = "Spolport"
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.Location = New System.Drawing.Point(39, 13)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(45, 16)
        Me.Label46.TabIndex = 0
        Me.Label46.Text = "Insug"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(25, 236)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(109, 23)
        Me.Button1.TabIndex = 3
        Me.Button1.Text = "Räkna ut duration"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(105, 82)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(11, 13)
        Me.Label9.TabIndex = 4
        Me.Label9.Text = "°"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(105, 84)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(11, 13)
        Me.Label10.TabIndex = 4
        Me.Label10.Text = "°"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(105, 80)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(11, 13)
        Me.Label11.TabIndex = 4
        Me.Label11.Text = "°"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(105, 39)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(23, 13)
        Me.Label12.TabIndex = 5
        Me.Label12.Text = "mm"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(105, 62)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(23, 13)
        Me.Label14.TabIndex = 5
        Me.Label14.Text = "mm"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(105, 42)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(23, 13)
        Me.Label15.TabIndex = 5
        Me.Label15.Text = "mm"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(105, 64)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(23, 13)
        Me.Label16.TabIndex = 5
        Me.Label16.Text = "mm"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(105, 38)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(23, 13)
        Me.Label17.TabIndex = 5
        Me.Label17.Text = "mm"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(105, 61)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(23, 13)
        Me.Label18.TabIndex = 5
        Me.Label18.Text = "mm"
        '
        'Label23
        '
        Me.Label23.Image = CType(resources.GetObject("Label23.Image"), System.Drawing.Image)
        Me.Label23.Location = New System.Drawing.Point(9, 333)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(614, 327)
        Me.Label23.TabIndex = 42
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ArkivToolStripMenuItem, Me.OmFunktionenToolStripMenuItem, Me.HjälpToolStripMenuItem, Me.OptionToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(947, 24)
        Me.MenuStrip1.TabIndex = 43
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'ArkivToolStripMenuItem
        '
        Me.ArkivToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SparaToolStripMenuItem, Me.ÖppnaToolStripMenuItem, Me.ToolStripSeparator1, Me.RensaFältenToolStripMenuItem, Me.AvslutaToolStripMenuItem})
        Me.ArkivToolStripMenuItem.Name = "ArkivToolStripMenuItem"
        Me.ArkivToolStripMenuItem.Size = New System.Drawing.Size(43, 20)
        Me.ArkivToolStripMenuItem.Text = "Arkiv"
        '
        'SparaToolStripMenuItem
        '
        Me.SparaToolStripMenuItem.Name = "SparaToolStripMenuItem"
        Me.SparaToolStripMenuItem.Size = New System.Drawing.Size(146, 22)
        Me.SparaToolStripMenuItem.Text = "Spara"
        '
        'ÖppnaToolStripMenuItem
        '
        Me.ÖppnaToolStripMenuItem.Name = "ÖppnaToolStripMenuItem"
        Me.ÖppnaToolStripMenuItem.Size = New System.Drawing.Size(146, 22)
        Me.ÖppnaToolStripMenuItem.Text = "Öppna"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(143, 6)
        '
        'RensaFältenToolStripMenuItem
        '
        Me.RensaFältenToolStripMenuItem.Name = "RensaFältenToolStripMenuItem"
        Me.RensaFältenToolStripMenuItem.Size = New System.Drawing.Size(146, 22)
        Me.RensaFältenToolStripMenuItem.Text = "Rensa fälten"
        '
        'AvslutaToolStripMenuItem
        '
        Me.AvslutaToolStripMenuItem.Name = "AvslutaToolStripMenuItem"
        Me.AvslutaToolStripMenuItem.Size = New System.Drawing.Size(146, 22)
        Me.AvslutaToolStripMenuItem.Text = "Avsluta"
        '
        'OmFunktionenToolStripMenuItem
        '
        Me.OmFunktionenToolStripMenuItem.Name = "OmFunktionenToolStripMenuItem"
        Me.OmFunktionenToolStripMenuItem.Size = New System.Drawing.Size(89, 20)
        Me.OmFunktionenToolStripMenuItem.Text = "Om funktionen"
        '
        'HjälpToolStripMenuItem
        '
        Me.HjälpToolStripMenuItem.Name = "HjälpToolStripMenuItem"
        Me.HjälpToolStripMenuItem.Size = New System.Drawing.Size(43, 20)
        Me.HjälpToolStripMenuItem.Text = "Hjälp"
        '
        'OptionToolStripMenuItem
        '
        Me.OptionToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AvanceratLägeToolStripMenuItem})
        Me.OptionToolStripMenuItem.Name = "OptionToolStripMenuItem"
        Me.OptionToolStripMenuItem.Size = New System.Drawing.Size(51, 20)
        Me.OptionToolStripMenuItem.Text = "Option"
        '
        'AvanceratLägeToolStripMenuItem
        '
        Me.AvanceratLägeToolStripMenuItem.Name = "AvanceratLägeToolStripMenuItem"
        Me.AvanceratLägeToolStripMenuItem.Size = New System.Drawing.Size(158, 22)
        Me.AvanceratLägeToolStripMenuItem.Text = "Avancerat läge"
        '
        'Label29
        '
        Me.Label29.BackColor = System.Drawing.Color.DarkTurquoise
        Me.Label29.Location = New System.Drawing.Point(13, 11)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(228, 160)
        Me.Label29.TabIndex = 50
        Me.Label29.Text = resources.GetString("Label29.Text")
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.BackColor = System.Drawing.Color.DarkTurquoise
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label27.Location = New System.Drawing.Point(56, 16)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(52, 16)
        Me.Label27.TabIndex = 51
        Me.Label27.Text = "Avgas"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.BackColor = System.Drawing.Color.DarkTurquoise
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label28.Location = New System.Drawing.Point(116, 16)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(40, 16)
        Me.Label28.TabIndex = 52
        Me.Label28.Text = "Spol"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.BackColor = System.Drawing.Color.DarkTurquoise
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label30.Location = New System.Drawing.Point(177, 16)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(45, 16)
        Me.Label30.TabIndex = 53
        Me.Label30.Text = "Insug"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(196, 317)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(475, 16)
        Me.Label21.TabIndex = 54
        Me.Label21.Text = "Försök att hamna inom respektiv arbetsförhållande för durationerna."
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.BackColor = System.Drawing.Color.DarkTurquoise
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(13, 16)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(40, 16)
        Me.Label24.TabIndex = 55
        Me.Label24.Text = "Rpm"
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.DarkTurquoise
        Me.GroupBox1.Controls.Add(Me.Label24)
        Me.GroupBox1.Controls.Add(Me.Label30)
        Me.GroupBox1.Controls.Add(Me.Label28)
        Me.GroupBox1.Controls.Add(Me.Label27)
        Me.GroupBox1.Controls.Add(Me.Label29)
        Me.GroupBox1.Location = New System.Drawing.Point(644, 356)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(249, 176)
        Me.GroupBox1.TabIndex = 56
        Me.GroupBox1.TabStop = False
        '
        'logo
        '
        Me.logo.Image = CType(resources.GetObject("logo.Image"), System.Drawing.Image)
        Me.logo.Location = New System.Drawing.Point(888, 614)
        Me.logo.Name = "logo"
        Me.logo.Size = New System.Drawing.Size(56, 53)
        Me.logo.TabIndex = 57
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(693, 651)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(198, 13)
        Me.Label22.TabIndex = 56
        Me.Label22.Text = "©2008 Erik Lundgren. All rights reserved"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Button5)
        Me.GroupBox2.Controls.Add(Me.Button4)
        Me.GroupBox2.Controls.Add(Me.Button3)
        Me.GroupBox2.Controls.Add(Me.Button2)
        Me.GroupBox2.Controls.Add(Me.txtVevstake)
        Me.GroupBox2.Controls.Add(Me.txtSlaglangd)
        Me.GroupBox2.Controls.Add(Me.txtKolv)
        Me.GroupBox2.Controls.Add(Me.txtTDC)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 64)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(181, 142)
        Me.GroupBox2.TabIndex = 58
        Me.GroupBox2.TabStop = False
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(161, 111)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(16, 23)
        Me.Button5.TabIndex = 64
        Me.Button5.Text = "?"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(161, 88)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(16, 23)
        Me.Button4.TabIndex = 64
        Me.Button4.Text = "?"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(161, 65)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(16, 23)
        Me.Button3.TabIndex = 64
        Me.Button3.Text = "?"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(161, 42)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(16, 23)
        Me.Button2.TabIndex = 64
        Me.Button2.Text = "?"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Button7)
        Me.GroupBox3.Controls.Add(Me.Label18)
        Me.GroupBox3.Controls.Add(Me.Label17)
        Me.GroupBox3.Controls.Add(Me.Label11)
        Me.GroupBox3.Controls.Add(Me.txtInsugB)
        Me.GroupBox3.Controls.Add(Me.txtInsugA)
        Me.GroupBox3.Controls.Add(Me.Label44)
        Me.GroupBox3.Controls.Add(Me.lblInsugDuration)
        Me.GroupBox3.Controls.Add(Me.Label33)
        Me.GroupBox3.Controls.Add(Me.Label32)
        Me.GroupBox3.Controls.Add(Me.Label46)
        Me.GroupBox3.Location = New System.Drawing.Point(200, 157)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(131, 132)
        Me.GroupBox3.TabIndex = 59
        Me.GroupBox3.TabStop = False
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(87, 10)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(16, 23)
        Me.Button7.TabIndex = 64
        Me.Button7.Text = "?"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Button6)
        Me.GroupBox4.Controls.Add(Me.Label14)
        Me.GroupBox4.Controls.Add(Me.Label12)
        Me.GroupBox4.Controls.Add(Me.Label9)
        Me.GroupBox4.Controls.Add(Me.txtAbgasB)
        Me.GroupBox4.Controls.Add(Me.txtavgasA)
        Me.GroupBox4.Controls.Add(Me.Label13)
        Me.GroupBox4.Controls.Add(Me.lblavgasDuration)
        Me.GroupBox4.Controls.Add(Me.Label8)
        Me.GroupBox4.Controls.Add(Me.Label7)
        Me.GroupBox4.Controls.Add(Me.Label6)
        Me.GroupBox4.Location = New System.Drawing.Point(200, 34)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(131, 113)
        Me.GroupBox4.TabIndex = 60
        Me.GroupBox4.TabStop = False
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(87, 10)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(16, 23)
        Me.Button6.TabIndex = 64
        Me.Button6.Text = "?"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Button9)
        Me.GroupBox5.Controls.Add(Me.Label16)
        Me.GroupBox5.Controls.Add(Me.Label15)
        Me.GroupBox5.Controls.Add(Me.Label10)
        Me.GroupBox5.Controls.Add(Me.txtSpolB)
        Me.GroupBox5.Controls.Add(Me.txtSpolA)
        Me.GroupBox5.Controls.Add(Me.Label54)
        Me.GroupBox5.Controls.Add(Me.Label31)
        Me.GroupBox5.Controls.Add(Me.lblSpolduration)
        Me.GroupBox5.Controls.Add(Me.lblspol1)
        Me.GroupBox5.Controls.Add(Me.Label20)
        Me.GroupBox5.Controls.Add(Me.Label19)
        Me.GroupBox5.Controls.Add(Me.Label45)
        Me.GroupBox5.Location = New System.Drawing.Point(376, 181)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(131, 129)
        Me.GroupBox5.TabIndex = 61
        Me.GroupBox5.TabStop = False
        '
        'Button9
        '
        Me.Button9.Location = New System.Drawing.Point(88, 10)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(16, 23)
        Me.Button9.TabIndex = 64
        Me.Button9.Text = "?"
        Me.Button9.UseVisualStyleBackColor = True
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Location = New System.Drawing.Point(1, 101)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(56, 13)
        Me.Label54.TabIndex = 0
        Me.Label54.Text = "Blowdown"
        '
        'lblspol1
        '
        Me.lblspol1.BackColor = System.Drawing.Color.Coral
        Me.lblspol1.Location = New System.Drawing.Point(58, 102)
        Me.lblspol1.Name = "lblspol1"
        Me.lblspol1.Size = New System.Drawing.Size(46, 13)
        Me.lblspol1.TabIndex = 0
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.Label92)
        Me.GroupBox6.Controls.Add(Me.lblboost1)
        Me.GroupBox6.Controls.Add(Me.Button8)
        Me.GroupBox6.Controls.Add(Me.Label25)
        Me.GroupBox6.Controls.Add(Me.Label26)
        Me.GroupBox6.Controls.Add(Me.Label34)
        Me.GroupBox6.Controls.Add(Me.txtBboost)
        Me.GroupBox6.Controls.Add(Me.txtAboost)
        Me.GroupBox6.Controls.Add(Me.Label35)
        Me.GroupBox6.Controls.Add(Me.txtDurrisBoost)
        Me.GroupBox6.Controls.Add(Me.Label37)
        Me.GroupBox6.Controls.Add(Me.Label38)
        Me.GroupBox6.Controls.Add(Me.Label39)
        Me.GroupBox6.Location = New System.Drawing.Point(376, 34)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(131, 132)
        Me.GroupBox6.TabIndex = 62
        Me.GroupBox6.TabStop = False
        '
        'Label92
        '
        Me.Label92.AutoSize = True
        Me.Label92.Location = New System.Drawing.Point(1, 102)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(56, 13)
        Me.Label92.TabIndex = 77
        Me.Label92.Text = "Blowdown"
        '
        'lblboost1
        '
        Me.lblboost1.BackColor = System.Drawing.Color.Coral
        Me.lblboost1.Location = New System.Drawing.Point(58, 103)
        Me.lblboost1.Name = "lblboost1"
        Me.lblboost1.Size = New System.Drawing.Size(46, 13)
        Me.lblboost1.TabIndex = 76
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(92, 10)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(16, 23)
        Me.Button8.TabIndex = 64
        Me.Button8.Text = "?"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(105, 63)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(23, 13)
        Me.Label25.TabIndex = 5
        Me.Label25.Text = "mm"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(105, 41)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(23, 13)
        Me.Label26.TabIndex = 5
        Me.Label26.Text = "mm"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(105, 83)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(11, 13)
        Me.Label34.TabIndex = 4
        Me.Label34.Text = "°"
        '
        'txtBboost
        '
        Me.txtBboost.Location = New System.Drawing.Point(58, 61)
        Me.txtBboost.Name = "txtBboost"
        Me.txtBboost.Size = New System.Drawing.Size(46, 20)
        Me.txtBboost.TabIndex = 1
        Me.txtBboost.Text = "43"
        '
        'txtAboost
        '
        Me.txtAboost.Location = New System.Drawing.Point(58, 38)
        Me.txtAboost.Name = "txtAboost"
        Me.txtAboost.Size = New System.Drawing.Size(46, 20)
        Me.txtAboost.TabIndex = 1
        Me.txtAboost.Text = "35"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(5, 84)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(47, 13)
        Me.Label35.TabIndex = 0
        Me.Label35.Text = "Duration"
        '
        'txtDurrisBoost
        '
        Me.txtDurrisBoost.BackColor = System.Drawing.Color.Coral
        Me.txtDurrisBoost.Location = New System.Drawing.Point(58, 84)
        Me.txtDurrisBoost.Name = "txtDurrisBoost"
        Me.txtDurrisBoost.Size = New System.Drawing.Size(46, 13)
        Me.txtDurrisBoost.TabIndex = 0
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(38, 64)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(14, 13)
        Me.Label37.TabIndex = 0
        Me.Label37.Text = "B"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(38, 41)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(14, 13)
        Me.Label38.TabIndex = 0
        Me.Label38.Text = "A"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.Location = New System.Drawing.Point(21, 13)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(75, 16)
        Me.Label39.TabIndex = 0
        Me.Label39.Text = "Boostport"
        '
        'lblspolvis1
        '
        Me.lblspolvis1.BackColor = System.Drawing.Color.White
        Me.lblspolvis1.Location = New System.Drawing.Point(142, 434)
        Me.lblspolvis1.Name = "lblspolvis1"
        Me.lblspolvis1.Size = New System.Drawing.Size(29, 12)
        Me.lblspolvis1.TabIndex = 63
        '
        'lblavgasvis
        '
        Me.lblavgasvis.BackColor = System.Drawing.Color.White
        Me.lblavgasvis.Location = New System.Drawing.Point(258, 421)
        Me.lblavgasvis.Name = "lblavgasvis"
        Me.lblavgasvis.Size = New System.Drawing.Size(27, 13)
        Me.lblavgasvis.TabIndex = 63
        '
        'lblspolvis2
        '
        Me.lblspolvis2.BackColor = System.Drawing.Color.White
        Me.lblspolvis2.Location = New System.Drawing.Point(367, 433)
        Me.lblspolvis2.Name = "lblspolvis2"
        Me.lblspolvis2.Size = New System.Drawing.Size(27, 13)
        Me.lblspolvis2.TabIndex = 63
        '
        'lblinsugvis
        '
        Me.lblinsugvis.BackColor = System.Drawing.Color.White
        Me.lblinsugvis.Location = New System.Drawing.Point(478, 487)
        Me.lblinsugvis.Name = "lblinsugvis"
        Me.lblinsugvis.Size = New System.Drawing.Size(29, 13)
        Me.lblinsugvis.TabIndex = 63
        '
        'lblspar
        '
        Me.lblspar.AutoSize = True
        Me.lblspar.Location = New System.Drawing.Point(99, 28)
        Me.lblspar.Name = "lblspar"
        Me.lblspar.Size = New System.Drawing.Size(23, 13)
        Me.lblspar.TabIndex = 64
        Me.lblspar.Text = "Nej"
        Me.lblspar.Visible = False
        '
        'spar
        '
        Me.spar.AutoSize = True
        Me.spar.Location = New System.Drawing.Point(12, 27)
        Me.spar.Name = "spar"
        Me.spar.Size = New System.Drawing.Size(60, 17)
        Me.spar.TabIndex = 65
        Me.spar.Text = "Deafult"
        Me.spar.UseVisualStyleBackColor = True
        '
        'Button12
        '
        Me.Button12.Location = New System.Drawing.Point(76, 24)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(17, 23)
        Me.Button12.TabIndex = 66
        Me.Button12.Text = "?"
        Me.Button12.UseVisualStyleBackColor = True
        '
        'grp2
        '
        Me.grp2.Controls.Add(Me.Label88)
        Me.grp2.Controls.Add(Me.lblboost3)
        Me.grp2.Controls.Add(Me.Button15)
        Me.grp2.Controls.Add(Me.Label74)
        Me.grp2.Controls.Add(Me.Label75)
        Me.grp2.Controls.Add(Me.Label76)
        Me.grp2.Controls.Add(Me.txtBboost3)
        Me.grp2.Controls.Add(Me.txtAboost3)
        Me.grp2.Controls.Add(Me.Label77)
        Me.grp2.Controls.Add(Me.lbldiration_boost3)
        Me.grp2.Controls.Add(Me.Label79)
        Me.grp2.Controls.Add(Me.Label80)
        Me.grp2.Controls.Add(Me.Label81)
        Me.grp2.Location = New System.Drawing.Point(647, 34)
        Me.grp2.Name = "grp2"
        Me.grp2.Size = New System.Drawing.Size(130, 132)
        Me.grp2.TabIndex = 67
        Me.grp2.TabStop = False
        Me.grp2.Visible = False
        '
        'Label88
        '
        Me.Label88.AutoSize = True
        Me.Label88.Location = New System.Drawing.Point(1, 104)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(56, 13)
        Me.Label88.TabIndex = 77
        Me.Label88.Text = "Blowdown"
        '
        'lblboost3
        '
        Me.lblboost3.BackColor = System.Drawing.Color.Coral
        Me.lblboost3.Location = New System.Drawing.Point(58, 105)
        Me.lblboost3.Name = "lblboost3"
        Me.lblboost3.Size = New System.Drawing.Size(46, 13)
        Me.lblboost3.TabIndex = 76
        '
        'Button15
        '
        Me.Button15.Location = New System.Drawing.Point(91, 11)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(16, 23)
        Me.Button15.TabIndex = 75
        Me.Button15.Text = "?"
        Me.Button15.UseVisualStyleBackColor = True
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.Location = New System.Drawing.Point(104, 64)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(23, 13)
        Me.Label74.TabIndex = 73
        Me.Label74.Text = "mm"
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.Location = New System.Drawing.Point(104, 42)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(23, 13)
        Me.Label75.TabIndex = 74
        Me.Label75.Text = "mm"
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.Location = New System.Drawing.Point(104, 84)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(11, 13)
        Me.Label76.TabIndex = 72
        Me.Label76.Text = "°"
        '
        'txtBboost3
        '
        Me.txtBboost3.Location = New System.Drawing.Point(57, 62)
        Me.txtBboost3.Name = "txtBboost3"
        Me.txtBboost3.Size = New System.Drawing.Size(46, 20)
        Me.txtBboost3.TabIndex = 71
        Me.txtBboost3.Text = "43"
        '
        'txtAboost3
        '
        Me.txtAboost3.Location = New System.Drawing.Point(57, 39)
        Me.txtAboost3.Name = "txtAboost3"
        Me.txtAboost3.Size = New System.Drawing.Size(46, 20)
        Me.txtAboost3.TabIndex = 70
        Me.txtAboost3.Text = "35"
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.Location = New System.Drawing.Point(4, 85)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(47, 13)
        Me.Label77.TabIndex = 66
        Me.Label77.Text = "Duration"
        '
        'lbldiration_boost3
        '
        Me.lbldiration_boost3.BackColor = System.Drawing.Color.Coral
        Me.lbldiration_boost3.Location = New System.Drawing.Point(57, 85)
        Me.lbldiration_boost3.Name = "lbldiration_boost3"
        Me.lbldiration_boost3.Size = New System.Drawing.Size(46, 13)
        Me.lbldiration_boost3.TabIndex = 65
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.Location = New System.Drawing.Point(37, 65)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(14, 13)
        Me.Label79.TabIndex = 67
        Me.Label79.Text = "B"
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.Location = New System.Drawing.Point(37, 42)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(14, 13)
        Me.Label80.TabIndex = 69
        Me.Label80.Text = "A"
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label81.Location = New System.Drawing.Point(20, 14)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(75, 16)
        Me.Label81.TabIndex = 68
        Me.Label81.Text = "Boostport"
        '
        'grp1
        '
        Me.grp1.Controls.Add(Me.Label90)
        Me.grp1.Controls.Add(Me.lblboost2)
        Me.grp1.Controls.Add(Me.Button14)
        Me.grp1.Controls.Add(Me.Label66)
        Me.grp1.Controls.Add(Me.Label67)
        Me.grp1.Controls.Add(Me.Label68)
        Me.grp1.Controls.Add(Me.txtBboost2)
        Me.grp1.Controls.Add(Me.txtAboost2)
        Me.grp1.Controls.Add(Me.Label69)
        Me.grp1.Controls.Add(Me.lblduration_boost2)
        Me.grp1.Controls.Add(Me.Label71)
        Me.grp1.Controls.Add(Me.Label72)
        Me.grp1.Controls.Add(Me.Label73)
        Me.grp1.Location = New System.Drawing.Point(510, 34)
        Me.grp1.Name = "grp1"
        Me.grp1.Size = New System.Drawing.Size(130, 132)
        Me.grp1.TabIndex = 67
        Me.grp1.TabStop = False
        Me.grp1.Visible = False
        '
        'Label90
        '
        Me.Label90.AutoSize = True
        Me.Label90.Location = New System.Drawing.Point(1, 102)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(56, 13)
        Me.Label90.TabIndex = 77
        Me.Label90.Text = "Blowdown"
        '
        'lblboost2
        '
        Me.lblboost2.BackColor = System.Drawing.Color.Coral
        Me.lblboost2.Location = New System.Drawing.Point(58, 103)
        Me.lblboost2.Name = "lblboost2"
        Me.lblboost2.Size = New System.Drawing.Size(46, 13)
        Me.lblboost2.TabIndex = 76
        '
        'Button14
        '
        Me.Button14.Location = New System.Drawing.Point(91, 11)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(16, 23)
        Me.Button14.TabIndex = 75
        Me.Button14.Text = "?"
        Me.Button14.UseVisualStyleBackColor = True
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Location = New System.Drawing.Point(104, 64)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(23, 13)
        Me.Label66.TabIndex = 73
        Me.Label66.Text = "mm"
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.Location = New System.Drawing.Point(104, 42)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(23, 13)
        Me.Label67.TabIndex = 74
        Me.Label67.Text = "mm"
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Location = New System.Drawing.Point(104, 84)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(11, 13)
        Me.Label68.TabIndex = 72
        Me.Label68.Text = "°"
        '
        'txtBboost2
        '
        Me.txtBboost2.Location = New System.Drawing.Point(57, 62)
        Me.txtBboost2.Name = "txtBboost2"
        Me.txtBboost2.Size = New System.Drawing.Size(46, 20)
        Me.txtBboost2.TabIndex = 71
        Me.txtBboost2.Text = "43"
        '
        'txtAboost2
        '
        Me.txtAboost2.Location = New System.Drawing.Point(57, 39)
        Me.txtAboost2.Name = "txtAboost2"
        Me.txtAboost2.Size = New System.Drawing.Size(46, 20)
        Me.txtAboost2.TabIndex = 70
        Me.txtAboost2.Text = "35"
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.Location = New System.Drawing.Point(4, 85)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(47, 13)
        Me.Label69.TabIndex = 66
        Me.Label69.Text = "Duration"
        '
        'lblduration_boost2
        '
        Me.lblduration_boost2.BackColor = System.Drawing.Color.Coral
        Me.lblduration_boost2.Location = New System.Drawing.Point(57, 85)
        Me.lblduration_boost2.Name = "lblduration_boost2"
        Me.lblduration_boost2.Size = New System.Drawing.Size(46, 13)
        Me.lblduration_boost2.TabIndex = 65
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.Location = New System.Drawing.Point(37, 65)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(14, 13)
        Me.Label71.TabIndex = 67
        Me.Label71.Text = "B"
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.Location = New System.Drawing.Point(37, 42)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(14, 13)
        Me.Label72.TabIndex = 69
        Me.Label72.Text = "A"
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label73.Location = New System.Drawing.Point(20, 14)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(75, 16)
        Me.Label73.TabIndex = 68
        Me.Label73.Text = "Boostport"
        '
        'grp3
        '
        Me.grp3.Controls.Add(Me.Label62)
        Me.grp3.Controls.Add(Me.lblspolblow2)
        Me.grp3.Controls.Add(Me.Button10)
        Me.grp3.Controls.Add(Me.Label36)
        Me.grp3.Controls.Add(Me.Label40)
        Me.grp3.Controls.Add(Me.Label41)
        Me.grp3.Controls.Add(Me.TextBox1)
        Me.grp3.Controls.Add(Me.txtspol2)
        Me.grp3.Controls.Add(Me.Label42)
        Me.grp3.Controls.Add(Me.lblspol2)
        Me.grp3.Controls.Add(Me.Label47)
        Me.grp3.Controls.Add(Me.Label48)
        Me.grp3.Controls.Add(Me.Label49)
        Me.grp3.Location = New System.Drawing.Point(510, 181)
        Me.grp3.Name = "grp3"
        Me.grp3.Size = New System.Drawing.Size(130, 129)
        Me.grp3.TabIndex = 67
        Me.grp3.TabStop = False
        Me.grp3.Visible = False
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Location = New System.Drawing.Point(2, 101)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(56, 13)
        Me.Label62.TabIndex = 77
        Me.Label62.Text = "Blowdown"
        '
        'lblspolblow2
        '
        Me.lblspolblow2.BackColor = System.Drawing.Color.Coral
        Me.lblspolblow2.Location = New System.Drawing.Point(57, 102)
        Me.lblspolblow2.Name = "lblspolblow2"
        Me.lblspolblow2.Size = New System.Drawing.Size(46, 13)
        Me.lblspolblow2.TabIndex = 76
        '
        'Button10
        '
        Me.Button10.Location = New System.Drawing.Point(87, 11)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(16, 23)
        Me.Button10.TabIndex = 75
        Me.Button10.Text = "?"
        Me.Button10.UseVisualStyleBackColor = True
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(104, 65)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(23, 13)
        Me.Label36.TabIndex = 73
        Me.Label36.Text = "mm"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(104, 43)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(23, 13)
        Me.Label40.TabIndex = 74
        Me.Label40.Text = "mm"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(104, 85)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(11, 13)
        Me.Label41.TabIndex = 72
        Me.Label41.Text = "°"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(57, 62)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(46, 20)
        Me.TextBox1.TabIndex = 71
        Me.TextBox1.Text = "43"
        '
        'txtspol2
        '
        Me.txtspol2.Location = New System.Drawing.Point(57, 39)
        Me.txtspol2.Name = "txtspol2"
        Me.txtspol2.Size = New System.Drawing.Size(46, 20)
        Me.txtspol2.TabIndex = 70
        Me.txtspol2.Text = "35"
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(4, 85)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(47, 13)
        Me.Label42.TabIndex = 66
        Me.Label42.Text = "Duration"
        '
        'lblspol2
        '
        Me.lblspol2.BackColor = System.Drawing.Color.Coral
        Me.lblspol2.Location = New System.Drawing.Point(57, 85)
        Me.lblspol2.Name = "lblspol2"
        Me.lblspol2.Size = New System.Drawing.Size(46, 13)
        Me.lblspol2.TabIndex = 65
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Location = New System.Drawing.Point(37, 65)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(14, 13)
        Me.Label47.TabIndex = 67
        Me.Label47.Text = "B"
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Location = New System.Drawing.Point(37, 42)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(14, 13)
        Me.Label48.TabIndex = 69
        Me.Label48.Text = "A"
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.Location = New System.Drawing.Point(17, 14)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(67, 16)
        Me.Label49.TabIndex = 68
        Me.Label49.Text = "Spolport"
        '
        'grp4
        '
        Me.grp4.Controls.Add(Me.Label82)
        Me.grp4.Controls.Add(Me.lblblowspol3)
        Me.grp4.Controls.Add(Me.Button11)
        Me.grp4.Controls.Add(Me.Label50)
        Me.grp4.Controls.Add(Me.Label51)
        Me.grp4.Controls.Add(Me.Label52)
        Me.grp4.Controls.Add(Me.TextBox3)
        Me.grp4.Controls.Add(Me.txtspol3)
        Me.grp4.Controls.Add(Me.Label53)
        Me.grp4.Controls.Add(Me.lblspol3)
        Me.grp4.Controls.Add(Me.Label55)
        Me.grp4.Controls.Add(Me.Label56)
        Me.grp4.Controls.Add(Me.Label57)
        Me.grp4.Location = New System.Drawing.Point(647, 181)
        Me.grp4.Name = "grp4"
        Me.grp4.Size = New System.Drawing.Size(130, 129)
        Me.grp4.TabIndex = 67
        Me.grp4.TabStop = False
        Me.grp4.Visible = False
        '
        'Label82
        '
        Me.Label82.AutoSize = True
        Me.Label82.Location = New System.Drawing.Point(1, 101)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(56, 13)
        Me.Label82.TabIndex = 77
        Me.Label82.Text = "Blowdown"
        '
        'lblblowspol3
        '
        Me.lblblowspol3.BackColor = System.Drawing.Color.Coral
        Me.lblblowspol3.Location = New System.Drawing.Point(58, 102)
        Me.lblblowspol3.Name = "lblblowspol3"
        Me.lblblowspol3.Size = New System.Drawing.Size(46, 13)
        Me.lblblowspol3.TabIndex = 76
        '
        'Button11
        '
        Me.Button11.Location = New System.Drawing.Point(87, 11)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(16, 23)
        Me.Button11.TabIndex = 75
        Me.Button11.Text = "?"
        Me.Button11.UseVisualStyleBackColor = True
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Location = New System.Drawing.Point(104, 65)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(23, 13)
        Me.Label50.TabIndex = 73
        Me.Label50.Text = "mm"
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Location = New System.Drawing.Point(104, 43)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(23, 13)
        Me.Label51.TabIndex = 74
        Me.Label51.Text = "mm"
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Location = New System.Drawing.Point(104, 85)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(11, 13)
        Me.Label52.TabIndex = 72
        Me.Label52.Text = "°"
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(57, 62)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(46, 20)
        Me.TextBox3.TabIndex = 71
        Me.TextBox3.Text = "43"
        '
        'txtspol3
        '
        Me.txtspol3.Location = New System.Drawing.Point(57, 39)
        Me.txtspol3.Name = "txtspol3"
        Me.txtspol3.Size = New System.Drawing.Size(46, 20)
        Me.txtspol3.TabIndex = 70
        Me.txtspol3.Text = "35"
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Location = New System.Drawing.Point(4, 85)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(47, 13)
        Me.Label53.TabIndex = 66
        Me.Label53.Text = "Duration"
        '
        'lblspol3
        '
        Me.lblspol3.BackColor = System.Drawing.Color.Coral
        Me.lblspol3.Location = New System.Drawing.Point(57, 85)
        Me.lblspol3.Name = "lblspol3"
        Me.lblspol3.Size = New System.Drawing.Size(46, 13)
        Me.lblspol3.TabIndex = 65
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Location = New System.Drawing.Point(37, 65)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(14, 13)
        Me.Label55.TabIndex = 67
        Me.Label55.Text = "B"
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Location = New System.Drawing.Point(37, 42)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(14, 13)
        Me.Label56.TabIndex = 69
        Me.Label56.Text = "A"
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.Location = New System.Drawing.Point(17, 14)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(67, 16)
        Me.Label57.TabIndex = 68
        Me.Label57.Text = "Spolport"
        '
        'grp5
        '
        Me.grp5.Controls.Add(Me.Label84)
        Me.grp5.Controls.Add(Me.lblblowspol4)
        Me.grp5.Controls.Add(Me.Button13)
        Me.grp5.Controls.Add(Me.Label58)
        Me.grp5.Controls.Add(Me.Label59)
        Me.grp5.Controls.Add(Me.Label60)
        Me.grp5.Controls.Add(Me.TextBox5)
        Me.grp5.Controls.Add(Me.txtspol4)
        Me.grp5.Controls.Add(Me.Label61)
        Me.grp5.Controls.Add(Me.lblspol4)
        Me.grp5.Controls.Add(Me.Label63)
        Me.grp5.Controls.Add(Me.Label64)
        Me.grp5.Controls.Add(Me.Label65)
        Me.grp5.Location = New System.Drawing.Point(783, 181)
        Me.grp5.Name = "grp5"
        Me.grp5.Size = New System.Drawing.Size(130, 129)
        Me.grp5.TabIndex = 67
        Me.grp5.TabStop = False
        Me.grp5.Visible = False
        '
        'Label84
        '
        Me.Label84.AutoSize = True
        Me.Label84.Location = New System.Drawing.Point(1, 101)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(56, 13)
        Me.Label84.TabIndex = 77
        Me.Label84.Text = "Blowdown"
        '
        'lblblowspol4
        '
        Me.lblblowspol4.BackColor = System.Drawing.Color.Coral
        Me.lblblowspol4.Location = New System.Drawing.Point(57, 102)
        Me.lblblowspol4.Name = "lblblowspol4"
        Me.lblblowspol4.Size = New System.Drawing.Size(46, 13)
        Me.lblblowspol4.TabIndex = 76
        '
        'Button13
        '
        Me.Button13.Location = New System.Drawing.Point(87, 11)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(16, 23)
        Me.Button13.TabIndex = 75
        Me.Button13.Text = "?"
        Me.Button13.UseVisualStyleBackColor = True
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Location = New System.Drawing.Point(104, 65)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(23, 13)
        Me.Label58.TabIndex = 73
        Me.Label58.Text = "mm"
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Location = New System.Drawing.Point(104, 43)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(23, 13)
        Me.Label59.TabIndex = 74
        Me.Label59.Text = "mm"
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Location = New System.Drawing.Point(104, 85)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(11, 13)
        Me.Label60.TabIndex = 72
        Me.Label60.Text = "°"
        '
        'TextBox5
        '
        Me.TextBox5.Location = New System.Drawing.Point(57, 62)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(46, 20)
        Me.TextBox5.TabIndex = 71
        Me.TextBox5.Text = "43"
        '
        'txtspol4
        '
        Me.txtspol4.Location = New System.Drawing.Point(57, 39)
        Me.txtspol4.Name = "txtspol4"
        Me.txtspol4.Size = New System.Drawing.Size(46, 20)
        Me.txtspol4.TabIndex = 70
        Me.txtspol4.Text = "35"
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Location = New System.Drawing.Point(4, 85)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(47, 13)
        Me.Label61.TabIndex = 66
        Me.Label61.Text = "Duration"
        '
        'lblspol4
        '
        Me.lblspol4.BackColor = System.Drawing.Color.Coral
        Me.lblspol4.Location = New System.Drawing.Point(57, 85)
        Me.lblspol4.Name = "lblspol4"
        Me.lblspol4.Size = New System.Drawing.Size(46, 13)
        Me.lblspol4.TabIndex = 65
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Location = New System.Drawing.Point(37, 65)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(14, 13)
        Me.Label63.TabIndex = 67
        Me.Label63.Text = "B"
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Location = New System.Drawing.Point(37, 42)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(14, 13)
        Me.Label64.TabIndex = 69
        Me.Label64.Text = "A"
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label65.Location = New System.Drawing.Point(17, 14)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(67, 16)
        Me.Label65.TabIndex = 68
        Me.Label65.Text = "Spolport"
        '
        'Button16
        '
        Me.Button16.Location = New System.Drawing.Point(429, 637)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(75, 23)
        Me.Button16.TabIndex = 68
        Me.Button16.Text = "Exit"
        Me.Button16.UseVisualStyleBackColor = True
        '
        'lblava
        '
        Me.lblava.AutoSize = True
        Me.lblava.Location = New System.Drawing.Point(254, 292)
        Me.lblava.Name = "lblava"
        Me.lblava.Size = New System.Drawing.Size(23, 13)
        Me.lblava.TabIndex = 69
        Me.lblava.Text = "Nej"
        '
        'Form6
        '
        Me.AcceptButton = Me.Button1
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.CornflowerBlue
        Me.ClientSize = New System.Drawing.Size(947, 669)
        Me.ControlBox = False
        Me.Controls.Add(Me.lblava)
        Me.Controls.Add(Me.Button16)
        Me.Controls.Add(Me.grp5)
        Me.Controls.Add(Me.grp4)
        Me.Controls.Add(Me.grp3)
        Me.Controls.Add(Me.grp1)
        Me.Controls.Add(Me.grp2)
        Me.Controls.Add(Me.Button12)
        Me.Controls.Add(Me.spar)
        Me.Controls.Add(Me.lblspar)
        Me.Controls.Add(Me.lblinsugvis)
        Me.Controls.Add(Me.lblspolvis2)
        Me.Controls.Add(Me.lblavgasvis)
        Me.Controls.Add(Me.lblspolvis1)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.logo)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MinimumSize = New System.Drawing.Size(918, 630)
        Me.Name = "Form6"
        Me.Text = "Dalrerix portningsjobb"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.grp2.ResumeLayout(False)
        Me.grp2.PerformLayout()
        Me.grp1.ResumeLayout(False)
        Me.grp1.PerformLayout()
        Me.grp3.ResumeLayout(False)
        Me.grp3.PerformLayout()
        Me.grp4.ResumeLayout(False)
        Me.grp4.PerformLayout()
        Me.grp5.ResumeLayout(False)
        Me.grp5.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents ArkivToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SparaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ÖppnaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents RensaFältenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AvslutaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OmFunktionenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HjälpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OptionToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents logo As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents Label92 As System.Windows.Forms.Label
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents lblspar As System.Windows.Forms.Label
    Friend WithEvents spar As System.Windows.Forms.CheckBox
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents Label88 As System.Windows.Forms.Label
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents Label74 As System.Windows.Forms.Label
    Friend WithEvents Label75 As System.Windows.Forms.Label
    Friend WithEvents Label76 As System.Windows.Forms.Label
    Friend WithEvents Label77 As System.Windows.Forms.Label
    Friend WithEvents Label79 As System.Windows.Forms.Label
    Friend WithEvents Label80 As System.Windows.Forms.Label
    Friend WithEvents Label81 As System.Windows.Forms.Label
    Friend WithEvents Label90 As System.Windows.Forms.Label
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents Label69 As System.Windows.Forms.Label
    Friend WithEvents Label71 As System.Windows.Forms.Label
    Friend WithEvents Label72 As System.Windows.Forms.Label
    Friend WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label82 As System.Windows.Forms.Label
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents Label84 As System.Windows.Forms.Label
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents Button16 As System.Windows.Forms.Button

End Class
