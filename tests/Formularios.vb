' Forms shown from parallel threads crash Mono, so the tests run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Friend Module Formularios

    ''' <summary>
    ''' The expected texts are written with "." as the decimal point.
    ''' </summary>
    Friend Sub FixaCultura()
        CultureInfo.DefaultThreadCurrentCulture = CultureInfo.InvariantCulture
        Threading.Thread.CurrentThread.CurrentCulture = CultureInfo.InvariantCulture
    End Sub

    Friend Function FormulariosVisiveis() As List(Of Form)
        Return Application.OpenForms.Cast(Of Form)().Where(Function(f) f.Visible).ToList()
    End Function

    ''' <summary>
    ''' Runs acao and answers with responde the first form that it shows modally, as a user
    ''' would; a timer started before acao ticks inside the dialog's message loop. Returns that
    ''' form, or Nothing when acao showed none.
    ''' </summary>
    Friend Function RespondeDialogo(acao As Action, responde As Action(Of Form)) As Form
        Dim antes = FormulariosVisiveis()
        Dim dialogo As Form = Nothing
        Dim relogio As New Timer With {.Interval = 100}
        AddHandler relogio.Tick,
            Sub()
                Dim novo = FormulariosVisiveis().Except(antes).FirstOrDefault()
                If novo IsNot Nothing Then
                    relogio.Stop()
                    dialogo = novo
                    responde(novo)
                End If
            End Sub
        relogio.Start()
        acao()
        relogio.Dispose()
        Return dialogo
    End Function

    Friend Sub Fecha(dialogo As Form)
        dialogo.Close()
    End Sub

End Module
