Public Class varvtalsutvaxling

    ''' <summary>
    ''' Every value stays a String, and VB turns it into a Double at each operator using the current
    ''' culture. So decimal commas such as "2,46" parse only where the comma is the decimal
    ''' separator. An empty or non-numeric box would throw InvalidCastException, so it stops the
    ''' calculation with a message first.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        'Deklarerar dina inmatade värden.
        Dim g1 = txt1.Text
        Dim g2 = txt2.Text
        Dim g3 = txt3.Text
        Dim g4 = txt4.Text
        Dim g5 = txt5.Text
        Dim g6 = txt6.Text
        Dim rpmin = txtRpm.Text
        Dim f1 = txtprimar.Text
        Dim f2 = txtFramdrev.Text
        Dim f3 = txtBakdrev.Text
        Dim hjul = txtBakhjul.Text
        If Not {g1, g2, g3, g4, g5, g6, rpmin, f1, f2, f3, hjul}.All(AddressOf IsNumeric) Then
            MsgBox("Skriv in ett tal i varje ruta.")
            Exit Sub
        End If

        'Deklarerar ett väde som räknas ut sen.
        Dim prhl As String
        Dim utdrev As String
        Dim varvUt1 As String
        Dim hjulvarv1 As String
        Dim hastighet1 As String
        Dim varvUt2 As String
        Dim hjulvarv2 As String
        Dim hastighet2 As String

        'Hastighetsberäkning av mopeden
        prhl = rpmin / f1'Räknar ut varvet på utsidan av primär-drevet
        utdrev = f3 / f2'Räknar ut varvet på utsidan av bakdrevet
        varvUt1 = prhl / g1
        hjulvarv1 = varvUt1 / utdrev
        hastighet1 = hjulvarv1 * hjul * 60 / 100000'Mopedens hastighet i km/h @ första växeln.

        ' Only the exact text "0" marks an unused gear; "00" or "0,0" is still calculated and
        ' shows 0.
        If txt2.Text = "0" Then lbl2_a.Text = ""

        ' g2 may be "0" at this point; Double division then gives Infinity instead of throwing, so
        ' the quotient is taken before the check.
        varvUt2 = prhl / g2
        hjulvarv2 = varvUt2 / utdrev
        hastighet2 = hjulvarv2 * hjul * 60 / 100000'Mopedens hastighet i km/h @ andra växeln.

        ' Primary ratio, sprockets and wheel cancel out here. The speed reached in first gear at
        ' max revs is turned back into revs in second, which leaves rpmin × g2 / g1. With the
        ' defaults that is 10000 × 1,47 / 2,46 ≈ 5976 rpm, shown unrounded.
        If txt2.Text <> "0" Then lbl2_a.Text = (hastighet1 / 60) * 100000 / hjul * utdrev * g2 * f1
        If txt3.Text = "0" Then lbl3_a.Text = ""
        Dim varvUt3 As String = prhl / g3
        Dim hjulvarv3 As String = varvUt3 / utdrev
        Dim hastighet3 As String = hjulvarv3 * hjul * 60 / 100000'Mopedens hastighet i km/h @ tredje växeln.
        ' Uses hastighet2, the second-gear speed at max revs, so this works out to rpmin × g3 / g2;
        ' the defaults give 10000 × 0,96 / 1,47 ≈ 6531 rpm.
        If txt3.Text <> "0" Then lbl3_a.Text = (hastighet2 / 60) * 100000 / hjul * utdrev * g3 * f1

        If txt4.Text = "0" Then lbl4_a.Text = ""
        Dim varvUt4 As String = prhl / g4
        Dim hjulvarv4 As String = varvUt4 / utdrev
        Dim hastighet4 As String = hjulvarv4 * hjul * 60 / 100000 'Mopedens hastighet i km/h @ fjärde växeln.
        ' Each gear must pair with the speed of the gear before it (hastighet3 here, then
        ' hastighet4 and hastighet5), so the chain depends on this order.
        If txt4.Text <> "0" Then lbl4_a.Text = (hastighet3 / 60) * 100000 / hjul * utdrev * g4 * f1

        If txt5.Text = "0" Then lbl5_a.Text = ""
        Dim varvUt5 As String = prhl / g5
        Dim hjulvarv5 As String = varvUt5 / utdrev
        Dim hastighet5 As String = hjulvarv5 * hjul * 60 / 100000'Mopedens hastighet i km/h @ femte växeln.
        If txt5.Text <> "0" Then lbl5_a.Text = (hastighet4 / 60) * 100000 / hjul * utdrev * g5 * f1

        If txt6.Text = "0" Then lbl6_a.Text = ""
        Dim varvUt6 As String = prhl / g6
        Dim hjulvarv6 As String = varvUt6 / utdrev
        Dim hastighet6 As String = hjulvarv6 * hjul * 60 / 100000'Mopedens hastighet i km/h @ sjätte växeln.
        If txt6.Text <> "0" Then lbl6_a.Text = (hastighet5 / 60) * 100000 / hjul * utdrev * g6 * f1
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        MsgBox("Här skriver du in maxvarv för din motor.")
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        MsgBox("Här ser du vilket varvtal som din motorn hamnar på när du växlar upp.")
    End Sub
    ''' <summary>
    ''' Unused gears get "0" so that Button1 clears their result labels.
    ''' </summary>
    Private Sub VäxladToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VäxladToolStripMenuItem.Click
        txt1.Text = "2,77"
        txt2.Text = "1,77"
        txt3.Text = "0"
        txt4.Text = "0"
        txt5.Text = "0"
        txt6.Text = "0"
    End Sub
    Private Sub VäxladToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VäxladToolStripMenuItem1.Click
        txt1.Text = "3,45"
        txt2.Text = "2,09"
        txt3.Text = "1,4"
        txt4.Text = "0"
        txt5.Text = "0"
        txt6.Text = "0"
    End Sub

    Private Sub VäxladToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VäxladToolStripMenuItem2.Click
        txt1.Text = "3,88"
        txt2.Text = "2,25"
        txt3.Text = "1,50"
        txt4.Text = "1,22"
        txt5.Text = "0"
        txt6.Text = "0"
    End Sub

    ''' <summary>
    ''' Sets gears 2 and up only. The first-gear ratio is not known here, so txt1 is emptied for the
    ''' user to fill in, rather than keeping another model's ratio.
    ''' </summary>
    Private Sub VäxladToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VäxladToolStripMenuItem3.Click
        txt1.Text = ""
        txt2.Text = "1,77"
        txt3.Text = "1,26"
        txt4.Text = "0"
        txt5.Text = "0"
        txt6.Text = "0"
    End Sub

    Private Sub VäxladToolStripMenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VäxladToolStripMenuItem4.Click
        txt1.Text = "2,46"
        txt2.Text = "1,47"
        txt3.Text = "0,96"
        txt4.Text = "0"
        txt5.Text = "0"
        txt6.Text = "0"
    End Sub

    ''' <summary>
    ''' Like the Puch preset, this empties txt1.
    ''' </summary>
    Private Sub VäxladToolStripMenuItem5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VäxladToolStripMenuItem5.Click
        txt1.Text = ""
        txt2.Text = "2,09"
        txt3.Text = "1,36"
        txt4.Text = "1,08"
        txt5.Text = "0"
        txt6.Text = "0"
    End Sub

    Private Sub VäxladToolStripMenuItem6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VäxladToolStripMenuItem6.Click
        txt1.Text = "3,78"
        txt2.Text = "2,14"
        txt3.Text = "1,59"
        txt4.Text = "1,26"
        txt5.Text = "1,09"
        txt6.Text = "0"
    End Sub

    Private Sub VäxladToolStripMenuItem7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VäxladToolStripMenuItem7.Click
        txt1.Text = "3,25"
        txt2.Text = "1,89"
        txt3.Text = "1,36"
        txt4.Text = "1,01"
        txt5.Text = "0"
        txt6.Text = "0"
    End Sub

    Private Sub VäxladToolStripMenuItem8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VäxladToolStripMenuItem8.Click
        txt1.Text = "3,25"
        txt2.Text = "2,09"
        txt3.Text = "1,43"
        txt4.Text = "1,08"
        txt5.Text = "0,857"
        txt6.Text = "0"
    End Sub
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        MsgBox("Här skriver du in värdena mellan primärdrevet och kopplingen. Det finns färdiga värden där uppe för några mopedmodeller. ")
    End Sub
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        MsgBox("Antal kuggar som finns på framdrevet på din motor.")
    End Sub
    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        MsgBox("Antal kuggar som finns på bakdrevet vid bakhjulet.")
    End Sub
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        MsgBox("Omkretsen av ditt bakhjul i centimeter.")
    End Sub

    Private Sub AvslutaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AvslutaToolStripMenuItem.Click
        Me.Close()
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        MsgBox("Här skriver du inte värdena för växellådan. Det finns färdiga värden där uppe av vissa mopedmodeller. Deafult värdena är på en Sachs 4 växlad låda.")
    End Sub


    Private Sub VäxladToolStripMenuItem9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VäxladToolStripMenuItem9.Click
        txt1.Text = "3,250"
        txt2.Text = "2,000"
        txt3.Text = "1,428"
        txt4.Text = "1,125"
        txt5.Text = "0"
        txt6.Text = "0"
    End Sub

    Private Sub VäxlarToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VäxlarToolStripMenuItem.Click
        txt1.Text = "3,666"
        txt2.Text = "2,200"
        txt3.Text = "1,578"
        txt4.Text = "1,240"
        txt5.Text = "0"
        txt6.Text = "0"
    End Sub

    Private Sub VäxladToolStripMenuItem10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VäxladToolStripMenuItem10.Click
        txt1.Text = "3,077"
        txt2.Text = "1,889"
        txt3.Text = "1,304"
        txt4.Text = "1,038"
        txt5.Text = "0"
        txt6.Text = "0"
    End Sub

    Private Sub txtprimar_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtprimar.TextChanged

    End Sub
End Class
