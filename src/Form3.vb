''' <summary>
''' Hides itself and shows Form1's default instance when its button is clicked.
''' </summary>
Public Class Form3

    Private Sub Label4_Click(sender As System.Object, e As System.EventArgs) Handles Label4.Click

    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        ' Hiding, unlike closing, keeps this form undisposed for reuse.
        Me.Hide()
        Form1.Show()
    End Sub
End Class
