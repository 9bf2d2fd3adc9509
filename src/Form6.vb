' Computes two-stroke port timing in crank degrees from cylinder geometry typed into the form and
' shows each result in a label. Button1_Click reads stroke, rod length, TDC clearance, piston
' length and each port edge's distance measured down from the cylinder top, turns each distance
' into a crank angle with the law of cosines, and writes the port durations. It then reads those
' labels back to derive blow-down angles (exhaust duration minus a transfer or boost duration,
' halved) and colours them, so the duration steps must finish first within the same click. The
' menu handler empties the main inputs and three result labels.
Partial Public Class Form6

    Dim spolA As String
    Dim insugB As String
    Dim Sa_duration As String
    Dim Sb_cos As String

    ''' <summary>
    ''' The text boxes hold lengths in one consistent unit. The labels receive computed degrees,
    ''' which later steps read back as numbers.
    ''' </summary>
    Friend WithEvents txtTDC As System.Windows.Forms.TextBox
    Friend WithEvents txtKolv As System.Windows.Forms.TextBox
    Friend WithEvents txtSlaglangd As System.Windows.Forms.TextBox
    Friend WithEvents txtVevstake As System.Windows.Forms.TextBox
    Friend WithEvents txtavgasA As System.Windows.Forms.TextBox
    Friend WithEvents txtAbgasB As System.Windows.Forms.TextBox
    Friend WithEvents lblavgasDuration As System.Windows.Forms.Label
    Friend WithEvents lblSpolduration As System.Windows.Forms.Label
    Friend WithEvents txtSpolA As System.Windows.Forms.TextBox
    Friend WithEvents txtSpolB As System.Windows.Forms.TextBox
    Friend WithEvents lblInsugDuration As System.Windows.Forms.Label
    Friend WithEvents txtInsugA As System.Windows.Forms.TextBox
    Friend WithEvents txtInsugB As System.Windows.Forms.TextBox
    Friend WithEvents txtBboost As System.Windows.Forms.TextBox
    Friend WithEvents txtAboost As System.Windows.Forms.TextBox
    Friend WithEvents txtDurrisBoost As System.Windows.Forms.Label
    Friend WithEvents lblspolvis1 As System.Windows.Forms.Label
    Friend WithEvents lblavgasvis As System.Windows.Forms.Label
    Friend WithEvents lblspolvis2 As System.Windows.Forms.Label
    Friend WithEvents lblinsugvis As System.Windows.Forms.Label
    Friend WithEvents txtBboost3 As System.Windows.Forms.TextBox
    Friend WithEvents txtAboost3 As System.Windows.Forms.TextBox
    Friend WithEvents lbldiration_boost3 As System.Windows.Forms.Label
    Friend WithEvents txtBboost2 As System.Windows.Forms.TextBox
    Friend WithEvents txtAboost2 As System.Windows.Forms.TextBox
    Friend WithEvents lblduration_boost2 As System.Windows.Forms.Label
    Friend WithEvents txtspol2 As System.Windows.Forms.TextBox
    Friend WithEvents lblspol2 As System.Windows.Forms.Label
    Friend WithEvents txtspol3 As System.Windows.Forms.TextBox
    Friend WithEvents lblspol3 As System.Windows.Forms.Label
    Friend WithEvents txtspol4 As System.Windows.Forms.TextBox
    Friend WithEvents lblspol4 As System.Windows.Forms.Label
    Friend WithEvents lblspol1 As System.Windows.Forms.Label
    Friend WithEvents lblboost1 As System.Windows.Forms.Label
    Friend WithEvents lblboost3 As System.Windows.Forms.Label
    Friend WithEvents lblboost2 As System.Windows.Forms.Label
    Friend WithEvents lblspolblow2 As System.Windows.Forms.Label
    Friend WithEvents lblblowspol3 As System.Windows.Forms.Label
    Friend WithEvents lblblowspol4 As System.Windows.Forms.Label

    ''' <summary>
    ''' Runs as a chain of Try blocks. Each block either writes its labels or exits the whole
    ''' handler. Labels written by an earlier block stay updated even when a later one fails.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        ' Only the first empty field, in this order, is reported, and nothing is calculated.
        If txtAbgasB.Text = "" Then
            MsgBox("Skriv in värde B för avgas")
            Exit Sub
        ElseIf txtavgasA.Text = "" Then
            MsgBox("Skriv in värde A för avgas")
            Exit Sub
        ElseIf txtInsugA.Text = "" Then
            MsgBox("Skriv in värde A för insug")
            Exit Sub
        ElseIf txtInsugB.Text = "" Then
            MsgBox("Skriv in värde B för avgas")
            Exit Sub
        ElseIf txtKolv.Text = "" Then
            MsgBox("Skriv in längdne på kolven")
            Exit Sub
        ElseIf txtSlaglangd.Text = "" Then
            MsgBox("Skriv in slaglängden")
            Exit Sub
        ElseIf txtSpolA.Text = "" Then
            MsgBox("Skriv in värde A för spolport")
            Exit Sub
        ElseIf txtSpolB.Text = "" Then
            MsgBox("Skriv in värde A för spolporten")
            Exit Sub
        ElseIf txtTDC.Text = "" Then
            MsgBox("Skriv in värde för TDC (top deck clerense)")
            Exit Sub
        ElseIf txtVevstake.Text = "" Then
            MsgBox("Skriv in längden på vevstaken")
            Exit Sub

        End If

        ' Every intermediate is a String. Each arithmetic step converts its operands to Double,
        ' and each assignment converts the result back to text, both using the current culture.
        Dim tdc, avgasA, slaglangd, vevstakelangd, kolvlangd As String

        Dim Sa_vinkel, Sa_grader, Ba, Ba_cos, A_spol, Ba_spol As String

        Dim Sb_rad, Sb_grader, Sb_duration, A_bspol As String

        Dim Sc_rad, Sc_grader, Sc_duration As String

        tdc = txtTDC.Text

        avgasA = txtavgasA.Text
        slaglangd = txtSlaglangd.Text
        vevstakelangd = txtVevstake.Text
        kolvlangd = txtKolv.Text
        insugB = txtInsugB.Text
        spolA = txtSpolA.Text
        'Beräkning av duration avgas'


        Try

            ' This is the height of the port edge above the crank centre: half stroke plus rod
            ' plus clearance gives the cylinder top, and A is subtracted from it. Example: stroke
            ' 54, rod 110, tdc 0, A 20 gives 27 + 110 + 0 - 20 = 117.
            Ba = slaglangd / 2 + vevstakelangd + tdc - avgasA
            ' Law of cosines for the triangle crank centre, crankpin and wrist pin gives the
            ' cosine of the crank angle from TDC. The divisor stroke*Ba equals 2*r*Ba. Example:
            ' (117² + 27² - 110²) / (54*117) = 2318/6318 ≈ 0.367.
            Ba_cos = (Ba ^ 2 + (slaglangd / 2) ^ 2 - (vevstakelangd) ^ 2) / (slaglangd * Ba)
            ' Atan(-x/Sqrt(1-x²)) + pi/2 equals arccos(x). When |x| > 1, Sqrt returns NaN instead
            ' of throwing, so the label shows a not-a-number value and no exception reaches the
            ' Catch.
            Sa_vinkel = Math.Atan(-Ba_cos / Math.Sqrt(-Ba_cos * Ba_cos + 1)) + 2 * Math.Atan(1)
            Sa_grader = Sa_vinkel * 180 / 3.14159265
            ' The port is uncovered from angle θ after TDC until θ before the next TDC, which
            ' gives 2*(180-θ). Example: θ ≈ 68.5° gives about 223°.
            Sa_duration = 2 * (180 - Sa_grader)

            lblavgasDuration.Text = Sa_duration

        Catch ex As Exception

            ' A non-numeric field raises a conversion error here and ends the whole update. Labels
            ' further down keep whatever they showed before; the message says the run stopped.
            MsgBox("Skriv in ett tal i varje ruta.")
            Exit Sub

        End Try
        'beräkning av duration cylinder'
        Try

            ' Adding the piston length moves the reference point to the piston skirt's lower edge.
            ' The port is therefore uncovered around TDC rather than BDC.
            A_bspol = slaglangd / 2 + vevstakelangd + tdc + kolvlangd - insugB

            Sb_cos = (A_bspol ^ 2 + (slaglangd / 2) ^ 2 - (vevstakelangd) ^ 2) / (slaglangd * A_bspol)

            Sb_rad = Math.Atan(-Sb_cos / Math.Sqrt(-Sb_cos * Sb_cos + 1)) + 2 * Math.Atan(1)

            Sb_grader = Sb_rad * 180 / 3.14159265
            ' Because the skirt uncovers this port symmetrically about TDC, the duration is 2θ
            ' rather than 2*(180-θ).
            Sb_duration = 2 * Sb_grader
            lblInsugDuration.Text = Sb_duration

        Catch ex As Exception

            MsgBox("Skriv in ett tal i varje ruta.")
            Exit Sub

        End Try
        'beräkning av Spolporten vid övre dödpunken'

        Try


            ' The first transfer port uses the same geometry as the exhaust, with A taken from the
            ' transfer field.
            A_spol = slaglangd / 2 + vevstakelangd + tdc - spolA
            Ba_spol = (A_spol ^ 2 + (slaglangd / 2) ^ 2 - (vevstakelangd) ^ 2) / (slaglangd * A_spol)

            Sc_rad = Math.Atan(-Ba_spol / Math.Sqrt(-Ba_spol * Ba_spol + 1)) + 2 * Math.Atan(1)
            Sc_grader = Sc_rad * 180 / 3.14159265
            Sc_duration = 2 * (180 - Sc_grader)
            lblSpolduration.Text = Sc_duration

        Catch ex As Exception
            MsgBox("Skriv in ett tal i varje ruta.")
            Exit Sub
        End Try

        'Beräknad av kanal centerbreddd vid övre dödpunkten'

        Dim Ba_boost As String

        ' This field, like the boost and extra transfer fields below, is not checked for
        ' emptiness. An empty box fails conversion and produces the generic number message.
        Ba_boost = txtAboost.Text

        Try

            A_spol = slaglangd / 2 + vevstakelangd + tdc - Ba_boost
            Ba_spol = (A_spol ^ 2 + (slaglangd / 2) ^ 2 - (vevstakelangd) ^ 2) / (slaglangd * A_spol)

            Sc_rad = Math.Atan(-Ba_spol / Math.Sqrt(-Ba_spol * Ba_spol + 1)) + 2 * Math.Atan(1)
            Sc_grader = Sc_rad * 180 / 3.14159265
            Sc_duration = 2 * (180 - Sc_grader)
            txtDurrisBoost.Text = Sc_duration

        Catch ex As Exception
            MsgBox("Skriv in ett tal i varje ruta.")
            Exit Sub
        End Try

        'Beräkning boost 2'
        Dim boost2a As String

        ' Five port calculations share one Try. A bad value in a later field leaves the labels
        ' from the earlier ones already updated.
        Try


            ' beräkning första boost 2
            boost2a = txtAboost2.Text

            A_spol = slaglangd / 2 + vevstakelangd + tdc - boost2a
            Ba_spol = (A_spol ^ 2 + (slaglangd / 2) ^ 2 - (vevstakelangd) ^ 2) / (slaglangd * A_spol)

            Sc_rad = Math.Atan(-Ba_spol / Math.Sqrt(-Ba_spol * Ba_spol + 1)) + 2 * Math.Atan(1)
            Sc_grader = Sc_rad * 180 / 3.14159265
            Sc_duration = 2 * (180 - Sc_grader)

            lblduration_boost2.Text = Sc_duration

            ' beräkning boost 3
            Dim boost3a As String
            boost3a = txtAboost3.Text

            A_spol = slaglangd / 2 + vevstakelangd + tdc - boost3a
            Ba_spol = (A_spol ^ 2 + (slaglangd / 2) ^ 2 - (vevstakelangd) ^ 2) / (slaglangd * A_spol)

            Sc_rad = Math.Atan(-Ba_spol / Math.Sqrt(-Ba_spol * Ba_spol + 1)) + 2 * Math.Atan(1)
            Sc_grader = Sc_rad * 180 / 3.14159265
            Sc_duration = 2 * (180 - Sc_grader)
            lbldiration_boost3.Text = Sc_duration

            'beräkning av spol 2'

            Dim spol2, spol3, spol4 As String

            spol2 = txtspol2.Text

            A_spol = slaglangd / 2 + vevstakelangd + tdc - spol2
            Ba_spol = (A_spol ^ 2 + (slaglangd / 2) ^ 2 - (vevstakelangd) ^ 2) / (slaglangd * A_spol)

            Sc_rad = Math.Atan(-Ba_spol / Math.Sqrt(-Ba_spol * Ba_spol + 1)) + 2 * Math.Atan(1)
            Sc_grader = Sc_rad * 180 / 3.14159265
            Sc_duration = 2 * (180 - Sc_grader)
            lblspol2.Text = Sc_duration

            ' beräkning av spol 3'

            spol3 = txtspol3.Text

            A_spol = slaglangd / 2 + vevstakelangd + tdc - spol3
            Ba_spol = (A_spol ^ 2 + (slaglangd / 2) ^ 2 - (vevstakelangd) ^ 2) / (slaglangd * A_spol)

            Sc_rad = Math.Atan(-Ba_spol / Math.Sqrt(-Ba_spol * Ba_spol + 1)) + 2 * Math.Atan(1)
            Sc_grader = Sc_rad * 180 / 3.14159265
            Sc_duration = 2 * (180 - Sc_grader)
            lblspol3.Text = Sc_duration

            'Berälning av spol 4'
            spol4 = txtspol4.Text

            A_spol = slaglangd / 2 + vevstakelangd + tdc - spol4
            Ba_spol = (A_spol ^ 2 + (slaglangd / 2) ^ 2 - (vevstakelangd) ^ 2) / (slaglangd * A_spol)

            Sc_rad = Math.Atan(-Ba_spol / Math.Sqrt(-Ba_spol * Ba_spol + 1)) + 2 * Math.Atan(1)
            Sc_grader = Sc_rad * 180 / 3.14159265
            Sc_duration = 2 * (180 - Sc_grader)
            lblspol4.Text = Sc_duration

        Catch ex As Exception
            MsgBox("Skriv in ett tal i varje ruta.")
            Exit Sub

        End Try

        'lägger till alla värden till racevis'

        lblavgasvis.Text = lblavgasDuration.Text
        ' Both transfer display labels receive the first transfer duration. This copy runs only
        ' after every calculation block has succeeded.
        lblspolvis1.Text = lblSpolduration.Text
        lblspolvis2.Text = lblSpolduration.Text
        lblinsugvis.Text = lblInsugDuration.Text

        'beräkningar av blow down'

        Dim Bspol, Bavgas, Bboost, Bboost2, Bboost3, Bspol2, Bspol3, Bspol4 As String
        Dim BlowSpol, BlowSpol2, BlowSpol3, BlowSpol4, BlowBoost, BlowBoost2, BlowBoost3 As String
        ' Each blow-down angle is half the difference between the exhaust and another port's
        ' duration. That is the crank travel between exhaust opening and that port opening on one
        ' side of BDC.
        Try

            Bspol = lblSpolduration.Text
            Bavgas = lblavgasDuration.Text

            ' Example: exhaust 190 and transfer 130 give (190 - 130)/2 = 30.
            BlowSpol = (Bavgas - Bspol) / 2
            lblspol1.Text = BlowSpol

            Bspol2 = lblspol2.Text
            Bavgas = lblavgasDuration.Text

            BlowSpol2 = (Bavgas - Bspol2) / 2
            lblspolblow2.Text = BlowSpol2

            Bspol3 = lblspol3.Text
            Bavgas = lblavgasDuration.Text

            BlowSpol3 = (Bavgas - Bspol3) / 2
            lblblowspol3.Text = BlowSpol3

            Bspol4 = lblspol4.Text
            Bavgas = lblavgasDuration.Text

            BlowSpol4 = (Bavgas - Bspol4) / 2
            lblblowspol4.Text = BlowSpol4

            Bboost = txtDurrisBoost.Text
            Bavgas = lblavgasDuration.Text

            BlowBoost = (Bavgas - Bboost) / 2
            lblboost1.Text = BlowBoost

            Bboost2 = lblduration_boost2.Text
            Bavgas = lblavgasDuration.Text

            BlowBoost2 = (Bavgas - Bboost2) / 2
            lblboost2.Text = BlowBoost2

            Bboost3 = lbldiration_boost3.Text
            Bavgas = lblavgasDuration.Text

            BlowBoost3 = (Bavgas - Bboost3) / 2
            lblboost3.Text = BlowBoost3

        Catch ex As Exception
            ' A parse failure here exits silently. The colour step is skipped and the labels keep
            ' their previous colours.
            Exit Sub
        End Try


        'sätt annan färg om värdet är under 30 eller över 35'

        If CDbl(lblboost1.Text) < 35 And CDbl(lblboost1.Text) > 30 Then
            ' Green only when the value is strictly between 30 and 35. Exactly 30 or 35 turns red,
            ' as does any comparison with NaN, since it is false.
            lblboost1.BackColor = Color.Green
        Else
            lblboost1.BackColor = Color.Red
        End If

        If CDbl(lblboost2.Text) < 35 And CDbl(lblboost2.Text) > 30 Then
            lblboost2.BackColor = Color.Green
        Else
            lblboost2.BackColor = Color.Red
        End If

        If CDbl(lblboost3.Text) < 35 And CDbl(lblboost3.Text) > 30 Then
            lblboost3.BackColor = Color.Green
        Else
            lblboost3.BackColor = Color.Red
        End If

        If CDbl(lblspol1.Text) < 35 And CDbl(lblspol1.Text) > 30 Then
            lblspol1.BackColor = Color.Green
        Else
            lblspol1.BackColor = Color.Red
        End If

        If CDbl(lblspolblow2.Text) < 35 And CDbl(lblspolblow2.Text) > 30 Then
            lblspolblow2.BackColor = Color.Green
        Else
            lblspolblow2.BackColor = Color.Red
        End If

        If CDbl(lblblowspol3.Text) < 35 And CDbl(lblblowspol3.Text) > 30 Then
            lblblowspol3.BackColor = Color.Green
        Else
            lblblowspol3.BackColor = Color.Red
        End If

        If CDbl(lblblowspol4.Text) < 35 And CDbl(lblblowspol4.Text) > 30 Then
            lblblowspol4.BackColor = Color.Green
        Else
            lblblowspol4.BackColor = Color.Red
        End If


    End Sub

    ''' <summary>
    ''' Resets the ten checked inputs and the three main duration labels. Boost and extra transfer
    ''' fields, blow-down labels, display copies and colours are left as they were.
    ''' </summary>
    Private Sub RensaFältenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RensaFältenToolStripMenuItem.Click

        txtAbgasB.Text = ""
        txtavgasA.Text = ""
        txtInsugA.Text = ""
        txtVevstake.Text = ""
        txtTDC.Text = ""
        txtSpolB.Text = ""
        txtSpolA.Text = ""
        txtSlaglangd.Text = ""
        txtKolv.Text = ""
        txtInsugB.Text = ""
        lblSpolduration.Text = ""
        lblInsugDuration.Text = ""
        lblavgasDuration.Text = ""

    End Sub

End Class
