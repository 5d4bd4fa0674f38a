''' <summary>
''' The part 002_welraVexNET: the main window's menu and the forms it opens.
''' </summary>
Public Class WelraVexTestes

    Public Sub New()
        ' Each test gets a fresh instance, so the invariant culture is restored before every test.
        FixaCultura()
    End Sub

    <Fact>
    Public Sub Pagamento_calcula_a_prestacao_com_centavos()
        Using frm As New frmPagamento
            frm.Show()
            frm.txtValorPrincipal.Text = "1000.50"
            frm.txtTaxa.Text = "1"
            frm.txtNumeroDePagamentos.Text = "12"
            frm.btnCalcular.PerformClick()
            ' Here 1000.50 at 1 per cent over 12 periods gives 10.005 / (1 − 1.01^−12) = 10.005 /
            ' 0.11255 ≈ 88.89. This form pads to two decimals, as "100.00" below confirms.
            Assert.Equal("88.89", frm.txtPagamento.Text)

            ' Without interest, typed as 0 or left empty, the principal is split evenly.
            frm.txtValorPrincipal.Text = "1200"
            For Each taxa In {"0", ""}
                frm.txtTaxa.Text = taxa
                frm.btnCalcular.PerformClick()
                Assert.Equal("100.00", frm.txtPagamento.Text)
            Next
        End Using
    End Sub

    <Fact>
    Public Sub ConverteDolar_preenche_o_campo_vazio_a_taxa_fixa()
        Using frm As New frmConverteDolar
            frm.Show()
            frm.txtValorEmDolar.Text = "10"
            frm.btnCalcular.PerformClick()
            ' Only the empty field is filled, at the fixed rate of 2.5, so 10 dollars give 25
            ' reais.
            Assert.Equal("25", frm.txtValorEmReal.Text)

            frm.txtValorEmDolar.Text = ""
            frm.txtValorEmReal.Text = "25"
            frm.btnCalcular.PerformClick()
            ' The reverse direction divides: 25 / 2.5 = 10.
            Assert.Equal("10", frm.txtValorEmDolar.Text)

            frm.txtValorEmDolar.Text = "10,5"
            frm.txtValorEmReal.Text = ""
            frm.btnCalcular.PerformClick()
            ' Under the invariant culture "10,5" is still read as 10.5, and 10.5 × 2.5 = 26.25 is
            ' shown with a point.
            Assert.Equal("26.25", frm.txtValorEmReal.Text)
        End Using
    End Sub

    <Fact>
    Public Sub ConverteDolar_sem_valores_avisa_e_nao_preenche_nada()
        Using frm As New frmConverteDolar
            frm.Show()
            ' With no amount in either field, the Atenção warning is closed at once and both
            ' fields must stay empty afterwards.
            Dim aviso = RespondeDialogo(AddressOf frm.btnCalcular.PerformClick, AddressOf Fecha)

            Assert.Equal("Atenção", aviso.Text)
            Assert.Equal("", frm.txtValorEmDolar.Text)
            Assert.Equal("", frm.txtValorEmReal.Text)
        End Using
    End Sub

    ''' <summary>
    ''' Clicks Calcular and types taxa in the shared frmDeclaraDolar that it shows modally.
    ''' </summary>
    Private Shared Function CalculaConfirmandoTaxa(frm As frmConverteDolarVariavel, taxa As String) As Form
        Return RespondeDialogo(AddressOf frm.btnCalcular.PerformClick,
            Sub(f)
                ' The handler ignores f and writes to the default instance frmDeclaraDolar. This
                ' reaches the dialog only because that instance is the form Calcular shows, which
                ' the next test checks with Assert.Same.
                frmDeclaraDolar.txtValorDoDolar.Text = taxa
                frmDeclaraDolar.btnOk.PerformClick()
            End Sub)
    End Function

    <Fact>
    Public Sub ConverteDolarVariavel_usa_a_taxa_confirmada_no_dialogo()
        Using frm As New frmConverteDolarVariavel
            frm.Show()
            frm.txtValorEmDolar.Text = "10"
            Assert.Same(frmDeclaraDolar, CalculaConfirmandoTaxa(frm, "5"))
            Assert.Equal("50", frm.txtValorEmReal.Text)

            frm.txtValorEmDolar.Text = ""
            frm.txtValorEmReal.Text = "50"
            CalculaConfirmandoTaxa(frm, "4")
            ' The result 50 / 4 = 12.5 is shown without padding to two decimals.
            Assert.Equal("12.5", frm.txtValorEmDolar.Text)

            ' With Brazilian settings the amount and the rate are typed with a decimal comma.
            Threading.Thread.CurrentThread.CurrentCulture = New CultureInfo("pt-BR")
            frm.txtValorEmDolar.Text = "10,5"
            frm.txtValorEmReal.Text = ""
            CalculaConfirmandoTaxa(frm, "2,5")
            ' The result 10.5 × 2.5 = 26.25 is parsed and displayed with the pt-BR comma.
            Assert.Equal("26,25", frm.txtValorEmReal.Text)
        End Using
    End Sub

    <Fact>
    Public Sub NotasStatus_aprova_pela_media_ponderada()
        Using frm As New frmNotasStatus
            frm.Show()
            frm.txtNota1Sem.Text = "5"
            frm.txtNota2Sem.Text = "7"
            frm.btnCalcular.PerformClick()
            ' The weights are the same 0.4 and 0.6 as in NotasStatus, but the result is shown with
            ' two decimals.
            Assert.Equal("6.20", frm.txtMedia.Text)
            Assert.Equal("Aprovado(a)", frm.txtStatus.Text)

            frm.txtNota2Sem.Text = "6"
            frm.btnCalcular.PerformClick()
            Assert.Equal("5.60", frm.txtMedia.Text)
            ' Here 2 + 3.6 = 5.6 fails while 6.2 passes, so the pass mark lies between them.
            Assert.Equal("Reprovado(a)", frm.txtStatus.Text)

            frm.txtNota2Sem.Text = "7,5"
            frm.btnCalcular.PerformClick()
            Assert.Equal("6.50", frm.txtMedia.Text)
        End Using
    End Sub

    <Fact>
    Public Sub NotasFaltasStatus_reprova_acima_de_25_por_cento_de_faltas()
        Using frm As New frmNotasFaltasStatus
            frm.Show()
            frm.txtNota1Sem.Text = "5"
            frm.txtNota2Sem.Text = "7"
            frm.txtPercentualDeFaltas.Text = "30"
            frm.btnCalcular.PerformClick()
            Assert.Equal("6.20", frm.txtMedia.Text)
            Assert.Equal("Reprovado(a) por faltas", frm.txtStatus.Text)

            frm.txtPercentualDeFaltas.Text = "25"
            frm.btnCalcular.PerformClick()
            ' Exactly 25 per cent still passes; a rate just above it, 25,5 below, fails for
            ' absences.
            Assert.Equal("Aprovado(a)", frm.txtStatus.Text)

            frm.txtPercentualDeFaltas.Text = "25,5"
            frm.btnCalcular.PerformClick()
            Assert.Equal("Reprovado(a) por faltas", frm.txtStatus.Text)
        End Using
    End Sub

    <Fact>
    Public Sub Principal_abre_o_formulario_de_cada_menu_e_Sair_fecha_a_janela()
        Dim principal As New frmPrincipal
        principal.Show()

        ' This menu opens its form modally, so the click blocks until RespondeDialogo closes it.
        ' The menus in the loop return at once.
        Dim pagamento = RespondeDialogo(AddressOf principal.mnuPagamento.PerformClick, AddressOf Fecha)
        Assert.IsType(Of frmPagamento)(pagamento)

        ' Two menus, mnuNotasFaltasStatus and mnuStatusEscolar, both open frmNotasFaltasStatus.
        Dim menus As New Dictionary(Of MenuItem, Type) From {
            {principal.mnuConverteDolar, GetType(frmConverteDolar)},
            {principal.mnuConverteDolarVariavel, GetType(frmConverteDolarVariavel)},
            {principal.mnuNotasStatus, GetType(frmNotasStatus)},
            {principal.mnuNotasFaltasStatus, GetType(frmNotasFaltasStatus)},
            {principal.mnuStatusEscolar, GetType(frmNotasFaltasStatus)}}
        For Each menu In menus
            Dim antes = FormulariosVisiveis()
            menu.Key.PerformClick()
            ' Single demands exactly one new visible form per click, so each opened form is closed
            ' before the next click.
            Dim aberto = FormulariosVisiveis().Except(antes).Single()
            Assert.IsType(menu.Value, aberto)
            aberto.Close()
        Next

        principal.mnuSair.PerformClick()
        ' Sair closes the main window, and a modeless form closed that way is disposed, which is
        ' what this checks.
        Assert.True(principal.IsDisposed)
    End Sub

End Class
