<TestFixture>
Public Class varvtalsutvaxlingTests
    Inherits FormTestBase

    <Test>
    Public Sub RaknaWithTheDefaultsGivesTheRpmAfterEachUpshift()
        Dim f = Open(Of varvtalsutvaxling)("varvtalsutvaxling")
        f.Button1.PerformClick()
        Assert.AreEqual(5976, CDbl(f.lbl2_a.Text), 1)
        Assert.AreEqual(6531, CDbl(f.lbl3_a.Text), 1)
        Assert.AreEqual({"", "", ""}, {f.lbl4_a.Text, f.lbl5_a.Text, f.lbl6_a.Text})
    End Sub

    <Test>
    Public Sub PresetFillsTheGearsAndRaknaComputesFromThem()
        Dim f = Open(Of varvtalsutvaxling)("varvtalsutvaxling")
        f.VäxladToolStripMenuItem2.PerformClick()
        Assert.AreEqual({"3,88", "2,25", "1,50", "1,22", "0", "0"}, {f.txt1.Text, f.txt2.Text, f.txt3.Text, f.txt4.Text, f.txt5.Text, f.txt6.Text})
        f.Button1.PerformClick()
        Assert.AreEqual(5799, CDbl(f.lbl2_a.Text), 1)
        Assert.AreEqual(8133, CDbl(f.lbl4_a.Text), 1)

        ' A preset with fewer gears blanks the result that the last one left.
        f.VäxladToolStripMenuItem1.PerformClick()
        f.Button1.PerformClick()
        Assert.AreEqual("", f.lbl4_a.Text)

        ' Puch 3 växlad has no first-gear ratio, so the box is emptied, and Räkna asks for it.
        f.VäxladToolStripMenuItem3.PerformClick()
        Assert.AreEqual("", f.txt1.Text)
        Assert.AreEqual({"Skriv in ett tal i varje ruta."}, Messages(AddressOf f.Button1.PerformClick))
    End Sub
End Class
