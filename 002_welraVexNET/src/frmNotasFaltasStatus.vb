''' <summary>
''' Computes a student's weighted average from two semester grades and decides pass or fail, with
''' the absence percentage checked first.
''' </summary>
Public Class frmNotasFaltasStatus

    Public Sub New()
        MyBase.New()

        'Essa chamada é exigida pelo Windows Form Designer.
        InitializeComponent()

        'Adicionar qualquer inicialização depois do InitializedComponent()

    End Sub

    Private Sub btnCalcular_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalcular.Click

        Dim dblNota1Sem As Double
        Dim dblNota2Sem As Double
        Dim dblPercentualDeFaltas As Double
        Dim dblMediaDoAluno As Double
        Dim strStatusDoAluno As String

        dblNota1Sem = Val(txtNota1Sem.Text.Replace(",", "."))
        dblNota2Sem = Val(txtNota2Sem.Text.Replace(",", "."))
        dblPercentualDeFaltas = Val(txtPercentualDeFaltas.Text.Replace(",", "."))

        ' The second semester weighs 6 of 10 and the first weighs 4, so grades 5 and 7 give (20 +
        ' 42) / 10 = 6.2.
        dblMediaDoAluno = (dblNota1Sem * 4 + dblNota2Sem * 6) / 10

        ' Above 25 percent absence fails regardless of the average; exactly 25 falls through to
        ' the 6.0 pass mark.
        If dblPercentualDeFaltas > 25 Then
            strStatusDoAluno = "Reprovado(a) por faltas"
        ElseIf dblMediaDoAluno >= 6 Then
            strStatusDoAluno = "Aprovado(a)"
        Else
            strStatusDoAluno = "Reprovado(a)"
        End If

        txtMedia.Text = Format(dblMediaDoAluno, "#0.00")
        txtStatus.Text = strStatusDoAluno

    End Sub

    Private Sub btnSair_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSair.Click

        Close()

    End Sub

End Class
