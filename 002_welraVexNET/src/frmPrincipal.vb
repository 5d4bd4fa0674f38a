' Main menu form in which every menu handler builds a new instance of the chosen form, so repeated
' clicks open fresh copies rather than reusing one. The payment form is shown with ShowDialog,
' which blocks this menu until it closes. The dollar-conversion and grades forms use Show, so
' several can stay open beside the menu at once. Both status menu items open the same
' frmNotasFaltasStatus form. The exit item closes only this form, and the constructor calls
' InitializeComponent before anything else.
Partial Public Class frmPrincipal

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Private Sub mnuPagamento_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuPagamento.Click
        Dim frmCalculaPagamento As New frmPagamento

        frmCalculaPagamento.ShowDialog()
    End Sub

    Private Sub mnuConverteDolar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuConverteDolar.Click
        Dim frmDolarFixo As New frmConverteDolar

        frmDolarFixo.Show()
    End Sub

    Private Sub mnuConverteDolarVariavel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuConverteDolarVariavel.Click
        Dim frmDolarVariavel As New frmConverteDolarVariavel

        frmDolarVariavel.Show()
    End Sub

    Private Sub mnuSair_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuSair.Click
        Me.Close()
    End Sub

    Private Sub mnuNotasStatus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuNotasStatus.Click
        Dim frmNotasSemFaltas As New frmNotasStatus

        frmNotasSemFaltas.Show()
    End Sub

    Private Sub mnuNotasFaltasStatus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuNotasFaltasStatus.Click
        Dim frmNotasComFaltas As New frmNotasFaltasStatus

        frmNotasComFaltas.Show()
    End Sub

    Private Sub mnuStatusEscolar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuStatusEscolar.Click
        Dim frmStatusEscolar As New frmNotasFaltasStatus

        frmStatusEscolar.Show()
    End Sub

End Class
