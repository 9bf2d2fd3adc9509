' Calculates the dimensions of a two-stroke expansion chamber from six typed values: displacement,
' exhaust port duration, target rpm, and three values taken from a table (stinger, factor and
' exhaust diameter). It also stores those six inputs as one text file each in a fixed folder. The
' calculate handler turns the text into numbers through Visual Basic's implicit conversion and
' derives section lengths and diameters. It writes the results into labels, then reads the length
' labels back to total them. On load, a flag file holding "Ja" or "Nej" decides whether the saved
' files refill the inputs. The save menu, the two close prompts, the open menu and the checkbox
' all read or write that same fixed set of files.
Imports System.IO
Public Class Form4
    ''' <summary>
    ''' Every intermediate value is a String, so each arithmetic step converts text to Double under
    ''' the current culture and stores the result back as text. Input that is not a number throws
    ''' inside a Try, which shows the "enter a number in every box" prompt and stops the
    ''' calculation.
    ''' </summary>
    Private Sub cmdRakna_click(ByVal sender As System.Object, ByVal e As EventArgs) Handles cmdRakna.Click

        ' Each check only shows its own message and does not stop the handler. An empty box then
        ' fails conversion in the first calculation block, which shows the general prompt as well.
        If txtKubik.Text = "" Then
            MsgBox("Skriv in antal kubik din cylinder är på")
        End If
        If txtDur.Text = "" Then
            MsgBox("Skriv in avgasportens duration")
        End If
        If txtRpm.Text = "" Then
            MsgBox("Skriv in när du vill att röret ska ge max effekt")
        End If
        If txtStinger.Text = "" Then
            MsgBox("Skriv in värden för stingern. (Kolla i tabellen)")
        End If
        If txtFaktor.Text = "" Then
            MsgBox("Skriv in värden för faktorn. (Kolla i tabellen)")
        End If
        If txtAvgas.Text = "" Then
            MsgBox("Skriv in värden för avgasdiameter. (Kolla i tabellen)")
        End If

        Dim avgas As String
        Dim dia2 As String
        Dim dia3 As String
        Dim dia4 As String
        Dim dia5 As String
        Dim dur As String
        Dim dia6 As String
        Dim faktor As String
        Dim kubik As String
        Dim langd1 As String
        Dim langd2 As String
        Dim langd3 As String
        Dim langd4 As String
        Dim langd5 As String
        Dim langd6 As String
        Dim langd7 As String
        Dim langd8 As String
        Dim potatis As String
        Dim mos As String

        Dim rpm As String
        Dim stinger As String
        Dim konstant As String
        Dim kubikRpm As String
        Dim rotKubikRpm As String
        Dim headerDia As String
        Dim kubikRpmLag As String
        Dim rotKubikRpmLag As String
        Dim effDur As String
        Dim diaLag As String

        Dim tid As String
        Dim rpmLag As String
        Dim tidLag As String
        Dim totLangd As String
        Dim utdrag As String

        Try
            langd1 = lblLangd1.Text

        Catch ex As Exception
            Exit Sub
        End Try
        Try
            langd2 = lblLangd2.Text

        Catch ex As Exception
            Exit Sub
        End Try
        Try
            langd3 = lblLangd3.Text

        Catch ex As Exception
            Exit Sub
        End Try
        Try
            langd4 = lblLangd4.Text

        Catch ex As Exception
            Exit Sub
        End Try
        Try
            langd5 = lblLangd5.Text

        Catch ex As Exception
            Exit Sub
        End Try
        Try
            langd6 = lblLangd6.Text

        Catch ex As Exception
            Exit Sub
        End Try
        Try
            langd7 = lblLangd7.Text

        Catch ex As Exception
            Exit Sub
        End Try
        Try
            langd8 = lblLangd8.Text

        Catch ex As Exception
            Exit Sub
        End Try
        Try
            dia2 = lbl2.Text
        Catch ex As Exception
            Exit Sub
        End Try
        Try
            dia3 = lbl3.Text
        Catch ex As Exception
            Exit Sub
        End Try
        Try
            dia4 = lbl4.Text
        Catch ex As Exception
            Exit Sub
        End Try

        Try
            dia5 = lbl5.Text
        Catch ex As Exception
            Exit Sub
        End Try
        Try
            dia6 = lbl6.Text
        Catch ex As Exception
            Exit Sub
        End Try

        potatis = lblPotatis.Text
        mos = lblMos.Text
        ' The six inputs are copied as raw text here, and nothing is parsed until the arithmetic
        ' below.
        Try
            rpm = txtRpm.Text
            kubik = txtKubik.Text
            dur = txtDur.Text
            avgas = txtAvgas.Text
            faktor = txtFaktor.Text
            stinger = txtStinger.Text
        Catch ex As Exception
            Exit Sub
        End Try
        Try
            ' The constant is text with a comma as the decimal separator, so it becomes 41.66666
            ' only under a culture that reads the comma that way. The same holds for the comma
            ' defaults set by the reset menu.
            konstant = "41,66666"
            ' Effective duration is the typed duration minus 20 degrees. Example: duration 180 and
            ' rpm 9000 give effDur 160, and tid = 160/9000 ≈ 0.01778.
            effDur = dur - 20
            tid = effDur / rpm
            ' A second speed 1000 rpm lower gives the longer reference time: 9000 becomes 8000, so
            ' tidLag = 160/8000 = 0.02. Keep rpm above 1000, because at or below it rpmLag is zero
            ' or negative and the lengths and lower-speed diameter derived from it stop being
            ' finite positive numbers.
            rpmLag = rpm - 1000
            tidLag = effDur / rpmLag
            ' Continuing the example, totLangd = 41.66666 × 0.02 × 1000 ≈ 833.33 and mos ≈ 740.74.
            ' With faktor 1.3, potatis ≈ 962.96, leaving utdrag ≈ 222.22.
            totLangd = konstant * tidLag * 1000 ' Total Längd
            mos = konstant * tid * 1000 'Massa
            potatis = mos * faktor 'Potatis
            utdrag = potatis - mos 'Utdrag från massa
        Catch ex As Exception
            MsgBox("Skriv in ett tal i varje ruta.")
            Exit Sub
        End Try

        Try

            ' The five fractions 0.24 + 0.22 + 0.22 + 0.18 + 0.14 add up to exactly 1, so langd1
            ' to langd5 split mos with nothing left over. For mos 740.74 they are about 177.78,
            ' 162.96, 162.96, 133.33 and 103.70.
            langd1 = mos * 0.24
            langd2 = mos * 0.22
            langd3 = mos * 0.22
            langd4 = mos * 0.18
            langd5 = mos * 0.14
            ' langd6 is the gap between the two speeds' lengths (833.33 − 740.74 ≈ 92.59), and
            ' langd7 is whatever remains of utdrag (222.22 − 92.59 ≈ 129.63). As a result, langd1
            ' to langd7 always add up to potatis, while langd8 is separate: stinger × mos, e.g.
            ' 0.3 × 740.74 ≈ 222.22.
            langd6 = totLangd - mos
            langd7 = utdrag - langd6
            langd8 = stinger * mos
        Catch ex As Exception
            MsgBox("Skriv in ett tal i varje ruta.")
            Exit Sub
        End Try

        Try

            ' Each label receives the full-precision text of its Double. Rounding happens only
            ' further down, when these label texts are parsed back and summed.
            lblLangd1.Text = langd1
            lblLangd2.Text = langd2
            lblLangd3.Text = langd3
            lblLangd4.Text = langd4
            lblLangd5.Text = langd5
            lblLangd6.Text = langd6
            lblLangd7.Text = langd7
            lblLangd8.Text = langd8
            lblPotatis.Text = potatis
            lblMos.Text = mos

        Catch ex As Exception
            Exit Sub
        End Try

        Try

            ' The header diameter is the square root of displacement × rpm, scaled by avgas. With
            ' 50, 9000 and 0.033: √450000 ≈ 670.82, so headerDia ≈ 22.14, dia2 ≈ 29.31, dia3 ≈
            ' 44.87 and dia4 ≈ 66.41. Math.Sqrt returns NaN for a negative product rather than
            ' throwing, so this Catch only reacts to text that will not convert.
            kubikRpm = kubik * rpm
            rotKubikRpm = Math.Sqrt(kubikRpm)
            headerDia = rotKubikRpm * avgas
            dia2 = headerDia * 1.324
            dia3 = headerDia * 2.027
            dia4 = headerDia * 3


        Catch ex As Exception
            MsgBox("Skriv in ett tal i varje ruta.")
            Exit Sub
        End Try

        Try

            ' The same formula at the lower speed gives √(50 × 8000) ≈ 632.46, so diaLag ≈ 20.87
            ' and dia5 ≈ 60.53. dia6 scales the full-speed headerDia, not diaLag: 22.14 × 0.55 ≈
            ' 12.18.
            kubikRpmLag = kubik * rpmLag
            rotKubikRpmLag = Math.Sqrt(kubikRpmLag)
            diaLag = rotKubikRpmLag * avgas
            dia5 = diaLag * 2.9
            dia6 = headerDia * 0.55
        Catch ex As Exception
            Exit Sub
        End Try

        Try
            lbl1.Text = headerDia
            lbl2.Text = dia2
            lbl3.Text = dia3
            lbl4.Text = dia4
            lbl5.Text = dia5
            lbl6.Text = dia6
            ' Label22 shows the same value as lbl4.
            Label22.Text = dia4
        Catch ex As Exception
            Exit Sub
        End Try
        Dim summa As String
        Dim avrundad1 As Integer
        Dim avrundad2 As Integer
        Dim avrundad3 As Integer
        Dim avrundad4 As Integer
        Dim avrundad5 As Integer
        Dim avrundad6 As Integer
        Dim avrundad7 As Integer
        Dim avrundad8 As Integer

        ' CInt parses the label text back under the current culture and rounds to the nearest
        ' integer, with exact halves going to the even neighbour. The totals below are therefore
        ' sums of rounded parts: in the example the first seven round to 178, 163, 163, 133, 104,
        ' 93 and 130.
        avrundad1 = CInt(lblLangd1.Text)
        avrundad2 = CInt(lblLangd2.Text)
        avrundad3 = CInt(lblLangd3.Text)
        avrundad4 = CInt(lblLangd4.Text)
        avrundad5 = CInt(lblLangd5.Text)
        avrundad6 = CInt(lblLangd6.Text)
        avrundad7 = CInt(lblLangd7.Text)
        avrundad8 = CInt(lblLangd8.Text)
        ' summa includes all eight sections, giving 964 + 222 = 1186 in the example. sting leaves
        ' out langd8, so it stays close to potatis (964 against 962.96), with any gap coming from
        ' the rounding.
        summa = CStr(avrundad1 + avrundad2 + avrundad3 + avrundad4 + avrundad5 + avrundad6 + avrundad7 + avrundad8)
        lbllangd.Text = summa

        Dim sting As String = CStr(avrundad1 + avrundad2 + avrundad3 + avrundad4 + avrundad5 + avrundad6 + avrundad7)
        lblsting.Text = sting

        ' The lblreal labels receive the same unrounded length text as the lblLangd labels.
        lblreal1.Text = langd1
        lblreal2.Text = langd2
        lblreal3.Text = langd3
        lblreal4.Text = langd4
        lblreal5.Text = langd5
        lblreal6.Text = langd6
        lblreal7.Text = langd7
        lblreal8.Text = langd8
    End Sub

    ''' <summary>
    ''' The six writes below match the save menu and Button9, so the file names must stay identical
    ''' in all three places and in both readers, or saved values will not load.
    ''' </summary>
    Private Sub AvslutaToolStripMenuItem_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AvslutaToolStripMenuItem.Click
        Dim msg As Object
        Dim style As Object
        Dim title As Object
        Dim answer As Object

        msg = "Vill du spara innan du fortsätter?"
        style = MsgBoxStyle.YesNo + MsgBoxStyle.Question
        title = "Dalrerix Mopedprogram"
        ' Both answers close the form. Yes first overwrites the six files with the fields as typed,
        ' empty or not.
        answer = MsgBox(msg, style, title)
        If answer = MsgBoxResult.Yes Then

            ' StreamWriter opened on a path replaces the file's previous content, and Close
            ' flushes it. A later ReadLine therefore returns exactly the last saved text.
            Dim rpmWriter As New StreamWriter("C:\rexxysmopedprogram\pipedesign\txtRpm.txt")
            rpmWriter.Write(txtRpm.Text)
            rpmWriter.Close()

            Dim kubikWriter As New StreamWriter("C:\rexxysmopedprogram\pipedesign\txtKubik.txt")
            kubikWriter.Write(txtKubik.Text)
            kubikWriter.Close()

            Dim durWriter As New StreamWriter("C:\rexxysmopedprogram\pipedesign\txtDur.txt")
            durWriter.Write(txtDur.Text)
            durWriter.Close()
            Dim faktorWriter As New StreamWriter("C:\rexxysmopedprogram\pipedesign\txtFaktor.txt")
            faktorWriter.Write(txtFaktor.Text)
            faktorWriter.Close()
            Dim avgasWriter As New StreamWriter("C:\rexxysmopedprogram\pipedesign\txtAvgas.txt")
            avgasWriter.Write(txtAvgas.Text)
            avgasWriter.Close()
            Dim stingerWriter As New StreamWriter("C:\rexxysmopedprogram\pipedesign\txtStinger.txt")
            stingerWriter.Write(txtStinger.Text)
            stingerWriter.Close()
            Me.Close()
        Else
            Me.Close()

        End If
    End Sub

    ''' <summary>
    ''' Only the six inputs are blanked; the result labels and the saved files are left unchanged.
    ''' </summary>
    Private Sub RensaFältenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RensaFältenToolStripMenuItem.Click
        txtStinger.Text = ""
        txtRpm.Text = ""
        txtKubik.Text = ""
        txtFaktor.Text = ""
        txtDur.Text = ""
        txtAvgas.Text = ""
    End Sub

    ''' <summary>
    ''' The three table-based inputs get fixed starting values (0,3, 1,3 and 0,033), and the three
    ''' engine-specific inputs are blanked. The comma decimals rely on the same culture rule as the
    ''' calculation.
    ''' </summary>
    Private Sub ÅterställFältenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ÅterställFältenToolStripMenuItem.Click
        txtStinger.Text = "0,3"
        txtRpm.Text = ""
        txtKubik.Text = ""
        txtFaktor.Text = "1,3"
        txtDur.Text = ""
        txtAvgas.Text = "0,033"
    End Sub

    ''' <summary>
    ''' Toggles grb1 and resizes the form to match: 778×727 while the group is visible, 778×453
    ''' while it is hidden. The large size is set first, so the second check only needs to shrink
    ''' the form.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Size = New System.Drawing.Size(778, 727)
        If grb1.Visible = True Then
            grb1.Visible = False
        ElseIf grb1.Visible = False Then
            grb1.Visible = True
        End If
        If grb1.Visible = False Then
            Me.Size = New System.Drawing.Size(778, 453)
        End If
    End Sub


    ''' <summary>
    ''' Each help button shows a fixed hint about one input and changes no state.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        MsgBox("Här skriver du in när du vill att röret ska ge max effekt, INTE motorns maxvarv. Överskatta inte motorns varvförmåga.")
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        MsgBox("Här skriver du in antal kubik din motor har.")
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        MsgBox("Här skriver du in durationen på din avgasport. Duration är alltså antalet grader av vevaxeln som avgasporten är öppen")
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        MsgBox("Skriv in enligt tabellen på sidan om.")
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        MsgBox("Skriv in enligt tabellen på sidan om")
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        MsgBox("Skriv in enligt tabellen på sidan om")
    End Sub

    ''' <summary>
    ''' Shows a one-line description of what the form calculates.
    ''' </summary>
    Private Sub OmFunktionenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OmFunktionenToolStripMenuItem.Click
        MsgBox("I detta program kan du räkna ut en expansionskammare för en 2-taktare. Blir röret rätt byggt kommer du få mer hästar utav din motor.")
    End Sub

    Private Sub Form4_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Dir returns an empty string when nothing matches, and that equals vbNullString in a VB
        ' string comparison. So the folder is only created when the flag file is missing, and
        ' CreateDirectory does not fail if the folder already exists.
        If Dir("C:\rexxysmopedprogram\pipedesign\spar.txt") <> vbNullString Then
        Else
            My.Computer.FileSystem.CreateDirectory("C:\rexxysmopedprogram\pipedesign")
        End If
        ' When the flag file is absent, it is created from lblspar's current text. This guarantees
        ' that the read below always finds a file.
        If Dir("C:\rexxysmopedprogram\pipedesign\spar.txt") <> vbNullString Then

        Else
            Dim sparFil As New StreamWriter("C:\rexxysmopedprogram\pipedesign\spar.txt")
            sparFil.Write(lblspar.Text)
            sparFil.Close()
        End If
        Dim sparReader As StreamReader
        ' Only the first line is used. Any text other than "Ja" or "Nej" leaves the checkbox in
        ' its current state.
        sparReader = My.Computer.FileSystem.OpenTextFileReader("C:\rexxysmopedprogram\pipedesign\spar.txt")
        Dim line As String
        line = sparReader.ReadLine()
        lblspar.Text = line
        sparReader.Close()
        ' Setting spar.Checked raises spar_CheckedChanged only when the state actually changes.
        ' When it does, that handler rewrites the flag file with the same word.
        If lblspar.Text = "Ja" Then
            spar.Checked = True
        ElseIf lblspar.Text = "Nej" Then
            spar.Checked = False
        End If
        ' With autoload on, the six saved files refill the inputs in a fixed order. The first
        ' missing file ends loading silently, so the fields read before it keep their new values
        ' and the rest stay as they were.
        If lblspar.Text = "Ja" Then

            Try

                Dim rpmReader As StreamReader
                rpmReader = My.Computer.FileSystem.OpenTextFileReader("C:\rexxysmopedprogram\pipedesign\txtRpm.txt")
                Dim line1 As String
                line1 = rpmReader.ReadLine()
                txtRpm.Text = line1
                rpmReader.Close()

                Dim kubikReader As StreamReader
                kubikReader = My.Computer.FileSystem.OpenTextFileReader("C:\rexxysmopedprogram\pipedesign\txtKubik.txt")
                Dim line2 As String
                line2 = kubikReader.ReadLine()
                txtKubik.Text = line2
                kubikReader.Close()

                Dim durReader As StreamReader
                durReader = My.Computer.FileSystem.OpenTextFileReader("C:\rexxysmopedprogram\pipedesign\txtDur.txt")
                Dim line3 As String
                line3 = durReader.ReadLine()
                txtDur.Text = line3
                durReader.Close()

                Dim faktorReader As StreamReader
                faktorReader = My.Computer.FileSystem.OpenTextFileReader("C:\rexxysmopedprogram\pipedesign\txtFaktor.txt")
                Dim line4 As String
                line4 = faktorReader.ReadLine()
                txtFaktor.Text = line4
                faktorReader.Close()

                Dim avgasReader As StreamReader
                avgasReader = My.Computer.FileSystem.OpenTextFileReader("C:\rexxysmopedprogram\pipedesign\txtAvgas.txt")
                Dim line5 As String
                line5 = avgasReader.ReadLine()
                txtAvgas.Text = line5
                avgasReader.Close()

                Dim stingerReader As StreamReader
                stingerReader = My.Computer.FileSystem.OpenTextFileReader("C:\rexxysmopedprogram\pipedesign\txtStinger.txt")
                Dim line6 As String
                line6 = stingerReader.ReadLine()
                txtStinger.Text = line6
                stingerReader.Close()

            Catch Ex As Exception
                Exit Sub
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Writes each input as raw text, empty or not, to its own file, overwriting the previous
    ''' value. It depends on Form4_Load having already created the folder.
    ''' </summary>
    Private Sub SparaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SparaToolStripMenuItem.Click
        Dim rpmWriter As New StreamWriter("C:\rexxysmopedprogram\pipedesign\txtRpm.txt")
        rpmWriter.Write(txtRpm.Text)
        rpmWriter.Close()

        Dim kubikWriter As New StreamWriter("C:\rexxysmopedprogram\pipedesign\txtKubik.txt")
        kubikWriter.Write(txtKubik.Text)
        kubikWriter.Close()


        Dim durWriter As New StreamWriter("C:\rexxysmopedprogram\pipedesign\txtDur.txt")
        durWriter.Write(txtDur.Text)
        durWriter.Close()
        Dim faktorWriter As New StreamWriter("C:\rexxysmopedprogram\pipedesign\txtFaktor.txt")
        faktorWriter.Write(txtFaktor.Text)
        faktorWriter.Close()
        Dim avgasWriter As New StreamWriter("C:\rexxysmopedprogram\pipedesign\txtAvgas.txt")
        avgasWriter.Write(txtAvgas.Text)
        avgasWriter.Close()
        Dim stingerWriter As New StreamWriter("C:\rexxysmopedprogram\pipedesign\txtStinger.txt")
        stingerWriter.Write(txtStinger.Text)
        stingerWriter.Close()
    End Sub

    ''' <summary>
    ''' Reads the same six files in the same order as the load handler. A failure shows the "no
    ''' saved files" message, but fields filled before the failure keep their loaded values.
    ''' </summary>
    Private Sub ÖppnaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ÖppnaToolStripMenuItem.Click
        Try
            Dim rpmReader As StreamReader
            rpmReader = My.Computer.FileSystem.OpenTextFileReader("C:\rexxysmopedprogram\pipedesign\txtRpm.txt")
            Dim line1 As String
            line1 = rpmReader.ReadLine()
            txtRpm.Text = line1
            rpmReader.Close()

            Dim kubikReader As StreamReader
            kubikReader = My.Computer.FileSystem.OpenTextFileReader("C:\rexxysmopedprogram\pipedesign\txtKubik.txt")
            Dim line2 As String
            line2 = kubikReader.ReadLine()
            txtKubik.Text = line2
            kubikReader.Close()

            Dim durReader As StreamReader
            durReader = My.Computer.FileSystem.OpenTextFileReader("C:\rexxysmopedprogram\pipedesign\txtDur.txt")
            Dim line3 As String
            line3 = durReader.ReadLine()
            txtDur.Text = line3
            durReader.Close()

            Dim faktorReader As StreamReader
            faktorReader = My.Computer.FileSystem.OpenTextFileReader("C:\rexxysmopedprogram\pipedesign\txtFaktor.txt")
            Dim line4 As String
            line4 = faktorReader.ReadLine()
            txtFaktor.Text = line4
            faktorReader.Close()

            Dim avgasReader As StreamReader
            avgasReader = My.Computer.FileSystem.OpenTextFileReader("C:\rexxysmopedprogram\pipedesign\txtAvgas.txt")
            Dim line5 As String
            line5 = avgasReader.ReadLine()
            txtAvgas.Text = line5
            avgasReader.Close()

            Dim stingerReader As StreamReader
            stingerReader = My.Computer.FileSystem.OpenTextFileReader("C:\rexxysmopedprogram\pipedesign\txtStinger.txt")
            Dim line6 As String
            line6 = stingerReader.ReadLine()
            txtStinger.Text = line6
            stingerReader.Close()

        Catch ex As Exception
            MsgBox("Finns inga sparade filer.")
        End Try
    End Sub

    ''' <summary>
    ''' Stores the autoload choice as "Ja" or "Nej" in the flag file, which Form4_Load reads on the
    ''' next start. The two conditions are mutually exclusive, so each change produces exactly one
    ''' write.
    ''' </summary>
    Private Sub spar_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles spar.CheckedChanged

        If spar.Checked = True Then
            lblspar.Text = "Ja"
            Dim sparFil As New StreamWriter("C:\rexxysmopedprogram\pipedesign\spar.txt")
            sparFil.Write(lblspar.Text)
            sparFil.Close()
        End If

        If spar.Checked = False Then
            lblspar.Text = "Nej"
            Dim sparFil As New StreamWriter("C:\rexxysmopedprogram\pipedesign\spar.txt")
            sparFil.Write(lblspar.Text)
            sparFil.Close()
        End If

    End Sub

    ''' <summary>
    ''' Behaves like the Avsluta menu handler: it asks whether to save, optionally writes the six
    ''' fields, and closes the form whichever answer is given.
    ''' </summary>
    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        Dim msg As Object
        Dim style As Object
        Dim title As Object
        Dim answer As Object
        msg = "Vill du spara innan du fortsätter?"
        style = MsgBoxStyle.YesNo + MsgBoxStyle.Question
        title = "Dalrerix Mopedprogram"
        answer = MsgBox(msg, style, title)
        If answer = MsgBoxResult.Yes Then

            Dim rpmWriter As New StreamWriter("C:\rexxysmopedprogram\pipedesign\txtRpm.txt")
            rpmWriter.Write(txtRpm.Text)
            rpmWriter.Close()

            Dim kubikWriter As New StreamWriter("C:\rexxysmopedprogram\pipedesign\txtKubik.txt")
            kubikWriter.Write(txtKubik.Text)
            kubikWriter.Close()

            Dim durWriter As New StreamWriter("C:\rexxysmopedprogram\pipedesign\txtDur.txt")
            durWriter.Write(txtDur.Text)
            durWriter.Close()
            Dim faktorWriter As New StreamWriter("C:\rexxysmopedprogram\pipedesign\txtFaktor.txt")
            faktorWriter.Write(txtFaktor.Text)
            faktorWriter.Close()
            Dim avgasWriter As New StreamWriter("C:\rexxysmopedprogram\pipedesign\txtAvgas.txt")
            avgasWriter.Write(txtAvgas.Text)
            avgasWriter.Close()
            Dim stingerWriter As New StreamWriter("C:\rexxysmopedprogram\pipedesign\txtStinger.txt")
            stingerWriter.Write(txtStinger.Text)
            stingerWriter.Close()
            Me.Close()
        Else
            Me.Close()

        End If
    End Sub

End Class
