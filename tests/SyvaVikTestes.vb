''' <summary>
''' The part 001_syvaVikNETOO: the forms that compute through the classes Pagamento, NotasStatus
''' and ConverteDolar.
''' </summary>
Public Class SyvaVikTestes

    Public Sub New()
        ' xUnit builds a new instance for each test, so this restores the invariant culture before
        ' every test and undoes any pt-BR culture an earlier test left on the thread.
        FixaCultura()
    End Sub

    <Fact>
    Public Sub PagamentoOO_calcula_a_prestacao_fixa()
        Using frm As New frmPagamentoOO
            frm.Show()
            frm.txtValorPrincipal.Text = "1000"
            frm.txtTaxa.Text = "10"
            frm.txtNumeroDePagamentos.Text = "2"
            frm.btnCalcular.PerformClick()

            ' This is the fixed instalment at 10 per cent over 2 periods: 1000 × 0.1 / (1 −
            ' 1.1^−2) = 100 / 0.17355 ≈ 576.19, so the rate is typed as a percentage.
            Assert.Equal("576.19", frm.txtPagamento.Text)

            ' Without interest the principal is split evenly.
            frm.txtValorPrincipal.Text = "1200,60"
            frm.txtTaxa.Text = "0"
            frm.txtNumeroDePagamentos.Text = "12"
            frm.btnCalcular.PerformClick()
            ' The result is 1200.60 / 12 = 100.05, so the comma in "1200,60" is read as the
            ' decimal point even under the invariant culture.
            Assert.Equal("100.05", frm.txtPagamento.Text)
        End Using
    End Sub

    <Fact>
    Public Sub NotasStatusOO_mostra_media_e_status()
        Using frm As New frmNotasStatusOO
            frm.Show()
            frm.txtNota1Sem.Text = "5"
            frm.txtNota2Sem.Text = "7"
            frm.btnCalcular.PerformClick()

            ' The marks are weighted 0.4 and 0.6: 5 × 0.4 + 7 × 0.6 = 6.2, and 7.5 below gives 2 +
            ' 4.5 = 6.5.
            Assert.Equal("6.2", frm.txtMedia.Text)
            Assert.Equal("Aprovado(a)", frm.txtStatus.Text)

            frm.txtNota2Sem.Text = "7,5"
            frm.btnCalcular.PerformClick()
            Assert.Equal("6.5", frm.txtMedia.Text)
        End Using
    End Sub

    <Fact>
    Public Sub NotasStatus_reprova_por_faltas_acima_de_25_por_cento()
        Dim notas As New NotasStatus
        notas.setNota1Sem(5)
        notas.setNota2Sem(7)
        ' The absence rate is a percentage, not a fraction. A rate of 30 fails the student
        ' although the average of 6.2 passes.
        notas.setPercentualDeFaltas(30)
        notas.calculaMedia()

        Assert.Equal("Reprovado(a) por faltas", notas.defineStatus())
    End Sub

    <Fact>
    Public Sub ConverteDolarInput_usa_a_taxa_padrao_ou_a_digitada()
        Using frm As New frmConverteDolarInput
            frm.Show()
            frm.chkConfirmaSolicitaValorDoDolar.Checked = False
            frm.txtValorEmDolar.Text = "10"
            frm.btnCalcular.PerformClick()
            ' With the prompt unchecked, a fixed rate of 2.5 is used, so 10 dollars give 25 reais.
            Assert.Equal("25", frm.txtValorEmReal.Text)

            frm.chkConfirmaSolicitaValorDoDolar.Checked = True
            frm.txtValorEmReal.Text = ""
            Dim pergunta = RespondeDialogo(AddressOf frm.btnCalcular.PerformClick,
                Sub(f)
                    ' The prompt must hold exactly one text box or Single throws. Its accept
                    ' button confirms the typed rate, giving 10 × 4.5 = 45.
                    f.Controls.OfType(Of TextBox)().Single().Text = "4.5"
                    f.AcceptButton.PerformClick()
                End Sub)
            Assert.Equal("Valor do Dolar", pergunta.Text)
            Assert.Equal("45", frm.txtValorEmReal.Text)

            ' With Brazilian settings the amount is typed with a decimal comma, and the prompt
            ' offers the last rate as "4,5": accepting it keeps the fraction.
            Threading.Thread.CurrentThread.CurrentCulture = New CultureInfo("pt-BR")
            frm.txtValorEmDolar.Text = "10,5"
            frm.txtValorEmReal.Text = ""
            RespondeDialogo(AddressOf frm.btnCalcular.PerformClick, Sub(f) f.AcceptButton.PerformClick())
            ' The result 10.5 × 4.5 = 47.25 is written back with the pt-BR decimal comma.
            Assert.Equal("47,25", frm.txtValorEmReal.Text)
        End Using
    End Sub

    <Fact>
    Public Sub ConverteDolarInput_avisa_sem_valor_ou_com_os_dois()
        Using frm As New frmConverteDolarInput
            frm.Show()
            Dim aviso = RespondeDialogo(AddressOf frm.btnCalcular.PerformClick, AddressOf Fecha)
            Assert.Equal("Atenção", aviso.Text)

            frm.txtValorEmDolar.Text = "10"
            frm.txtValorEmReal.Text = "25"
            ' Filling both fields is refused too: the same warning appears and neither value is
            ' overwritten.
            aviso = RespondeDialogo(AddressOf frm.btnCalcular.PerformClick, AddressOf Fecha)
            Assert.Equal("Atenção", aviso.Text)
            Assert.Equal("10", frm.txtValorEmDolar.Text)
            Assert.Equal("25", frm.txtValorEmReal.Text)
        End Using
    End Sub

End Class
