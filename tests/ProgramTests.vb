Imports System.Reflection

' The forms share one WinForms thread state under Mono, so the tests run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class ProgramTests

    ' The main form as My.Application makes it: MyApplication.OnCreateMainForm sets MainForm.
    Friend Shared Function CreateMainForm() As Form
        Dim program As Assembly = GetType(CoverPage.Example).Assembly
        Dim application As Object = Activator.CreateInstance(program.GetType("CoverPage.My.MyApplication"))
        Dim flags As BindingFlags = BindingFlags.Instance Or BindingFlags.NonPublic
        application.GetType().GetMethod("OnCreateMainForm", flags).Invoke(application, Nothing)
        Return CType(application.GetType().GetProperty("MainForm", flags).GetValue(application), Form)
    End Function

    ' Clicks one of the main form's menu items, as the user would.
    Friend Shared Sub ClickMenu(ByVal mainForm As Form, ByVal item As String)
        Dim field As FieldInfo = mainForm.GetType().GetField("_" + item, BindingFlags.Instance Or BindingFlags.NonPublic)
        CType(field.GetValue(mainForm), ToolStripMenuItem).PerformClick()
    End Sub

    ' Once a modal loop shows a form that fits, runs handle on it; dispose the timer to stop looking.
    Friend Shared Function WhenShown(ByVal fits As Func(Of Form, Boolean), ByVal handle As Action(Of Form)) As Timer
        Dim timer As New Timer()
        timer.Interval = 100
        AddHandler timer.Tick, Sub()
                                   For Each open As Form In Application.OpenForms
                                       If fits(open) Then
                                           timer.Stop()
                                           handle(open)
                                           Return
                                       End If
                                   Next
                               End Sub
        timer.Start()
        Return timer
    End Function

    <Fact>
    Public Sub StartShowsTheMainFormWithItsControlAttached()
        Using mainForm As Form = CreateMainForm()
            mainForm.Show()
            Assert.True(mainForm.Visible)
            Assert.Equal("Cover Page VB.NET Sample", mainForm.Text)
        End Using
    End Sub

    <Fact>
    Public Sub ExitEndsTheProgram()
        Dim timedOut As Boolean = False
        Using mainForm As Form = CreateMainForm()
            ' Should the click not end the program, the form is closed after a while to end the loop.
            Using deadline As New Timer()
                deadline.Interval = 10000
                AddHandler deadline.Tick, Sub()
                                              deadline.Stop()
                                              timedOut = True
                                              mainForm.Close()
                                          End Sub
                deadline.Start()
                Using WhenShown(Function(open) open Is mainForm, Sub(shown) ClickMenu(shown, "exitToolStripMenuItem"))
                    Application.Run(mainForm)
                End Using
            End Using
            Assert.False(timedOut)
            Assert.True(mainForm.IsDisposed)
        End Using
    End Sub

    <Fact>
    Public Sub AboutShowsTheAssemblyTitleAndVersionAndOkClosesIt()
        Dim title As String = Nothing
        Dim version As String = Nothing
        Dim program As Assembly = GetType(CoverPage.Example).Assembly
        Using mainForm As Form = CreateMainForm()
            mainForm.Show()
            Using WhenShown(Function(open) TypeOf open Is CoverPage.AboutBox,
                            Sub(about)
                                title = about.Controls("labelTitle").Text
                                version = about.Controls("labelVersion").Text
                                CType(about.Controls("okButton"), Button).PerformClick()
                            End Sub)
                ClickMenu(mainForm, "aboutToolStripMenuItem")
            End Using
        End Using
        Assert.Equal(program.GetCustomAttribute(Of AssemblyTitleAttribute)().Title, title)
        Assert.Equal("Version " + program.GetName().Version.ToString(), version)
    End Sub

    <Fact>
    Public Sub KeysInTheMainFormRaiseNoError()
        Dim thrown As Exception = Nothing
        Dim report As New System.Threading.ThreadExceptionEventHandler(Sub(sender, e) thrown = e.Exception)
        AddHandler Application.ThreadException, report
        Try
            Using mainForm As Form = CreateMainForm()
                mainForm.Show()
                ' Alt+H as the message loop hands it on (WM_SYSKEYDOWN); the form reads the key and
                ' the modifiers held together, so Alt goes in with the key.
                mainForm.PreProcessMessage(Message.Create(mainForm.Handle, &H104, CType(Keys.Alt Or Keys.H, IntPtr), IntPtr.Zero))
                ' A typed letter (WM_CHAR), which the form offers to its controls as a mnemonic.
                mainForm.PreProcessMessage(Message.Create(mainForm.Handle, &H102, New IntPtr(AscW("a"c)), IntPtr.Zero))
            End Using
        Finally
            RemoveHandler Application.ThreadException, report
        End Try
        Assert.Null(thrown)
    End Sub

    <Fact>
    Public Sub CallOnADetachedControlNamesTheMember()
        Using control As New AxBICPLib.AxBiCp()
            Dim thrown As AxHost.InvalidActiveXStateException = Assert.Throws(Of AxHost.InvalidActiveXStateException)(Sub() control.SetColorFlag(True))
            Assert.Contains("SetColorFlag", thrown.ToString())
        End Using
    End Sub

End Class
