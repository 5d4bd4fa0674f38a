''' <summary>
''' Converts between dollars and reais at a fixed rate: clicking Calculate fills whichever box is
''' empty from the one holding a nonzero value, and focusing either box clears both so only one
''' value is entered.
''' </summary>
Public Class frmConverteDolar

    Private Sub btnCalcular_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalcular.Click
        Dim valorFixoDolar As Single
        Dim valorDolar, valorReal As Single

        valorFixoDolar = 2.5
        ' Commas become dots because Val only reads a dot as the decimal point; text Val cannot
        ' parse yields 0.
        valorDolar = Val(txtValorEmDolar.Text.Replace(",", "."))
        valorReal = Val(txtValorEmReal.Text.Replace(",", "."))

        If (valorDolar = 0 And valorReal = 0) Then
            MessageBox.Show("Não é possível executar o cálculo sem um dos dois valores", "Atenção", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End If

        ' At the rate of 2.5, 4 dollars gives 10 reais; if both values are nonzero, no branch
        ' runs.
        If (valorDolar <> 0 And valorReal = 0) Then
            valorReal = valorDolar * valorFixoDolar
            txtValorEmReal.Text = valorReal
        End If

        If (valorDolar = 0 And valorReal <> 0) Then
            ' For example, 10 reais divided by 2.5 gives 4 dollars.
            valorDolar = valorReal / valorFixoDolar
            txtValorEmDolar.Text = valorDolar
        End If
    End Sub

    Private Sub btnSair_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSair.Click
        Close()
    End Sub

    Private Sub txtValorEmDolar_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtValorEmDolar.GotFocus
        txtValorEmDolar.Text = ""
        txtValorEmReal.Text = ""
    End Sub

    Private Sub txtValorEmReal_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtValorEmReal.GotFocus
        txtValorEmDolar.Text = ""
        txtValorEmReal.Text = ""
    End Sub
End Class
