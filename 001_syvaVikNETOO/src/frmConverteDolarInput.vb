' Reads the two amounts typed on the form, lets the conversion class fill in whichever one is
' missing, and writes both back to the boxes. A calculation needs exactly one nonzero amount;
' otherwise a warning is shown and nothing is converted. When the checkbox is ticked, the user is
' asked for the rate, and that rate is remembered for the next prompt. When it is not ticked, the
' class's fixed rate is used.
Option Strict Off
Option Explicit On
Public Class frmConverteDolarInput
    Private objConverteDolar As New ConverteDolar
    ''' <summary>
    ''' Kept between clicks so that the rate prompt offers the previous entry.
    ''' </summary>
    Private dblValorDoDolar As Double


    Private Sub frmConverteDolarInput_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub btnCalcular_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalcular.Click

        ' Val accepts only a dot as the decimal mark, so the comma is swapped first and "2,5"
        ' gives 2.5. Empty text gives 0, which means the amount was not given.
        objConverteDolar.setValorEmDolar(Val(txtValorEmDolar.Text.Replace(",", ".")))
        objConverteDolar.setValorEmReal(Val(txtValorEmReal.Text.Replace(",", ".")))

        ' Consistir
        If (objConverteDolar.getValorEmDolar = 0) And (objConverteDolar.getValorEmReal = 0) Then
            MessageBox.Show("Não é possível executar o cálculo sem um dos dois valores", "Atenção", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        Else
            If (objConverteDolar.getValorEmDolar <> 0) And (objConverteDolar.getValorEmReal <> 0) Then
                MessageBox.Show("Não é possível executar o cálculo com dois valores", "Atenção", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Else
                If chkConfirmaSolicitaValorDoDolar.Checked Then
                    ' The prompt offers the last rate typed, which is zero on first use, in the
                    ' current culture. Text that does not start with a number gives 0.
                    dblValorDoDolar = Val(InputBox("Digite o Valor Atual do Dolar", "Valor do Dolar", dblValorDoDolar).Replace(",", "."))
                    objConverteDolar.converteDolar(dblValorDoDolar)
                Else
                    objConverteDolar.converteDolar()
                End If
            End If
        End If

        ' Runs even after a warning, so the boxes then show the parsed values; for example, "abc"
        ' comes back as 0.
        txtValorEmDolar.Text = objConverteDolar.getValorEmDolar
        txtValorEmReal.Text = objConverteDolar.getValorEmReal

    End Sub

    Private Sub btnSair_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSair.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Clearing both boxes on focus leaves only the newly typed amount nonzero for the next
    ''' calculation.
    ''' </summary>
    Private Sub txtValorEmDolar_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtValorEmDolar.GotFocus
        txtValorEmDolar.Text = ""
        txtValorEmReal.Text = ""
    End Sub

    Private Sub txtValorEmReal_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtValorEmReal.GotFocus
        txtValorEmDolar.Text = ""
        txtValorEmReal.Text = ""
    End Sub

    Private Sub frmConverteDolarOO_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        dblValorDoDolar = 0
    End Sub

    Private Sub lblValorEmDolar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblValorEmDolar.Click

    End Sub

    Private Sub lblValorEmReal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblValorEmReal.Click

    End Sub

    Private Sub txtValorEmDolar_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtValorEmDolar.TextChanged

    End Sub

    Private Sub txtValorEmReal_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtValorEmReal.TextChanged

    End Sub
End Class
