''' <summary>
''' Drives Form6 through its buttons and menu items on forms opened by name, the way Sub Main opens
''' them. OpenWithExample fills stroke, rod, TDC and exhaust A, so the Räkna test can check fixed
''' durations and the green and red blowdown colours, and the error test can show that a bad field
''' stops the update partway. The persistence tests save the twenty-two SavedFields and reopen them.
''' They also follow two flags written as Ja or Nej under Folder: spar.txt, from the spar checkbox,
''' makes a new Form6 load the saved fields, and avancerat.txt, from the Avancerat läge item, keeps
''' the five groups shown.
''' </summary>
<TestFixture>
Public Class Form6Tests
    Inherits FormTestBase

    ''' <summary>
    ''' Both flag files, spar.txt and avancerat.txt, are read from this fixed absolute folder, not
    ''' from the test's working folder.
    ''' </summary>
    Private Const Folder As String = "C:\rexxysmopedprogram\duration\"

    ''' <summary>
    ''' The twenty-two boxes that Spara and Öppna round-trip; the save test numbers them 1 to 22 in
    ''' this order, so any mix-up shows.
    ''' </summary>
    Private Shared Function SavedFields(ByVal f As Form6) As TextBox()
        Return {f.txtTDC, f.txtKolv, f.txtSlaglangd, f.txtVevstake, f.txtavgasA, f.txtAbgasB, f.txtInsugA, f.txtInsugB,
                f.txtAboost, f.txtBboost, f.txtSpolA, f.txtSpolB, f.txtspol2, f.txtspol3, f.txtspol4, f.TextBox1,
                f.TextBox3, f.TextBox5, f.txtAboost2, f.txtAboost3, f.txtBboost2, f.txtBboost3}
    End Function

    Private Shared Function Groups(ByVal f As Form6) As Boolean()
        Return {f.grp1.Visible, f.grp2.Visible, f.grp3.Visible, f.grp4.Visible, f.grp5.Visible}
    End Function

    ' Stroke 40, rod 85, TDC 0 and exhaust A 26, the example that Button1_Click's comments work through.
    Private Function OpenWithExample() As Form6
        Dim f = Open(Of Form6)("Form6")
        f.txtSlaglangd.Text = "40"
        f.txtVevstake.Text = "85"
        f.txtTDC.Text = "0"
        f.txtavgasA.Text = "26"
        Return f
    End Function

    <Test>
    Public Sub RaknaUtDurationGivesTheDurationsAndColoursTheBlowdown()
        Dim f = OpenWithExample()
        f.txtspol2.Text = "30"
        f.Button1.PerformClick()
        Assert.AreEqual(158.7, CDbl(f.lblavgasDuration.Text), 0.05)
        Assert.AreEqual(124.2, CDbl(f.lblInsugDuration.Text), 0.05)
        Assert.AreEqual(93.13, CDbl(f.lblSpolduration.Text), 0.05)
        Assert.AreEqual(32.78, CDbl(f.lblspol1.Text), 0.05)
        Assert.AreEqual(Color.Green, f.lblspol1.BackColor)
        Assert.AreEqual(12.93, CDbl(f.lblspolblow2.Text), 0.05)
        Assert.AreEqual(Color.Red, f.lblspolblow2.BackColor)
    End Sub

    <Test>
    Public Sub NonNumericFieldShowsAMessageAndStopsTheUpdate()
        Dim f = OpenWithExample()
        f.Button1.PerformClick()
        ' With TDC changed to 1 and txtInsugB made non-numeric, the exhaust duration is expected
        ' to move away from 158.7. Intake and transfer keep the first click's 124.2 and 93.13, so
        ' the update stops at the bad intake field after the exhaust result is written.
        f.txtTDC.Text = "1"
        f.txtInsugB.Text = "abc"
        Assert.AreEqual({"Skriv in ett tal i varje ruta."}, Messages(AddressOf f.Button1.PerformClick))
        Assert.AreNotEqual(158.7, CDbl(f.lblavgasDuration.Text), 0.05)
        Assert.AreEqual(124.2, CDbl(f.lblInsugDuration.Text), 0.05)
        Assert.AreEqual(93.13, CDbl(f.lblSpolduration.Text), 0.05)
    End Sub

    <Test>
    Public Sub SparaThenOppnaBringsAllSavedFieldsBack()
        Dim f = Open(Of Form6)("Form6")
        Dim fields = SavedFields(f)
        For i = 0 To fields.Length - 1
            fields(i).Text = CStr(i + 1)
        Next
        Dim saved = Texts(fields)
        f.SparaToolStripMenuItem.PerformClick()
        For Each b In fields
            ' Zero rather than empty, so only a real Öppna can bring the numbers back.
            b.Text = "0"
        Next
        f.ÖppnaToolStripMenuItem.PerformClick()
        Assert.AreEqual(saved, Texts(fields))
    End Sub

    <Test>
    Public Sub DeafultTickedOpensANewForm6WithTheSavedFields()
        Dim f = Open(Of Form6)("Form6")
        f.spar.Checked = True
        Assert.AreEqual("Ja", File.ReadAllText(Folder & "spar.txt"))
        f.txtKolv.Text = "44"
        f.txtspol4.Text = "33"
        f.SparaToolStripMenuItem.PerformClick()
        Dim again = Open(Of Form6)("Form6")
        Assert.IsTrue(again.spar.Checked)
        Assert.AreEqual(Texts(SavedFields(f)), Texts(SavedFields(again)))
    End Sub

    <Test>
    Public Sub DeafultTickedBeforeAnySaveStillOpensANewForm6()
        Dim f = Open(Of Form6)("Form6")
        f.spar.Checked = True
        ' No Spara happens here, yet the next Form6 must match f's fields and show all five
        ' groups.
        f.AvanceratLägeToolStripMenuItem.PerformClick()
        Dim again = Open(Of Form6)("Form6")
        Assert.AreEqual(Texts(SavedFields(f)), Texts(SavedFields(again)))
        Assert.AreEqual({True, True, True, True, True}, Groups(again))
    End Sub

    <Test>
    Public Sub AvanceratLageShowsTheGroupsAndIsRememberedUntilClickedAgain()
        Dim f = Open(Of Form6)("Form6")
        Assert.AreEqual({False, False, False, False, False}, Groups(f))
        f.AvanceratLägeToolStripMenuItem.PerformClick()
        Assert.AreEqual({True, True, True, True, True}, Groups(f))
        Assert.AreEqual("Ja", File.ReadAllText(Folder & "avancerat.txt"))

        Dim again = Open(Of Form6)("Form6")
        Assert.IsTrue(again.AvanceratLägeToolStripMenuItem.Checked)
        Assert.AreEqual({True, True, True, True, True}, Groups(again))
        again.AvanceratLägeToolStripMenuItem.PerformClick()
        Assert.AreEqual({False, False, False, False, False}, Groups(again))
        Assert.AreEqual("Nej", File.ReadAllText(Folder & "avancerat.txt"))
    End Sub

    <Test>
    Public Sub RensaFaltenEmptiesTheBaseFieldsAndTheMainDurations()
        Dim f = OpenWithExample()
        f.Button1.PerformClick()
        f.RensaFältenToolStripMenuItem.PerformClick()
        Dim emptied = Texts({f.txtTDC, f.txtKolv, f.txtSlaglangd, f.txtVevstake, f.txtavgasA, f.txtAbgasB,
                             f.txtInsugA, f.txtInsugB, f.txtSpolA, f.txtSpolB}).Concat(
                      {f.lblavgasDuration.Text, f.lblInsugDuration.Text, f.lblSpolduration.Text})
        Assert.That(emptied, Has.All.Empty)
        ' The blowdown label keeps its 32.78 from before Rensa, which empties only the base fields
        ' and the main durations.
        Assert.AreEqual(32.78, CDbl(f.lblspol1.Text), 0.05)
    End Sub
End Class
