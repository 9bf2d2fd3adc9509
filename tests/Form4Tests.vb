''' <summary>
''' Exercises Form4 through its buttons and menu items on forms opened the way Sub Main opens them,
''' each test in its own empty working folder. The calculation tests check fixed outputs for the
''' default field values, and check that a non-numeric field leaves the earlier results untouched.
''' The file tests save the six fields, clear them and reopen them. They also follow the spar
''' checkbox, which writes Ja or Nej to the Flag path and decides whether a later Form4 starts with
''' the saved values or the defaults.
''' </summary>
<TestFixture>
Public Class Form4Tests
    Inherits FormTestBase

    Private Const Flag As String = "C:\rexxysmopedprogram\pipedesign\spar.txt"

    ''' <summary>
    ''' Fixed order of the six inputs, matched index by index against the saved values and the Texts
    ''' results.
    ''' </summary>
    Private Shared Function Fields(ByVal f As Form4) As TextBox()
        Return {f.txtRpm, f.txtKubik, f.txtDur, f.txtFaktor, f.txtAvgas, f.txtStinger}
    End Function

    <Test>
    Public Sub KalkyleraWithDefaultsGivesTheWorkedExample()
        Dim f = Open(Of Form4)()
        f.cmdRakna.PerformClick()
        Assert.AreEqual("1558", f.lbllangd.Text)
        Assert.AreEqual("1283", f.lblsting.Text)
        Assert.AreEqual(23.06, CDbl(f.lbl1.Text), 0.01)
    End Sub

    <Test>
    Public Sub NonNumericFieldLeavesTheResultsAsTheyWere()
        Dim f = Open(Of Form4)()
        f.cmdRakna.PerformClick()
        f.txtRpm.Text = "abc"
        ' Messages closes any message box that the bad input raises, so PerformClick returns
        ' instead of blocking the test.
        Messages(AddressOf f.cmdRakna.PerformClick)
        Assert.AreEqual("1558", f.lbllangd.Text)
        Assert.AreEqual(23.06, CDbl(f.lbl1.Text), 0.01)
    End Sub

    <Test>
    Public Sub SparaThenOppnaBringsTheSixFieldsBack()
        Dim f = Open(Of Form4)()
        Dim saved = {"7000", "49,9", "160", "1,35", "0,037", "0,25"}
        For i = 0 To 5
            Fields(f)(i).Text = saved(i)
        Next
        f.SparaToolStripMenuItem.PerformClick()
        f.RensaFältenToolStripMenuItem.PerformClick()
        f.ÖppnaToolStripMenuItem.PerformClick()
        Assert.AreEqual(saved, Texts(Fields(f)))
    End Sub

    <Test>
    Public Sub DeafultDecidesWhetherANewForm4OpensWithTheSavedFields()
        Dim f = Open(Of Form4)()
        Dim defaults = Texts(Fields(f))
        f.spar.Checked = True
        Assert.AreEqual("Ja", File.ReadAllText(Flag))
        f.txtRpm.Text = "7000"
        f.txtStinger.Text = "0,25"
        f.SparaToolStripMenuItem.PerformClick()

        ' Opened after a save with spar ticked, so its fields must match f's rather than the
        ' defaults.
        Dim again = Open(Of Form4)()
        Assert.IsTrue(again.spar.Checked)
        Assert.AreEqual(Texts(Fields(f)), Texts(Fields(again)))

        again.spar.Checked = False
        Assert.AreEqual("Nej", File.ReadAllText(Flag))
        Assert.AreEqual(defaults, Texts(Fields(Open(Of Form4)())))
    End Sub

    <Test>
    Public Sub RensaEmptiesTheFieldsAndAterstallSetsTheRaceValues()
        Dim f = Open(Of Form4)()
        f.RensaFältenToolStripMenuItem.PerformClick()
        Assert.AreEqual({"", "", "", "", "", ""}, Texts(Fields(f)))
        f.ÅterställFältenToolStripMenuItem.PerformClick()
        Assert.AreEqual({"", "", "", "1,3", "0,033", "0,3"}, Texts(Fields(f)))
    End Sub

    <Test>
    Public Sub VisaDoljShowsTheRealPictureAndASecondClickHidesIt()
        Dim f = Open(Of Form4)()
        f.Button1.PerformClick()
        Assert.IsTrue(f.grb1.Visible)
        Assert.AreEqual(727, f.Height)
        f.Button1.PerformClick()
        Assert.IsFalse(f.grb1.Visible)
        Assert.AreEqual(453, f.Height)
    End Sub
End Class
