Public Class frmNotasFaltasStatus

    Public Sub New()
        MyBase.New()

        'Essa chamada é exigida pelo Windows Form Designer.
        InitializeComponent()

        'Adicionar qualquer inicialização depois do InitializedComponent()

    End Sub

    Private Sub btnCalcular_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalcular.Click

        Dim sngNota1Sem As Double
        Dim sngNota2Sem As Double
        Dim sngPercentualDeFaltas As Double
        Dim sngMediaDoAluno As Double
        Dim strStatusDoAluno As String

        sngNota1Sem = Val(txtNota1Sem.Text.Replace(",", "."))
        sngNota2Sem = Val(txtNota2Sem.Text.Replace(",", "."))
        sngPercentualDeFaltas = Val(txtPercentualDeFaltas.Text.Replace(",", "."))

        ' The first semester weighs 4 and the second 6. Example: 5 and 7 give (20 + 42) / 10 =
        ' 6.2.
        sngMediaDoAluno = (sngNota1Sem * 4 + sngNota2Sem * 6) / 10

        ' Absences are checked first, so above 25 fails whatever the average; exactly 25 does not.
        If sngPercentualDeFaltas > 25 Then
            strStatusDoAluno = "Reprovado(a) por faltas"
        ElseIf sngMediaDoAluno >= 6 Then
            strStatusDoAluno = "Aprovado(a)"
        Else
            strStatusDoAluno = "Reprovado(a)"
        End If

        txtMedia.Text = Format(sngMediaDoAluno, "#0.00")
        txtStatus.Text = strStatusDoAluno

    End Sub

    Private Sub btnSair_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSair.Click

        Close()

    End Sub

End Class
