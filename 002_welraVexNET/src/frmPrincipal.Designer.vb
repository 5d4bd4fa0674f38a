<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmPrincipal
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    Friend WithEvents mnuCalculadoras As System.Windows.Forms.MenuItem
    Friend WithEvents mnuPagamento As System.Windows.Forms.MenuItem
    Friend WithEvents mnuConverteDolar As System.Windows.Forms.MenuItem
    Friend WithEvents mnuConverteDolarVariavel As System.Windows.Forms.MenuItem
    Friend WithEvents mnuPrincipal As System.Windows.Forms.MainMenu
    Friend WithEvents mnuStatusEscolar As System.Windows.Forms.MenuItem
    Friend WithEvents mnuSair As System.Windows.Forms.MenuItem
    Friend WithEvents mnuNotasStatus As System.Windows.Forms.MenuItem
    Friend WithEvents mnuNotasFaltasStatus As System.Windows.Forms.MenuItem
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.mnuPrincipal = New System.Windows.Forms.MainMenu
        Me.mnuCalculadoras = New System.Windows.Forms.MenuItem
        Me.mnuPagamento = New System.Windows.Forms.MenuItem
        Me.mnuConverteDolar = New System.Windows.Forms.MenuItem
        Me.mnuConverteDolarVariavel = New System.Windows.Forms.MenuItem
        Me.mnuStatusEscolar = New System.Windows.Forms.MenuItem
        Me.mnuNotasStatus = New System.Windows.Forms.MenuItem
        Me.mnuNotasFaltasStatus = New System.Windows.Forms.MenuItem
        Me.mnuSair = New System.Windows.Forms.MenuItem
        '
        'mnuPrincipal
        '
        Me.mnuPrincipal.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuCalculadoras, Me.mnuStatusEscolar, Me.mnuSair})
        '
        'mnuCalculadoras
        '
        Me.mnuCalculadoras.Index = 0
        Me.mnuCalculadoras.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuPagamento, Me.mnuConverteDolar, Me.mnuConverteDolarVariavel})
        Me.mnuCalculadoras.Text = "&Calculadoras"
        '
        'mnuPagamento
        '
        Me.mnuPagamento.Index = 0
        Me.mnuPagamento.Text = "&Pagamento"
        '
        'mnuConverteDolar
        '
        Me.mnuConverteDolar.Index = 1
        Me.mnuConverteDolar.Text = "&Converte Dólar"
        '
        'mnuConverteDolarVariavel
        '
        Me.mnuConverteDolarVariavel.Index = 2
        Me.mnuConverteDolarVariavel.Text = "Converte Dólar &Variável"
        '
        'mnuStatusEscolar
        '
        Me.mnuStatusEscolar.Index = 1
        Me.mnuStatusEscolar.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuNotasStatus, Me.mnuNotasFaltasStatus})
        Me.mnuStatusEscolar.Text = "S&tatus"
        '
        'mnuNotasStatus
        '
        Me.mnuNotasStatus.Index = 0
        Me.mnuNotasStatus.Text = "&Notas Status"
        '
        'mnuNotasFaltasStatus
        '
        Me.mnuNotasFaltasStatus.Index = 1
        Me.mnuNotasFaltasStatus.Text = "Notas &Faltas Status"
        '
        'mnuSair
        '
        Me.mnuSair.Index = 2
        Me.mnuSair.Text = "&Sair"
        '
        'frmPrincipal
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(292, 273)
        Me.Menu = Me.mnuPrincipal
        Me.MinimizeBox = False
        Me.Name = "frmPrincipal"
        Me.Text = "Principal"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized

    End Sub

End Class
