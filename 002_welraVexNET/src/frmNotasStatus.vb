Public Class frmNotasStatus

    Public Sub New()
        MyBase.New()

        'Chamada requerida pelo Windows Form Designer.
        InitializeComponent()

    End Sub

    ''' <summary>
    ''' Val reads leading digits with "." or "," as the decimal point, so empty text counts as 0. Grades 5
    ''' and 7 give (20 + 42) / 10 = 6.20, which passes; exactly 6 also passes.
    ''' </summary>
    Private Sub btnCalcular_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalcular.Click
        'Declara as variáveis (uma para cada nota)
        Dim nota1Sem, nota2Sem, media As Double
        Dim status As String
        'Lê a nota do primeiro semestre (entrada)
        nota1Sem = Val(txtNota1Sem.Text.Replace(",", "."))

        'Lê a nota do segundo  semestre (entrada)
        nota2Sem = Val(txtNota2Sem.Text.Replace(",", "."))

        'Calcula a média ponderada (processamento)
        media = (4 * nota1Sem + 6 * nota2Sem) / 10

        'Decide o status do aluno
        If media >= 6 Then
            status = "Aprovado(a)"
        Else
            status = "Reprovado(a)"
        End If

        'Mostra a média e o status (saida)
        txtMedia.Text = Format(media, "#0.00")
        txtStatus.Text = status

    End Sub

    Private Sub btnSair_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSair.Click
        'Fecha o formulário
        Close()
    End Sub

End Class
