''' <summary>
''' Computes three-phase current from reactive power (kVAR) and line voltage typed into text boxes,
''' displaying it to one decimal; another button hides the form.
''' </summary>
Public Class Form5
    Dim correntecap As Double
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' kVAR times 1000 over √3·V; 100 kVAR at 380 V gives about 151.9 A.
        Try
            ' Text converts to Double implicitly, so blank or non-numeric input throws
            ' InvalidCastException, handled below.
            correntecap = (potreativa.Text * 1000) / (vff.Text * Math.Sqrt(3))
            inc.Text = String.Format("{0:N1}", correntecap)
        Catch ex As InvalidCastException
            MsgBox("Preencha os campos com números.")
        End Try
    End Sub

    Private Sub Form5_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' Hiding rather than closing keeps the form's entered values.
        Me.Hide()
    End Sub
End Class
