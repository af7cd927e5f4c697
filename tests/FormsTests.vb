Imports Microsoft.VisualBasic.ApplicationServices

Public Class FormsTests

    ' Creates the program's own My.MyApplication, runs it as its Sub Main would,
    ' and calls check with it once its main window is up; check must close that window.
    Private Shared Sub RunProgram(check As Action(Of WindowsFormsApplicationBase))
        Dim app = CType(Activator.CreateInstance(GetType(Form1).Assembly.GetType("STEAMRUNNER.My.MyApplication"), True), WindowsFormsApplicationBase)
        Dim failure As Exception = Nothing
        Dim onIdle As EventHandler =
            Sub()
                RemoveHandler Application.Idle, onIdle
                Try
                    check(app)
                Catch ex As Exception
                    failure = ex
                    app.ApplicationContext.MainForm.Close()
                End Try
            End Sub
        AddHandler Application.Idle, onIdle
        app.Run(New String() {})
        If failure IsNot Nothing Then Throw failure
    End Sub

    <Fact>
    Public Sub StartShowsMainWindowUntilItCloses()
        RunProgram(
            Sub(app)
                Dim main = app.ApplicationContext.MainForm
                Assert.IsType(Of Form1)(main)
                Assert.True(main.Visible)
                Assert.Equal("STEAMRUNNER", main.Text)
                main.Close()
            End Sub)
    End Sub
End Class
