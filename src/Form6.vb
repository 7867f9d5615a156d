Public Class Form6
    Dim rtp_calc As Double
    Dim rtp_calc2 As Double
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Texts convert implicitly to Double; blank input brings a message, zero secondary gives
        ' Infinity or NaN. 13800 V, 220 V gives 108.647.
        Try
            rtp_calc = vp.Text * Math.Sqrt(3) / vs.Text
            rtp.Text = String.Format("{0:N3}", rtp_calc)
        Catch ex As InvalidCastException
            MsgBox("Preencha os campos com números.")
        End Try
    End Sub
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Me.Hide()
    End Sub
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Try
            rtp_calc2 = vp2.Text / vs2.Text
            rtp2.Text = String.Format("{0:N3}", rtp_calc2)
        Catch ex As InvalidCastException
            MsgBox("Preencha os campos com números.")
        End Try
    End Sub
End Class
