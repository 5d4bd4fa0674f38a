<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmValorDoDolar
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
    Friend WithEvents lblValorDoDolar As System.Windows.Forms.Label
    Friend WithEvents txtValorDoDolar As System.Windows.Forms.TextBox
    Friend WithEvents btnOk As System.Windows.Forms.Button
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.lblValorDoDolar = New System.Windows.Forms.Label
        Me.txtValorDoDolar = New System.Windows.Forms.TextBox
        Me.btnOk = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'lblValorDoDolar
        '
        Me.lblValorDoDolar.Location = New System.Drawing.Point(8, 7)
        Me.lblValorDoDolar.Name = "lblValorDoDolar"
        Me.lblValorDoDolar.Size = New System.Drawing.Size(80, 23)
        Me.lblValorDoDolar.TabIndex = 0
        Me.lblValorDoDolar.Text = "Valor do Dólar"
        Me.lblValorDoDolar.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtValorDoDolar
        '
        Me.txtValorDoDolar.Location = New System.Drawing.Point(104, 8)
        Me.txtValorDoDolar.Name = "txtValorDoDolar"
        Me.txtValorDoDolar.TabIndex = 1
        Me.txtValorDoDolar.Text = ""
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(104, 40)
        Me.btnOk.Name = "btnOk"
        Me.btnOk.Size = New System.Drawing.Size(104, 23)
        Me.btnOk.TabIndex = 2
        Me.btnOk.Text = "Ok"
        '
        'frmValorDoDolar
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(218, 79)
        Me.Controls.Add(Me.btnOk)
        Me.Controls.Add(Me.txtValorDoDolar)
        Me.Controls.Add(Me.lblValorDoDolar)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmValorDoDolar"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Confirme valor do Dólar"
        Me.ResumeLayout(False)

    End Sub

End Class
