<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Slide
    Inherits System.Windows.Forms.Form

    'Descartar substituições de formulário para limpar a lista de componentes.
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

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Slide))
        Me.TreeView = New System.Windows.Forms.TreeView()
        Me.ImageList = New System.Windows.Forms.ImageList(Me.components)
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.TituloFiltro = New System.Windows.Forms.TextBox()
        Me.TipoItemFiltro = New System.Windows.Forms.ComboBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.PlataformaFiltro = New System.Windows.Forms.ComboBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.btnUltimo = New System.Windows.Forms.Button()
        Me.btnprimeiro = New System.Windows.Forms.Button()
        Me.btnProxima = New System.Windows.Forms.Button()
        Me.btnAnterior = New System.Windows.Forms.Button()
        Me.CodGame = New System.Windows.Forms.Label()
        Me.btnSair = New System.Windows.Forms.Button()
        Me.btnSave = New System.Windows.Forms.Button()
        Me.btnZoom = New System.Windows.Forms.Button()
        Me.Original = New System.Windows.Forms.Label()
        Me.Manual = New System.Windows.Forms.Label()
        Me.Caixa = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Data = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Local = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Descricao = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.valor = New System.Windows.Forms.Label()
        Me.Tipo = New System.Windows.Forms.Label()
        Me.Titulo = New System.Windows.Forms.Label()
        Me.Foto = New System.Windows.Forms.PictureBox()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.Foto, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TreeView
        '
        Me.TreeView.Location = New System.Drawing.Point(12, 12)
        Me.TreeView.Name = "TreeView"
        Me.TreeView.Size = New System.Drawing.Size(377, 567)
        Me.TreeView.TabIndex = 1
        '
        'ImageList
        '
        Me.ImageList.ImageStream = CType(resources.GetObject("ImageList.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList.Images.SetKeyName(0, "semaforo.ico")
        Me.ImageList.Images.SetKeyName(1, "folder-open.gif")
        Me.ImageList.Images.SetKeyName(2, "folder.png")
        Me.ImageList.Images.SetKeyName(3, "usuarios_favoritos.jpg")
        Me.ImageList.Images.SetKeyName(4, "6986_128x128 (1).png")
        Me.ImageList.Images.SetKeyName(5, "7418_128x128 (1).png")
        Me.ImageList.Images.SetKeyName(6, "Area32.png")
        Me.ImageList.Images.SetKeyName(7, "6654_128x128.ico")
        Me.ImageList.Images.SetKeyName(8, "6102_32x32.png")
        Me.ImageList.Images.SetKeyName(9, "Limpo.png")
        Me.ImageList.Images.SetKeyName(10, "Calculador2.png")
        Me.ImageList.Images.SetKeyName(11, "7660_64x64 (1).png")
        Me.ImageList.Images.SetKeyName(12, "user.png")
        Me.ImageList.Images.SetKeyName(13, "dinheiro.png")
        Me.ImageList.Images.SetKeyName(14, "7661_64x64 (1).png")
        Me.ImageList.Images.SetKeyName(15, "7666_64x64.png")
        Me.ImageList.Images.SetKeyName(16, "BoxVermelho.png")
        Me.ImageList.Images.SetKeyName(17, "Sairw2.png")
        Me.ImageList.Images.SetKeyName(18, "login.png")
        Me.ImageList.Images.SetKeyName(19, "Cancelar.png")
        Me.ImageList.Images.SetKeyName(20, "7668_64x64 (1).png")
        Me.ImageList.Images.SetKeyName(21, "6043_32x32.png")
        Me.ImageList.Images.SetKeyName(22, "BotaoComandaNova.png")
        Me.ImageList.Images.SetKeyName(23, "Box-Verde.ico")
        Me.ImageList.Images.SetKeyName(24, "Icons8-Ios7-Gaming-Joystick-Filled.ico")
        Me.ImageList.Images.SetKeyName(25, "File-Welletix.jpg")
        Me.ImageList.Images.SetKeyName(26, "text.png")
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.GroupBox2)
        Me.GroupBox1.Controls.Add(Me.CodGame)
        Me.GroupBox1.Controls.Add(Me.btnSair)
        Me.GroupBox1.Controls.Add(Me.btnSave)
        Me.GroupBox1.Controls.Add(Me.btnZoom)
        Me.GroupBox1.Controls.Add(Me.Original)
        Me.GroupBox1.Controls.Add(Me.Manual)
        Me.GroupBox1.Controls.Add(Me.Caixa)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Data)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Local)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Descricao)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.valor)
        Me.GroupBox1.Controls.Add(Me.Tipo)
        Me.GroupBox1.Controls.Add(Me.Titulo)
        Me.GroupBox1.Controls.Add(Me.Foto)
        Me.GroupBox1.Location = New System.Drawing.Point(404, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(663, 564)
        Me.GroupBox1.TabIndex = 2
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Detalhe do Item"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label13)
        Me.GroupBox2.Controls.Add(Me.TituloFiltro)
        Me.GroupBox2.Controls.Add(Me.TipoItemFiltro)
        Me.GroupBox2.Controls.Add(Me.Label26)
        Me.GroupBox2.Controls.Add(Me.PlataformaFiltro)
        Me.GroupBox2.Controls.Add(Me.Label12)
        Me.GroupBox2.Controls.Add(Me.btnUltimo)
        Me.GroupBox2.Controls.Add(Me.btnprimeiro)
        Me.GroupBox2.Controls.Add(Me.btnProxima)
        Me.GroupBox2.Controls.Add(Me.btnAnterior)
        Me.GroupBox2.Location = New System.Drawing.Point(9, 346)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(647, 152)
        Me.GroupBox2.TabIndex = 31
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "<< Navegação >>"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(359, 23)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(33, 13)
        Me.Label13.TabIndex = 42
        Me.Label13.Text = "Titulo"
        '
        'TituloFiltro
        '
        Me.TituloFiltro.Location = New System.Drawing.Point(361, 39)
        Me.TituloFiltro.Name = "TituloFiltro"
        Me.TituloFiltro.Size = New System.Drawing.Size(266, 20)
        Me.TituloFiltro.TabIndex = 41
        '
        'TipoItemFiltro
        '
        Me.TipoItemFiltro.AutoCompleteCustomSource.AddRange(New String() {"-- Todos -- ", "Consoles", "Fontes", "Cabos", "Jogos", "Cartão de Memoria", "Rumble Packs", "Outros Acessorios", "Adaptdadores", "Tvs", "Arcades", "Action Figures"})
        Me.TipoItemFiltro.FormattingEnabled = True
        Me.TipoItemFiltro.Items.AddRange(New Object() {"-- Todos --", "Action Figures", "Adaptadores", "Arcades", "Cabos", "Cartões de memoria", "Consoles", "Controles", "Fontes", "Jogos", "Outros Acessorios", "Panfletos", "Posters", "Revistas", "Rumble pack", "Tvs"})
        Me.TipoItemFiltro.Location = New System.Drawing.Point(190, 38)
        Me.TipoItemFiltro.Name = "TipoItemFiltro"
        Me.TipoItemFiltro.Size = New System.Drawing.Size(165, 21)
        Me.TipoItemFiltro.Sorted = True
        Me.TipoItemFiltro.TabIndex = 40
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(187, 23)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(79, 13)
        Me.Label26.TabIndex = 39
        Me.Label26.Text = "Filtro: Tipo Item"
        '
        'PlataformaFiltro
        '
        Me.PlataformaFiltro.FormattingEnabled = True
        Me.PlataformaFiltro.Items.AddRange(New Object() {"-- Todos --", "3DO", "3DS", "Amiga", "Amstrad CPC", "Android", "Arcade", "Atari 2600", "Atari 5200", "Atari 7800", "Atari Jaguar CD", "Atari Jaguar", "Atari Lynx", "Atari XE", "ColecoVision", "Commodore 64", "Dreamcast", "Fairchild Channel F", "Game Gear", "Game.com", "GB", "GBA", "GBC", "GCN", "Intellivision", "iOS", "Mac", "MSX2", "MSX", "N64", "NDS", "Neo-Geo", "NES", "NGP", "NGPC", "Odyssey 2", "Ouya", "PC", "Philips CD-i", "PS1", "PS2", "PS3", "PS4", "PS Vita", "PSP", "Sega 32X", "Sega CD", "Sega Genesis", "Sega Master System", "Sega Mega Drive", "Sega Saturn", "SNES", "TurboGrafx 16", "Vectrex", "Wii U", "Wii", "Xbox 360", "Xbox One", "Xbox", "ZX Spectrum", "WonderSwan", "WonderSwan Color", "Nenhuma das Citadas"})
        Me.PlataformaFiltro.Location = New System.Drawing.Point(20, 39)
        Me.PlataformaFiltro.Name = "PlataformaFiltro"
        Me.PlataformaFiltro.Size = New System.Drawing.Size(167, 21)
        Me.PlataformaFiltro.TabIndex = 38
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(17, 24)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(85, 13)
        Me.Label12.TabIndex = 37
        Me.Label12.Text = "Filtro: Plataforma"
        '
        'btnUltimo
        '
        Me.btnUltimo.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnUltimo.Location = New System.Drawing.Point(480, 75)
        Me.btnUltimo.Name = "btnUltimo"
        Me.btnUltimo.Size = New System.Drawing.Size(147, 55)
        Me.btnUltimo.TabIndex = 34
        Me.btnUltimo.Text = "Ultimo >>"
        Me.btnUltimo.UseVisualStyleBackColor = True
        '
        'btnprimeiro
        '
        Me.btnprimeiro.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnprimeiro.Location = New System.Drawing.Point(20, 75)
        Me.btnprimeiro.Name = "btnprimeiro"
        Me.btnprimeiro.Size = New System.Drawing.Size(147, 55)
        Me.btnprimeiro.TabIndex = 33
        Me.btnprimeiro.Text = "<< Primeiro"
        Me.btnprimeiro.UseVisualStyleBackColor = True
        '
        'btnProxima
        '
        Me.btnProxima.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnProxima.Location = New System.Drawing.Point(327, 75)
        Me.btnProxima.Name = "btnProxima"
        Me.btnProxima.Size = New System.Drawing.Size(147, 55)
        Me.btnProxima.TabIndex = 32
        Me.btnProxima.Text = "Proxima >>"
        Me.btnProxima.UseVisualStyleBackColor = True
        '
        'btnAnterior
        '
        Me.btnAnterior.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAnterior.Location = New System.Drawing.Point(173, 75)
        Me.btnAnterior.Name = "btnAnterior"
        Me.btnAnterior.Size = New System.Drawing.Size(147, 55)
        Me.btnAnterior.TabIndex = 31
        Me.btnAnterior.Text = "<< Anterior"
        Me.btnAnterior.UseVisualStyleBackColor = True
        '
        'CodGame
        '
        Me.CodGame.AutoSize = True
        Me.CodGame.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CodGame.Location = New System.Drawing.Point(6, 295)
        Me.CodGame.Name = "CodGame"
        Me.CodGame.Size = New System.Drawing.Size(0, 17)
        Me.CodGame.TabIndex = 28
        Me.CodGame.Visible = False
        '
        'btnSair
        '
        Me.btnSair.Location = New System.Drawing.Point(528, 522)
        Me.btnSair.Name = "btnSair"
        Me.btnSair.Size = New System.Drawing.Size(118, 23)
        Me.btnSair.TabIndex = 27
        Me.btnSair.Text = "Sair"
        Me.btnSair.UseVisualStyleBackColor = True
        '
        'btnSave
        '
        Me.btnSave.Location = New System.Drawing.Point(221, 292)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(118, 23)
        Me.btnSave.TabIndex = 24
        Me.btnSave.Text = "Salvar no PC"
        Me.btnSave.UseVisualStyleBackColor = True
        '
        'btnZoom
        '
        Me.btnZoom.Location = New System.Drawing.Point(120, 292)
        Me.btnZoom.Name = "btnZoom"
        Me.btnZoom.Size = New System.Drawing.Size(95, 23)
        Me.btnZoom.TabIndex = 23
        Me.btnZoom.Text = "Zoom"
        Me.btnZoom.UseVisualStyleBackColor = True
        '
        'Original
        '
        Me.Original.AutoSize = True
        Me.Original.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Original.Location = New System.Drawing.Point(402, 138)
        Me.Original.Name = "Original"
        Me.Original.Size = New System.Drawing.Size(34, 17)
        Me.Original.TabIndex = 15
        Me.Original.Text = "Sim"
        '
        'Manual
        '
        Me.Manual.AutoSize = True
        Me.Manual.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Manual.Location = New System.Drawing.Point(402, 121)
        Me.Manual.Name = "Manual"
        Me.Manual.Size = New System.Drawing.Size(34, 17)
        Me.Manual.TabIndex = 14
        Me.Manual.Text = "Sim"
        '
        'Caixa
        '
        Me.Caixa.AutoSize = True
        Me.Caixa.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Caixa.Location = New System.Drawing.Point(402, 104)
        Me.Caixa.Name = "Caixa"
        Me.Caixa.Size = New System.Drawing.Size(34, 17)
        Me.Caixa.TabIndex = 13
        Me.Caixa.Text = "Sim"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(347, 138)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(61, 17)
        Me.Label6.TabIndex = 12
        Me.Label6.Text = "Original:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(347, 121)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(58, 17)
        Me.Label5.TabIndex = 11
        Me.Label5.Text = "Manual:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(347, 104)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(46, 17)
        Me.Label4.TabIndex = 10
        Me.Label4.Text = "Caixa:"
        '
        'Data
        '
        Me.Data.AutoSize = True
        Me.Data.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Data.Location = New System.Drawing.Point(445, 177)
        Me.Data.Name = "Data"
        Me.Data.Size = New System.Drawing.Size(52, 17)
        Me.Data.TabIndex = 9
        Me.Data.Text = "xx/xx/xx"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(345, 177)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(103, 17)
        Me.Label3.TabIndex = 8
        Me.Label3.Text = "Data Cadastro:"
        '
        'Local
        '
        Me.Local.AutoSize = True
        Me.Local.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Local.Location = New System.Drawing.Point(445, 160)
        Me.Local.Name = "Local"
        Me.Local.Size = New System.Drawing.Size(52, 17)
        Me.Local.TabIndex = 7
        Me.Local.Text = "xx/xx/xx"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(345, 160)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(103, 17)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "Localizado em:"
        '
        'Descricao
        '
        Me.Descricao.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Descricao.Location = New System.Drawing.Point(345, 212)
        Me.Descricao.Name = "Descricao"
        Me.Descricao.Size = New System.Drawing.Size(312, 100)
        Me.Descricao.TabIndex = 5
        Me.Descricao.Text = "xxxxxxxxxxxxxxxxx"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(345, 195)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(96, 17)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "Observações:"
        '
        'valor
        '
        Me.valor.AutoSize = True
        Me.valor.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.valor.Location = New System.Drawing.Point(347, 84)
        Me.valor.Name = "valor"
        Me.valor.Size = New System.Drawing.Size(61, 17)
        Me.valor.TabIndex = 3
        Me.valor.Text = "R$ valor"
        '
        'Tipo
        '
        Me.Tipo.AutoSize = True
        Me.Tipo.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tipo.Location = New System.Drawing.Point(345, 29)
        Me.Tipo.Name = "Tipo"
        Me.Tipo.Size = New System.Drawing.Size(133, 17)
        Me.Tipo.TabIndex = 2
        Me.Tipo.Text = "Plataforma / Tipo"
        '
        'Titulo
        '
        Me.Titulo.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Titulo.Location = New System.Drawing.Point(345, 48)
        Me.Titulo.Name = "Titulo"
        Me.Titulo.Size = New System.Drawing.Size(311, 36)
        Me.Titulo.TabIndex = 1
        Me.Titulo.Text = "Titulo ...."
        '
        'Foto
        '
        Me.Foto.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Foto.Location = New System.Drawing.Point(7, 29)
        Me.Foto.Name = "Foto"
        Me.Foto.Size = New System.Drawing.Size(332, 257)
        Me.Foto.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Foto.TabIndex = 0
        Me.Foto.TabStop = False
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "Aguardando-p.gif")
        Me.ImageList1.Images.SetKeyName(1, "Aguardando.gif")
        '
        'Slide
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1088, 591)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.TreeView)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Slide"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Welletix Explorer "
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.Foto, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TreeView As System.Windows.Forms.TreeView
    Friend WithEvents ImageList As System.Windows.Forms.ImageList
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents valor As System.Windows.Forms.Label
    Friend WithEvents Tipo As System.Windows.Forms.Label
    Friend WithEvents Titulo As System.Windows.Forms.Label
    Friend WithEvents Foto As System.Windows.Forms.PictureBox
    Friend WithEvents Descricao As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Local As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents Data As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Original As System.Windows.Forms.Label
    Friend WithEvents Manual As System.Windows.Forms.Label
    Friend WithEvents Caixa As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents btnZoom As System.Windows.Forms.Button
    Friend WithEvents btnSair As System.Windows.Forms.Button
    Friend WithEvents CodGame As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents btnUltimo As System.Windows.Forms.Button
    Friend WithEvents btnprimeiro As System.Windows.Forms.Button
    Friend WithEvents btnProxima As System.Windows.Forms.Button
    Friend WithEvents btnAnterior As System.Windows.Forms.Button
    Friend WithEvents TipoItemFiltro As System.Windows.Forms.ComboBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents PlataformaFiltro As System.Windows.Forms.ComboBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents TituloFiltro As TextBox
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
End Class
