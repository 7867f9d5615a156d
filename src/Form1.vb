Public Class Form1

    'Declaração de variáveis
    Dim capacitor As Double
    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Private Sub capdif_TextChanged(sender As Object, e As EventArgs) Handles capdif.TextChanged

    End Sub

    ''' <summary>
    ''' Watts in, kVAR out: 10000 W from PF 0.8 to 0.95 gives 10000*(0.75-0.329)/1000 = 4.21. Empty
    ''' or non-numeric text brings a message, and a PF above 1 gives NaN.
    ''' </summary>
    Private Sub bt_calcular_Click(sender As Object, e As EventArgs) Handles bt_calcular.Click

        'Faz o cálculo do capacitor caso o usuário inserir os valores nos textos
        Try
            capacitor = CDbl(potativa.Text) * ((Math.Tan(Math.Acos(CDbl(fpatual.Text))) - Math.Tan(Math.Acos(CDbl(fpdesejado.Text)))) / (1000))
            capdif.Text = String.Format("{0:N2}", capacitor)
        Catch ex As InvalidCastException
            MsgBox("Preencha os campos com números.")
        End Try
    End Sub

    Private Sub bt_end_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        'Fechar a calculadora
        Me.Hide()
    End Sub
End Class
