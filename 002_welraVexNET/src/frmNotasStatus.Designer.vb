<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class frmNotasStatus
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

    Friend WithEvents lblNoat1Sem As System.Windows.Forms.Label
    Friend WithEvents lblNoat2Sem As System.Windows.Forms.Label
    Friend WithEvents lblMedia As System.Windows.Forms.Label
    Friend WithEvents lblStatus As System.Windows.Forms.Label
    Friend WithEvents txtNota1Sem As System.Windows.Forms.TextBox
    Friend WithEvents txtNota2Sem As System.Windows.Forms.TextBox
    Friend WithEvents txtMedia As System.Windows.Forms.TextBox
    Friend WithEvents txtStatus As System.Windows.Forms.TextBox
    Friend WithEvents btnSair As System.Windows.Forms.Button
    Friend WithEvents btnCalcular As System.Windows.Forms.Button
    Friend WithEvents lblPercentualDeFaltas As System.Windows.Forms.Label
    Friend WithEvents txtPercentualDeFaltas As System.Windows.Forms.TextBox

    'O Windows Form Designer requer o procedimento abaixo
    'Você pode modificá-lo usando o Windows Form Designer. 
    'Não o modifique utilizando o editor de código.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.lblNoat1Sem = New System.Windows.Forms.Label()
        Me.lblNoat2Sem = New System.Windows.Forms.Label()
        Me.lblMedia = New System.Windows.Forms.Label()
        Me.lblStatus = New System.Windows.Forms.Label()
        Me.txtNota1Sem = New System.Windows.Forms.TextBox()
        Me.txtNota2Sem = New System.Windows.Forms.TextBox()
        Me.txtMedia = New System.Windows.Forms.TextBox()
        Me.txtStatus = New System.Windows.Forms.TextBox()
        Me.btnSair = New System.Windows.Forms.Button()
        Me.btnCalcular = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'lblNoat1Sem
        '
        Me.lblNoat1Sem.Location = New System.Drawing.Point(8, 16)
        Me.lblNoat1Sem.Name = "lblNoat1Sem"
        Me.lblNoat1Sem.Size = New System.Drawing.Size(152, 24)
        Me.lblNoat1Sem.TabIndex = 0
        Me.lblNoat1Sem.Text = "Nota do primeiro semestre"
        Me.lblNoat1Sem.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblNoat2Sem
        '
        Me.lblNoat2Sem.Location = New System.Drawing.Point(8, 56)
        Me.lblNoat2Sem.Name = "lblNoat2Sem"
        Me.lblNoat2Sem.Size = New System.Drawing.Size(152, 24)
        Me.lblNoat2Sem.TabIndex = 1
        Me.lblNoat2Sem.Text = "Nota do segundo semestre"
        Me.lblNoat2Sem.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblMedia
        '
        Me.lblMedia.Location = New System.Drawing.Point(8, 184)
        Me.lblMedia.Name = "lblMedia"
        Me.lblMedia.Size = New System.Drawing.Size(152, 24)
        Me.lblMedia.TabIndex = 2
        Me.lblMedia.Text = "Média"
        Me.lblMedia.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblStatus
        '
        Me.lblStatus.Location = New System.Drawing.Point(8, 224)
        Me.lblStatus.Name = "lblStatus"
        Me.lblStatus.Size = New System.Drawing.Size(152, 24)
        Me.lblStatus.TabIndex = 3
        Me.lblStatus.Text = "Status"
        Me.lblStatus.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtNota1Sem
        '
        Me.txtNota1Sem.Location = New System.Drawing.Point(176, 16)
        Me.txtNota1Sem.Name = "txtNota1Sem"
        Me.txtNota1Sem.Size = New System.Drawing.Size(104, 20)
        Me.txtNota1Sem.TabIndex = 4
        Me.txtNota1Sem.Text = ""
        '
        'txtNota2Sem
        '
        Me.txtNota2Sem.Location = New System.Drawing.Point(176, 56)
        Me.txtNota2Sem.Name = "txtNota2Sem"
        Me.txtNota2Sem.Size = New System.Drawing.Size(104, 20)
        Me.txtNota2Sem.TabIndex = 5
        Me.txtNota2Sem.Text = ""
        '
        'txtMedia
        '
        Me.txtMedia.Location = New System.Drawing.Point(176, 184)
        Me.txtMedia.Name = "txtMedia"
        Me.txtMedia.Size = New System.Drawing.Size(104, 20)
        Me.txtMedia.TabIndex = 6
        Me.txtMedia.Text = ""
        '
        'txtStatus
        '
        Me.txtStatus.Location = New System.Drawing.Point(176, 224)
        Me.txtStatus.Name = "txtStatus"
        Me.txtStatus.Size = New System.Drawing.Size(104, 20)
        Me.txtStatus.TabIndex = 7
        Me.txtStatus.Text = ""
        '
        'btnSair
        '
        Me.btnSair.Location = New System.Drawing.Point(32, 112)
        Me.btnSair.Name = "btnSair"
        Me.btnSair.Size = New System.Drawing.Size(96, 24)
        Me.btnSair.TabIndex = 8
        Me.btnSair.Text = "&Sair"
        '
        'btnCalcular
        '
        Me.btnCalcular.Location = New System.Drawing.Point(160, 112)
        Me.btnCalcular.Name = "btnCalcular"
        Me.btnCalcular.Size = New System.Drawing.Size(96, 24)
        Me.btnCalcular.TabIndex = 9
        Me.btnCalcular.Text = "&Calcular"
        '
        'frmNotasStatus
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(292, 273)
        Me.Controls.Add(Me.btnCalcular)
        Me.Controls.Add(Me.btnSair)
        Me.Controls.Add(Me.txtStatus)
        Me.Controls.Add(Me.txtMedia)
        Me.Controls.Add(Me.txtNota2Sem)
        Me.Controls.Add(Me.txtNota1Sem)
        Me.Controls.Add(Me.lblStatus)
        Me.Controls.Add(Me.lblMedia)
        Me.Controls.Add(Me.lblNoat2Sem)
        Me.Controls.Add(Me.lblNoat1Sem)
        Me.Name = "frmNotasStatus"
        Me.Text = "Notas Status"
        Me.ResumeLayout(False)

    End Sub

End Class
