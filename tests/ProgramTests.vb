Imports System.Threading
Imports System.Windows.Forms
Imports Xunit

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Tests run one at a time because each one drives the same shared My.Application and the same
''' stored settings.
''' </summary>
Public Class ProgramTests

    ' Runs the program's own My.Application on an STA thread, as its Main does;
    ' onIdle is called on that thread once the main form's message loop runs.
    Private Shared Sub RunProgram(onIdle As Action(Of Global.WinCT_Counting.My.MyApplication))
        ' An exception on the worker thread would not fail the test by itself, so it is kept here
        ' and rethrown after Join.
        Dim failure As Exception = Nothing
        Dim thread As New Thread(
            Sub()
                Try
                    Dim app = Global.WinCT_Counting.My.MyProject.Application
                    Dim handler As EventHandler = Nothing
                    ' The handler removes itself first, so onIdle runs only on the first Idle
                    ' event, even though the loop goes idle many times.
                    handler = Sub()
                                  RemoveHandler Application.Idle, handler
                                  onIdle(app)
                              End Sub
                    AddHandler Application.Idle, handler
                    ' Run blocks until the application shuts down, so onIdle must end the run, or
                    ' Join times out.
                    app.Run(New String() {})
                Catch ex As Exception
                    failure = ex
                End Try
            End Sub)
        thread.SetApartmentState(ApartmentState.STA)
        thread.Start()
        ' A hung message loop fails the test after 30000 ms instead of blocking the whole test
        ' run.
        Assert.True(thread.Join(30000), "the program did not end")
        If failure IsNot Nothing Then Throw failure
    End Sub

    <Fact>
    Public Sub StartOpensErrorWindowAndOkEndsTheRun()
        Dim window As Global.WinCT_Counting.Form5 = Nothing
        RunProgram(Sub(app)
                       ' IsType returns the form cast to Form5, which lets the test check after
                       ' Run that clicking OK disposed it.
                       window = Assert.IsType(Of Global.WinCT_Counting.Form5)(app.ApplicationContext.MainForm)
                       Assert.True(window.Visible)
                       window.Command1.PerformClick()
                   End Sub)
        Assert.True(window.IsDisposed)
    End Sub

    <Fact>
    Public Sub ChangedSettingIsSavedAtShutdown()
        ' A new GUID makes the value differ from anything an earlier run saved, so the assertion
        ' passes only if this run saved it.
        Dim port = "COM" & Guid.NewGuid().ToString("N")
        RunProgram(Sub(app)
                       Global.WinCT_Counting.My.MySettings.Default.Port = port
                       app.ApplicationContext.MainForm.Close()
                   End Sub)
        Dim settings = Global.WinCT_Counting.My.MySettings.Default
        ' Reload drops the values held in memory and reads the stored ones, which shows the value
        ' reached storage at shutdown.
        settings.Reload()
        Assert.Equal(port, settings.Port)
    End Sub
End Class
