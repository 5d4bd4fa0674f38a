Imports System.Math

Public Class Pagamento
    Private dblValorPrincipal As Double
    Private dblTaxa As Double
    Private intNumeroDePagamentos As Integer
    Private dblPagamento As Double

    Function calculaPagamento()
        'Transforma a taxa de percentual para valor.
        Dim dblTaxaDecimal As Double = dblTaxa / 100
        ' Fixed-payment formula: 1000 at 10 per period over 2 payments gives 1000 × 0.1 / (1 −
        ' 1.1^−2) ≈ 576.19. A zero rate splits the principal evenly.
        If dblTaxaDecimal = 0 Then
            dblPagamento = dblValorPrincipal / intNumeroDePagamentos
        Else
            dblPagamento = dblValorPrincipal * (dblTaxaDecimal / (1 - Pow(1 + dblTaxaDecimal, -intNumeroDePagamentos)))
        End If
        Return dblPagamento
    End Function

    Sub setValorPrincipal(ByVal parValorPrincipal As Single)
        dblValorPrincipal = parValorPrincipal
    End Sub

    Sub setTaxa(ByVal parTaxa As Single)
        dblTaxa = parTaxa
    End Sub

    Sub setNumeroDePagamentos(ByVal parNumeroDePagamentos As Integer)
        intNumeroDePagamentos = parNumeroDePagamentos
    End Sub
End Class
