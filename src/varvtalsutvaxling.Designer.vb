<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class varvtalsutvaxling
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(varvtalsutvaxling))
        Me.Button1 = New System.Windows.Forms.Button
        Me.txtRpm = New System.Windows.Forms.TextBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.lbl6_a = New System.Windows.Forms.Label
        Me.lbl5_a = New System.Windows.Forms.Label
        Me.lbl4_a = New System.Windows.Forms.Label
        Me.lbl3_a = New System.Windows.Forms.Label
        Me.lbl2_a = New System.Windows.Forms.Label
        Me.lbl1_a = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.txt5 = New System.Windows.Forms.TextBox
        Me.txt6 = New System.Windows.Forms.TextBox
        Me.txt4 = New System.Windows.Forms.TextBox
        Me.txt2 = New System.Windows.Forms.TextBox
        Me.txt1 = New System.Windows.Forms.TextBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.txt3 = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.logo = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Button2 = New System.Windows.Forms.Button
        Me.Label27 = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Button4 = New System.Windows.Forms.Button
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.Button5 = New System.Windows.Forms.Button
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.ArkivToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AvslutaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FärdigaVärdenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SachsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.VäxladToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.VäxladToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.VäxladToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem
        Me.PuchToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.VäxladToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem
        Me.ZündappToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.VäxladToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem
        Me.VäxladToolStripMenuItem5 = New System.Windows.Forms.ToolStripMenuItem
        Me.VäxladToolStripMenuItem6 = New System.Windows.Forms.ToolStripMenuItem
        Me.GileraToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.VäxladToolStripMenuItem7 = New System.Windows.Forms.ToolStripMenuItem
        Me.VäxladToolStripMenuItem8 = New System.Windows.Forms.ToolStripMenuItem
        Me.YamahaDTToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.VäxladToolStripMenuItem9 = New System.Windows.Forms.ToolStripMenuItem
        Me.SuzukiK50ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.VäxlarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.YamahaFS1ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.VäxladToolStripMenuItem10 = New System.Windows.Forms.ToolStripMenuItem
        Me.Label29 = New System.Windows.Forms.Label
        Me.txtprimar = New System.Windows.Forms.TextBox
        Me.txtBakhjul = New System.Windows.Forms.TextBox
        Me.txtFramdrev = New System.Windows.Forms.TextBox
        Me.txtBakdrev = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(192, 424)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(106, 23)
        Me.Button1.TabIndex = 103
        Me.Button1.Text = "Räkna"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'txtRpm
        '
        Me.txtRpm.Location = New System.Drawing.Point(89, 42)
        Me.txtRpm.Name = "txtRpm"
        Me.txtRpm.Size = New System.Drawing.Size(85, 20)
        Me.txtRpm.TabIndex = 101
        Me.txtRpm.Text = "10000"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(17, 45)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(66, 13)
        Me.Label18.TabIndex = 93
        Me.Label18.Text = "Varvtal (rpm)"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(204, 38)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(31, 13)
        Me.Label20.TabIndex = 90
        Me.Label20.Text = "RPM"
        '
        'lbl6_a
        '
        Me.lbl6_a.BackColor = System.Drawing.Color.Coral
        Me.lbl6_a.Location = New System.Drawing.Point(108, 169)
        Me.lbl6_a.Name = "lbl6_a"
        Me.lbl6_a.Size = New System.Drawing.Size(82, 13)
        Me.lbl6_a.TabIndex = 83
        '
        'lbl5_a
        '
        Me.lbl5_a.BackColor = System.Drawing.Color.Coral
        Me.lbl5_a.Location = New System.Drawing.Point(108, 143)
        Me.lbl5_a.Name = "lbl5_a"
        Me.lbl5_a.Size = New System.Drawing.Size(82, 13)
        Me.lbl5_a.TabIndex = 82
        '
        'lbl4_a
        '
        Me.lbl4_a.BackColor = System.Drawing.Color.Coral
        Me.lbl4_a.Location = New System.Drawing.Point(108, 116)
        Me.lbl4_a.Name = "lbl4_a"
        Me.lbl4_a.Size = New System.Drawing.Size(82, 13)
        Me.lbl4_a.TabIndex = 81
        '
        'lbl3_a
        '
        Me.lbl3_a.BackColor = System.Drawing.Color.Coral
        Me.lbl3_a.Location = New System.Drawing.Point(108, 90)
        Me.lbl3_a.Name = "lbl3_a"
        Me.lbl3_a.Size = New System.Drawing.Size(82, 13)
        Me.lbl3_a.TabIndex = 86
        '
        'lbl2_a
        '
        Me.lbl2_a.BackColor = System.Drawing.Color.Coral
        Me.lbl2_a.Location = New System.Drawing.Point(105, 64)
        Me.lbl2_a.Name = "lbl2_a"
        Me.lbl2_a.Size = New System.Drawing.Size(85, 13)
        Me.lbl2_a.TabIndex = 85
        '
        'lbl1_a
        '
        Me.lbl1_a.BackColor = System.Drawing.Color.Coral
        Me.lbl1_a.Location = New System.Drawing.Point(105, 38)
        Me.lbl1_a.Name = "lbl1_a"
        Me.lbl1_a.Size = New System.Drawing.Size(85, 13)
        Me.lbl1_a.TabIndex = 84
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(4, 18)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(150, 20)
        Me.Label14.TabIndex = 80
        Me.Label14.Text = "Värden för växlarna "
        '
        'txt5
        '
        Me.txt5.Location = New System.Drawing.Point(69, 131)
        Me.txt5.Name = "txt5"
        Me.txt5.Size = New System.Drawing.Size(40, 20)
        Me.txt5.TabIndex = 76
        Me.txt5.Text = "0"
        '
        'txt6
        '
        Me.txt6.Location = New System.Drawing.Point(69, 153)
        Me.txt6.Name = "txt6"
        Me.txt6.Size = New System.Drawing.Size(40, 20)
        Me.txt6.TabIndex = 75
        Me.txt6.Text = "0"
        '
        'txt4
        '
        Me.txt4.Location = New System.Drawing.Point(69, 109)
        Me.txt4.Name = "txt4"
        Me.txt4.Size = New System.Drawing.Size(40, 20)
        Me.txt4.TabIndex = 77
        Me.txt4.Text = "0"
        '
        'txt2
        '
        Me.txt2.Location = New System.Drawing.Point(69, 65)
        Me.txt2.Name = "txt2"
        Me.txt2.Size = New System.Drawing.Size(40, 20)
        Me.txt2.TabIndex = 79
        Me.txt2.Text = "1,47"
        '
        'txt1
        '
        Me.txt1.Location = New System.Drawing.Point(69, 42)
        Me.txt1.Name = "txt1"
        Me.txt1.Size = New System.Drawing.Size(40, 20)
        Me.txt1.TabIndex = 78
        Me.txt1.Text = "2,46"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(9, 156)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(56, 13)
        Me.Label13.TabIndex = 71
        Me.Label13.Text = "6:e växeln"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(9, 134)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(56, 13)
        Me.Label12.TabIndex = 70
        Me.Label12.Text = "5:e växeln"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(9, 112)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(56, 13)
        Me.Label11.TabIndex = 72
        Me.Label11.Text = "4:e växlen"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(9, 45)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(56, 13)
        Me.Label10.TabIndex = 74
        Me.Label10.Text = "1:a växeln"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(9, 68)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(56, 13)
        Me.Label9.TabIndex = 73
        Me.Label9.Text = "2:a växeln"
        '
        'txt3
        '
        Me.txt3.Location = New System.Drawing.Point(69, 87)
        Me.txt3.Name = "txt3"
        Me.txt3.Size = New System.Drawing.Size(40, 20)
        Me.txt3.TabIndex = 69
        Me.txt3.Text = "0,96"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(9, 90)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(56, 13)
        Me.Label8.TabIndex = 68
        Me.Label8.Text = "3:e växeln"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(7, 169)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(92, 13)
        Me.Label5.TabIndex = 64
        Me.Label5.Text = "Varvtal 6:e växeln"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(7, 143)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(92, 13)
        Me.Label4.TabIndex = 63
        Me.Label4.Text = "Varvtal 5:e växeln"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(7, 117)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(92, 13)
        Me.Label3.TabIndex = 62
        Me.Label3.Text = "Varvtal 4:e växeln"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(7, 90)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(92, 13)
        Me.Label2.TabIndex = 67
        Me.Label2.Text = "Varvtal 3:e växeln"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(7, 64)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(92, 13)
        Me.Label1.TabIndex = 66
        Me.Label1.Text = "Varvtal 2:a växeln"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(7, 38)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(92, 13)
        Me.Label6.TabIndex = 65
        Me.Label6.Text = "Varvtal 1:a växeln"
        '
        'logo
        '
        Me.logo.Image = CType(resources.GetObject("logo.Image"), System.Drawing.Image)
        Me.logo.Location = New System.Drawing.Point(438, 493)
        Me.logo.Name = "logo"
        Me.logo.Size = New System.Drawing.Size(56, 53)
        Me.logo.TabIndex = 106
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(243, 530)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(198, 13)
        Me.Label26.TabIndex = 105
        Me.Label26.Text = "©2008 Erik Lindqvist. All rights reserved"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.txtBakhjul)
        Me.GroupBox1.Controls.Add(Me.txtFramdrev)
        Me.GroupBox1.Controls.Add(Me.txtBakdrev)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.Label15)
        Me.GroupBox1.Controls.Add(Me.Label16)
        Me.GroupBox1.Controls.Add(Me.txtprimar)
        Me.GroupBox1.Controls.Add(Me.Button2)
        Me.GroupBox1.Controls.Add(Me.txtRpm)
        Me.GroupBox1.Controls.Add(Me.Label18)
        Me.GroupBox1.Controls.Add(Me.Label27)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 40)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(216, 172)
        Me.GroupBox1.TabIndex = 107
        Me.GroupBox1.TabStop = False
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(180, 41)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(19, 23)
        Me.Button2.TabIndex = 103
        Me.Button2.Text = "?"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(15, 16)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(95, 20)
        Me.Label27.TabIndex = 80
        Me.Label27.Text = "Inställningar"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Button4)
        Me.GroupBox2.Controls.Add(Me.txt5)
        Me.GroupBox2.Controls.Add(Me.txt6)
        Me.GroupBox2.Controls.Add(Me.txt4)
        Me.GroupBox2.Controls.Add(Me.txt2)
        Me.GroupBox2.Controls.Add(Me.txt1)
        Me.GroupBox2.Controls.Add(Me.Label13)
        Me.GroupBox2.Controls.Add(Me.Label12)
        Me.GroupBox2.Controls.Add(Me.Label11)
        Me.GroupBox2.Controls.Add(Me.Label10)
        Me.GroupBox2.Controls.Add(Me.Label9)
        Me.GroupBox2.Controls.Add(Me.txt3)
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Controls.Add(Me.Label14)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 211)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(216, 196)
        Me.GroupBox2.TabIndex = 108
        Me.GroupBox2.TabStop = False
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(148, 18)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(19, 23)
        Me.Button4.TabIndex = 110
        Me.Button4.Text = "?"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Button5)
        Me.GroupBox3.Controls.Add(Me.Label25)
        Me.GroupBox3.Controls.Add(Me.Label24)
        Me.GroupBox3.Controls.Add(Me.Label23)
        Me.GroupBox3.Controls.Add(Me.Label22)
        Me.GroupBox3.Controls.Add(Me.Label21)
        Me.GroupBox3.Controls.Add(Me.Label20)
        Me.GroupBox3.Controls.Add(Me.lbl6_a)
        Me.GroupBox3.Controls.Add(Me.lbl5_a)
        Me.GroupBox3.Controls.Add(Me.lbl4_a)
        Me.GroupBox3.Controls.Add(Me.lbl3_a)
        Me.GroupBox3.Controls.Add(Me.lbl2_a)
        Me.GroupBox3.Controls.Add(Me.lbl1_a)
        Me.GroupBox3.Controls.Add(Me.Label28)
        Me.GroupBox3.Controls.Add(Me.Label5)
        Me.GroupBox3.Controls.Add(Me.Label4)
        Me.GroupBox3.Controls.Add(Me.Label3)
        Me.GroupBox3.Controls.Add(Me.Label2)
        Me.GroupBox3.Controls.Add(Me.Label1)
        Me.GroupBox3.Controls.Add(Me.Label6)
        Me.GroupBox3.Location = New System.Drawing.Point(239, 161)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(243, 198)
        Me.GroupBox3.TabIndex = 109
        Me.GroupBox3.TabStop = False
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(79, 10)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(19, 23)
        Me.Button5.TabIndex = 110
        Me.Button5.Text = "?"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(204, 168)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(31, 13)
        Me.Label25.TabIndex = 90
        Me.Label25.Text = "RPM"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(204, 143)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(31, 13)
        Me.Label24.TabIndex = 90
        Me.Label24.Text = "RPM"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(204, 116)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(31, 13)
        Me.Label23.TabIndex = 90
        Me.Label23.Text = "RPM"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(204, 90)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(31, 13)
        Me.Label22.TabIndex = 90
        Me.Label22.Text = "RPM"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(204, 64)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(31, 13)
        Me.Label21.TabIndex = 90
        Me.Label21.Text = "RPM"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(10, 13)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(69, 20)
        Me.Label28.TabIndex = 80
        Me.Label28.Text = "Resultat"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ArkivToolStripMenuItem, Me.FärdigaVärdenToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(494, 24)
        Me.MenuStrip1.TabIndex = 111
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'ArkivToolStripMenuItem
        '
        Me.ArkivToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AvslutaToolStripMenuItem})
        Me.ArkivToolStripMenuItem.Name = "ArkivToolStripMenuItem"
        Me.ArkivToolStripMenuItem.Size = New System.Drawing.Size(43, 20)
        Me.ArkivToolStripMenuItem.Text = "Arkiv"
        '
        'AvslutaToolStripMenuItem
        '
        Me.AvslutaToolStripMenuItem.Name = "AvslutaToolStripMenuItem"
        Me.AvslutaToolStripMenuItem.Size = New System.Drawing.Size(121, 22)
        Me.AvslutaToolStripMenuItem.Text = "Avsluta"
        '
        'FärdigaVärdenToolStripMenuItem
        '
        Me.FärdigaVärdenToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SachsToolStripMenuItem, Me.PuchToolStripMenuItem, Me.ZündappToolStripMenuItem, Me.GileraToolStripMenuItem, Me.YamahaDTToolStripMenuItem, Me.SuzukiK50ToolStripMenuItem, Me.YamahaFS1ToolStripMenuItem})
        Me.FärdigaVärdenToolStripMenuItem.Name = "FärdigaVärdenToolStripMenuItem"
        Me.FärdigaVärdenToolStripMenuItem.Size = New System.Drawing.Size(112, 20)
        Me.FärdigaVärdenToolStripMenuItem.Text = "Färdiga utväxlingar"
        '
        'SachsToolStripMenuItem
        '
        Me.SachsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.VäxladToolStripMenuItem, Me.VäxladToolStripMenuItem1, Me.VäxladToolStripMenuItem2})
        Me.SachsToolStripMenuItem.Name = "SachsToolStripMenuItem"
        Me.SachsToolStripMenuItem.Size = New System.Drawing.Size(165, 22)
        Me.SachsToolStripMenuItem.Text = "Sachs"
        '
        'VäxladToolStripMenuItem
        '
        Me.VäxladToolStripMenuItem.Name = "VäxladToolStripMenuItem"
        Me.VäxladToolStripMenuItem.Size = New System.Drawing.Size(126, 22)
        Me.VäxladToolStripMenuItem.Text = "2 växlad"
        '
        'VäxladToolStripMenuItem1
        '
        Me.VäxladToolStripMenuItem1.Name = "VäxladToolStripMenuItem1"
        Me.VäxladToolStripMenuItem1.Size = New System.Drawing.Size(126, 22)
        Me.VäxladToolStripMenuItem1.Text = "3 växlad"
        '
        'VäxladToolStripMenuItem2
        '
        Me.VäxladToolStripMenuItem2.Name = "VäxladToolStripMenuItem2"
        Me.VäxladToolStripMenuItem2.Size = New System.Drawing.Size(126, 22)
        Me.VäxladToolStripMenuItem2.Text = "4 växlad"
        '
        'PuchToolStripMenuItem
        '
        Me.PuchToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.VäxladToolStripMenuItem3})
        Me.PuchToolStripMenuItem.Name = "PuchToolStripMenuItem"
        Me.PuchToolStripMenuItem.Size = New System.Drawing.Size(165, 22)
        Me.PuchToolStripMenuItem.Text = "Puch"
        '
        'VäxladToolStripMenuItem3
        '
        Me.VäxladToolStripMenuItem3.Name = "VäxladToolStripMenuItem3"
        Me.VäxladToolStripMenuItem3.Size = New System.Drawing.Size(126, 22)
        Me.VäxladToolStripMenuItem3.Text = "3 växlad"
        '
        'ZündappToolStripMenuItem
        '
        Me.ZündappToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.VäxladToolStripMenuItem4, Me.VäxladToolStripMenuItem5, Me.VäxladToolStripMenuItem6})
        Me.ZündappToolStripMenuItem.Name = "ZündappToolStripMenuItem"
        Me.ZündappToolStripMenuItem.Size = New System.Drawing.Size(165, 22)
        Me.ZündappToolStripMenuItem.Text = "Zündapp"
        '
        'VäxladToolStripMenuItem4
        '
        Me.VäxladToolStripMenuItem4.Name = "VäxladToolStripMenuItem4"
        Me.VäxladToolStripMenuItem4.Size = New System.Drawing.Size(126, 22)
        Me.VäxladToolStripMenuItem4.Text = "3 växlad"
        '
        'VäxladToolStripMenuItem5
        '
        Me.VäxladToolStripMenuItem5.Name = "VäxladToolStripMenuItem5"
        Me.VäxladToolStripMenuItem5.Size = New System.Drawing.Size(126, 22)
        Me.VäxladToolStripMenuItem5.Text = "4 växlad"
        '
        'VäxladToolStripMenuItem6
        '
        Me.VäxladToolStripMenuItem6.Name = "VäxladToolStripMenuItem6"
        Me.VäxladToolStripMenuItem6.Size = New System.Drawing.Size(126, 22)
        Me.VäxladToolStripMenuItem6.Text = "5 växlad"
        '
        'GileraToolStripMenuItem
        '
        Me.GileraToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.VäxladToolStripMenuItem7, Me.VäxladToolStripMenuItem8})
        Me.GileraToolStripMenuItem.Name = "GileraToolStripMenuItem"
        Me.GileraToolStripMenuItem.Size = New System.Drawing.Size(165, 22)
        Me.GileraToolStripMenuItem.Text = "Gilera"
        '
        'VäxladToolStripMenuItem7
        '
        Me.VäxladToolStripMenuItem7.Name = "VäxladToolStripMenuItem7"
        Me.VäxladToolStripMenuItem7.Size = New System.Drawing.Size(126, 22)
        Me.VäxladToolStripMenuItem7.Text = "4 växlad"
        '
        'VäxladToolStripMenuItem8
        '
        Me.VäxladToolStripMenuItem8.Name = "VäxladToolStripMenuItem8"
        Me.VäxladToolStripMenuItem8.Size = New System.Drawing.Size(126, 22)
        Me.VäxladToolStripMenuItem8.Text = "5 växlad"
        '
        'YamahaDTToolStripMenuItem
        '
        Me.YamahaDTToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.VäxladToolStripMenuItem9})
        Me.YamahaDTToolStripMenuItem.Name = "YamahaDTToolStripMenuItem"
        Me.YamahaDTToolStripMenuItem.Size = New System.Drawing.Size(165, 22)
        Me.YamahaDTToolStripMenuItem.Text = "Yamaha DT50mx"
        '
        'VäxladToolStripMenuItem9
        '
        Me.VäxladToolStripMenuItem9.Name = "VäxladToolStripMenuItem9"
        Me.VäxladToolStripMenuItem9.Size = New System.Drawing.Size(126, 22)
        Me.VäxladToolStripMenuItem9.Text = "4 växlad"
        '
        'SuzukiK50ToolStripMenuItem
        '
        Me.SuzukiK50ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.VäxlarToolStripMenuItem})
        Me.SuzukiK50ToolStripMenuItem.Name = "SuzukiK50ToolStripMenuItem"
        Me.SuzukiK50ToolStripMenuItem.Size = New System.Drawing.Size(165, 22)
        Me.SuzukiK50ToolStripMenuItem.Text = "Suzuki k50"
        '
        'VäxlarToolStripMenuItem
        '
        Me.VäxlarToolStripMenuItem.Name = "VäxlarToolStripMenuItem"
        Me.VäxlarToolStripMenuItem.Size = New System.Drawing.Size(124, 22)
        Me.VäxlarToolStripMenuItem.Text = "4 växlar"
        '
        'YamahaFS1ToolStripMenuItem
        '
        Me.YamahaFS1ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.VäxladToolStripMenuItem10})
        Me.YamahaFS1ToolStripMenuItem.Name = "YamahaFS1ToolStripMenuItem"
        Me.YamahaFS1ToolStripMenuItem.Size = New System.Drawing.Size(165, 22)
        Me.YamahaFS1ToolStripMenuItem.Text = "Yamaha FS1"
        '
        'VäxladToolStripMenuItem10
        '
        Me.VäxladToolStripMenuItem10.Name = "VäxladToolStripMenuItem10"
        Me.VäxladToolStripMenuItem10.Size = New System.Drawing.Size(126, 22)
        Me.VäxladToolStripMenuItem10.Text = "4 växlad"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.BackColor = System.Drawing.Color.DarkKhaki
        Me.Label29.Location = New System.Drawing.Point(245, 40)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(200, 117)
        Me.Label29.TabIndex = 112
        Me.Label29.Text = resources.GetString("Label29.Text")
        '
        'txtprimar
        '
        Me.txtprimar.Location = New System.Drawing.Point(89, 70)
        Me.txtprimar.Name = "txtprimar"
        Me.txtprimar.Size = New System.Drawing.Size(85, 20)
        Me.txtprimar.TabIndex = 104
        Me.txtprimar.Text = "3,88"
        '
        'txtBakhjul
        '
        Me.txtBakhjul.Location = New System.Drawing.Point(89, 145)
        Me.txtBakhjul.Name = "txtBakhjul"
        Me.txtBakhjul.Size = New System.Drawing.Size(85, 20)
        Me.txtBakhjul.TabIndex = 108
        Me.txtBakhjul.Text = "1613,96"
        '
        'txtFramdrev
        '
        Me.txtFramdrev.Location = New System.Drawing.Point(89, 98)
        Me.txtFramdrev.Name = "txtFramdrev"
        Me.txtFramdrev.Size = New System.Drawing.Size(85, 20)
        Me.txtFramdrev.TabIndex = 109
        Me.txtFramdrev.Text = "15"
        '
        'txtBakdrev
        '
        Me.txtBakdrev.Location = New System.Drawing.Point(89, 122)
        Me.txtBakdrev.Name = "txtBakdrev"
        Me.txtBakdrev.Size = New System.Drawing.Size(85, 20)
        Me.txtBakdrev.TabIndex = 110
        Me.txtBakdrev.Text = "28"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(16, 148)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(67, 13)
        Me.Label7.TabIndex = 107
        Me.Label7.Text = "Bakhjul (mm)"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(32, 101)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(51, 13)
        Me.Label15.TabIndex = 106
        Me.Label15.Text = "Framdrev"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(36, 125)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(47, 13)
        Me.Label16.TabIndex = 105
        Me.Label16.Text = "Bakdrev"
        '
        'varvtalsutvaxling
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.CornflowerBlue
        Me.ClientSize = New System.Drawing.Size(494, 545)
        Me.Controls.Add(Me.Label29)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.logo)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximumSize = New System.Drawing.Size(502, 579)
        Me.MinimumSize = New System.Drawing.Size(502, 579)
        Me.Name = "varvtalsutvaxling"
        Me.Text = "Varvtalsutväxling"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents txtRpm As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents lbl6_a As System.Windows.Forms.Label
    Friend WithEvents lbl5_a As System.Windows.Forms.Label
    Friend WithEvents lbl4_a As System.Windows.Forms.Label
    Friend WithEvents lbl3_a As System.Windows.Forms.Label
    Friend WithEvents lbl2_a As System.Windows.Forms.Label
    Friend WithEvents lbl1_a As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents txt5 As System.Windows.Forms.TextBox
    Friend WithEvents txt6 As System.Windows.Forms.TextBox
    Friend WithEvents txt4 As System.Windows.Forms.TextBox
    Friend WithEvents txt2 As System.Windows.Forms.TextBox
    Friend WithEvents txt1 As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txt3 As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents logo As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents ArkivToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FärdigaVärdenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SachsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VäxladToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VäxladToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VäxladToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PuchToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VäxladToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ZündappToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VäxladToolStripMenuItem4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VäxladToolStripMenuItem5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VäxladToolStripMenuItem6 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GileraToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VäxladToolStripMenuItem7 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VäxladToolStripMenuItem8 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents AvslutaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents YamahaDTToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VäxladToolStripMenuItem9 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SuzukiK50ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VäxlarToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents YamahaFS1ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VäxladToolStripMenuItem10 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents txtprimar As System.Windows.Forms.TextBox
    Friend WithEvents txtBakhjul As System.Windows.Forms.TextBox
    Friend WithEvents txtFramdrev As System.Windows.Forms.TextBox
    Friend WithEvents txtBakdrev As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
End Class
