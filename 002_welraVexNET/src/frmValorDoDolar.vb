Partial Public Class frmValorDoDolar

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        ' A decimal comma is read as a period: "5.20" and "5,20" both give 5.2.
        sngValorDoDolar = Val(txtValorDoDolar.Text.Replace(",", "."))
        frmDeclaraDolar.Close()
    End Sub
End Class
