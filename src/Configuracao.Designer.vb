<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Configuracao
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Configuracao))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Idioma = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Moeda = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.chkSenha = New System.Windows.Forms.CheckBox()
        Me.chkLogin = New System.Windows.Forms.CheckBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.NomeWelletix = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.idApp = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.btnAtualizacao = New System.Windows.Forms.Button()
        Me.btnEnviar = New System.Windows.Forms.Button()
        Me.Mensagem = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Referencia = New System.Windows.Forms.ComboBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Email = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Nome = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.chkAtualizacao = New System.Windows.Forms.CheckBox()
        Me.btnSair = New System.Windows.Forms.Button()
        Me.btnSalvar = New System.Windows.Forms.Button()
        Me.Acao = New System.Windows.Forms.Label()
        Me.Enviado = New System.Windows.Forms.Label()
        Me.idServer = New System.Windows.Forms.Label()
        Me.Versao = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Idioma)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Moeda)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.chkSenha)
        Me.GroupBox1.Controls.Add(Me.chkLogin)
        Me.GroupBox1.Location = New System.Drawing.Point(22, 50)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(469, 117)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Ao abrir o Welletix..."
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Red
        Me.Label3.Location = New System.Drawing.Point(229, 77)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(200, 13)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "Em fase de desenvolvimento, aguarde ..."
        '
        'Idioma
        '
        Me.Idioma.FormattingEnabled = True
        Me.Idioma.Items.AddRange(New Object() {"Portugues - BR", "Ingles - US", "Espanhol - ES"})
        Me.Idioma.Location = New System.Drawing.Point(117, 77)
        Me.Idioma.Name = "Idioma"
        Me.Idioma.Size = New System.Drawing.Size(105, 21)
        Me.Idioma.TabIndex = 4
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(18, 77)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(93, 13)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Idioma do Welletix:"
        '
        'Moeda
        '
        Me.Moeda.FormattingEnabled = True
        Me.Moeda.Items.AddRange(New Object() {"R$", "U$", "€"})
        Me.Moeda.Location = New System.Drawing.Point(117, 49)
        Me.Moeda.Name = "Moeda"
        Me.Moeda.Size = New System.Drawing.Size(105, 21)
        Me.Moeda.TabIndex = 3
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(29, 52)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(82, 13)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Tipo da Moeda:"
        '
        'chkSenha
        '
        Me.chkSenha.AutoSize = True
        Me.chkSenha.Enabled = False
        Me.chkSenha.Location = New System.Drawing.Point(213, 21)
        Me.chkSenha.Name = "chkSenha"
        Me.chkSenha.Size = New System.Drawing.Size(195, 17)
        Me.chkSenha.TabIndex = 2
        Me.chkSenha.Text = "Trazer campo Senha já preenchido."
        Me.chkSenha.UseVisualStyleBackColor = True
        '
        'chkLogin
        '
        Me.chkLogin.AutoSize = True
        Me.chkLogin.Location = New System.Drawing.Point(17, 21)
        Me.chkLogin.Name = "chkLogin"
        Me.chkLogin.Size = New System.Drawing.Size(190, 17)
        Me.chkLogin.TabIndex = 1
        Me.chkLogin.Text = "Trazer campo Login já preenchido."
        Me.chkLogin.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(19, 22)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(115, 13)
        Me.Label5.TabIndex = 1
        Me.Label5.Text = "Nome de sua Coleção:"
        '
        'NomeWelletix
        '
        Me.NomeWelletix.Location = New System.Drawing.Point(139, 19)
        Me.NomeWelletix.Name = "NomeWelletix"
        Me.NomeWelletix.Size = New System.Drawing.Size(352, 20)
        Me.NomeWelletix.TabIndex = 0
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(19, 175)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(104, 13)
        Me.Label6.TabIndex = 5
        Me.Label6.Text = "Id de sua Aplicação:"
        '
        'idApp
        '
        Me.idApp.AutoSize = True
        Me.idApp.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.idApp.ForeColor = System.Drawing.Color.Navy
        Me.idApp.Location = New System.Drawing.Point(129, 175)
        Me.idApp.Name = "idApp"
        Me.idApp.Size = New System.Drawing.Size(14, 13)
        Me.idApp.TabIndex = 7
        Me.idApp.Text = "0"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.btnAtualizacao)
        Me.GroupBox2.Controls.Add(Me.btnEnviar)
        Me.GroupBox2.Controls.Add(Me.Mensagem)
        Me.GroupBox2.Controls.Add(Me.Label10)
        Me.GroupBox2.Controls.Add(Me.Referencia)
        Me.GroupBox2.Controls.Add(Me.Label9)
        Me.GroupBox2.Controls.Add(Me.Email)
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Controls.Add(Me.Nome)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.chkAtualizacao)
        Me.GroupBox2.Location = New System.Drawing.Point(25, 203)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(465, 241)
        Me.GroupBox2.TabIndex = 8
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Atualização de Welletix"
        '
        'btnAtualizacao
        '
        Me.btnAtualizacao.Image = My.Resources.Resources.refresh
        Me.btnAtualizacao.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnAtualizacao.Location = New System.Drawing.Point(283, 196)
        Me.btnAtualizacao.Name = "btnAtualizacao"
        Me.btnAtualizacao.Size = New System.Drawing.Size(176, 39)
        Me.btnAtualizacao.TabIndex = 11
        Me.btnAtualizacao.Text = "Verificar se há atualização"
        Me.btnAtualizacao.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnAtualizacao.UseVisualStyleBackColor = True
        '
        'btnEnviar
        '
        Me.btnEnviar.Image = My.Resources.Resources.Gravar_1
        Me.btnEnviar.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnEnviar.Location = New System.Drawing.Point(151, 196)
        Me.btnEnviar.Name = "btnEnviar"
        Me.btnEnviar.Size = New System.Drawing.Size(126, 39)
        Me.btnEnviar.TabIndex = 10
        Me.btnEnviar.Text = "Enviar os dados"
        Me.btnEnviar.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnEnviar.UseVisualStyleBackColor = True
        '
        'Mensagem
        '
        Me.Mensagem.Location = New System.Drawing.Point(20, 114)
        Me.Mensagem.Multiline = True
        Me.Mensagem.Name = "Mensagem"
        Me.Mensagem.Size = New System.Drawing.Size(439, 47)
        Me.Mensagem.TabIndex = 8
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(17, 98)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(240, 13)
        Me.Label10.TabIndex = 10
        Me.Label10.Text = "Mensagem para a equipe, critica, sugestão etc ..."
        '
        'Referencia
        '
        Me.Referencia.FormattingEnabled = True
        Me.Referencia.Items.AddRange(New Object() {"", "BaixAki", "Facebook", "Google", "MercadoLivre", "OLX", "Outros Meios", "RetroGame.com.br", "Site da ZenbeNix.com.br", "Super Downloads", "WebComercio.com.br"})
        Me.Referencia.Location = New System.Drawing.Point(126, 167)
        Me.Referencia.Name = "Referencia"
        Me.Referencia.Size = New System.Drawing.Size(333, 21)
        Me.Referencia.Sorted = True
        Me.Referencia.TabIndex = 9
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(15, 173)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(105, 13)
        Me.Label9.TabIndex = 8
        Me.Label9.Text = "Como soube do app:"
        '
        'Email
        '
        Me.Email.Location = New System.Drawing.Point(58, 66)
        Me.Email.Name = "Email"
        Me.Email.Size = New System.Drawing.Size(401, 20)
        Me.Email.TabIndex = 7
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(17, 69)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(35, 13)
        Me.Label8.TabIndex = 6
        Me.Label8.Text = "eMail:"
        '
        'Nome
        '
        Me.Nome.Location = New System.Drawing.Point(58, 40)
        Me.Nome.Name = "Nome"
        Me.Nome.Size = New System.Drawing.Size(401, 20)
        Me.Nome.TabIndex = 6
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(14, 43)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(38, 13)
        Me.Label7.TabIndex = 1
        Me.Label7.Text = "Nome:"
        '
        'chkAtualizacao
        '
        Me.chkAtualizacao.AutoSize = True
        Me.chkAtualizacao.Location = New System.Drawing.Point(11, 19)
        Me.chkAtualizacao.Name = "chkAtualizacao"
        Me.chkAtualizacao.Size = New System.Drawing.Size(452, 17)
        Me.chkAtualizacao.TabIndex = 5
        Me.chkAtualizacao.Text = "Desejo Receber e-Mail  sobre atualização ou quaisquer outra informação do Welletix" & _
            "Game."
        Me.chkAtualizacao.UseVisualStyleBackColor = True
        '
        'btnSair
        '
        Me.btnSair.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSair.Image = My.Resources.Resources.Sairw2
        Me.btnSair.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnSair.Location = New System.Drawing.Point(383, 469)
        Me.btnSair.Name = "btnSair"
        Me.btnSair.Size = New System.Drawing.Size(108, 41)
        Me.btnSair.TabIndex = 13
        Me.btnSair.Text = "Sair"
        Me.btnSair.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnSair.UseVisualStyleBackColor = True
        '
        'btnSalvar
        '
        Me.btnSalvar.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSalvar.Image = My.Resources.Resources.Gravar_1
        Me.btnSalvar.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnSalvar.Location = New System.Drawing.Point(273, 469)
        Me.btnSalvar.Name = "btnSalvar"
        Me.btnSalvar.Size = New System.Drawing.Size(108, 41)
        Me.btnSalvar.TabIndex = 12
        Me.btnSalvar.Text = "Salvar"
        Me.btnSalvar.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnSalvar.UseVisualStyleBackColor = True
        '
        'Acao
        '
        Me.Acao.AutoSize = True
        Me.Acao.Location = New System.Drawing.Point(183, 174)
        Me.Acao.Name = "Acao"
        Me.Acao.Size = New System.Drawing.Size(10, 13)
        Me.Acao.TabIndex = 58
        Me.Acao.Text = "I"
        Me.Acao.Visible = False
        '
        'Enviado
        '
        Me.Enviado.AutoSize = True
        Me.Enviado.Location = New System.Drawing.Point(199, 175)
        Me.Enviado.Name = "Enviado"
        Me.Enviado.Size = New System.Drawing.Size(15, 13)
        Me.Enviado.TabIndex = 59
        Me.Enviado.Text = "N"
        Me.Enviado.Visible = False
        '
        'idServer
        '
        Me.idServer.AutoSize = True
        Me.idServer.Location = New System.Drawing.Point(220, 175)
        Me.idServer.Name = "idServer"
        Me.idServer.Size = New System.Drawing.Size(13, 13)
        Me.idServer.TabIndex = 60
        Me.idServer.Text = "0"
        Me.idServer.Visible = False
        '
        'Versao
        '
        Me.Versao.AutoSize = True
        Me.Versao.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Versao.ForeColor = System.Drawing.Color.Navy
        Me.Versao.Location = New System.Drawing.Point(23, 498)
        Me.Versao.Name = "Versao"
        Me.Versao.Size = New System.Drawing.Size(14, 13)
        Me.Versao.TabIndex = 62
        Me.Versao.Text = "0"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(12, 497)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(16, 13)
        Me.Label12.TabIndex = 61
        Me.Label12.Text = "v."
        '
        'Configuracao
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(513, 520)
        Me.Controls.Add(Me.Versao)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.idServer)
        Me.Controls.Add(Me.Enviado)
        Me.Controls.Add(Me.Acao)
        Me.Controls.Add(Me.btnSair)
        Me.Controls.Add(Me.btnSalvar)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.idApp)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.NomeWelletix)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.GroupBox1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Configuracao"
        Me.Text = "Configuração de Welletix"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents chkSenha As System.Windows.Forms.CheckBox
    Friend WithEvents chkLogin As System.Windows.Forms.CheckBox
    Friend WithEvents Idioma As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Moeda As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents NomeWelletix As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents idApp As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents chkAtualizacao As System.Windows.Forms.CheckBox
    Friend WithEvents Mensagem As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Referencia As System.Windows.Forms.ComboBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Email As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Nome As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents btnEnviar As System.Windows.Forms.Button
    Friend WithEvents btnAtualizacao As System.Windows.Forms.Button
    Friend WithEvents btnSair As System.Windows.Forms.Button
    Friend WithEvents btnSalvar As System.Windows.Forms.Button
    Friend WithEvents Acao As System.Windows.Forms.Label
    Friend WithEvents Enviado As System.Windows.Forms.Label
    Friend WithEvents idServer As System.Windows.Forms.Label
    Friend WithEvents Versao As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
End Class
