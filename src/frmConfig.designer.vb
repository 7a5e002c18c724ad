<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmConfig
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
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.txtServidor = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.ckAlertaSenhas = New System.Windows.Forms.CheckBox
        Me.ckAvaliacao = New System.Windows.Forms.CheckBox
        Me.btSenha = New System.Windows.Forms.Button
        Me.cbGuiche = New System.Windows.Forms.ComboBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.txtRefresh = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.btOk = New System.Windows.Forms.Button
        Me.btCancelar = New System.Windows.Forms.Button
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.txtPortTcp = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.txtServidor)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Location = New System.Drawing.Point(13, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(328, 55)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Comunicação"
        '
        'txtServidor
        '
        Me.txtServidor.Location = New System.Drawing.Point(61, 20)
        Me.txtServidor.Name = "txtServidor"
        Me.txtServidor.Size = New System.Drawing.Size(261, 20)
        Me.txtServidor.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(10, 25)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(52, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Servidor: "
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.ckAlertaSenhas)
        Me.GroupBox2.Controls.Add(Me.ckAvaliacao)
        Me.GroupBox2.Controls.Add(Me.btSenha)
        Me.GroupBox2.Controls.Add(Me.cbGuiche)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 73)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(329, 106)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Opções"
        '
        'ckAlertaSenhas
        '
        Me.ckAlertaSenhas.AutoSize = True
        Me.ckAlertaSenhas.Location = New System.Drawing.Point(20, 73)
        Me.ckAlertaSenhas.Name = "ckAlertaSenhas"
        Me.ckAlertaSenhas.Size = New System.Drawing.Size(107, 17)
        Me.ckAlertaSenhas.TabIndex = 4
        Me.ckAlertaSenhas.Text = "Alerta de Senhas"
        Me.ckAlertaSenhas.UseVisualStyleBackColor = True
        '
        'ckAvaliacao
        '
        Me.ckAvaliacao.AutoSize = True
        Me.ckAvaliacao.Location = New System.Drawing.Point(19, 50)
        Me.ckAvaliacao.Name = "ckAvaliacao"
        Me.ckAvaliacao.Size = New System.Drawing.Size(150, 17)
        Me.ckAvaliacao.TabIndex = 3
        Me.ckAvaliacao.Text = "Avaliação de Atendimento"
        Me.ckAvaliacao.UseVisualStyleBackColor = True
        '
        'btSenha
        '
        Me.btSenha.Location = New System.Drawing.Point(197, 16)
        Me.btSenha.Name = "btSenha"
        Me.btSenha.Size = New System.Drawing.Size(126, 22)
        Me.btSenha.TabIndex = 2
        Me.btSenha.Text = "Alterar Senha"
        Me.btSenha.UseVisualStyleBackColor = True
        '
        'cbGuiche
        '
        Me.cbGuiche.FormattingEnabled = True
        Me.cbGuiche.Location = New System.Drawing.Point(119, 16)
        Me.cbGuiche.Name = "cbGuiche"
        Me.cbGuiche.Size = New System.Drawing.Size(45, 21)
        Me.cbGuiche.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(16, 21)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(99, 13)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "Número do Guichê:"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.txtRefresh)
        Me.GroupBox3.Controls.Add(Me.Label3)
        Me.GroupBox3.Location = New System.Drawing.Point(14, 185)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(327, 53)
        Me.GroupBox3.TabIndex = 2
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Tempo de Refresh da Tela"
        '
        'txtRefresh
        '
        Me.txtRefresh.Location = New System.Drawing.Point(138, 21)
        Me.txtRefresh.MaxLength = 2
        Me.txtRefresh.Name = "txtRefresh"
        Me.txtRefresh.Size = New System.Drawing.Size(47, 20)
        Me.txtRefresh.TabIndex = 1
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(15, 27)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(115, 13)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "Tempo (em segundos):"
        '
        'btOk
        '
        Me.btOk.Location = New System.Drawing.Point(14, 306)
        Me.btOk.Name = "btOk"
        Me.btOk.Size = New System.Drawing.Size(107, 32)
        Me.btOk.TabIndex = 3
        Me.btOk.Text = "OK"
        Me.btOk.UseVisualStyleBackColor = True
        '
        'btCancelar
        '
        Me.btCancelar.Location = New System.Drawing.Point(234, 306)
        Me.btCancelar.Name = "btCancelar"
        Me.btCancelar.Size = New System.Drawing.Size(107, 31)
        Me.btCancelar.TabIndex = 4
        Me.btCancelar.Text = "Cancelar"
        Me.btCancelar.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.txtPortTcp)
        Me.GroupBox4.Controls.Add(Me.Label4)
        Me.GroupBox4.Location = New System.Drawing.Point(14, 244)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(327, 53)
        Me.GroupBox4.TabIndex = 5
        Me.GroupBox4.TabStop = False
        '
        'txtPortTcp
        '
        Me.txtPortTcp.Location = New System.Drawing.Point(138, 21)
        Me.txtPortTcp.MaxLength = 6
        Me.txtPortTcp.Name = "txtPortTcp"
        Me.txtPortTcp.Size = New System.Drawing.Size(47, 20)
        Me.txtPortTcp.TabIndex = 1
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(15, 27)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(64, 13)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "PORT TCP:"
        '
        'frmConfig
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(353, 350)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.btCancelar)
        Me.Controls.Add(Me.btOk)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmConfig"
        Me.Text = "Configurações"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents txtServidor As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents btSenha As System.Windows.Forms.Button
    Friend WithEvents cbGuiche As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtRefresh As System.Windows.Forms.TextBox
    Friend WithEvents btOk As System.Windows.Forms.Button
    Friend WithEvents btCancelar As System.Windows.Forms.Button
    Friend WithEvents ckAvaliacao As System.Windows.Forms.CheckBox
    Friend WithEvents ckAlertaSenhas As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents txtPortTcp As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
End Class
