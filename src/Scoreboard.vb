''' <summary>
''' Hides the scoreboard window when its button is clicked.
''' </summary>
Public Class Scoreboard
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Hiding rather than closing keeps the form object for reshowing.
        Hide()
    End Sub
End Class
