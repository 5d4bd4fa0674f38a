Public Class frmPagamento

    Public Sub New()
        MyBase.New()

        'Chamada requerida pelo Windows Form Designer.

        InitializeComponent()

    End Sub

    ''' <summary>
    ''' The text boxes are read in the current culture; empty or non-numeric input reads as 0.
    ''' </summary>
    Private Sub btnCalcular_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalcular.Click
        Dim valorPrincipal As Double
        Dim pagamento As Double
        Dim taxa As Single
        Dim numeroDePagamentos As Integer

        'Lê os dados de entrada
        Double.TryParse(txtValorPrincipal.Text, valorPrincipal)
        Single.TryParse(txtTaxa.Text, taxa)
        Integer.TryParse(txtNumeroDePagamentos.Text, numeroDePagamentos)

        'Converte a taxa para decimal
        taxa = taxa / 100

        'Calcula o valor do pagamento (processamento)
        If taxa = 0 Then
            pagamento = valorPrincipal / numeroDePagamentos
        Else
            pagamento = valorPrincipal * (taxa / (1 - (1 + taxa) ^ -numeroDePagamentos))
        End If

        'Mostra o resultado (saída)
        txtPagamento.Text = Format(pagamento, "#,##0.00")
    End Sub

    Private Sub btnSair_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSair.Click
        'Fecha o formulário
        Close()
    End Sub
End Class
