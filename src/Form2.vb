''' <summary>
''' Derives the phase-to-neutral voltage and two currents from the entered line voltage and power,
''' writing each result to its text box; the other button only hides the form.
''' </summary>
Public Class Form2

    Dim corrente1fn, corrente2ff, tensaofn1 As Double

    Private Sub bt_calcular_Click(sender As Object, e As EventArgs) Handles bt_calcular.Click
        Try
            ' Text is implicitly converted to Double, so non-numeric input raises the
            ' InvalidCastException handled below; 380 gives 219.39, shown as "219".
            tensaofn1 = tensaoff.Text / Math.Sqrt(3)
            tensaofn.Text = $"{tensaofn1:n0}"
            corrente1fn = 1000 * pottransf.Text / (3 * tensaofn1)
            corrente1.Text = $"{corrente1fn:n1}"
            corrente2ff = 1000 * pottransf.Text / (Math.Sqrt(3) * tensaoff.Text)
            corrente2.Text = $"{corrente2ff:n1}"
        Catch ex As InvalidCastException
            MsgBox("Preencha os campos com números.")
        End Try
    End Sub

    Private Sub bt_end_Click(sender As Object, e As EventArgs)
        End
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Hide()
    End Sub
End Class
