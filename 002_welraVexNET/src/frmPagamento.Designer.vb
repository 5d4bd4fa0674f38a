<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class frmPagamento
    Inherits System.Windows.Forms.Form

    'Form substitui Dispose para limpar a lista de componentes.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents lblNumeroDePagamentos As System.Windows.Forms.Label
    Friend WithEvents btnSair As System.Windows.Forms.Button
    Friend WithEvents lblValorPrincipal As System.Windows.Forms.Label
    Friend WithEvents lblTaxa As System.Windows.Forms.Label
    Friend WithEvents txtValorPrincipal As System.Windows.Forms.TextBox
    Friend WithEvents txtTaxa As System.Windows.Forms.TextBox
    Friend WithEvents txtNumeroDePagamentos As System.Windows.Forms.TextBox
    Friend WithEvents btnCalcular As System.Windows.Forms.Button
    Friend WithEvents lblPagamento As System.Windows.Forms.Label
    Friend WithEvents txtPagamento As System.Windows.Forms.TextBox

    'O Windows Form Designer requer o procedimento abaixo
    'Você pode modificá-lo usando o Windows Form Designer. 
    'Não o modifique utilizando o editor de código.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.lblValorPrincipal = New System.Windows.Forms.Label()
        Me.lblTaxa = New System.Windows.Forms.Label()
        Me.lblNumeroDePagamentos = New System.Windows.Forms.Label()
        Me.txtValorPrincipal = New System.Windows.Forms.TextBox()
        Me.txtTaxa = New System.Windows.Forms.TextBox()
        Me.txtNumeroDePagamentos = New System.Windows.Forms.TextBox()
        Me.btnSair = New System.Windows.Forms.Button()
        Me.btnCalcular = New System.Windows.Forms.Button()
        Me.lblPagamento = New System.Windows.Forms.Label()
        Me.txtPagamento = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'lblValorPrincipal
        '
        Me.lblValorPrincipal.Location = New System.Drawing.Point(16, 24)
        Me.lblValorPrincipal.Name = "lblValorPrincipal"
        Me.lblValorPrincipal.Size = New System.Drawing.Size(128, 23)
        Me.lblValorPrincipal.TabIndex = 0
        Me.lblValorPrincipal.Text = "Valor Principal"
        Me.lblValorPrincipal.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblTaxa
        '
        Me.lblTaxa.Location = New System.Drawing.Point(16, 72)
        Me.lblTaxa.Name = "lblTaxa"
        Me.lblTaxa.Size = New System.Drawing.Size(128, 23)
        Me.lblTaxa.TabIndex = 1
        Me.lblTaxa.Text = "Taxa (% ao ano)"
        Me.lblTaxa.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblNumeroDePagamentos
        '
        Me.lblNumeroDePagamentos.Location = New System.Drawing.Point(16, 120)
        Me.lblNumeroDePagamentos.Name = "lblNumeroDePagamentos"
        Me.lblNumeroDePagamentos.Size = New System.Drawing.Size(128, 23)
        Me.lblNumeroDePagamentos.TabIndex = 2
        Me.lblNumeroDePagamentos.Text = "Número de pagamentos"
        Me.lblNumeroDePagamentos.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtValorPrincipal
        '
        Me.txtValorPrincipal.Location = New System.Drawing.Point(168, 24)
        Me.txtValorPrincipal.Name = "txtValorPrincipal"
        Me.txtValorPrincipal.Size = New System.Drawing.Size(136, 20)
        Me.txtValorPrincipal.TabIndex = 3
        Me.txtValorPrincipal.Text = ""
        '
        'txtTaxa
        '
        Me.txtTaxa.Location = New System.Drawing.Point(168, 72)
        Me.txtTaxa.Name = "txtTaxa"
        Me.txtTaxa.Size = New System.Drawing.Size(136, 20)
        Me.txtTaxa.TabIndex = 4
        Me.txtTaxa.Text = ""
        '
        'txtNumeroDePagamentos
        '
        Me.txtNumeroDePagamentos.Location = New System.Drawing.Point(168, 120)
        Me.txtNumeroDePagamentos.Name = "txtNumeroDePagamentos"
        Me.txtNumeroDePagamentos.Size = New System.Drawing.Size(136, 20)
        Me.txtNumeroDePagamentos.TabIndex = 5
        Me.txtNumeroDePagamentos.Text = ""
        '
        'btnSair
        '
        Me.btnSair.Location = New System.Drawing.Point(16, 160)
        Me.btnSair.Name = "btnSair"
        Me.btnSair.Size = New System.Drawing.Size(136, 23)
        Me.btnSair.TabIndex = 6
        Me.btnSair.Text = "&Sair"
        '
        'btnCalcular
        '
        Me.btnCalcular.Location = New System.Drawing.Point(168, 160)
        Me.btnCalcular.Name = "btnCalcular"
        Me.btnCalcular.Size = New System.Drawing.Size(136, 23)
        Me.btnCalcular.TabIndex = 7
        Me.btnCalcular.Text = "&Calcular"
        '
        'lblPagamento
        '
        Me.lblPagamento.Location = New System.Drawing.Point(16, 208)
        Me.lblPagamento.Name = "lblPagamento"
        Me.lblPagamento.Size = New System.Drawing.Size(128, 23)
        Me.lblPagamento.TabIndex = 8
        Me.lblPagamento.Text = "Pagamento"
        Me.lblPagamento.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtPagamento
        '
        Me.txtPagamento.Location = New System.Drawing.Point(168, 208)
        Me.txtPagamento.Name = "txtPagamento"
        Me.txtPagamento.Size = New System.Drawing.Size(136, 20)
        Me.txtPagamento.TabIndex = 9
        Me.txtPagamento.Text = ""
        '
        'frmPagamento
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(328, 273)
        Me.Controls.Add(Me.txtPagamento)
        Me.Controls.Add(Me.lblPagamento)
        Me.Controls.Add(Me.btnCalcular)
        Me.Controls.Add(Me.btnSair)
        Me.Controls.Add(Me.txtNumeroDePagamentos)
        Me.Controls.Add(Me.txtTaxa)
        Me.Controls.Add(Me.txtValorPrincipal)
        Me.Controls.Add(Me.lblNumeroDePagamentos)
        Me.Controls.Add(Me.lblTaxa)
        Me.Controls.Add(Me.lblValorPrincipal)
        Me.Name = "frmPagamento"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Pagamento"
        Me.ResumeLayout(False)

    End Sub

End Class
