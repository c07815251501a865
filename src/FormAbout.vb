''' <summary>
''' Closes the about window when cmdok is clicked.
''' </summary>
Public Class FormAbout
    Private Sub Cmdok_Click(sender As Object, e As EventArgs) Handles cmdok.Click
        Me.Close()
    End Sub
End Class
