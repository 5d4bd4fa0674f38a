<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmConverteDolar
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents lblValorEmDolar As System.Windows.Forms.Label
    Friend WithEvents lblValorEmReal As System.Windows.Forms.Label
    Friend WithEvents txtValorEmDolar As System.Windows.Forms.TextBox
    Friend WithEvents txtValorEmReal As System.Windows.Forms.TextBox
    Friend WithEvents btnCalcular As System.Windows.Forms.Button
    Friend WithEvents btnSair As System.Windows.Forms.Button
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblValorEmDolar = New System.Windows.Forms.Label
        Me.lblValorEmReal = New System.Windows.Forms.Label
        Me.txtValorEmDolar = New System.Windows.Forms.TextBox
        Me.txtValorEmReal = New System.Windows.Forms.TextBox
        Me.btnCalcular = New System.Windows.Forms.Button
        Me.btnSair = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'lblValorEmDolar
        '
        Me.lblValorEmDolar.Location = New System.Drawing.Point(32, 48)
        Me.lblValorEmDolar.Name = "lblValorEmDolar"
        Me.lblValorEmDolar.Size = New System.Drawing.Size(112, 23)
        Me.lblValorEmDolar.TabIndex = 0
        Me.lblValorEmDolar.Text = "Valor em Dolar"
        Me.lblValorEmDolar.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblValorEmReal
        '
        Me.lblValorEmReal.Location = New System.Drawing.Point(32, 112)
        Me.lblValorEmReal.Name = "lblValorEmReal"
        Me.lblValorEmReal.Size = New System.Drawing.Size(112, 23)
        Me.lblValorEmReal.TabIndex = 1
        Me.lblValorEmReal.Text = "Valor em Real"
        Me.lblValorEmReal.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtValorEmDolar
        '
        Me.txtValorEmDolar.Location = New System.Drawing.Point(168, 48)
        Me.txtValorEmDolar.Name = "txtValorEmDolar"
        Me.txtValorEmDolar.Size = New System.Drawing.Size(112, 20)
        Me.txtValorEmDolar.TabIndex = 2
        Me.txtValorEmDolar.Text = ""
        '
        'txtValorEmReal
        '
        Me.txtValorEmReal.Location = New System.Drawing.Point(168, 112)
        Me.txtValorEmReal.Name = "txtValorEmReal"
        Me.txtValorEmReal.Size = New System.Drawing.Size(112, 20)
        Me.txtValorEmReal.TabIndex = 3
        Me.txtValorEmReal.Text = ""
        '
        'btnCalcular
        '
        Me.btnCalcular.Location = New System.Drawing.Point(168, 176)
        Me.btnCalcular.Name = "btnCalcular"
        Me.btnCalcular.Size = New System.Drawing.Size(112, 23)
        Me.btnCalcular.TabIndex = 4
        Me.btnCalcular.Text = "&Calcular"
        '
        'btnSair
        '
        Me.btnSair.Location = New System.Drawing.Point(32, 176)
        Me.btnSair.Name = "btnSair"
        Me.btnSair.Size = New System.Drawing.Size(112, 23)
        Me.btnSair.TabIndex = 5
        Me.btnSair.Text = "&Sair"
        '
        'frmConverteDolar
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(320, 273)
        Me.Controls.Add(Me.btnSair)
        Me.Controls.Add(Me.btnCalcular)
        Me.Controls.Add(Me.txtValorEmReal)
        Me.Controls.Add(Me.txtValorEmDolar)
        Me.Controls.Add(Me.lblValorEmReal)
        Me.Controls.Add(Me.lblValorEmDolar)
        Me.Name = "frmConverteDolar"
        Me.Text = "Converte Dólar"
        Me.ResumeLayout(False)

    End Sub

End Class
