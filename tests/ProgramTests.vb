Imports System.Threading
Imports System.Windows.Forms
Imports Xunit

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class ProgramTests

    ' Runs the program's own My.Application on an STA thread, as its Main does;
    ' onIdle is called on that thread once the main form's message loop runs.
    Private Shared Sub RunProgram(onIdle As Action(Of Global.WinCT_Counting.My.MyApplication))
        Dim failure As Exception = Nothing
        Dim thread As New Thread(
            Sub()
                Try
                    Dim app = Global.WinCT_Counting.My.MyProject.Application
                    Dim handler As EventHandler = Nothing
                    handler = Sub()
                                  RemoveHandler Application.Idle, handler
                                  onIdle(app)
                              End Sub
                    AddHandler Application.Idle, handler
                    app.Run(New String() {})
                Catch ex As Exception
                    failure = ex
                End Try
            End Sub)
        thread.SetApartmentState(ApartmentState.STA)
        thread.Start()
        Assert.True(thread.Join(30000), "the program did not end")
        If failure IsNot Nothing Then Throw failure
    End Sub

    <Fact>
    Public Sub StartOpensErrorWindowAndOkEndsTheRun()
        Dim shown As Form = Nothing
        RunProgram(Sub(app)
                       shown = app.OpenForms(0)
                       Dim window = DirectCast(app.OpenForms(0), Global.WinCT_Counting.Form5)
                       window.ErrorText1.Text = "Port COM1 not found"
                       Assert.True(window.Visible)
                       window.Command1.PerformClick()
                   End Sub)
        Assert.IsType(Of Global.WinCT_Counting.Form5)(shown)
        Assert.True(shown.IsDisposed)
    End Sub

    <Fact>
    Public Sub ChangedSettingIsSavedAtShutdown()
        Dim port = "COM" & Guid.NewGuid().ToString("N")
        RunProgram(Sub(app)
                       Global.WinCT_Counting.My.MySettings.Default.Port = port
                       app.OpenForms(0).Close()
                   End Sub)
        Dim settings = Global.WinCT_Counting.My.MySettings.Default
        settings.Reload()
        Assert.Equal(port, settings.Port)
    End Sub
End Class
