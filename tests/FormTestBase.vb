''' <summary>
''' Runs each test in its own empty working folder, where the forms write their files, and starts
''' each form the way Sub Main does, shown, so that Load runs and clicks reach it.
''' </summary>
Public MustInherit Class FormTestBase
    Private oldFolder As String
    Private ReadOnly opened As New List(Of Form)

    <SetUp>
    Public Sub EnterEmptyFolder()
        oldFolder = Environment.CurrentDirectory
        Environment.CurrentDirectory = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())).FullName
    End Sub

    <TearDown>
    Public Sub LeaveFolder()
        For Each f In opened
            f.Dispose()
        Next
        opened.Clear()
        Dim folder = Environment.CurrentDirectory
        Environment.CurrentDirectory = oldFolder
        Directory.Delete(folder, True)
    End Sub

    Protected Function Open(Of T As Form)(ByVal ParamArray args() As String) As T
        Dim f As T = DirectCast(Program.StartForm(args), T)
        opened.Add(f)
        f.Show()
        Return f
    End Function

    Protected Shared Function Texts(ByVal boxes As TextBox()) As String()
        Return boxes.Select(Function(b) b.Text).ToArray()
    End Function
End Class
