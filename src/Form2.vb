Public Class Form2

    Dim corrente1fn, corrente2ff, tensaofn1 As Double

    Private Sub bt_calcular_Click(sender As Object, e As EventArgs) Handles bt_calcular.Click
        ' Non-numeric text throws InvalidCastException from the implicit string-to-Double
        ' conversion.
        tensaofn1 = tensaoff.Text / Math.Sqrt(3)
        tensaofn.Text = $"{tensaofn1:n0}"
        ' Reads back the rounded display text: 380 V shows "219", so this current differs slightly
        ' from the F-F current.
        corrente1fn = 1000 * pottransf.Text / (3 * tensaofn.Text)
        corrente1.Text = $"{corrente1fn:n1}"
        corrente2ff = 1000 * pottransf.Text / (Math.Sqrt(3) * tensaoff.Text)
        corrente2.Text = $"{corrente2ff:n1}"
    End Sub

    Private Sub bt_end_Click(sender As Object, e As EventArgs)
        End
    End Sub

    Private Sub Button1_Click_1(sender As Object, e As EventArgs) Handles Button1.Click
        Hide()
    End Sub
End Class
