''' <summary>
''' Hides this window and shows the default Form3 instance on Button1.
''' </summary>
Public Class Form1

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        Me.Hide()
        Form3.Show()
    End Sub
End Class
