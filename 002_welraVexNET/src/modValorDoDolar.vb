''' <summary>
''' Holds one shared dollar rate, zero until set, and one shared frmValorDoDolar instance.
''' </summary>
Module modValorDoDolar

    Public sngValorDoDolar As Single = 0
    Public frmDeclaraDolar As New frmValorDoDolar

End Module
