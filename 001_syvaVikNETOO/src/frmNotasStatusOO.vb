''' <summary>
''' Passes two typed semester grades to a form-level NotasStatus object, then shows its average and
''' status; both setters run first.
''' </summary>
Public Class frmNotasStatusOO

    Private objNotasStatus As New NotasStatus

    '''' NotasStatus''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
    Private Sub btnCalcular_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalcular.Click

        ' Val reads only a period as the decimal point, so "7,5" would yield 7; the Replace turns
        ' it into 7.5.
        objNotasStatus.setNota1Sem(Val(txtNota1Sem.Text.Replace(",", ".")))
        objNotasStatus.setNota2Sem(Val(txtNota2Sem.Text.Replace(",", ".")))

        txtMedia.Text = objNotasStatus.calculaMedia()
        txtStatus.Text = objNotasStatus.defineStatus()

    End Sub

    Private Sub btnSair_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSair.Click

        Me.Close()

    End Sub

End Class
