''' <summary>
''' Runs the program twice and checks that folder paths typed before closing the window appear again
''' at the next start. Before each run, a handler is hooked to the first idle moment of the UI loop.
''' That handler records the three boxes' text, types new paths and closes the window, which ends
''' the run.
''' </summary>
Public Class MainFormTests

    <Fact>
    Public Sub TypedFoldersAreSavedOnCloseAndShownAtNextStart()
        ' The first run sees three empty boxes, which join to two bars.
        Assert.Equal("||", StartTypeAndClose())
        Assert.Equal("/games/farm|farm.exe|/games/mods", StartTypeAndClose())
    End Sub

    Private Shared Function StartTypeAndClose() As String
        ' A separate domain lets the program's entry point run as a fresh start and be unloaded
        ' afterwards.
        Dim program = AppDomain.CreateDomain("program", Nothing, AppDomain.CurrentDomain.SetupInformation)
        program.DoCallBack(AddressOf WaitForWindow)
        ' Returns only after TypeAndClose has closed the window.
        program.ExecuteAssembly(GetType(MainForm).Assembly.Location)
        Dim shown = CStr(program.GetData("shown"))
        AppDomain.Unload(program)
        Return shown
    End Function

    Private Shared Sub WaitForWindow()
        AddHandler Windows.Forms.Application.Idle, AddressOf TypeAndClose
    End Sub

    Private Shared Sub TypeAndClose(sender As Object, e As EventArgs)
        ' Unhooking at once means only the first idle event acts.
        RemoveHandler Windows.Forms.Application.Idle, AddressOf TypeAndClose
        Dim window = CType(Windows.Forms.Application.OpenForms(0), MainForm)
        AppDomain.CurrentDomain.SetData("shown", String.Join("|", window.TextBoxFsPath.Text, window.TextBoxFSEXE.Text, window.TextBoxmodpath.Text))
        window.TextBoxFsPath.Text = "/games/farm"
        window.TextBoxFSEXE.Text = "farm.exe"
        window.TextBoxmodpath.Text = "/games/mods"
        window.Close()
    End Sub
End Class
