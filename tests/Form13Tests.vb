''' <summary>
''' Checks that typing the expected text into txtpass and clicking Button1 makes grbFriends visible.
''' </summary>
<TestFixture>
Public Class Form13Tests
    Inherits FormTestBase

    <Test>
    Public Sub RightPasswordThenEnterShowsTheFriends()
        Dim f = Open(Of Form13)("Form13")
        f.txtpass.Text = "sachsaha"
        f.Button1.PerformClick()
        Assert.IsTrue(f.grbFriends.Visible)
    End Sub
End Class
