''' <summary>
''' Runs the real program end to end: each test starts it through its assembly entry point, acts on
''' its first visible form, then checks the result. The callback runs on the program's own thread,
''' so it can set and click controls directly. Each callback closes or exits the window, since
''' RunProgram reports True only if the program ends within its 20 second wait.
''' </summary>
Public Class ProgramTests

    ' Starts the program through its own entry point on a thread of its own, hands its main
    ' window to whenShown once that window is up, and tells whether the program then ended.
    Private Shared Function RunProgram(ByVal whenShown As Action(Of Form)) As Boolean
        Dim shown As Boolean = False
        Dim onIdle As EventHandler =
            Sub(sender, e)
                ' Idle can fire many times, so the shown flag makes whenShown run only once, and
                ' the Visible check waits until the first open form is on screen.
                If Not shown AndAlso Application.OpenForms.Count > 0 AndAlso Application.OpenForms(0).Visible Then
                    shown = True
                    whenShown(Application.OpenForms(0))
                End If
            End Sub
        Dim program As New Threading.Thread(
            Sub()
                AddHandler Application.Idle, onIdle
                ' The entry point receives an empty argument array, and this thread stays busy
                ' until it returns.
                GetType(Form1).Assembly.EntryPoint.Invoke(Nothing, New Object() {New String() {}})
            End Sub)
        ' As a background thread, a program that never ends cannot keep the test process alive
        ' after Join gives up.
        program.IsBackground = True
        program.Start()
        Dim ended As Boolean = program.Join(20000)
        RemoveHandler Application.Idle, onIdle
        Return ended
    End Function

    <Fact>
    Public Sub StartShowsForm1AsTheMainWindow()
        Dim window As Form = Nothing
        Assert.True(RunProgram(Sub(f)
                                   window = f
                                   f.Close()
                               End Sub))
        Assert.IsType(Of Form1)(window)
        Assert.Equal("Creating RSS Headers ", window.Text)
    End Sub

    <Fact>
    Public Sub CreateWritesTheLinkTagWithTheValuesAsTyped()
        Dim tag As String = Nothing
        Assert.True(RunProgram(Sub(f)
                                   Dim form As Form1 = CType(f, Form1)
                                   form.txttitle.Text = "Blog"
                                   form.txtsitelink.Text = "feed.xml"
                                   form.Button1.PerformClick()
                                   tag = form.txtfinal.Text
                                   form.Close()
                               End Sub))
        Assert.Equal("<link rel= ""alternate"" type= ""application/rss+xml""  title= ""Blog"" href= ""feed.xml"" >", tag)
    End Sub

    <Fact>
    Public Sub ExitEndsTheProgram()
        Dim window As Form = Nothing
        Assert.True(RunProgram(Sub(f)
                                   window = f
                                   CType(f, Form1).Button2.PerformClick()
                               End Sub))
        ' Button2 is the only action taken, so the program ending and the form being hidden both
        ' come from that click.
        Assert.False(window.Visible)
    End Sub
End Class
