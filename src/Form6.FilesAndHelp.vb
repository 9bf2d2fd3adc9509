Imports System.IO

Partial Public Class Form6

    ''' <summary>
    ''' Asks whether to save, then closes the form either way. The vbYesNo style allows only Yes or
    ''' No, so the Else branch is the No answer.
    ''' </summary>
    Private Sub AvslutaToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles AvslutaToolStripMenuItem.Click

        Dim result As Object
        Dim msg As Object
        Dim style As Object
        Dim title As Object

        msg = "Vill du spara innan du fortsätter?" ' Meddelande i MessageBox
        ' vbYesNo and vbQuestion are flag values, and their sum selects both the button set and
        ' the icon.
        style = vbYesNo + vbQuestion ' Typ av kmd knappar och symbol
        title = "Dalrerix Mopedprogram" ' Titel i MessageBox

        ' Visa MessageBox.
        result = MsgBox(msg, style, title)

        ' On Yes, each of the 22 fields is written to its own text file named after the control.
        ' This list is the same as in SparaToolStripMenuItem_Click and must stay in step with the
        ' reads in Form6_Load and ÖppnaToolStripMenuItem_Click.
        If result = MsgBoxResult.Yes Then
            ' Each writer replaces the whole file and is closed before the next one is opened, so
            ' the text reaches disk field by field. An error partway leaves earlier files updated
            ' and later ones as they were.
            Dim objTSW As System.IO.StreamWriter

            ' Skapa textfilen.
            objTSW = New System.IO.StreamWriter("C:\rexxysmopedprogram\duration\txtTDC.txt")

            '  Skriv in texten ovan med RichTextBox kontrollen.
            objTSW.Write(txtTDC.Text)

            ' Spara textfilen.
            objTSW.Close()

            ' Skapa textfilen.
            objTSW = New System.IO.StreamWriter("C:\rexxysmopedprogram\duration\txtKolv.txt")

            '  Skriv in texten ovan med RichTextBox kontrollen.
            objTSW.Write(txtKolv.Text)

            ' Spara textfilen.
            objTSW.Close()
            ' Skapa textfilen.
            objTSW = New System.IO.StreamWriter("C:\rexxysmopedprogram\duration\txtSlaglangd.txt")

            '  Skriv in texten ovan med RichTextBox kontrollen.
            objTSW.Write(txtSlaglangd.Text)

            ' Spara textfilen.
            objTSW.Close()
            ' Skapa textfilen.
            objTSW = New System.IO.StreamWriter("C:\rexxysmopedprogram\duration\txtVevstake.txt")

            '  Skriv in texten ovan med RichTextBox kontrollen.
            objTSW.Write(txtVevstake.Text)

            ' Spara textfilen.
            objTSW.Close()
            ' Skapa textfilen.
            objTSW = New System.IO.StreamWriter("C:\rexxysmopedprogram\duration\txtavgasA.txt")

            '  Skriv in texten ovan med RichTextBox kontrollen.
            objTSW.Write(txtavgasA.Text)
            ' Spara textfilen.
            objTSW.Close()

            ' Skapa textfilen.
            objTSW = New System.IO.StreamWriter("C:\rexxysmopedprogram\duration\txtAbgasB.txt")

            '  Skriv in texten ovan med RichTextBox kontrollen.
            objTSW.Write(txtAbgasB.Text)

            ' Spara textfilen.
            objTSW.Close()
            ' Skapa textfilen.
            objTSW = New System.IO.StreamWriter("C:\rexxysmopedprogram\duration\txtInsugA.txt")

            '  Skriv in texten ovan med RichTextBox kontrollen.
            objTSW.Write(txtInsugA.Text)

            ' Spara textfilen.
            objTSW.Close()
            ' Skapa textfilen.
            objTSW = New System.IO.StreamWriter("C:\rexxysmopedprogram\duration\txtInsugB.txt")

            '  Skriv in texten ovan med RichTextBox kontrollen.
            objTSW.Write(txtInsugB.Text)

            ' Spara textfilen.
            objTSW.Close()
            ' Skapa textfilen.
            objTSW = New System.IO.StreamWriter("C:\rexxysmopedprogram\duration\txtAboost.txt")

            '  Skriv in texten ovan med RichTextBox kontrollen.
            objTSW.Write(txtAboost.Text)

            ' Spara textfilen.
            objTSW.Close()
            ' Skapa textfilen.
            objTSW = New System.IO.StreamWriter("C:\rexxysmopedprogram\duration\txtBboost.txt")

            '  Skriv in texten ovan med RichTextBox kontrollen.
            objTSW.Write(txtBboost.Text)

            ' Spara textfilen.
            objTSW.Close()
            ' Skapa textfilen.
            objTSW = New System.IO.StreamWriter("C:\rexxysmopedprogram\duration\txtSpolA.txt")

            '  Skriv in texten ovan med RichTextBox kontrollen.
            objTSW.Write(txtSpolA.Text)

            ' Spara textfilen.
            objTSW.Close()
            ' Skapa textfilen.
            objTSW = New System.IO.StreamWriter("C:\rexxysmopedprogram\duration\txtSpolB.txt")

            '  Skriv in texten ovan med RichTextBox kontrollen.
            objTSW.Write(txtSpolB.Text)

            ' Spara textfilen.
            objTSW.Close()

            ' Skapa textfilen.
            objTSW = New System.IO.StreamWriter("C:\rexxysmopedprogram\duration\txtspol2.txt")

            '  Skriv in texten ovan med RichTextBox kontrollen.
            objTSW.Write(txtspol2.Text)

            ' Spara textfilen.
            objTSW.Close()
            ' Skapa textfilen.
            objTSW = New System.IO.StreamWriter("C:\rexxysmopedprogram\duration\txtspol3.txt")

            '  Skriv in texten ovan med RichTextBox kontrollen.
            objTSW.Write(txtspol3.Text)

            ' Spara textfilen.
            objTSW.Close()
            ' Skapa textfilen.
            objTSW = New System.IO.StreamWriter("C:\rexxysmopedprogram\duration\txtspol4.txt")

            '  Skriv in texten ovan med RichTextBox kontrollen.
            objTSW.Write(txtspol4.Text)

            ' Spara textfilen.
            objTSW.Close()

            ' Skapa textfilen.
            objTSW = New System.IO.StreamWriter("C:\rexxysmopedprogram\duration\TextBox1.txt")

            '  Skriv in texten ovan med RichTextBox kontrollen.
            objTSW.Write(TextBox1.Text)

            ' Spara textfilen.
            objTSW.Close()

            ' Skapa textfilen.
            objTSW = New System.IO.StreamWriter("C:\rexxysmopedprogram\duration\TextBox3.txt")

            '  Skriv in texten ovan med RichTextBox kontrollen.
            objTSW.Write(TextBox3.Text)

            ' Spara textfilen.
            objTSW.Close()
            ' Skapa textfilen.
            objTSW = New System.IO.StreamWriter("C:\rexxysmopedprogram\duration\TextBox5.txt")

            '  Skriv in texten ovan med RichTextBox kontrollen.
            objTSW.Write(TextBox5.Text)

            ' Spara textfilen.
            objTSW.Close()
            ' Skapa textfilen.
            objTSW = New System.IO.StreamWriter("C:\rexxysmopedprogram\duration\txtAboost2.txt")

            '  Skriv in texten ovan med RichTextBox kontrollen.
            objTSW.Write(txtAboost2.Text)

            ' Spara textfilen.
            objTSW.Close()
            ' Skapa textfilen.
            objTSW = New System.IO.StreamWriter("C:\rexxysmopedprogram\duration\txtAboost3.txt")

            '  Skriv in texten ovan med RichTextBox kontrollen.
            objTSW.Write(txtAboost3.Text)

            ' Spara textfilen.
            objTSW.Close()
            ' Skapa textfilen.
            objTSW = New System.IO.StreamWriter("C:\rexxysmopedprogram\duration\txtBboost2.txt")

            '  Skriv in texten ovan med RichTextBox kontrollen.
            objTSW.Write(txtBboost2.Text)

            ' Spara textfilen.
            objTSW.Close()
            ' Skapa textfilen.
            objTSW = New System.IO.StreamWriter("C:\rexxysmopedprogram\duration\txtBboost3.txt")

            '  Skriv in texten ovan med RichTextBox kontrollen.
            objTSW.Write(txtBboost3.Text)

            ' Spara textfilen.
            objTSW.Close()
            ' Close is reached only after every write has finished.
            Close()
        Else
            ' The No answer closes without touching any file, so the files keep the values from
            ' the last save.
            Close()
        End If
    End Sub

    ''' <summary>
    ''' Each help button shows a fixed message for one input field and changes no state.
    ''' </summary>
    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        MsgBox("Här skriver du in längden från kolvens topp till cylinderns överkant när kolven är i TDC (Top Dead Center), alltså när kolven är så högt upp som möjligt")
    End Sub

    Private Sub Button3_Click(sender As System.Object, e As System.EventArgs) Handles Button3.Click
        MsgBox("Här skriver du in höjden av din kolv. Du ska mäta på kanten av kolven och inte i mitten av den.")
    End Sub

    Private Sub Button4_Click(sender As System.Object, e As System.EventArgs) Handles Button4.Click
        MsgBox("Här skriver du in motorns slaglängd. Det är hur mycket kolven rör sig upp och ner i cylinderloppet.")
    End Sub

    Private Sub Button5_Click(sender As System.Object, e As System.EventArgs) Handles Button5.Click
        MsgBox("Här skriver du in längden på vevstaken som sitter på vevpartiet. Du ska mäta ifrån centrum (mitten) av båda hålen i vevstaken.")
    End Sub

    Private Sub Button6_Click(sender As System.Object, e As System.EventArgs) Handles Button6.Click
        MsgBox("Här skriver du in måtten som du får när du mäter avgasporten i din cylinder.")
    End Sub

    Private Sub Button7_Click(sender As System.Object, e As System.EventArgs) Handles Button7.Click
        MsgBox("Här skriver du in måtten som du får när du mäter insugsporten i din cylinder.")
    End Sub

    Private Sub Button8_Click(sender As System.Object, e As System.EventArgs) Handles Button8.Click
        MsgBox("Här skriver du in måtten som du får när du mäter boostporten i din cylinder.")
    End Sub

    Private Sub Button9_Click(sender As System.Object, e As System.EventArgs) Handles Button9.Click
        MsgBox("Här skriver du in måtten som du får när du mäter spolporten i din cylinder.")
    End Sub

    Private Sub OmFunktionenToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles OmFunktionenToolStripMenuItem.Click
        MsgBox("I denna funktion kan du räkna ut durationerna i din cylinder istället för att krångla med en gradskiva. Durationer är hur många grader portarna är öppna i vevaxelgrader.")
    End Sub

    Private Sub HjälpToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles HjälpToolStripMenuItem.Click
        ' The help text tells users to enter 0 in both boxes for a port they lack, and 0 for
        ' intake when it is not piston-ported, so the values in these fields can be zero.
        MsgBox("Du ska mäta såhär: A är måttet ifrån portens överkant till cylinderns överkant och B är måttet på portens underkant till cylinderns överkant. (Mät med ett skjutmått.) Sedan skriver du in siffrona i rätt ruta ovanför för att räkna ut durationerna. Har du ingen boostport eller insugsport kan du skriva 0 i båda rutorna. Har du slidmatad eller reeds/membran insug skriver du 0 i den rutan, då denna funktion bara kan mäta kolvmatad insug.")
    End Sub

    ''' <summary>
    ''' Prepares the duration folder and the two flag files, then restores what earlier sessions
    ''' stored: the default flag, the measurements when that flag is on, and the advanced-mode view.
    ''' </summary>
    Private Sub Form6_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' The duration folder is created only when spar.txt is not found, and is kept when it is
        ' already there. Every save handler in this form writes into that folder, and StreamWriter
        ' does not create missing folders, so the writes depend on this step having run.
        If Dir("C:\rexxysmopedprogram\duration\spar.txt") <> "" Then

        Else
            My.Computer.FileSystem.CreateDirectory("C:\rexxysmopedprogram\duration")
        End If
        ' When spar.txt is missing, it is seeded with the design-time text of lblspar, so the
        ' first run follows whatever the designer put in that label.
        If Dir("C:\rexxysmopedprogram\duration\spar.txt") <> "" Then

        Else
            ' Skapa textfilen.
            Dim objTSW As System.IO.StreamWriter
            objTSW = New System.IO.StreamWriter("C:\rexxysmopedprogram\duration\spar.txt")

            '  Skriv in texten ovan med RichTextBox kontrollen.
            objTSW.Write(lblspar.Text)

            ' Spara textfilen.
            objTSW.Close()
        End If
        ' avancerat.txt is seeded the same way from lblava. AvanceratLägeToolStripMenuItem_Click
        ' rewrites it on each click.
        If Dir("C:\rexxysmopedprogram\duration\avancerat.txt") <> "" Then

        Else
            ' Skapa textfilen.
            Dim objTSW As System.IO.StreamWriter
            objTSW = New System.IO.StreamWriter("C:\rexxysmopedprogram\duration\avancerat.txt")

            '  Skriv in texten ovan med RichTextBox kontrollen.
            objTSW.Write(lblava.Text)

            ' Spara textfilen.
            objTSW.Close()
        End If
        ' Öppna textfilen.
        Dim objFileReader As TextReader
        Dim strLine As String

        ' Only the first line of spar.txt counts. An empty file gives Nothing from ReadLine, which
        ' leaves lblspar empty and matches neither "Ja" nor "Nej".
        objFileReader = My.Computer.FileSystem.OpenTextFileReader("C:\rexxysmopedprogram\duration\spar.txt")
        strLine = objFileReader.ReadLine()
        lblspar.Text = strLine
        objFileReader.Close()
        ' Any value other than exactly "Ja" or "Nej", with case and spaces counted, leaves the
        ' check box in its designer state.
        If lblspar.Text = "Ja" Then
            ' Setting Checked here raises spar_CheckedChanged, which writes the same flag straight
            ' back to spar.txt.
            spar.Checked = True
        ElseIf lblspar.Text = "Nej" Then
            spar.Checked = False
        End If
        ' Saved fields are restored only when the flag reads "Ja". As in Form4, a missing field
        ' file, such as when the box was ticked before any save, ends the restore silently: the
        ' fields from it on keep their designer text, and Load goes on.
        If lblspar.Text = "Ja" Then
            Try
                Dim objFileReader5 As TextReader
                Dim strLine5 As String

                ' Each field file holds one value on one line. ReadLine keeps only the first line, so
                ' text with line breaks comes back shortened. An empty file yields Nothing, which the
                ' text box shows as empty.
                objFileReader5 = My.Computer.FileSystem.OpenTextFileReader("C:\rexxysmopedprogram\duration\txtTDC.txt")
                strLine5 = objFileReader5.ReadLine()
                txtTDC.Text = strLine5
                objFileReader5.Close()
                ' Öppna textfilen.
                Dim objFileReader7 As TextReader
                Dim strLine7 As String

                objFileReader7 = My.Computer.FileSystem.OpenTextFileReader("C:\rexxysmopedprogram\duration\txtKolv.txt")
                strLine7 = objFileReader7.ReadLine()
                txtKolv.Text = strLine7
                objFileReader7.Close()
                ' Öppna textfilen.
                Dim objFileReader8 As TextReader
                Dim strLine8 As String

                objFileReader8 = My.Computer.FileSystem.OpenTextFileReader("C:\rexxysmopedprogram\duration\txtSlaglangd.txt")
                strLine8 = objFileReader8.ReadLine()
                txtSlaglangd.Text = strLine8
                objFileReader8.Close()
                ' Öppna textfilen.
                Dim objFileReader9 As TextReader
                Dim strLine9 As String

                objFileReader9 = My.Computer.FileSystem.OpenTextFileReader("C:\rexxysmopedprogram\duration\txtVevstake.txt")
                strLine9 = objFileReader9.ReadLine()
                txtVevstake.Text = strLine9
                objFileReader9.Close()
                ' Öppna textfilen.
                Dim objFileReader15 As TextReader
                Dim strLine15 As String

                objFileReader15 = My.Computer.FileSystem.OpenTextFileReader("C:\rexxysmopedprogram\duration\txtavgasA.txt")
                strLine15 = objFileReader15.ReadLine()
                txtavgasA.Text = strLine15
                objFileReader15.Close()
                ' Öppna textfilen.
                Dim objFileReader24 As TextReader
                Dim strLine24 As String

                objFileReader24 = My.Computer.FileSystem.OpenTextFileReader("C:\rexxysmopedprogram\duration\txtAbgasB.txt")
                strLine24 = objFileReader24.ReadLine()
                txtAbgasB.Text = strLine24
                objFileReader24.Close()
                ' Öppna textfilen.
                Dim objFileReader1 As TextReader
                Dim strLine1 As String

                objFileReader1 = My.Computer.FileSystem.OpenTextFileReader("C:\rexxysmopedprogram\duration\txtInsugA.txt")
                strLine1 = objFileReader1.ReadLine()
                txtInsugA.Text = strLine1
                objFileReader1.Close()
                ' Öppna textfilen.
                Dim objFileReader2 As TextReader
                Dim strLine2 As String

                objFileReader2 = My.Computer.FileSystem.OpenTextFileReader("C:\rexxysmopedprogram\duration\txtInsugB.txt")
                strLine2 = objFileReader2.ReadLine()
                txtInsugB.Text = strLine2
                objFileReader2.Close()
                ' Öppna textfilen.
                Dim objFileReader10 As TextReader
                Dim strLine10 As String

                objFileReader10 = My.Computer.FileSystem.OpenTextFileReader("C:\rexxysmopedprogram\duration\txtAboost.txt")
                strLine10 = objFileReader10.ReadLine()
                txtAboost.Text = strLine10
                objFileReader10.Close()
                ' Öppna textfilen.
                Dim objFileReader25 As TextReader
                Dim strLine25 As String

                objFileReader25 = My.Computer.FileSystem.OpenTextFileReader("C:\rexxysmopedprogram\duration\txtBboost.txt")
                strLine25 = objFileReader25.ReadLine()
                txtBboost.Text = strLine25
                objFileReader25.Close()
                ' Öppna textfilen.
                Dim objFileReader11 As TextReader
                Dim strLine11 As String

                objFileReader11 = My.Computer.FileSystem.OpenTextFileReader("C:\rexxysmopedprogram\duration\txtSpolA.txt")
                strLine11 = objFileReader11.ReadLine()
                txtSpolA.Text = strLine11
                objFileReader11.Close()
                ' Öppna textfilen.
                Dim objFileReader12 As TextReader
                Dim strLine12 As String

                objFileReader12 = My.Computer.FileSystem.OpenTextFileReader("C:\rexxysmopedprogram\duration\txtSpolB.txt")
                strLine12 = objFileReader12.ReadLine()
                txtSpolB.Text = strLine12
                objFileReader12.Close()
                ' Öppna textfilen.
                Dim objFileReader4 As TextReader
                Dim strLine4 As String

                ' The reads from txtspol2 through TextBox5 alternate between the two name groups.
                ' Order does not matter because each field has its own file, but the set of files must
                ' match the save lists exactly.
                objFileReader4 = My.Computer.FileSystem.OpenTextFileReader("C:\rexxysmopedprogram\duration\txtspol2.txt")
                strLine4 = objFileReader4.ReadLine()
                txtspol2.Text = strLine4
                objFileReader4.Close()
                ' Öppna textfilen.
                Dim objFileReader26 As TextReader
                Dim strLine26 As String

                objFileReader26 = My.Computer.FileSystem.OpenTextFileReader("C:\rexxysmopedprogram\duration\TextBox1.txt")
                strLine26 = objFileReader26.ReadLine()
                TextBox1.Text = strLine26
                objFileReader26.Close()
                ' Öppna textfilen.
                Dim objFileReader16 As TextReader
                Dim strLine16 As String

                objFileReader16 = My.Computer.FileSystem.OpenTextFileReader("C:\rexxysmopedprogram\duration\txtspol3.txt")
                strLine16 = objFileReader16.ReadLine()
                txtspol3.Text = strLine16
                objFileReader16.Close()
                ' Öppna textfilen.
                Dim objFileReader28 As TextReader
                Dim strLine28 As String

                objFileReader28 = My.Computer.FileSystem.OpenTextFileReader("C:\rexxysmopedprogram\duration\TextBox3.txt")
                strLine28 = objFileReader28.ReadLine()
                TextBox3.Text = strLine28
                objFileReader28.Close()
                ' Öppna textfilen.
                Dim objFileReader17 As TextReader
                Dim strLine17 As String

                objFileReader17 = My.Computer.FileSystem.OpenTextFileReader("C:\rexxysmopedprogram\duration\txtspol4.txt")
                strLine17 = objFileReader17.ReadLine()
                txtspol4.Text = strLine17
                objFileReader17.Close()
                ' Öppna textfilen.
                Dim objFileReader30 As TextReader
                Dim strLine30 As String

                objFileReader30 = My.Computer.FileSystem.OpenTextFileReader("C:\rexxysmopedprogram\duration\TextBox5.txt")
                strLine30 = objFileReader30.ReadLine()
                TextBox5.Text = strLine30
                objFileReader30.Close()
                ' Öppna textfilen.
                Dim objFileReader18 As TextReader
                Dim strLine18 As String

                objFileReader18 = My.Computer.FileSystem.OpenTextFileReader("C:\rexxysmopedprogram\duration\txtAboost2.txt")
                strLine18 = objFileReader18.ReadLine()
                txtAboost2.Text = strLine18
                objFileReader18.Close()
                ' Öppna textfilen.
                Dim objFileReader23 As TextReader
                Dim strLine23 As String

                objFileReader23 = My.Computer.FileSystem.OpenTextFileReader("C:\rexxysmopedprogram\duration\txtBboost2.txt")
                strLine23 = objFileReader23.ReadLine()
                txtBboost2.Text = strLine23
                objFileReader23.Close()
                ' Öppna textfilen.
                Dim objFileReader19 As TextReader
                Dim strLine19 As String

                objFileReader19 = My.Computer.FileSystem.OpenTextFileReader("C:\rexxysmopedprogram\duration\txtAboost3.txt")
                strLine19 = objFileReader19.ReadLine()
                txtAboost3.Text = strLine19
                objFileReader19.Close()
                ' Öppna textfilen.
                Dim objFileReader22 As TextReader
                Dim strLine22 As String

                objFileReader22 = My.Computer.FileSystem.OpenTextFileReader("C:\rexxysmopedprogram\duration\txtBboost3.txt")
                strLine22 = objFileReader22.ReadLine()
                txtBboost3.Text = strLine22
                objFileReader22.Close()
            Catch ex As Exception
            End Try
        End If
        Dim objFileReader13 As TextReader
        Dim strLine13 As String

        ' avancerat.txt always exists by now, since it was seeded above when missing.
        objFileReader13 = My.Computer.FileSystem.OpenTextFileReader("C:\rexxysmopedprogram\duration\avancerat.txt")
        strLine13 = objFileReader13.ReadLine()
        lblava.Text = strLine13
        objFileReader13.Close()
        ' "Ja" shows the five advanced group boxes and ticks the menu item, and "Nej" hides them
        ' and clears it. Any other first line leaves both as designed.
        If lblava.Text = "Ja" Then
            AvanceratLägeToolStripMenuItem.Checked = True
            grp1.Visible = True
            grp2.Visible = True
            grp3.Visible = True
            grp4.Visible = True
            grp5.Visible = True
        ElseIf lblava.Text = "Nej" Then
            AvanceratLägeToolStripMenuItem.Checked = False
            grp1.Visible = False
            grp2.Visible = False
            grp3.Visible = False
            grp4.Visible = False
            grp5.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Ticking the default box stores only the flag. The measurements reload at start only from
    ''' files written by a save.
    ''' </summary>
    Private Sub Button12_Click(sender As System.Object, e As System.EventArgs) Handles Button12.Click
        MsgBox("Med deafult kan du välja deafultvärlden själv. Bara bocka för rutan. Det betyder att alla mått är kvar varenda gång du öppnar den här funktionen. Glöm ej att spara först innan du stänger ner programmet för att det ska fungera! Detta för att du ska slippa skriva in alla mått på nytt om du stänger ner programmet.")
    End Sub

    ''' <summary>
    ''' Saves the same 22 fields as the exit prompt, one file each, overwriting previous values. The
    ''' text is written without a trailing line break, which matches the single ReadLine used to
    ''' load it.
    ''' </summary>
    Private Sub SparaToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles SparaToolStripMenuItem.Click
        Dim objTSW As System.IO.StreamWriter

        ' Skapa textfilen.
        objTSW = New System.IO.StreamWriter("C:\rexxysmopedprogram\duration\txtTDC.txt")

        '  Skriv in texten ovan med RichTextBox kontrollen.
        objTSW.Write(txtTDC.Text)

        ' Spara textfilen.
        objTSW.Close()

        ' Skapa textfilen.
        objTSW = New System.IO.StreamWriter("C:\rexxysmopedprogram\duration\txtKolv.txt")

        '  Skriv in texten ovan med RichTextBox kontrollen.
        objTSW.Write(txtKolv.Text)

        ' Spara textfilen.
        objTSW.Close()
        ' Skapa textfilen.
        objTSW = New System.IO.StreamWriter("C:\rexxysmopedprogram\duration\txtSlaglangd.txt")

        '  Skriv in texten ovan med RichTextBox kontrollen.
        objTSW.Write(txtSlaglangd.Text)

        ' Spara textfilen.
        objTSW.Close()
        ' Skapa textfilen.
        objTSW = New System.IO.StreamWriter("C:\rexxysmopedprogram\duration\txtVevstake.txt")

        '  Skriv in texten ovan med RichTextBox kontrollen.
        objTSW.Write(txtVevstake.Text)

        ' Spara textfilen.
        objTSW.Close()
        ' Skapa textfilen.
        objTSW = New System.IO.StreamWriter("C:\rexxysmopedprogram\duration\txtavgasA.txt")

        '  Skriv in texten ovan med RichTextBox kontrollen.
        objTSW.Write(txtavgasA.Text)
        ' Spara textfilen.
        objTSW.Close()

        ' Skapa textfilen.
        objTSW = New System.IO.StreamWriter("C:\rexxysmopedprogram\duration\txtAbgasB.txt")

        '  Skriv in texten ovan med RichTextBox kontrollen.
        objTSW.Write(txtAbgasB.Text)

        ' Spara textfilen.
        objTSW.Close()
        ' Skapa textfilen.
        objTSW = New System.IO.StreamWriter("C:\rexxysmopedprogram\duration\txtInsugA.txt")

        '  Skriv in texten ovan med RichTextBox kontrollen.
        objTSW.Write(txtInsugA.Text)

        ' Spara textfilen.
        objTSW.Close()
        ' Skapa textfilen.
        objTSW = New System.IO.StreamWriter("C:\rexxysmopedprogram\duration\txtInsugB.txt")

        '  Skriv in texten ovan med RichTextBox kontrollen.
        objTSW.Write(txtInsugB.Text)

        ' Spara textfilen.
        objTSW.Close()
        ' Skapa textfilen.
        objTSW = New System.IO.StreamWriter("C:\rexxysmopedprogram\duration\txtAboost.txt")

        '  Skriv in texten ovan med RichTextBox kontrollen.
        objTSW.Write(txtAboost.Text)

        ' Spara textfilen.
        objTSW.Close()
        ' Skapa textfilen.
        objTSW = New System.IO.StreamWriter("C:\rexxysmopedprogram\duration\txtBboost.txt")

        '  Skriv in texten ovan med RichTextBox kontrollen.
        objTSW.Write(txtBboost.Text)

        ' Spara textfilen.
        objTSW.Close()
        ' Skapa textfilen.
        objTSW = New System.IO.StreamWriter("C:\rexxysmopedprogram\duration\txtSpolA.txt")

        '  Skriv in texten ovan med RichTextBox kontrollen.
        objTSW.Write(txtSpolA.Text)

        ' Spara textfilen.
        objTSW.Close()
        ' Skapa textfilen.
        objTSW = New System.IO.StreamWriter("C:\rexxysmopedprogram\duration\txtSpolB.txt")

        '  Skriv in texten ovan med RichTextBox kontrollen.
        objTSW.Write(txtSpolB.Text)

        ' Spara textfilen.
        objTSW.Close()

        ' Skapa textfilen.
        objTSW = New System.IO.StreamWriter("C:\rexxysmopedprogram\duration\txtspol2.txt")

        '  Skriv in texten ovan med RichTextBox kontrollen.
        objTSW.Write(txtspol2.Text)

        ' Spara textfilen.
        objTSW.Close()
        ' Skapa textfilen.
        objTSW = New System.IO.StreamWriter("C:\rexxysmopedprogram\duration\txtspol3.txt")

        '  Skriv in texten ovan med RichTextBox kontrollen.
        objTSW.Write(txtspol3.Text)

        ' Spara textfilen.
        objTSW.Close()
        ' Skapa textfilen.
        objTSW = New System.IO.StreamWriter("C:\rexxysmopedprogram\duration\txtspol4.txt")

        '  Skriv in texten ovan med RichTextBox kontrollen.
        objTSW.Write(txtspol4.Text)

        ' Spara textfilen.
        objTSW.Close()

        ' Skapa textfilen.
        objTSW = New System.IO.StreamWriter("C:\rexxysmopedprogram\duration\TextBox1.txt")

        '  Skriv in texten ovan med RichTextBox kontrollen.
        objTSW.Write(TextBox1.Text)

        ' Spara textfilen.
        objTSW.Close()

        ' Skapa textfilen.
        objTSW = New System.IO.StreamWriter("C:\rexxysmopedprogram\duration\TextBox3.txt")

        '  Skriv in texten ovan med RichTextBox kontrollen.
        objTSW.Write(TextBox3.Text)

        ' Spara textfilen.
        objTSW.Close()
        ' Skapa textfilen.
        objTSW = New System.IO.StreamWriter("C:\rexxysmopedprogram\duration\TextBox5.txt")

        '  Skriv in texten ovan med RichTextBox kontrollen.
        objTSW.Write(TextBox5.Text)

        ' Spara textfilen.
        objTSW.Close()
        ' Skapa textfilen.
        objTSW = New System.IO.StreamWriter("C:\rexxysmopedprogram\duration\txtAboost2.txt")

        '  Skriv in texten ovan med RichTextBox kontrollen.
        objTSW.Write(txtAboost2.Text)

        ' Spara textfilen.
        objTSW.Close()
        ' Skapa textfilen.
        objTSW = New System.IO.StreamWriter("C:\rexxysmopedprogram\duration\txtAboost3.txt")

        '  Skriv in texten ovan med RichTextBox kontrollen.
        objTSW.Write(txtAboost3.Text)

        ' Spara textfilen.
        objTSW.Close()
        ' Skapa textfilen.
        objTSW = New System.IO.StreamWriter("C:\rexxysmopedprogram\duration\txtBboost2.txt")

        '  Skriv in texten ovan med RichTextBox kontrollen.
        objTSW.Write(txtBboost2.Text)

        ' Spara textfilen.
        objTSW.Close()
        ' Skapa textfilen.
        objTSW = New System.IO.StreamWriter("C:\rexxysmopedprogram\duration\txtBboost3.txt")

        '  Skriv in texten ovan med RichTextBox kontrollen.
        objTSW.Write(txtBboost3.Text)

        ' Spara textfilen.
        objTSW.Close()
    End Sub

    ''' <summary>
    ''' Writes the flag at once, without waiting for a save, so the choice holds even if the user
    ''' quits without saving the measurements. Load reads it back to decide whether to restore the
    ''' fields.
    ''' </summary>
    Private Sub spar_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles spar.CheckedChanged
        ' Checked is Boolean, so exactly one of the two blocks runs per change.
        If spar.Checked = True Then
            ' Skapa textfilen.
            lblspar.Text = "Ja"
            Dim objTSW As System.IO.StreamWriter
            ' StreamWriter with only a path overwrites the file rather than appending, so spar.txt
            ' holds a single "Ja" or "Nej".
            objTSW = New System.IO.StreamWriter("C:\rexxysmopedprogram\duration\spar.txt")

            '  Skriv in texten ovan med RichTextBox kontrollen.
            objTSW.Write(lblspar.Text)

            ' Spara textfilen.
            objTSW.Close()
        End If
        If spar.Checked = False Then
            ' Skapa textfilen.
            lblspar.Text = "Nej"
            Dim objTSW As System.IO.StreamWriter
            objTSW = New System.IO.StreamWriter("C:\rexxysmopedprogram\duration\spar.txt")

            '  Skriv in texten ovan med RichTextBox kontrollen.
            objTSW.Write(lblspar.Text)

            ' Spara textfilen.
            objTSW.Close()
        End If
    End Sub

    ''' <summary>
    ''' Reloads the 22 fields from their files on demand, whatever the spar flag says.
    ''' </summary>
    Private Sub ÖppnaToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ÖppnaToolStripMenuItem.Click
        ' One Try covers all the reads. The first missing or unreadable file stops the sequence.
        ' Fields read before it keep their new values, and the rest keep their current text.
        Try
            ' Öppna textfilen.
            Dim objFileReader3 As TextReader
            Dim strLine3 As String

            objFileReader3 = My.Computer.FileSystem.OpenTextFileReader("C:\rexxysmopedprogram\duration\txtTDC.txt")
            strLine3 = objFileReader3.ReadLine()
            txtTDC.Text = strLine3
            objFileReader3.Close()
            ' Öppna textfilen.
            Dim objFileReader31 As TextReader
            Dim strLine31 As String

            objFileReader31 = My.Computer.FileSystem.OpenTextFileReader("C:\rexxysmopedprogram\duration\txtKolv.txt")
            strLine31 = objFileReader31.ReadLine()
            txtKolv.Text = strLine31
            objFileReader31.Close()
            ' Öppna textfilen.
            Dim objFileReader32 As TextReader
            Dim strLine32 As String

            objFileReader32 = My.Computer.FileSystem.OpenTextFileReader("C:\rexxysmopedprogram\duration\txtSlaglangd.txt")
            strLine32 = objFileReader32.ReadLine()
            txtSlaglangd.Text = strLine32
            objFileReader32.Close()
            ' Öppna textfilen.
            Dim objFileReader33 As TextReader
            Dim strLine33 As String

            objFileReader33 = My.Computer.FileSystem.OpenTextFileReader("C:\rexxysmopedprogram\duration\txtVevstake.txt")
            strLine33 = objFileReader33.ReadLine()
            txtVevstake.Text = strLine33
            objFileReader33.Close()
            ' Öppna textfilen.
            Dim objFileReader34 As TextReader
            Dim strLine34 As String

            objFileReader34 = My.Computer.FileSystem.OpenTextFileReader("C:\rexxysmopedprogram\duration\txtavgasA.txt")
            strLine34 = objFileReader34.ReadLine()
            txtavgasA.Text = strLine34
            objFileReader34.Close()
            ' Öppna textfilen.
            Dim objFileReader35 As TextReader
            Dim strLine35 As String

            objFileReader35 = My.Computer.FileSystem.OpenTextFileReader("C:\rexxysmopedprogram\duration\txtAbgasB.txt")
            strLine35 = objFileReader35.ReadLine()
            txtAbgasB.Text = strLine35
            objFileReader35.Close()
            ' Öppna textfilen.
            Dim objFileReader36 As TextReader
            Dim strLine36 As String

            objFileReader36 = My.Computer.FileSystem.OpenTextFileReader("C:\rexxysmopedprogram\duration\txtInsugA.txt")
            strLine36 = objFileReader36.ReadLine()
            txtInsugA.Text = strLine36
            objFileReader36.Close()
            ' Öppna textfilen.
            Dim objFileReader37 As TextReader
            Dim strLine37 As String

            objFileReader37 = My.Computer.FileSystem.OpenTextFileReader("C:\rexxysmopedprogram\duration\txtInsugB.txt")
            strLine37 = objFileReader37.ReadLine()
            txtInsugB.Text = strLine37
            objFileReader37.Close()
            ' Öppna textfilen.
            Dim objFileReader38 As TextReader
            Dim strLine38 As String

            objFileReader38 = My.Computer.FileSystem.OpenTextFileReader("C:\rexxysmopedprogram\duration\txtAboost.txt")
            strLine38 = objFileReader38.ReadLine()
            txtAboost.Text = strLine38
            objFileReader38.Close()
            ' Öppna textfilen.
            Dim objFileReader39 As TextReader
            Dim strLine39 As String

            objFileReader39 = My.Computer.FileSystem.OpenTextFileReader("C:\rexxysmopedprogram\duration\txtBboost.txt")
            strLine39 = objFileReader39.ReadLine()
            txtBboost.Text = strLine39
            objFileReader39.Close()
            ' Öppna textfilen.
            Dim objFileReader40 As TextReader
            Dim strLine40 As String

            objFileReader40 = My.Computer.FileSystem.OpenTextFileReader("C:\rexxysmopedprogram\duration\txtSpolA.txt")
            strLine40 = objFileReader40.ReadLine()
            txtSpolA.Text = strLine40
            objFileReader40.Close()
            ' Öppna textfilen.
            Dim objFileReader41 As TextReader
            Dim strLine41 As String

            objFileReader41 = My.Computer.FileSystem.OpenTextFileReader("C:\rexxysmopedprogram\duration\txtSpolB.txt")
            strLine41 = objFileReader41.ReadLine()
            txtSpolB.Text = strLine41
            objFileReader41.Close()
            ' Öppna textfilen.
            Dim objFileReader42 As TextReader
            Dim strLine42 As String

            objFileReader42 = My.Computer.FileSystem.OpenTextFileReader("C:\rexxysmopedprogram\duration\txtspol2.txt")
            strLine42 = objFileReader42.ReadLine()
            txtspol2.Text = strLine42
            objFileReader42.Close()
            ' Öppna textfilen.
            Dim objFileReader43 As TextReader
            Dim strLine43 As String

            objFileReader43 = My.Computer.FileSystem.OpenTextFileReader("C:\rexxysmopedprogram\duration\TextBox1.txt")
            strLine43 = objFileReader43.ReadLine()
            TextBox1.Text = strLine43
            objFileReader43.Close()
            ' Öppna textfilen.
            Dim objFileReader44 As TextReader
            Dim strLine44 As String

            objFileReader44 = My.Computer.FileSystem.OpenTextFileReader("C:\rexxysmopedprogram\duration\txtspol3.txt")
            strLine44 = objFileReader44.ReadLine()
            txtspol3.Text = strLine44
            objFileReader44.Close()
            ' Öppna textfilen.
            Dim objFileReader45 As TextReader
            Dim strLine45 As String

            objFileReader45 = My.Computer.FileSystem.OpenTextFileReader("C:\rexxysmopedprogram\duration\TextBox3.txt")
            strLine45 = objFileReader45.ReadLine()
            TextBox3.Text = strLine45
            objFileReader45.Close()
            ' Öppna textfilen.
            Dim objFileReader46 As TextReader
            Dim strLine46 As String

            objFileReader46 = My.Computer.FileSystem.OpenTextFileReader("C:\rexxysmopedprogram\duration\txtspol4.txt")
            strLine46 = objFileReader46.ReadLine()
            txtspol4.Text = strLine46
            objFileReader46.Close()
            ' Öppna textfilen.
            Dim objFileReader47 As TextReader
            Dim strLine47 As String

            objFileReader47 = My.Computer.FileSystem.OpenTextFileReader("C:\rexxysmopedprogram\duration\TextBox5.txt")
            strLine47 = objFileReader47.ReadLine()
            TextBox5.Text = strLine47
            objFileReader47.Close()
            ' Öppna textfilen.
            Dim objFileReader48 As TextReader
            Dim strLine48 As String

            objFileReader48 = My.Computer.FileSystem.OpenTextFileReader("C:\rexxysmopedprogram\duration\txtAboost2.txt")
            strLine48 = objFileReader48.ReadLine()
            txtAboost2.Text = strLine48
            objFileReader48.Close()
            ' Öppna textfilen.
            Dim objFileReader49 As TextReader
            Dim strLine49 As String

            objFileReader49 = My.Computer.FileSystem.OpenTextFileReader("C:\rexxysmopedprogram\duration\txtBboost2.txt")
            strLine49 = objFileReader49.ReadLine()
            txtBboost2.Text = strLine49
            objFileReader49.Close()
            ' Öppna textfilen.
            Dim objFileReader50 As TextReader
            Dim strLine50 As String

            objFileReader50 = My.Computer.FileSystem.OpenTextFileReader("C:\rexxysmopedprogram\duration\txtAboost3.txt")
            strLine50 = objFileReader50.ReadLine()
            txtAboost3.Text = strLine50
            objFileReader50.Close()
            ' Öppna textfilen.
            Dim objFileReader51 As TextReader
            Dim strLine51 As String

            objFileReader51 = My.Computer.FileSystem.OpenTextFileReader("C:\rexxysmopedprogram\duration\txtBboost3.txt")
            strLine51 = objFileReader51.ReadLine()
            txtBboost3.Text = strLine51
            objFileReader51.Close()

        Catch ex As Exception
            ' Shown for any exception, not only for a missing file.
            MsgBox("Finns inga sparade filer.")
        End Try
    End Sub

    ''' <summary>
    ''' Shows the same boost-port text as Button8.
    ''' </summary>
    Private Sub Button14_Click(sender As System.Object, e As System.EventArgs) Handles Button14.Click
        MsgBox("Här skriver du in måtten som du får när du mäter boostporten i din cylinder.")
    End Sub

    ''' <summary>
    ''' Shows the same boost-port text as Button8.
    ''' </summary>
    Private Sub Button15_Click(sender As System.Object, e As System.EventArgs) Handles Button15.Click
        MsgBox("Här skriver du in måtten som du får när du mäter boostporten i din cylinder.")
    End Sub

    ''' <summary>
    ''' Shows the same transfer-port text as Button9.
    ''' </summary>
    Private Sub Button10_Click(sender As System.Object, e As System.EventArgs) Handles Button10.Click
        MsgBox("Här skriver du in måtten som du får när du mäter spolporten i din cylinder.")
    End Sub

    ''' <summary>
    ''' Shows the same transfer-port text as Button9.
    ''' </summary>
    Private Sub Button11_Click(sender As System.Object, e As System.EventArgs) Handles Button11.Click
        MsgBox("Här skriver du in måtten som du får när du mäter spolporten i din cylinder.")
    End Sub

    ''' <summary>
    ''' Shows the same transfer-port text as Button9.
    ''' </summary>
    Private Sub Button13_Click(sender As System.Object, e As System.EventArgs) Handles Button13.Click
        MsgBox("Här skriver du in måtten som du får när du mäter spolporten i din cylinder.")
    End Sub
End Class
