''' <summary>
''' Acts as a menu: each button opens another form through that form's default instance, so repeated
''' clicks reuse the same window.
''' </summary>
Public Class Form3
    Private Sub bt_cap_Click(sender As Object, e As EventArgs) Handles bt_cap.Click
        Form1.Show()
    End Sub

    Private Sub bt_transf_Click(sender As Object, e As EventArgs) Handles bt_transf.Click
        Form2.Show()
    End Sub

    Private Sub Form3_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Private Sub bt_end_Click(sender As Object, e As EventArgs) Handles bt_end.Click
        ' End stops the whole program at once, so the other open forms get no FormClosing or
        ' FormClosed events; Beep runs first so it sounds before exit.
        Beep()
        End
    End Sub

    Private Sub bt_cred_Click(sender As Object, e As EventArgs) Handles bt_cred.Click
        Form4.Show()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Form5.Show()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Form6.Show()
    End Sub
End Class
