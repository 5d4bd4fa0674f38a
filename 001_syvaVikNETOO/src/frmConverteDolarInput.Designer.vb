<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmConverteDolarInput
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.btnSair = New System.Windows.Forms.Button
        Me.btnCalcular = New System.Windows.Forms.Button
        Me.txtValorEmReal = New System.Windows.Forms.TextBox
        Me.txtValorEmDolar = New System.Windows.Forms.TextBox
        Me.lblValorEmReal = New System.Windows.Forms.Label
        Me.lblValorEmDolar = New System.Windows.Forms.Label
        Me.chkConfirmaSolicitaValorDoDolar = New System.Windows.Forms.CheckBox
        Me.SuspendLayout()
        '
        'btnSair
        '
        Me.btnSair.Location = New System.Drawing.Point(25, 189)
        Me.btnSair.Name = "btnSair"
        Me.btnSair.Size = New System.Drawing.Size(112, 23)
        Me.btnSair.TabIndex = 11
        Me.btnSair.Text = "&Sair"
        '
        'btnCalcular
        '
        Me.btnCalcular.Location = New System.Drawing.Point(158, 189)
        Me.btnCalcular.Name = "btnCalcular"
        Me.btnCalcular.Size = New System.Drawing.Size(112, 23)
        Me.btnCalcular.TabIndex = 10
        Me.btnCalcular.Text = "&Calcular"
        '
        'txtValorEmReal
        '
        Me.txtValorEmReal.Location = New System.Drawing.Point(158, 125)
        Me.txtValorEmReal.Name = "txtValorEmReal"
        Me.txtValorEmReal.Size = New System.Drawing.Size(112, 20)
        Me.txtValorEmReal.TabIndex = 9
        '
        'txtValorEmDolar
        '
        Me.txtValorEmDolar.Location = New System.Drawing.Point(158, 61)
        Me.txtValorEmDolar.Name = "txtValorEmDolar"
        Me.txtValorEmDolar.Size = New System.Drawing.Size(112, 20)
        Me.txtValorEmDolar.TabIndex = 8
        '
        'lblValorEmReal
        '
        Me.lblValorEmReal.Location = New System.Drawing.Point(22, 125)
        Me.lblValorEmReal.Name = "lblValorEmReal"
        Me.lblValorEmReal.Size = New System.Drawing.Size(112, 23)
        Me.lblValorEmReal.TabIndex = 7
        Me.lblValorEmReal.Text = "Valor em Real"
        Me.lblValorEmReal.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblValorEmDolar
        '
        Me.lblValorEmDolar.Location = New System.Drawing.Point(22, 61)
        Me.lblValorEmDolar.Name = "lblValorEmDolar"
        Me.lblValorEmDolar.Size = New System.Drawing.Size(112, 23)
        Me.lblValorEmDolar.TabIndex = 6
        Me.lblValorEmDolar.Text = "Valor em Dolar"
        Me.lblValorEmDolar.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'chkConfirmaSolicitaValorDoDolar
        '
        Me.chkConfirmaSolicitaValorDoDolar.AutoSize = True
        Me.chkConfirmaSolicitaValorDoDolar.Checked = True
        Me.chkConfirmaSolicitaValorDoDolar.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkConfirmaSolicitaValorDoDolar.Location = New System.Drawing.Point(22, 232)
        Me.chkConfirmaSolicitaValorDoDolar.Name = "chkConfirmaSolicitaValorDoDolar"
        Me.chkConfirmaSolicitaValorDoDolar.Size = New System.Drawing.Size(173, 17)
        Me.chkConfirmaSolicitaValorDoDolar.TabIndex = 12
        Me.chkConfirmaSolicitaValorDoDolar.Text = "Solicita/Confirma valor do dolar"
        Me.chkConfirmaSolicitaValorDoDolar.UseVisualStyleBackColor = True
        '
        'frmConverteDolarInput
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(292, 273)
        Me.Controls.Add(Me.chkConfirmaSolicitaValorDoDolar)
        Me.Controls.Add(Me.btnSair)
        Me.Controls.Add(Me.btnCalcular)
        Me.Controls.Add(Me.txtValorEmReal)
        Me.Controls.Add(Me.txtValorEmDolar)
        Me.Controls.Add(Me.lblValorEmReal)
        Me.Controls.Add(Me.lblValorEmDolar)
        Me.Name = "frmConverteDolarInput"
        Me.Text = "frmConverteDolarInput"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnSair As System.Windows.Forms.Button
    Friend WithEvents btnCalcular As System.Windows.Forms.Button
    Friend WithEvents txtValorEmReal As System.Windows.Forms.TextBox
    Friend WithEvents txtValorEmDolar As System.Windows.Forms.TextBox
    Friend WithEvents lblValorEmReal As System.Windows.Forms.Label
    Friend WithEvents lblValorEmDolar As System.Windows.Forms.Label
    Friend WithEvents chkConfirmaSolicitaValorDoDolar As System.Windows.Forms.CheckBox
End Class
