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

    ''' <summary>
    ''' Runs the action, closing each message box that it shows, and returns their texts in order.
    ''' The text is read from Mono's message box form.
    ''' </summary>
    Protected Shared Function Messages(ByVal action As Action) As List(Of String)
        Dim shown As New List(Of String)
        Dim box = GetType(Form).Assembly.GetType("System.Windows.Forms.MessageBox+MessageBoxForm")
        Using timer As New Timer With {.Interval = 50}
            AddHandler timer.Tick, Sub()
                                       For Each f In Application.OpenForms.OfType(Of Form)().Where(Function(o) o.GetType() Is box).ToArray()
                                           shown.Add(CStr(box.GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(f)))
                                           f.Close()
                                       Next
                                   End Sub
            timer.Start()
            action()
        End Using
        Return shown
    End Function

    Protected Shared Function Texts(ByVal boxes As TextBox()) As String()
        Return boxes.Select(Function(b) b.Text).ToArray()
    End Function
End Class
