Module modPrincipal

    ''' <summary>
    ''' Shows the three calculators at once; closing the dollar converter ends the program.
    ''' </summary>
    Sub Main()
        Dim frmPagamento As New frmPagamentoOO
        Dim frmNotasStatus As New frmNotasStatusOO

        frmPagamento.Show()
        frmNotasStatus.Show()
        Application.Run(New frmConverteDolarInput)
    End Sub

End Module
