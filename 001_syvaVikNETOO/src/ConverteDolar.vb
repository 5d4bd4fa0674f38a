''' <summary>
''' Holds one dollar amount and one real amount, and fills in whichever is zero from the other. The
''' parameterless conversion stores a fixed rate of 2.5 in the field. The overload uses its argument
''' instead, which shadows that field and leaves it unchanged. At 2.5, dollar 10 with real 0 gives
''' real 25, and real 25 with dollar 0 gives dollar 10. When both amounts are zero, or neither is,
''' nothing changes.
''' </summary>
Public Class ConverteDolar

    ' Atrubutos da classe
    Private dblValorEmDolar As Double
    Private dblValorEmReal As Double
    Private dblValorDoDolar As Double

    ' Metodos da classe
    Public Sub converteDolar()
        dblValorDoDolar = 2.5
        If (dblValorEmDolar <> 0) And (dblValorEmReal = 0) Then
            dblValorEmReal = dblValorEmDolar * dblValorDoDolar
        End If
        If (dblValorEmDolar = 0) And (dblValorEmReal <> 0) Then
            dblValorEmDolar = dblValorEmReal / dblValorDoDolar
        End If

    End Sub

    Public Sub converteDolar(ByVal dblValorDoDolar As Double)
        If (dblValorEmDolar <> 0) And (dblValorEmReal = 0) Then
            dblValorEmReal = dblValorEmDolar * dblValorDoDolar
        End If
        If (dblValorEmDolar = 0) And (dblValorEmReal <> 0) Then
            dblValorEmDolar = dblValorEmReal / dblValorDoDolar
        End If

    End Sub

    Public Sub setValorEmDolar(ByVal parValorEmDolar As Double)
        dblValorEmDolar = parValorEmDolar
    End Sub

    Public Sub setValorEmReal(ByVal parValorEmReal As Double)
        dblValorEmReal = parValorEmReal
    End Sub

    Public Function getValorEmDolar() As Double
        getValorEmDolar = dblValorEmDolar
    End Function

    Public Function getValorEmReal() As Double
        getValorEmReal = dblValorEmReal

    End Function

End Class
