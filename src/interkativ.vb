''' <summary>
''' Interactive number board: its big keys write into Form1's answer box, and OK scores the answer
''' the same way as Form1's own OK button.
''' </summary>
Public Class interkativ

    ''' <summary>
    ''' The board opens beside the main window, on the screen, so that it leaves the answer box in
    ''' sight. The decimal key shows and writes the separator that the solutions are written with.
    ''' </summary>
    Private Sub interkativ_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Location = New Point(Math.Min(Form1.Right, Screen.FromControl(Form1).WorkingArea.Right - Me.Width), Form1.Top)
        btn_tizedes.Text = Globalization.CultureInfo.CurrentCulture.NumberFormat.NumberDecimalSeparator
    End Sub

    Private Sub szam_Click(sender As Object, e As EventArgs) Handles btn_0.Click, btn_1.Click, btn_2.Click, btn_3.Click, btn_4.Click, btn_5.Click, btn_6.Click, btn_7.Click, btn_8.Click, btn_9.Click, btn_minusz.Click, btn_tizedes.Click
        Form1.válasz_texttbox.Text = Form1.válasz_texttbox.Text & CType(sender, Button).Text
    End Sub

    ''' <summary>
    ''' Deletes the last character of the answer.
    ''' </summary>
    Private Sub btn_torles_Click(sender As Object, e As EventArgs) Handles btn_torles.Click
        If Form1.válasz_texttbox.Text <> "" Then
            Form1.válasz_texttbox.Text = Form1.válasz_texttbox.Text.Substring(0, Form1.válasz_texttbox.Text.Length - 1)
        End If
    End Sub

    Private Sub btn_ok_Click(sender As Object, e As EventArgs) Handles btn_ok.Click
        Form1.btn_ok.PerformClick()
    End Sub
End Class
