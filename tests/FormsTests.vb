Imports Microsoft.VisualBasic.ApplicationServices

Public Class FormsTests

    ' Creates the program's own My.MyApplication, runs it as its Sub Main would,
    ' and calls check with it once its main window is up; check must close that window.
    Private Shared Sub RunProgram(check As Action(Of WindowsFormsApplicationBase))
        ' The type is looked up by name, the True argument lets Activator use a non-public
        ' constructor, and the cast exposes Run and ApplicationContext.
        Dim app = CType(Activator.CreateInstance(GetType(Form1).Assembly.GetType("STEAMRUNNER.My.MyApplication"), True), WindowsFormsApplicationBase)
        Dim failure As Exception = Nothing
        Dim onIdle As EventHandler =
            Sub()
                ' Idle fires repeatedly while the message loop waits, so the handler unhooks
                ' itself first and check runs only once.
                RemoveHandler Application.Idle, onIdle
                Try
                    check(app)
                Catch ex As Exception
                    failure = ex
                    ' Closing the main window makes Run return; the stored exception is rethrown
                    ' after the loop ends.
                    app.ApplicationContext.MainForm.Close()
                End Try
            End Sub
        ' Hooked before Run, so the first Idle comes after the main window is shown.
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
                ' Required by RunProgram, since Run only returns once this window closes.
                main.Close()
            End Sub)
    End Sub

    ' DEVELOPERZY on Form1, POWRÓT on Form3.
    Private Shared Sub ClickButton1(form As Form)
        CType(form.Controls("Button1"), Button).PerformClick()
    End Sub

    <Fact>
    Public Sub DeveloperzyOpensDevelopersWindowAndPowrotReturns()
        RunProgram(
            Sub(app)
                Dim main = app.ApplicationContext.MainForm
                ClickButton1(main)
                ' Single fails unless exactly one Form3 is open.
                Dim developers = Application.OpenForms.OfType(Of Form3)().Single()
                Assert.True(developers.Visible)
                ' Form1 hides itself rather than closing, so it stays the application's main
                ' window.
                Assert.False(main.Visible)
                Assert.NotNull(developers.Icon)
                Assert.NotNull(CType(developers.Controls("PictureBox1"), PictureBox).Image)
                Assert.NotNull(CType(developers.Controls("PictureBox2"), PictureBox).Image)
                ClickButton1(developers)
                Assert.False(developers.Visible)
                Assert.True(main.Visible)
                ClickButton1(main)
                ' Same proves the second click reuses the default Form3 instance instead of
                ' opening another.
                Assert.Same(developers, Application.OpenForms.OfType(Of Form3)().Single())
                Assert.True(developers.Visible)
                main.Close()
            End Sub)
    End Sub
End Class
