''' <summary>
''' Holds two semester grades and an absence percentage, then turns them into a weighted average and
''' a pass or fail label. Call the setters, then calculaMedia, then defineStatus: defineStatus reads
''' the average stored by calculaMedia, so calling it first judges an average of 0.
''' </summary>
Public Class NotasStatus
    Private dblNota1Sem As Double
    Private dblNota2Sem As Double
    Private dblPercentualDeFaltas As Double
    Private dblMedia As Double
    Private strStatus As String

    Sub setNota1Sem(ByVal parNota1Sem As Double)

        dblNota1Sem = parNota1Sem

    End Sub

    Sub setNota2Sem(ByVal parNota2Sem As Double)

        dblNota2Sem = parNota2Sem

    End Sub

    ''' <summary>
    ''' defineStatus compares this value with 25, so pass a percentage such as 30, not a fraction
    ''' such as 0.3.
    ''' </summary>
    Sub setPercentualDeFaltas(ByVal parPercentualDeFaltas As Double)

        dblPercentualDeFaltas = parPercentualDeFaltas

    End Sub

    Function calculaMedia()

        ' Weights 40% and 60%: grades 5 and 7 give (20 + 42) / 10 = 6.2, a pass.
        dblMedia = (4 * dblNota1Sem + 6 * dblNota2Sem) / 10

        Return dblMedia

    End Function

    Function defineStatus()

        ' Absence above 25 percent fails the student whatever the average.
        If (dblPercentualDeFaltas > 25) Then
            strStatus = "Reprovado(a) por faltas"
        Else
            ' An average of exactly 6 passes.
            If (dblMedia >= 6) Then
                strStatus = "Aprovado(a)"
            Else
                strStatus = "Reprovado(a)"
            End If
        End If

        Return strStatus

    End Function
End Class
