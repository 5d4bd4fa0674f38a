Option Explicit On 
Imports welraVex.NET.modValorDoDolar
Public Class frmConverteDolarVariavel

    Public Sub New()
        MyBase.New()

        'Essa chamada é exigida pelo Windows Form Designer.
        InitializeComponent()

        'Adicionar qualquer inicialização depois do InitializedComponent()

    End Sub

    ' ================================================================
    '
    ' ===== Cálculo do Valor em Dólar com Valor Variável.
    '
    ' ===== Tipo de Programa...: Windows Form.
    '
    ' ===== Programado em......: VB.NET
    '
    ' ===== Data...............: 28/09/2004.
    '
    ' ================================================================

    Private Sub btnCalcular_Click(ByVal sender As Object, _
      ByVal e As System.EventArgs) Handles btnCalcular.Click

        Dim sngValorEmDolar As Single
        Dim sngValorEmReal As Single

        ' A decimal comma is read as a period; Val reads only the leading number, and text that is
        ' not a number counts as zero.
        sngValorEmDolar = Val(txtValorEmDolar.Text.Replace(",", "."))
        sngValorEmReal = Val(txtValorEmReal.Text.Replace(",", "."))

        ' When both fields hold a value, no branch below runs and nothing is shown.
        If sngValorEmDolar = 0 And sngValorEmReal = 0 Then
            MessageBox.Show("Não é possivel executar o cálculo sem um dos valores", "Atenção", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End If
        If sngValorEmDolar <> 0 And sngValorEmReal = 0 Then
            ' The rate is read after ShowDialog returns, so it must stay below the dialog.
            ' Example: 10 dollars at rate 5 give 50 reais.
            frmDeclaraDolar.ShowDialog()
            sngValorEmReal = sngValorEmDolar * sngValorDoDolar
            txtValorEmReal.Text = sngValorEmReal
        End If

        If sngValorEmDolar = 0 And sngValorEmReal <> 0 Then
            frmDeclaraDolar.ShowDialog()
            sngValorEmDolar = sngValorEmReal / sngValorDoDolar
            txtValorEmDolar.Text = sngValorEmDolar
        End If

    End Sub

    Private Sub btnSair_Click(ByVal sender As Object, _
      ByVal e As System.EventArgs) Handles btnSair.Click

        Close()

    End Sub

    ''' <summary>
    ''' Focusing either box clears both, leaving one value to convert, as the branches require.
    ''' </summary>
    Private Sub txtValorEmDolar_GotFocus(ByVal sender As Object, _
      ByVal e As System.EventArgs) Handles txtValorEmDolar.GotFocus

        txtValorEmDolar.Text = ""
        txtValorEmReal.Text = ""

    End Sub

    Private Sub txtValorEmReal_GotFocus(ByVal sender As Object, _
      ByVal e As System.EventArgs) Handles txtValorEmReal.GotFocus

        txtValorEmDolar.Text = ""
        txtValorEmReal.Text = ""

    End Sub

End Class
