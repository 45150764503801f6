<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class WelletixExplorer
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(WelletixExplorer))
        Me.TreeView = New System.Windows.Forms.TreeView()
        Me.ImageList = New System.Windows.Forms.ImageList(Me.components)
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.TabControl = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.Regiao = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Original = New System.Windows.Forms.Label()
        Me.PicAvaliacao = New System.Windows.Forms.PictureBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Descricao = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lblValorPagoAtual = New System.Windows.Forms.Label()
        Me.valor = New System.Windows.Forms.Label()
        Me.Tipo = New System.Windows.Forms.Label()
        Me.Titulo = New System.Windows.Forms.Label()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.Raridade = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Lacrado = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.CD = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Duster = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Protetores = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.NF = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Cartucho = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Poster = New System.Windows.Forms.Label()
        Me.Panfleto = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Berco = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Manual = New System.Windows.Forms.Label()
        Me.Caixa = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.Data = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.CodUser = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.local3 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.local2 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.local1 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.optcriterio2 = New System.Windows.Forms.RadioButton()
        Me.optCriterio1 = New System.Windows.Forms.RadioButton()
        Me.chkTodosProcedencia = New System.Windows.Forms.CheckBox()
        Me.chkTodasRegioes = New System.Windows.Forms.CheckBox()
        Me.chkTodosItens = New System.Windows.Forms.CheckBox()
        Me.gpProcedencia = New System.Windows.Forms.GroupBox()
        Me.optSimilar = New System.Windows.Forms.RadioButton()
        Me.optReprogramado = New System.Windows.Forms.RadioButton()
        Me.OptOriginal = New System.Windows.Forms.RadioButton()
        Me.gpRegiao = New System.Windows.Forms.GroupBox()
        Me.PAL = New System.Windows.Forms.RadioButton()
        Me.JAP = New System.Windows.Forms.RadioButton()
        Me.USA = New System.Windows.Forms.RadioButton()
        Me.BRA = New System.Windows.Forms.RadioButton()
        Me.gbItens = New System.Windows.Forms.GroupBox()
        Me.chkNF = New System.Windows.Forms.CheckBox()
        Me.chkLacrado = New System.Windows.Forms.CheckBox()
        Me.chkProtetores = New System.Windows.Forms.CheckBox()
        Me.chkCd = New System.Windows.Forms.CheckBox()
        Me.chkDuster = New System.Windows.Forms.CheckBox()
        Me.chkPoster = New System.Windows.Forms.CheckBox()
        Me.CheckBox7 = New System.Windows.Forms.CheckBox()
        Me.chkPanfletos = New System.Windows.Forms.CheckBox()
        Me.chkBerco = New System.Windows.Forms.CheckBox()
        Me.chkCartucho = New System.Windows.Forms.CheckBox()
        Me.chkCaixa = New System.Windows.Forms.CheckBox()
        Me.chkManual = New System.Windows.Forms.CheckBox()
        Me.chkLimpa = New System.Windows.Forms.CheckBox()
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
        Me.Foto = New System.Windows.Forms.PictureBox()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.GroupBox1.SuspendLayout()
        Me.TabControl.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.PicAvaliacao, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.gpProcedencia.SuspendLayout()
        Me.gpRegiao.SuspendLayout()
        Me.gbItens.SuspendLayout()
        CType(Me.Foto, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TreeView
        '
        Me.TreeView.Location = New System.Drawing.Point(5, 12)
        Me.TreeView.Name = "TreeView"
        Me.TreeView.Size = New System.Drawing.Size(326, 590)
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
        Me.GroupBox1.Controls.Add(Me.TabControl)
        Me.GroupBox1.Controls.Add(Me.GroupBox2)
        Me.GroupBox1.Controls.Add(Me.CodGame)
        Me.GroupBox1.Controls.Add(Me.btnSair)
        Me.GroupBox1.Controls.Add(Me.btnSave)
        Me.GroupBox1.Controls.Add(Me.btnZoom)
        Me.GroupBox1.Controls.Add(Me.Foto)
        Me.GroupBox1.Location = New System.Drawing.Point(335, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(703, 590)
        Me.GroupBox1.TabIndex = 2
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Detalhe do Item"
        '
        'TabControl
        '
        Me.TabControl.Controls.Add(Me.TabPage1)
        Me.TabControl.Controls.Add(Me.TabPage2)
        Me.TabControl.Controls.Add(Me.TabPage3)
        Me.TabControl.Location = New System.Drawing.Point(342, 24)
        Me.TabControl.Name = "TabControl"
        Me.TabControl.SelectedIndex = 0
        Me.TabControl.Size = New System.Drawing.Size(350, 288)
        Me.TabControl.TabIndex = 79
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.Regiao)
        Me.TabPage1.Controls.Add(Me.Label18)
        Me.TabPage1.Controls.Add(Me.Original)
        Me.TabPage1.Controls.Add(Me.PicAvaliacao)
        Me.TabPage1.Controls.Add(Me.Label6)
        Me.TabPage1.Controls.Add(Me.Descricao)
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.Controls.Add(Me.lblValorPagoAtual)
        Me.TabPage1.Controls.Add(Me.valor)
        Me.TabPage1.Controls.Add(Me.Tipo)
        Me.TabPage1.Controls.Add(Me.Titulo)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(342, 262)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Informações"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'Regiao
        '
        Me.Regiao.AutoSize = True
        Me.Regiao.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Regiao.Location = New System.Drawing.Point(100, 135)
        Me.Regiao.Name = "Regiao"
        Me.Regiao.Size = New System.Drawing.Size(39, 17)
        Me.Regiao.TabIndex = 58
        Me.Regiao.Text = "USA"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(9, 135)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(57, 17)
        Me.Label18.TabIndex = 57
        Me.Label18.Text = "Região:"
        '
        'Original
        '
        Me.Original.AutoSize = True
        Me.Original.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Original.Location = New System.Drawing.Point(100, 118)
        Me.Original.Name = "Original"
        Me.Original.Size = New System.Drawing.Size(115, 17)
        Me.Original.TabIndex = 42
        Me.Original.Text = "Reprogramado"
        '
        'PicAvaliacao
        '
        Me.PicAvaliacao.Image = Global.RalvoRo.My.Resources.Resources.star_5
        Me.PicAvaliacao.Location = New System.Drawing.Point(5, 5)
        Me.PicAvaliacao.Name = "PicAvaliacao"
        Me.PicAvaliacao.Size = New System.Drawing.Size(94, 24)
        Me.PicAvaliacao.TabIndex = 56
        Me.PicAvaliacao.TabStop = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(9, 118)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(91, 17)
        Me.Label6.TabIndex = 41
        Me.Label6.Text = "Procedencia:"
        '
        'Descricao
        '
        Me.Descricao.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Descricao.ForeColor = System.Drawing.Color.Gray
        Me.Descricao.Location = New System.Drawing.Point(6, 169)
        Me.Descricao.Name = "Descricao"
        Me.Descricao.Size = New System.Drawing.Size(328, 93)
        Me.Descricao.TabIndex = 40
        Me.Descricao.Text = "xxxxxxxxxxxxxxxxx"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(8, 151)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(96, 17)
        Me.Label1.TabIndex = 39
        Me.Label1.Text = "Observações:"
        '
        'lblValorPagoAtual
        '
        Me.lblValorPagoAtual.AutoSize = True
        Me.lblValorPagoAtual.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblValorPagoAtual.Location = New System.Drawing.Point(9, 101)
        Me.lblValorPagoAtual.Name = "lblValorPagoAtual"
        Me.lblValorPagoAtual.Size = New System.Drawing.Size(118, 17)
        Me.lblValorPagoAtual.TabIndex = 38
        Me.lblValorPagoAtual.Text = "Valor Pago/Atual:"
        '
        'valor
        '
        Me.valor.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.valor.Location = New System.Drawing.Point(155, 101)
        Me.valor.Name = "valor"
        Me.valor.Size = New System.Drawing.Size(185, 17)
        Me.valor.TabIndex = 35
        Me.valor.Text = "0,00"
        '
        'Tipo
        '
        Me.Tipo.AutoSize = True
        Me.Tipo.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tipo.Location = New System.Drawing.Point(9, 84)
        Me.Tipo.Name = "Tipo"
        Me.Tipo.Size = New System.Drawing.Size(133, 17)
        Me.Tipo.TabIndex = 34
        Me.Tipo.Text = "Plataforma / Tipo"
        '
        'Titulo
        '
        Me.Titulo.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Titulo.ForeColor = System.Drawing.Color.Black
        Me.Titulo.Location = New System.Drawing.Point(3, 30)
        Me.Titulo.Name = "Titulo"
        Me.Titulo.Size = New System.Drawing.Size(336, 54)
        Me.Titulo.TabIndex = 33
        Me.Titulo.Text = "Titulo ...."
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.Raridade)
        Me.TabPage2.Controls.Add(Me.Label11)
        Me.TabPage2.Controls.Add(Me.Lacrado)
        Me.TabPage2.Controls.Add(Me.Label25)
        Me.TabPage2.Controls.Add(Me.CD)
        Me.TabPage2.Controls.Add(Me.Label19)
        Me.TabPage2.Controls.Add(Me.Duster)
        Me.TabPage2.Controls.Add(Me.Label21)
        Me.TabPage2.Controls.Add(Me.Protetores)
        Me.TabPage2.Controls.Add(Me.Label17)
        Me.TabPage2.Controls.Add(Me.NF)
        Me.TabPage2.Controls.Add(Me.Label14)
        Me.TabPage2.Controls.Add(Me.Cartucho)
        Me.TabPage2.Controls.Add(Me.Label10)
        Me.TabPage2.Controls.Add(Me.Poster)
        Me.TabPage2.Controls.Add(Me.Panfleto)
        Me.TabPage2.Controls.Add(Me.Label15)
        Me.TabPage2.Controls.Add(Me.Label16)
        Me.TabPage2.Controls.Add(Me.Berco)
        Me.TabPage2.Controls.Add(Me.Label9)
        Me.TabPage2.Controls.Add(Me.Manual)
        Me.TabPage2.Controls.Add(Me.Caixa)
        Me.TabPage2.Controls.Add(Me.Label5)
        Me.TabPage2.Controls.Add(Me.Label4)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(342, 262)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Adicionais"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'Raridade
        '
        Me.Raridade.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Raridade.Location = New System.Drawing.Point(6, 143)
        Me.Raridade.Name = "Raridade"
        Me.Raridade.Size = New System.Drawing.Size(330, 44)
        Me.Raridade.TabIndex = 103
        Me.Raridade.Text = "USA"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(6, 125)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(70, 17)
        Me.Label11.TabIndex = 102
        Me.Label11.Text = "Raridade:"
        '
        'Lacrado
        '
        Me.Lacrado.AutoSize = True
        Me.Lacrado.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lacrado.Location = New System.Drawing.Point(112, 97)
        Me.Lacrado.Name = "Lacrado"
        Me.Lacrado.Size = New System.Drawing.Size(34, 17)
        Me.Lacrado.TabIndex = 101
        Me.Lacrado.Text = "Sim"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(6, 97)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(64, 17)
        Me.Label25.TabIndex = 99
        Me.Label25.Text = "Lacrado:"
        '
        'CD
        '
        Me.CD.AutoSize = True
        Me.CD.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CD.Location = New System.Drawing.Point(264, 80)
        Me.CD.Name = "CD"
        Me.CD.Size = New System.Drawing.Size(34, 17)
        Me.CD.TabIndex = 98
        Me.CD.Text = "Sim"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(152, 80)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(87, 17)
        Me.Label19.TabIndex = 97
        Me.Label19.Text = "CD/DVD/BD:"
        '
        'Duster
        '
        Me.Duster.AutoSize = True
        Me.Duster.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Duster.Location = New System.Drawing.Point(111, 80)
        Me.Duster.Name = "Duster"
        Me.Duster.Size = New System.Drawing.Size(34, 17)
        Me.Duster.TabIndex = 96
        Me.Duster.Text = "Sim"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(6, 80)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(100, 17)
        Me.Label21.TabIndex = 95
        Me.Label21.Text = "Duster/Slaves:"
        '
        'Protetores
        '
        Me.Protetores.AutoSize = True
        Me.Protetores.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Protetores.Location = New System.Drawing.Point(264, 12)
        Me.Protetores.Name = "Protetores"
        Me.Protetores.Size = New System.Drawing.Size(34, 17)
        Me.Protetores.TabIndex = 94
        Me.Protetores.Text = "Sim"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(149, 12)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(121, 17)
        Me.Label17.TabIndex = 93
        Me.Label17.Text = "Protetores/Cases:"
        '
        'NF
        '
        Me.NF.AutoSize = True
        Me.NF.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NF.Location = New System.Drawing.Point(264, 63)
        Me.NF.Name = "NF"
        Me.NF.Size = New System.Drawing.Size(34, 17)
        Me.NF.TabIndex = 92
        Me.NF.Text = "Sim"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(152, 63)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(118, 17)
        Me.Label14.TabIndex = 91
        Me.Label14.Text = "Nota Fiscal (NF) :"
        '
        'Cartucho
        '
        Me.Cartucho.AutoSize = True
        Me.Cartucho.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cartucho.Location = New System.Drawing.Point(111, 12)
        Me.Cartucho.Name = "Cartucho"
        Me.Cartucho.Size = New System.Drawing.Size(34, 17)
        Me.Cartucho.TabIndex = 90
        Me.Cartucho.Text = "Sim"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(6, 12)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(108, 17)
        Me.Label10.TabIndex = 89
        Me.Label10.Text = "Cartucho/Disco:"
        '
        'Poster
        '
        Me.Poster.AutoSize = True
        Me.Poster.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Poster.Location = New System.Drawing.Point(111, 63)
        Me.Poster.Name = "Poster"
        Me.Poster.Size = New System.Drawing.Size(34, 17)
        Me.Poster.TabIndex = 88
        Me.Poster.Text = "Sim"
        '
        'Panfleto
        '
        Me.Panfleto.AutoSize = True
        Me.Panfleto.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panfleto.Location = New System.Drawing.Point(264, 46)
        Me.Panfleto.Name = "Panfleto"
        Me.Panfleto.Size = New System.Drawing.Size(34, 17)
        Me.Panfleto.TabIndex = 87
        Me.Panfleto.Text = "Sim"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(6, 63)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(53, 17)
        Me.Label15.TabIndex = 86
        Me.Label15.Text = "Poster:"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(152, 46)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(64, 17)
        Me.Label16.TabIndex = 85
        Me.Label16.Text = "Panfleto:"
        '
        'Berco
        '
        Me.Berco.AutoSize = True
        Me.Berco.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Berco.Location = New System.Drawing.Point(264, 29)
        Me.Berco.Name = "Berco"
        Me.Berco.Size = New System.Drawing.Size(34, 17)
        Me.Berco.TabIndex = 84
        Me.Berco.Text = "Sim"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(152, 29)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(49, 17)
        Me.Label9.TabIndex = 83
        Me.Label9.Text = "Berço:"
        '
        'Manual
        '
        Me.Manual.AutoSize = True
        Me.Manual.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Manual.Location = New System.Drawing.Point(111, 46)
        Me.Manual.Name = "Manual"
        Me.Manual.Size = New System.Drawing.Size(34, 17)
        Me.Manual.TabIndex = 82
        Me.Manual.Text = "Sim"
        '
        'Caixa
        '
        Me.Caixa.AutoSize = True
        Me.Caixa.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Caixa.Location = New System.Drawing.Point(111, 29)
        Me.Caixa.Name = "Caixa"
        Me.Caixa.Size = New System.Drawing.Size(34, 17)
        Me.Caixa.TabIndex = 81
        Me.Caixa.Text = "Sim"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(6, 46)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(58, 17)
        Me.Label5.TabIndex = 80
        Me.Label5.Text = "Manual:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(6, 29)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(46, 17)
        Me.Label4.TabIndex = 79
        Me.Label4.Text = "Caixa:"
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.Data)
        Me.TabPage3.Controls.Add(Me.Label3)
        Me.TabPage3.Controls.Add(Me.CodUser)
        Me.TabPage3.Controls.Add(Me.Label22)
        Me.TabPage3.Controls.Add(Me.local3)
        Me.TabPage3.Controls.Add(Me.Label24)
        Me.TabPage3.Controls.Add(Me.local2)
        Me.TabPage3.Controls.Add(Me.Label28)
        Me.TabPage3.Controls.Add(Me.local1)
        Me.TabPage3.Controls.Add(Me.Label30)
        Me.TabPage3.Controls.Add(Me.Label2)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(342, 262)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Localização"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'Data
        '
        Me.Data.AutoSize = True
        Me.Data.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Data.Location = New System.Drawing.Point(108, 12)
        Me.Data.Name = "Data"
        Me.Data.Size = New System.Drawing.Size(60, 17)
        Me.Data.TabIndex = 111
        Me.Data.Text = "xx/xx/xx"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(3, 12)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(103, 17)
        Me.Label3.TabIndex = 110
        Me.Label3.Text = "Data Cadastro:"
        '
        'CodUser
        '
        Me.CodUser.AutoSize = True
        Me.CodUser.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CodUser.Location = New System.Drawing.Point(109, 113)
        Me.CodUser.Name = "CodUser"
        Me.CodUser.Size = New System.Drawing.Size(34, 17)
        Me.CodUser.TabIndex = 109
        Me.CodUser.Text = "Sim"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(3, 113)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(90, 17)
        Me.Label22.TabIndex = 108
        Me.Label22.Text = "Codigo User:"
        '
        'local3
        '
        Me.local3.AutoSize = True
        Me.local3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.local3.Location = New System.Drawing.Point(108, 96)
        Me.local3.Name = "local3"
        Me.local3.Size = New System.Drawing.Size(34, 17)
        Me.local3.TabIndex = 107
        Me.local3.Text = "Sim"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(3, 96)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(58, 17)
        Me.Label24.TabIndex = 106
        Me.Label24.Text = "Local 3:"
        '
        'local2
        '
        Me.local2.AutoSize = True
        Me.local2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.local2.Location = New System.Drawing.Point(108, 79)
        Me.local2.Name = "local2"
        Me.local2.Size = New System.Drawing.Size(34, 17)
        Me.local2.TabIndex = 105
        Me.local2.Text = "Sim"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(3, 79)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(58, 17)
        Me.Label28.TabIndex = 104
        Me.Label28.Text = "Local 2:"
        '
        'local1
        '
        Me.local1.AutoSize = True
        Me.local1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.local1.Location = New System.Drawing.Point(108, 62)
        Me.local1.Name = "local1"
        Me.local1.Size = New System.Drawing.Size(34, 17)
        Me.local1.TabIndex = 103
        Me.local1.Text = "Sim"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(3, 62)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(58, 17)
        Me.Label30.TabIndex = 102
        Me.Label30.Text = "Local 1:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(3, 45)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(103, 17)
        Me.Label2.TabIndex = 8
        Me.Label2.Text = "Localizado em:"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.optcriterio2)
        Me.GroupBox2.Controls.Add(Me.optCriterio1)
        Me.GroupBox2.Controls.Add(Me.chkTodosProcedencia)
        Me.GroupBox2.Controls.Add(Me.chkTodasRegioes)
        Me.GroupBox2.Controls.Add(Me.chkTodosItens)
        Me.GroupBox2.Controls.Add(Me.gpProcedencia)
        Me.GroupBox2.Controls.Add(Me.gpRegiao)
        Me.GroupBox2.Controls.Add(Me.gbItens)
        Me.GroupBox2.Controls.Add(Me.chkLimpa)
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
        Me.GroupBox2.Location = New System.Drawing.Point(4, 315)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(688, 231)
        Me.GroupBox2.TabIndex = 31
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "<< Navegação >>"
        '
        'optcriterio2
        '
        Me.optcriterio2.AutoSize = True
        Me.optcriterio2.Location = New System.Drawing.Point(167, 84)
        Me.optcriterio2.Name = "optcriterio2"
        Me.optcriterio2.Size = New System.Drawing.Size(276, 17)
        Me.optcriterio2.TabIndex = 51
        Me.optcriterio2.Text = "Exata - Somente os que coincidirem com itens abaixo"
        Me.optcriterio2.UseVisualStyleBackColor = True
        '
        'optCriterio1
        '
        Me.optCriterio1.AutoSize = True
        Me.optCriterio1.Checked = True
        Me.optCriterio1.Location = New System.Drawing.Point(167, 67)
        Me.optCriterio1.Name = "optCriterio1"
        Me.optCriterio1.Size = New System.Drawing.Size(243, 17)
        Me.optCriterio1.TabIndex = 50
        Me.optCriterio1.TabStop = True
        Me.optCriterio1.Text = "Variavel - Que contenha qualquer item abaixo:"
        Me.optCriterio1.UseVisualStyleBackColor = True
        '
        'chkTodosProcedencia
        '
        Me.chkTodosProcedencia.AutoSize = True
        Me.chkTodosProcedencia.Checked = True
        Me.chkTodosProcedencia.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkTodosProcedencia.Location = New System.Drawing.Point(571, 74)
        Me.chkTodosProcedencia.Name = "chkTodosProcedencia"
        Me.chkTodosProcedencia.Size = New System.Drawing.Size(102, 17)
        Me.chkTodosProcedencia.TabIndex = 49
        Me.chkTodosProcedencia.Text = "Todos Proced..."
        Me.chkTodosProcedencia.UseVisualStyleBackColor = True
        '
        'chkTodasRegioes
        '
        Me.chkTodasRegioes.AutoSize = True
        Me.chkTodasRegioes.Checked = True
        Me.chkTodasRegioes.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkTodasRegioes.Location = New System.Drawing.Point(455, 74)
        Me.chkTodasRegioes.Name = "chkTodasRegioes"
        Me.chkTodasRegioes.Size = New System.Drawing.Size(98, 17)
        Me.chkTodasRegioes.TabIndex = 48
        Me.chkTodasRegioes.Text = "Todas Regiões"
        Me.chkTodasRegioes.UseVisualStyleBackColor = True
        '
        'chkTodosItens
        '
        Me.chkTodosItens.AutoSize = True
        Me.chkTodosItens.Location = New System.Drawing.Point(15, 74)
        Me.chkTodosItens.Name = "chkTodosItens"
        Me.chkTodosItens.Size = New System.Drawing.Size(144, 17)
        Me.chkTodosItens.TabIndex = 47
        Me.chkTodosItens.Text = "Selecionar todos os itens"
        Me.chkTodosItens.UseVisualStyleBackColor = True
        '
        'gpProcedencia
        '
        Me.gpProcedencia.Controls.Add(Me.optSimilar)
        Me.gpProcedencia.Controls.Add(Me.optReprogramado)
        Me.gpProcedencia.Controls.Add(Me.OptOriginal)
        Me.gpProcedencia.Enabled = False
        Me.gpProcedencia.Location = New System.Drawing.Point(573, 97)
        Me.gpProcedencia.Name = "gpProcedencia"
        Me.gpProcedencia.Size = New System.Drawing.Size(98, 59)
        Me.gpProcedencia.TabIndex = 46
        Me.gpProcedencia.TabStop = False
        Me.gpProcedencia.Text = "Procedencia"
        '
        'optSimilar
        '
        Me.optSimilar.AutoSize = True
        Me.optSimilar.Location = New System.Drawing.Point(2, 44)
        Me.optSimilar.Name = "optSimilar"
        Me.optSimilar.Size = New System.Drawing.Size(98, 17)
        Me.optSimilar.TabIndex = 12
        Me.optSimilar.Text = "Similar/Paralelo"
        Me.optSimilar.UseVisualStyleBackColor = True
        '
        'optReprogramado
        '
        Me.optReprogramado.AutoSize = True
        Me.optReprogramado.Location = New System.Drawing.Point(2, 28)
        Me.optReprogramado.Name = "optReprogramado"
        Me.optReprogramado.Size = New System.Drawing.Size(95, 17)
        Me.optReprogramado.TabIndex = 11
        Me.optReprogramado.Text = "Reprogramado"
        Me.optReprogramado.UseVisualStyleBackColor = True
        '
        'OptOriginal
        '
        Me.OptOriginal.AutoSize = True
        Me.OptOriginal.Checked = True
        Me.OptOriginal.Location = New System.Drawing.Point(2, 13)
        Me.OptOriginal.Name = "OptOriginal"
        Me.OptOriginal.Size = New System.Drawing.Size(60, 17)
        Me.OptOriginal.TabIndex = 10
        Me.OptOriginal.TabStop = True
        Me.OptOriginal.Text = "Original"
        Me.OptOriginal.UseVisualStyleBackColor = True
        '
        'gpRegiao
        '
        Me.gpRegiao.Controls.Add(Me.PAL)
        Me.gpRegiao.Controls.Add(Me.JAP)
        Me.gpRegiao.Controls.Add(Me.USA)
        Me.gpRegiao.Controls.Add(Me.BRA)
        Me.gpRegiao.Enabled = False
        Me.gpRegiao.Location = New System.Drawing.Point(456, 98)
        Me.gpRegiao.Name = "gpRegiao"
        Me.gpRegiao.Size = New System.Drawing.Size(111, 58)
        Me.gpRegiao.TabIndex = 45
        Me.gpRegiao.TabStop = False
        Me.gpRegiao.Text = "Região"
        '
        'PAL
        '
        Me.PAL.AutoSize = True
        Me.PAL.Location = New System.Drawing.Point(65, 34)
        Me.PAL.Name = "PAL"
        Me.PAL.Size = New System.Drawing.Size(45, 17)
        Me.PAL.TabIndex = 24
        Me.PAL.Text = "PAL"
        Me.PAL.UseVisualStyleBackColor = True
        '
        'JAP
        '
        Me.JAP.AutoSize = True
        Me.JAP.Location = New System.Drawing.Point(66, 16)
        Me.JAP.Name = "JAP"
        Me.JAP.Size = New System.Drawing.Size(44, 17)
        Me.JAP.TabIndex = 22
        Me.JAP.Text = "JAP"
        Me.JAP.UseVisualStyleBackColor = True
        '
        'USA
        '
        Me.USA.AutoSize = True
        Me.USA.Location = New System.Drawing.Point(15, 36)
        Me.USA.Name = "USA"
        Me.USA.Size = New System.Drawing.Size(47, 17)
        Me.USA.TabIndex = 23
        Me.USA.Text = "USA"
        Me.USA.UseVisualStyleBackColor = True
        '
        'BRA
        '
        Me.BRA.AutoSize = True
        Me.BRA.Checked = True
        Me.BRA.Location = New System.Drawing.Point(15, 15)
        Me.BRA.Name = "BRA"
        Me.BRA.Size = New System.Drawing.Size(47, 17)
        Me.BRA.TabIndex = 21
        Me.BRA.TabStop = True
        Me.BRA.Text = "BRA"
        Me.BRA.UseVisualStyleBackColor = True
        '
        'gbItens
        '
        Me.gbItens.Controls.Add(Me.chkNF)
        Me.gbItens.Controls.Add(Me.chkLacrado)
        Me.gbItens.Controls.Add(Me.chkProtetores)
        Me.gbItens.Controls.Add(Me.chkCd)
        Me.gbItens.Controls.Add(Me.chkDuster)
        Me.gbItens.Controls.Add(Me.chkPoster)
        Me.gbItens.Controls.Add(Me.CheckBox7)
        Me.gbItens.Controls.Add(Me.chkPanfletos)
        Me.gbItens.Controls.Add(Me.chkBerco)
        Me.gbItens.Controls.Add(Me.chkCartucho)
        Me.gbItens.Controls.Add(Me.chkCaixa)
        Me.gbItens.Controls.Add(Me.chkManual)
        Me.gbItens.Location = New System.Drawing.Point(11, 97)
        Me.gbItens.Name = "gbItens"
        Me.gbItens.Size = New System.Drawing.Size(439, 59)
        Me.gbItens.TabIndex = 44
        Me.gbItens.TabStop = False
        Me.gbItens.Text = "Conteudo do item"
        '
        'chkNF
        '
        Me.chkNF.AutoSize = True
        Me.chkNF.Location = New System.Drawing.Point(315, 39)
        Me.chkNF.Name = "chkNF"
        Me.chkNF.Size = New System.Drawing.Size(40, 17)
        Me.chkNF.TabIndex = 19
        Me.chkNF.Text = "NF"
        Me.chkNF.UseVisualStyleBackColor = True
        '
        'chkLacrado
        '
        Me.chkLacrado.AutoSize = True
        Me.chkLacrado.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkLacrado.Location = New System.Drawing.Point(361, 39)
        Me.chkLacrado.Name = "chkLacrado"
        Me.chkLacrado.Size = New System.Drawing.Size(72, 17)
        Me.chkLacrado.TabIndex = 20
        Me.chkLacrado.Text = "Lacrado"
        Me.chkLacrado.UseVisualStyleBackColor = True
        '
        'chkProtetores
        '
        Me.chkProtetores.AutoSize = True
        Me.chkProtetores.Location = New System.Drawing.Point(213, 19)
        Me.chkProtetores.Name = "chkProtetores"
        Me.chkProtetores.Size = New System.Drawing.Size(114, 17)
        Me.chkProtetores.TabIndex = 12
        Me.chkProtetores.Text = "Protetores / Cases"
        Me.chkProtetores.UseVisualStyleBackColor = True
        '
        'chkCd
        '
        Me.chkCd.AutoSize = True
        Me.chkCd.Location = New System.Drawing.Point(333, 19)
        Me.chkCd.Name = "chkCd"
        Me.chkCd.Size = New System.Drawing.Size(101, 17)
        Me.chkCd.TabIndex = 13
        Me.chkCd.Text = "CD / DVD / BD"
        Me.chkCd.UseVisualStyleBackColor = True
        '
        'chkDuster
        '
        Me.chkDuster.AutoSize = True
        Me.chkDuster.Location = New System.Drawing.Point(110, 19)
        Me.chkDuster.Name = "chkDuster"
        Me.chkDuster.Size = New System.Drawing.Size(100, 17)
        Me.chkDuster.TabIndex = 11
        Me.chkDuster.Text = "Duster / Slaves"
        Me.chkDuster.UseVisualStyleBackColor = True
        '
        'chkPoster
        '
        Me.chkPoster.AutoSize = True
        Me.chkPoster.Location = New System.Drawing.Point(255, 39)
        Me.chkPoster.Name = "chkPoster"
        Me.chkPoster.Size = New System.Drawing.Size(56, 17)
        Me.chkPoster.TabIndex = 18
        Me.chkPoster.Text = "Poster"
        Me.chkPoster.UseVisualStyleBackColor = True
        '
        'CheckBox7
        '
        Me.CheckBox7.AutoSize = True
        Me.CheckBox7.Location = New System.Drawing.Point(266, 39)
        Me.CheckBox7.Name = "CheckBox7"
        Me.CheckBox7.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox7.TabIndex = 10
        Me.CheckBox7.UseVisualStyleBackColor = True
        '
        'chkPanfletos
        '
        Me.chkPanfletos.AutoSize = True
        Me.chkPanfletos.Location = New System.Drawing.Point(187, 38)
        Me.chkPanfletos.Name = "chkPanfletos"
        Me.chkPanfletos.Size = New System.Drawing.Size(70, 17)
        Me.chkPanfletos.TabIndex = 17
        Me.chkPanfletos.Text = "Panfletos"
        Me.chkPanfletos.UseVisualStyleBackColor = True
        '
        'chkBerco
        '
        Me.chkBerco.AutoSize = True
        Me.chkBerco.Location = New System.Drawing.Point(127, 38)
        Me.chkBerco.Name = "chkBerco"
        Me.chkBerco.Size = New System.Drawing.Size(54, 17)
        Me.chkBerco.TabIndex = 16
        Me.chkBerco.Text = "Berço"
        Me.chkBerco.UseVisualStyleBackColor = True
        '
        'chkCartucho
        '
        Me.chkCartucho.AutoSize = True
        Me.chkCartucho.Location = New System.Drawing.Point(4, 19)
        Me.chkCartucho.Name = "chkCartucho"
        Me.chkCartucho.Size = New System.Drawing.Size(107, 17)
        Me.chkCartucho.TabIndex = 10
        Me.chkCartucho.Text = "Cartucho / Disco"
        Me.chkCartucho.UseVisualStyleBackColor = True
        '
        'chkCaixa
        '
        Me.chkCaixa.AutoSize = True
        Me.chkCaixa.Location = New System.Drawing.Point(4, 39)
        Me.chkCaixa.Name = "chkCaixa"
        Me.chkCaixa.Size = New System.Drawing.Size(52, 17)
        Me.chkCaixa.TabIndex = 14
        Me.chkCaixa.Text = "Caixa"
        Me.chkCaixa.UseVisualStyleBackColor = True
        '
        'chkManual
        '
        Me.chkManual.AutoSize = True
        Me.chkManual.Location = New System.Drawing.Point(57, 39)
        Me.chkManual.Name = "chkManual"
        Me.chkManual.Size = New System.Drawing.Size(61, 17)
        Me.chkManual.TabIndex = 15
        Me.chkManual.Text = "Manual"
        Me.chkManual.UseVisualStyleBackColor = True
        '
        'chkLimpa
        '
        Me.chkLimpa.AutoSize = True
        Me.chkLimpa.Checked = True
        Me.chkLimpa.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkLimpa.Location = New System.Drawing.Point(416, 0)
        Me.chkLimpa.Name = "chkLimpa"
        Me.chkLimpa.Size = New System.Drawing.Size(263, 17)
        Me.chkLimpa.TabIndex = 43
        Me.chkLimpa.Text = "Não voltar a Tab Informações a cada  navegação"
        Me.chkLimpa.UseVisualStyleBackColor = True
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(405, 24)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(33, 13)
        Me.Label13.TabIndex = 42
        Me.Label13.Text = "Titulo"
        '
        'TituloFiltro
        '
        Me.TituloFiltro.Location = New System.Drawing.Point(407, 40)
        Me.TituloFiltro.Name = "TituloFiltro"
        Me.TituloFiltro.Size = New System.Drawing.Size(266, 20)
        Me.TituloFiltro.TabIndex = 41
        '
        'TipoItemFiltro
        '
        Me.TipoItemFiltro.AutoCompleteCustomSource.AddRange(New String() {"-- Todos -- ", "Consoles", "Fontes", "Cabos", "Jogos", "Cartão de Memoria", "Rumble Packs", "Outros Acessorios", "Adaptdadores", "Tvs", "Arcades", "Action Figures"})
        Me.TipoItemFiltro.FormattingEnabled = True
        Me.TipoItemFiltro.Items.AddRange(New Object() {"-- Todos --", "Action Figures", "Adaptadores", "Arcades", "Cabos", "Cartões de memoria", "Consoles", "Controles", "Fontes", "Jogos", "Outros Acessorios", "Panfletos", "Posters", "Revistas", "Rumble pack", "Tvs"})
        Me.TipoItemFiltro.Location = New System.Drawing.Point(236, 39)
        Me.TipoItemFiltro.Name = "TipoItemFiltro"
        Me.TipoItemFiltro.Size = New System.Drawing.Size(165, 21)
        Me.TipoItemFiltro.Sorted = True
        Me.TipoItemFiltro.TabIndex = 40
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(233, 24)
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
        Me.PlataformaFiltro.Size = New System.Drawing.Size(210, 21)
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
        Me.btnUltimo.Location = New System.Drawing.Point(526, 166)
        Me.btnUltimo.Name = "btnUltimo"
        Me.btnUltimo.Size = New System.Drawing.Size(147, 55)
        Me.btnUltimo.TabIndex = 34
        Me.btnUltimo.Text = "Ultimo >>"
        Me.btnUltimo.UseVisualStyleBackColor = True
        '
        'btnprimeiro
        '
        Me.btnprimeiro.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnprimeiro.Location = New System.Drawing.Point(20, 166)
        Me.btnprimeiro.Name = "btnprimeiro"
        Me.btnprimeiro.Size = New System.Drawing.Size(147, 55)
        Me.btnprimeiro.TabIndex = 33
        Me.btnprimeiro.Text = "<< Primeiro"
        Me.btnprimeiro.UseVisualStyleBackColor = True
        '
        'btnProxima
        '
        Me.btnProxima.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnProxima.Location = New System.Drawing.Point(373, 166)
        Me.btnProxima.Name = "btnProxima"
        Me.btnProxima.Size = New System.Drawing.Size(147, 55)
        Me.btnProxima.TabIndex = 32
        Me.btnProxima.Text = "Proxima >>"
        Me.btnProxima.UseVisualStyleBackColor = True
        '
        'btnAnterior
        '
        Me.btnAnterior.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAnterior.Location = New System.Drawing.Point(176, 166)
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
        Me.btnSair.Image = Global.RalvoRo.My.Resources.Resources.Sairw2
        Me.btnSair.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnSair.Location = New System.Drawing.Point(563, 549)
        Me.btnSair.Name = "btnSair"
        Me.btnSair.Size = New System.Drawing.Size(118, 39)
        Me.btnSair.TabIndex = 27
        Me.btnSair.Text = "Sair"
        Me.btnSair.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnSair.UseVisualStyleBackColor = True
        '
        'btnSave
        '
        Me.btnSave.Image = Global.RalvoRo.My.Resources.Resources._7666_64x64_alerta
        Me.btnSave.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnSave.Location = New System.Drawing.Point(432, 549)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(118, 39)
        Me.btnSave.TabIndex = 24
        Me.btnSave.Text = "Salvar no PC"
        Me.btnSave.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnSave.UseVisualStyleBackColor = True
        '
        'btnZoom
        '
        Me.btnZoom.Image = Global.RalvoRo.My.Resources.Resources.refresh
        Me.btnZoom.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnZoom.Location = New System.Drawing.Point(291, 549)
        Me.btnZoom.Name = "btnZoom"
        Me.btnZoom.Size = New System.Drawing.Size(120, 39)
        Me.btnZoom.TabIndex = 23
        Me.btnZoom.Text = "Zoom na Foto "
        Me.btnZoom.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnZoom.UseVisualStyleBackColor = True
        '
        'Foto
        '
        Me.Foto.BackColor = System.Drawing.Color.White
        Me.Foto.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Foto.Location = New System.Drawing.Point(4, 24)
        Me.Foto.Name = "Foto"
        Me.Foto.Size = New System.Drawing.Size(332, 288)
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
        'WelletixExplorer
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1032, 614)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.TreeView)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "WelletixExplorer"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Welletix Explorer "
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.TabControl.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        CType(Me.PicAvaliacao, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.gpProcedencia.ResumeLayout(False)
        Me.gpProcedencia.PerformLayout()
        Me.gpRegiao.ResumeLayout(False)
        Me.gpRegiao.PerformLayout()
        Me.gbItens.ResumeLayout(False)
        Me.gbItens.PerformLayout()
        CType(Me.Foto, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TreeView As System.Windows.Forms.TreeView
    Friend WithEvents ImageList As System.Windows.Forms.ImageList
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Foto As System.Windows.Forms.PictureBox
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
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
    Friend WithEvents TituloFiltro As System.Windows.Forms.TextBox
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents PicAvaliacao As System.Windows.Forms.PictureBox
    Friend WithEvents TabControl As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents Original As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Descricao As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblValorPagoAtual As System.Windows.Forms.Label
    Friend WithEvents valor As System.Windows.Forms.Label
    Friend WithEvents Tipo As System.Windows.Forms.Label
    Friend WithEvents Titulo As System.Windows.Forms.Label
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents Lacrado As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents CD As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Duster As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Protetores As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents NF As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Cartucho As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Poster As System.Windows.Forms.Label
    Friend WithEvents Panfleto As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Berco As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Manual As System.Windows.Forms.Label
    Friend WithEvents Caixa As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Regiao As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents CodUser As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents local3 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents local2 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents local1 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Raridade As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Data As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents chkLimpa As System.Windows.Forms.CheckBox
    Friend WithEvents gbItens As System.Windows.Forms.GroupBox
    Friend WithEvents chkNF As System.Windows.Forms.CheckBox
    Friend WithEvents chkLacrado As System.Windows.Forms.CheckBox
    Friend WithEvents chkProtetores As System.Windows.Forms.CheckBox
    Friend WithEvents chkCd As System.Windows.Forms.CheckBox
    Friend WithEvents chkDuster As System.Windows.Forms.CheckBox
    Friend WithEvents chkPoster As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox7 As System.Windows.Forms.CheckBox
    Friend WithEvents chkPanfletos As System.Windows.Forms.CheckBox
    Friend WithEvents chkBerco As System.Windows.Forms.CheckBox
    Friend WithEvents chkCartucho As System.Windows.Forms.CheckBox
    Friend WithEvents chkCaixa As System.Windows.Forms.CheckBox
    Friend WithEvents chkManual As System.Windows.Forms.CheckBox
    Friend WithEvents gpRegiao As System.Windows.Forms.GroupBox
    Friend WithEvents PAL As System.Windows.Forms.RadioButton
    Friend WithEvents JAP As System.Windows.Forms.RadioButton
    Friend WithEvents USA As System.Windows.Forms.RadioButton
    Friend WithEvents BRA As System.Windows.Forms.RadioButton
    Friend WithEvents chkTodosProcedencia As System.Windows.Forms.CheckBox
    Friend WithEvents chkTodasRegioes As System.Windows.Forms.CheckBox
    Friend WithEvents chkTodosItens As System.Windows.Forms.CheckBox
    Friend WithEvents gpProcedencia As System.Windows.Forms.GroupBox
    Friend WithEvents optSimilar As System.Windows.Forms.RadioButton
    Friend WithEvents optReprogramado As System.Windows.Forms.RadioButton
    Friend WithEvents OptOriginal As System.Windows.Forms.RadioButton
    Friend WithEvents optcriterio2 As System.Windows.Forms.RadioButton
    Friend WithEvents optCriterio1 As System.Windows.Forms.RadioButton


End Class
