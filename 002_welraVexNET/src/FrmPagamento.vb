Public Class frmPagamento

    Public Sub New()
        MyBase.New()

        'Chamada requerida pelo Windows Form Designer.

        InitializeComponent()

    End Sub

    ''' <summary>
    ''' The text boxes convert implicitly, so empty or non-numeric input throws instead of reading
    ''' 0.
    ''' </summary>
    Private Sub btnCalcular_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalcular.Click
        Dim valorPrincipal As Long
        ' Long rounds the payment to a whole number: 1000 at 1 with 12 payments gives about 88.85,
        ' shown as 89.
        Dim pagamento As Long
        Dim taxa As Single
        Dim numeroDePagamentos As Integer

        'Lê os dados de entrada
        valorPrincipal = txtValorPrincipal.Text
        taxa = txtTaxa.Text
        numeroDePagamentos = txtNumeroDePagamentos.Text

        'Converte a taxa para decimal
        taxa = taxa / 100

        'Calcula o valor do pagamento (processamento)
        pagamento = valorPrincipal * (taxa / (1 - (1 + taxa) ^ -numeroDePagamentos))

        'Mostra o resultado (saída)
        txtPagamento.Text = pagamento
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        'Fecha o formulário
        Close()
    End Sub
End Class
