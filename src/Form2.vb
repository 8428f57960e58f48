''' <summary>
''' Closes this form when Button1 is clicked, ending its display.
''' </summary>
Public Class Form2
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.Close()
    End Sub
End Class
