''' <summary>
''' Feeds principal, percent rate and payment count from text boxes into a Pagamento object, then
''' shows its fixed payment rounded to two decimals.
''' </summary>
Public Class frmPagamentoOO

    Private objPagamento As New Pagamento

    Private Sub btnCalcular_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalcular.Click

        objPagamento.setValorPrincipal(Val(txtValorPrincipal.Text.Replace(",", ".")))
        objPagamento.setTaxa(Val(txtTaxa.Text.Replace(",", ".")))
        ' Val returns a Double that is narrowed to Integer here, so a count typed as "2,5" becomes
        ' 2.5 and then rounds to 2.
        objPagamento.setNumeroDePagamentos(Val(txtNumeroDePagamentos.Text.Replace(",", ".")))

        txtPagamento.Text = Format(objPagamento.calculaPagamento, "#,##0.00")

    End Sub

    Private Sub btnSair_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSair.Click

        Me.Close()

    End Sub
End Class
