<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form13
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form13))
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtpass = New System.Windows.Forms.TextBox
        Me.grbFriends = New System.Windows.Forms.GroupBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Button1 = New System.Windows.Forms.Button
        Me.logo = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.grbFriends.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(11, 56)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(53, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Password"
        '
        'txtpass
        '
        Me.txtpass.Location = New System.Drawing.Point(69, 53)
        Me.txtpass.Name = "txtpass"
        Me.txtpass.Size = New System.Drawing.Size(109, 20)
        Me.txtpass.TabIndex = 1
        Me.txtpass.UseSystemPasswordChar = True
        '
        'grbFriends
        '
        Me.grbFriends.Controls.Add(Me.Label2)
        Me.grbFriends.Location = New System.Drawing.Point(206, -1)
        Me.grbFriends.Name = "grbFriends"
        Me.grbFriends.Size = New System.Drawing.Size(253, 268)
        Me.grbFriends.TabIndex = 2
        Me.grbFriends.TabStop = False
        Me.grbFriends.Visible = False
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(27, 16)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(220, 249)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "Till alla mina vänner / mopedpolare / msnpolare" & vbCrLf & vbCrLf & "Turbo" & vbCrLf & "Blixten " & vbCrLf & "_Sexan" & vbCrLf & "Zippo" & vbCrLf & "Fixaren" & vbCrLf & "Greven Nisse" & vbCrLf & "Kalle" & vbCrLf & "Olof" & vbCrLf & "Sune" & vbCrLf & vbCrLf & "Och till min Älskade Lina <3<3" & vbCrLf & "Jag Älskar dig" & vbCrLf & "//Ziggy" & vbCrLf
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(69, 79)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(84, 22)
        Me.Button1.TabIndex = 3
        Me.Button1.Text = "Enter"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'logo
        '
        Me.logo.Image = CType(resources.GetObject("logo.Image"), System.Drawing.Image)
        Me.logo.Location = New System.Drawing.Point(456, 226)
        Me.logo.Name = "logo"
        Me.logo.Size = New System.Drawing.Size(56, 53)
        Me.logo.TabIndex = 12
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(261, 263)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(198, 13)
        Me.Label4.TabIndex = 11
        Me.Label4.Text = "©2008 Nils Exempelsson. All rights reserved"
        '
        'Form13
        '
        Me.AcceptButton = Me.Button1
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.CornflowerBlue
        Me.ClientSize = New System.Drawing.Size(512, 279)
        Me.Controls.Add(Me.logo)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.grbFriends)
        Me.Controls.Add(Me.txtpass)
        Me.Controls.Add(Me.Label1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form13"
        Me.Text = "Special"
        Me.grbFriends.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtpass As System.Windows.Forms.TextBox
    Friend WithEvents grbFriends As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents logo As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
End Class
