' Closes this form with an optional save, and switches an advanced mode on or off. On close, the
' user is asked whether to save; Yes writes the text of each input box to its own text file in one
' fixed folder, each file named after its box, and the form closes on either answer. The
' advanced-mode menu item flips its own checked state, records "Ja" or "Nej" in a label and in a
' file in the same folder, and flips the visibility of five group boxes.
Imports System.IO
Partial Public Class Form6

    ''' <summary>
    ''' These five group boxes are shown and hidden together by the advanced-mode handler. Their
    ''' visibility is inverted rather than set, so they stay in step only if they all start in the
    ''' same state.
    ''' </summary>
    Friend WithEvents grp2 As System.Windows.Forms.GroupBox
    Friend WithEvents grp1 As System.Windows.Forms.GroupBox
    Friend WithEvents grp3 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents grp4 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents grp5 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Its Checked state is the advanced-mode flag, and lblava mirrors it as "Ja" or "Nej".
    ''' </summary>
    Friend WithEvents AvanceratLägeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents lblava As System.Windows.Forms.Label

    Private Sub Button16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button16.Click
        Dim msg As Object
        Dim style As Object
        Dim title As Object
        Dim answer As Object

        ' The Yes/No style offers no Cancel, so this prompt only decides whether to save, never
        ' whether to close.
        msg = "Vill du spara innan du fortsätter?"
        style = MsgBoxStyle.YesNo + _
          MsgBoxStyle.Question
        title = "Dalrerix Mopedprogram"
        answer = MsgBox(msg, style, title)

        If answer = MsgBoxResult.Yes Then
            'save values to text files
            Dim swtxtTDC As New StreamWriter("C:\rexxysmopedprogram\duration\txtTDC.txt")
            swtxtTDC.Write(Me.txtTDC.Text)
            swtxtTDC.Close()

            Dim swtxtKolv As New StreamWriter("C:\rexxysmopedprogram\duration\txtKolv.txt")
            swtxtKolv.Write(Me.txtKolv.Text)
            swtxtKolv.Close()

            Dim swtxtSlaglangd As New StreamWriter("C:\rexxysmopedprogram\duration\txtSlaglangd.txt")
            swtxtSlaglangd.Write(Me.txtSlaglangd.Text)
            swtxtSlaglangd.Close()

            Dim swtxtVevstake As New StreamWriter("C:\rexxysmopedprogram\duration\txtVevstake.txt")
            swtxtVevstake.Write(Me.txtVevstake.Text)
            swtxtVevstake.Close()

            Dim swtxtavgasA As New StreamWriter("C:\rexxysmopedprogram\duration\txtavgasA.txt")
            swtxtavgasA.Write(Me.txtavgasA.Text)
            swtxtavgasA.Close()

            Dim swtxtAbgasB As New StreamWriter("C:\rexxysmopedprogram\duration\txtAbgasB.txt")
            swtxtAbgasB.Write(Me.txtAbgasB.Text)
            swtxtAbgasB.Close()

            Dim swtxtInsugA As New StreamWriter("C:\rexxysmopedprogram\duration\txtInsugA.txt")
            swtxtInsugA.Write(Me.txtInsugA.Text)
            swtxtInsugA.Close()

            Dim swtxtInsugB As New StreamWriter("C:\rexxysmopedprogram\duration\txtInsugB.txt")
            swtxtInsugB.Write(Me.txtInsugB.Text)
            swtxtInsugB.Close()

            Dim swtxtAboost As New StreamWriter("C:\rexxysmopedprogram\duration\txtAboost.txt")
            swtxtAboost.Write(Me.txtAboost.Text)
            swtxtAboost.Close()

            Dim swtxtBboost As New StreamWriter("C:\rexxysmopedprogram\duration\txtBboost.txt")
            swtxtBboost.Write(Me.txtBboost.Text)
            swtxtBboost.Close()

            Dim swtxtSpolA As New StreamWriter("C:\rexxysmopedprogram\duration\txtSpolA.txt")
            swtxtSpolA.Write(Me.txtSpolA.Text)
            swtxtSpolA.Close()

            Dim swtxtSpolB As New StreamWriter("C:\rexxysmopedprogram\duration\txtSpolB.txt")
            swtxtSpolB.Write(Me.txtSpolB.Text)
            swtxtSpolB.Close()

            Dim swtxtspol2 As New StreamWriter("C:\rexxysmopedprogram\duration\txtspol2.txt")
            swtxtspol2.Write(Me.txtspol2.Text)
            swtxtspol2.Close()

            Dim swtxtspol3 As New StreamWriter("C:\rexxysmopedprogram\duration\txtspol3.txt")
            swtxtspol3.Write(Me.txtspol3.Text)
            swtxtspol3.Close()

            Dim swtxtspol4 As New StreamWriter("C:\rexxysmopedprogram\duration\txtspol4.txt")
            swtxtspol4.Write(Me.txtspol4.Text)
            swtxtspol4.Close()

            Dim swTextBox1 As New StreamWriter("C:\rexxysmopedprogram\duration\TextBox1.txt")
            swTextBox1.Write(Me.TextBox1.Text)
            swTextBox1.Close()

            Dim swTextBox3 As New StreamWriter("C:\rexxysmopedprogram\duration\TextBox3.txt")
            swTextBox3.Write(Me.TextBox3.Text)
            swTextBox3.Close()

            Dim swTextBox5 As New StreamWriter("C:\rexxysmopedprogram\duration\TextBox5.txt")
            swTextBox5.Write(Me.TextBox5.Text)
            swTextBox5.Close()


            Dim swtxtAboost2 As New StreamWriter("C:\rexxysmopedprogram\duration\txtAboost2.txt")
            swtxtAboost2.Write(Me.txtAboost2.Text)
            swtxtAboost2.Close()

            Dim swtxtAboost3 As New StreamWriter("C:\rexxysmopedprogram\duration\txtAboost3.txt")
            swtxtAboost3.Write(Me.txtAboost3.Text)
            swtxtAboost3.Close()

            Dim swtxtBboost2 As New StreamWriter("C:\rexxysmopedprogram\duration\txtBboost2.txt")
            swtxtBboost2.Write(Me.txtBboost2.Text)
            swtxtBboost2.Close()

            Dim swtxtBboost3 As New StreamWriter("C:\rexxysmopedprogram\duration\txtBboost3.txt")
            swtxtBboost3.Write(Me.txtBboost3.Text)
            swtxtBboost3.Close()

            ' Closing comes only after every writer has been closed, so all files are complete
            ' before the form goes away.
            Me.Close()
        Else
            ' Answering No closes without touching any saved file, so the files keep the values
            ' from the last save.
            Me.Close()
        End If
    End Sub
    ''' <summary>
    ''' The checked state is flipped in code on each click, and everything below follows the new
    ''' state.
    ''' </summary>
    Private Sub AvanceratLägeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AvanceratLägeToolStripMenuItem.Click
        If AvanceratLägeToolStripMenuItem.Checked = True Then
            AvanceratLägeToolStripMenuItem.Checked = False
        Else
            AvanceratLägeToolStripMenuItem.Checked = True
        End If

        ' For example, if the item was unchecked before the click, it is now checked, the label
        ' becomes "Ja" and the file is overwritten with "Ja"; the next click writes "Nej".
        If AvanceratLägeToolStripMenuItem.Checked = True Then
            Me.lblava.Text = "Ja"

            'save lblava value to text file
            Dim swave As New StreamWriter("C:\rexxysmopedprogram\duration\avancerat.txt")
            swave.Write(Me.lblava.Text)
            swave.Close()
        Else
            Me.lblava.Text = "Nej"

            'save lblava value to text file
            Dim swave As New StreamWriter("C:\rexxysmopedprogram\duration\avancerat.txt")
            swave.Write(Me.lblava.Text)
            swave.Close()
        End If

        ' Each inversion here pairs with the flip of the checked state above. For example, a group
        ' that starts hidden is shown after the first click and hidden again after the second, so
        ' visibility tracks advanced mode only from a matching start.
        If Me.grp1.Visible = False Then
            Me.grp1.Visible = True
        Else
            Me.grp1.Visible = False
        End If
        If Me.grp2.Visible = False Then
            Me.grp2.Visible = True
        Else
            Me.grp2.Visible = False
        End If
        If Me.grp4.Visible = False Then
            Me.grp4.Visible = True
        Else
            Me.grp4.Visible = False
        End If
        If Me.grp5.Visible = False Then
            Me.grp5.Visible = True
        Else
            Me.grp5.Visible = False
        End If
        If Me.grp3.Visible = False Then
            Me.grp3.Visible = True
        Else
            Me.grp3.Visible = False
        End If
    End Sub
End Class
