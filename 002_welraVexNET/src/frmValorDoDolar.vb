Partial Public Class frmValorDoDolar

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        ' Val stops at the first non-numeric character: "5.20" gives 5.2, "5,20" gives 5.
        sngValorDoDolar = Val(txtValorDoDolar.Text)
        frmDeclaraDolar.Close()
    End Sub
End Class
