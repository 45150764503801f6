Partial Class Principal
    Inherits System.Windows.Forms.Form

    'NOTE: THE FOLLOWING PROCEDURE IS REQUIRED BY THE WINDOWS FORM DESIGNER
    'IT CAN BE MODIFIED USING THE WINDOWS FORM DESIGNER.  
    'DO NOT MODIFY IT USING THE CODE EDITOR.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Principal))
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.PAL = New System.Windows.Forms.RadioButton()
        Me.JAP = New System.Windows.Forms.RadioButton()
        Me.USA = New System.Windows.Forms.RadioButton()
        Me.BRA = New System.Windows.Forms.RadioButton()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.NF = New System.Windows.Forms.CheckBox()
        Me.Lacrado = New System.Windows.Forms.CheckBox()
        Me.Protetores = New System.Windows.Forms.CheckBox()
        Me.CD = New System.Windows.Forms.CheckBox()
        Me.Duster = New System.Windows.Forms.CheckBox()
        Me.Poster = New System.Windows.Forms.CheckBox()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.Panfletos = New System.Windows.Forms.CheckBox()
        Me.Berco = New System.Windows.Forms.CheckBox()
        Me.Cartucho = New System.Windows.Forms.CheckBox()
        Me.Caixa = New System.Windows.Forms.CheckBox()
        Me.Manual = New System.Windows.Forms.CheckBox()
        Me.GroupValor = New System.Windows.Forms.GroupBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.valor = New System.Windows.Forms.TextBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.ValorPago = New System.Windows.Forms.TextBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Similar = New System.Windows.Forms.RadioButton()
        Me.Reprogramado = New System.Windows.Forms.RadioButton()
        Me.Original = New System.Windows.Forms.RadioButton()
        Me.btnLimparFoto = New System.Windows.Forms.Button()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.btnSave = New System.Windows.Forms.Button()
        Me.TipoItem = New System.Windows.Forms.ComboBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.btnZoom = New System.Windows.Forms.Button()
        Me.Descricao = New System.Windows.Forms.TextBox()
        Me.btnFoto = New System.Windows.Forms.Button()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Data = New System.Windows.Forms.TextBox()
        Me.Foto = New System.Windows.Forms.PictureBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Titulo = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Plataforma = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.CodGame = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.CodUser = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Local3 = New System.Windows.Forms.TextBox()
        Me.Local2 = New System.Windows.Forms.TextBox()
        Me.Local1 = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.gvDados = New System.Windows.Forms.DataGridView()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.txtFiltro = New System.Windows.Forms.TextBox()
        Me.PlataformaFiltro = New System.Windows.Forms.ComboBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Total = New System.Windows.Forms.Label()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.lblValorTotalAtual = New System.Windows.Forms.Label()
        Me.totalbusca = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.TipoItemFiltro = New System.Windows.Forms.ComboBox()
        Me.chkLimpa = New System.Windows.Forms.CheckBox()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.LocalFiltro = New System.Windows.Forms.TextBox()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.SobreToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ColeçãoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TaradometroToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CadastrosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ListaDeDesejoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PlataformaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TipoDeItemToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AdministraçãoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AlterarSenhaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExportaçãoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ImportaçãoToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ConfiguraçõesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SobreToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.DeWelletixToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SobreToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.SairToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaveFileDialog2 = New System.Windows.Forms.SaveFileDialog()
        Me.AdLink4 = New System.Windows.Forms.LinkLabel()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.PictureBox8 = New System.Windows.Forms.PictureBox()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.Aval5 = New System.Windows.Forms.RadioButton()
        Me.Aval4 = New System.Windows.Forms.RadioButton()
        Me.Aval3 = New System.Windows.Forms.RadioButton()
        Me.Aval2 = New System.Windows.Forms.RadioButton()
        Me.Aval1 = New System.Windows.Forms.RadioButton()
        Me.Aval0 = New System.Windows.Forms.RadioButton()
        Me.StarImages = New System.Windows.Forms.ImageList(Me.components)
        Me.ValorTotalPago = New System.Windows.Forms.Label()
        Me.lblValorTotalPago = New System.Windows.Forms.Label()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.LinkZenbeNix = New System.Windows.Forms.LinkLabel()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.AdImage4 = New System.Windows.Forms.PictureBox()
        Me.AdTexto3 = New System.Windows.Forms.Label()
        Me.AdLink3 = New System.Windows.Forms.LinkLabel()
        Me.AdImage3 = New System.Windows.Forms.PictureBox()
        Me.AdTexto2 = New System.Windows.Forms.Label()
        Me.AdLink2 = New System.Windows.Forms.LinkLabel()
        Me.AdImage2 = New System.Windows.Forms.PictureBox()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.LineShape3 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape2 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape1 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.StatusBar = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.tsVersao = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel2 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.stBar = New System.Windows.Forms.ToolStripProgressBar()
        Me.sbAcao = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel3 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.tsMensagem1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel4 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.tsMensagem2 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.adLink1 = New System.Windows.Forms.LinkLabel()
        Me.AdTexto1 = New System.Windows.Forms.Label()
        Me.IdLogIn = New System.Windows.Forms.Label()
        Me.Raridade = New System.Windows.Forms.ComboBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Redireciona3 = New System.Windows.Forms.Label()
        Me.Redireciona2 = New System.Windows.Forms.Label()
        Me.redireciona1 = New System.Windows.Forms.Label()
        Me.Redireciona4 = New System.Windows.Forms.Label()
        Me.btnAnunciar = New System.Windows.Forms.Button()
        Me.AdImage1 = New System.Windows.Forms.PictureBox()
        Me.btnImportar = New System.Windows.Forms.Button()
        Me.btnExport = New System.Windows.Forms.Button()
        Me.btnNovo = New System.Windows.Forms.Button()
        Me.btnBuscar = New System.Windows.Forms.Button()
        Me.btnCancelar = New System.Windows.Forms.Button()
        Me.btnExcluir = New System.Windows.Forms.Button()
        Me.btnGravar = New System.Windows.Forms.Button()
        Me.lblMoeda = New System.Windows.Forms.Label()
        Me.idCodUser = New System.Windows.Forms.Label()
        Me.chkAtualiza = New System.Windows.Forms.CheckBox()
        Me.cboResolucao = New System.Windows.Forms.ComboBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupValor.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.Foto, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.gvDados, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox8.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AdImage4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AdImage3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AdImage2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StatusBar.SuspendLayout()
        CType(Me.AdImage1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.GroupBox6)
        Me.GroupBox1.Controls.Add(Me.GroupBox5)
        Me.GroupBox1.Controls.Add(Me.GroupValor)
        Me.GroupBox1.Controls.Add(Me.GroupBox3)
        Me.GroupBox1.Controls.Add(Me.btnLimparFoto)
        Me.GroupBox1.Controls.Add(Me.Label15)
        Me.GroupBox1.Controls.Add(Me.btnSave)
        Me.GroupBox1.Controls.Add(Me.TipoItem)
        Me.GroupBox1.Controls.Add(Me.Label23)
        Me.GroupBox1.Controls.Add(Me.btnZoom)
        Me.GroupBox1.Controls.Add(Me.Descricao)
        Me.GroupBox1.Controls.Add(Me.btnFoto)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Data)
        Me.GroupBox1.Controls.Add(Me.Foto)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Titulo)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Plataforma)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.CodGame)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.Label19)
        Me.GroupBox1.Controls.Add(Me.Label24)
        Me.GroupBox1.Controls.Add(Me.Label25)
        Me.GroupBox1.Location = New System.Drawing.Point(3, 27)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(576, 380)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Detalhe do item ..."
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.PAL)
        Me.GroupBox6.Controls.Add(Me.JAP)
        Me.GroupBox6.Controls.Add(Me.USA)
        Me.GroupBox6.Controls.Add(Me.BRA)
        Me.GroupBox6.Location = New System.Drawing.Point(456, 309)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(113, 66)
        Me.GroupBox6.TabIndex = 21
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Região"
        '
        'PAL
        '
        Me.PAL.AutoSize = True
        Me.PAL.Location = New System.Drawing.Point(65, 39)
        Me.PAL.Name = "PAL"
        Me.PAL.Size = New System.Drawing.Size(45, 17)
        Me.PAL.TabIndex = 24
        Me.PAL.Text = "PAL"
        Me.PAL.UseVisualStyleBackColor = True
        '
        'JAP
        '
        Me.JAP.AutoSize = True
        Me.JAP.Location = New System.Drawing.Point(66, 19)
        Me.JAP.Name = "JAP"
        Me.JAP.Size = New System.Drawing.Size(44, 17)
        Me.JAP.TabIndex = 22
        Me.JAP.Text = "JAP"
        Me.JAP.UseVisualStyleBackColor = True
        '
        'USA
        '
        Me.USA.AutoSize = True
        Me.USA.Location = New System.Drawing.Point(15, 41)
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
        Me.BRA.Location = New System.Drawing.Point(15, 18)
        Me.BRA.Name = "BRA"
        Me.BRA.Size = New System.Drawing.Size(47, 17)
        Me.BRA.TabIndex = 21
        Me.BRA.TabStop = True
        Me.BRA.Text = "BRA"
        Me.BRA.UseVisualStyleBackColor = True
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.NF)
        Me.GroupBox5.Controls.Add(Me.Lacrado)
        Me.GroupBox5.Controls.Add(Me.Protetores)
        Me.GroupBox5.Controls.Add(Me.CD)
        Me.GroupBox5.Controls.Add(Me.Duster)
        Me.GroupBox5.Controls.Add(Me.Poster)
        Me.GroupBox5.Controls.Add(Me.CheckBox1)
        Me.GroupBox5.Controls.Add(Me.Panfletos)
        Me.GroupBox5.Controls.Add(Me.Berco)
        Me.GroupBox5.Controls.Add(Me.Cartucho)
        Me.GroupBox5.Controls.Add(Me.Caixa)
        Me.GroupBox5.Controls.Add(Me.Manual)
        Me.GroupBox5.Location = New System.Drawing.Point(6, 306)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(439, 67)
        Me.GroupBox5.TabIndex = 10
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Conteudo do item"
        '
        'NF
        '
        Me.NF.AutoSize = True
        Me.NF.Location = New System.Drawing.Point(315, 39)
        Me.NF.Name = "NF"
        Me.NF.Size = New System.Drawing.Size(40, 17)
        Me.NF.TabIndex = 19
        Me.NF.Text = "NF"
        Me.NF.UseVisualStyleBackColor = True
        '
        'Lacrado
        '
        Me.Lacrado.AutoSize = True
        Me.Lacrado.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lacrado.Location = New System.Drawing.Point(361, 39)
        Me.Lacrado.Name = "Lacrado"
        Me.Lacrado.Size = New System.Drawing.Size(72, 17)
        Me.Lacrado.TabIndex = 20
        Me.Lacrado.Text = "Lacrado"
        Me.Lacrado.UseVisualStyleBackColor = True
        '
        'Protetores
        '
        Me.Protetores.AutoSize = True
        Me.Protetores.Location = New System.Drawing.Point(213, 19)
        Me.Protetores.Name = "Protetores"
        Me.Protetores.Size = New System.Drawing.Size(114, 17)
        Me.Protetores.TabIndex = 12
        Me.Protetores.Text = "Protetores / Cases"
        Me.Protetores.UseVisualStyleBackColor = True
        '
        'CD
        '
        Me.CD.AutoSize = True
        Me.CD.Location = New System.Drawing.Point(333, 19)
        Me.CD.Name = "CD"
        Me.CD.Size = New System.Drawing.Size(101, 17)
        Me.CD.TabIndex = 13
        Me.CD.Text = "CD / DVD / BD"
        Me.CD.UseVisualStyleBackColor = True
        '
        'Duster
        '
        Me.Duster.AutoSize = True
        Me.Duster.Location = New System.Drawing.Point(110, 19)
        Me.Duster.Name = "Duster"
        Me.Duster.Size = New System.Drawing.Size(100, 17)
        Me.Duster.TabIndex = 11
        Me.Duster.Text = "Duster / Slaves"
        Me.Duster.UseVisualStyleBackColor = True
        '
        'Poster
        '
        Me.Poster.AutoSize = True
        Me.Poster.Location = New System.Drawing.Point(255, 39)
        Me.Poster.Name = "Poster"
        Me.Poster.Size = New System.Drawing.Size(56, 17)
        Me.Poster.TabIndex = 18
        Me.Poster.Text = "Poster"
        Me.Poster.UseVisualStyleBackColor = True
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(266, 39)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox1.TabIndex = 10
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'Panfletos
        '
        Me.Panfletos.AutoSize = True
        Me.Panfletos.Location = New System.Drawing.Point(187, 38)
        Me.Panfletos.Name = "Panfletos"
        Me.Panfletos.Size = New System.Drawing.Size(70, 17)
        Me.Panfletos.TabIndex = 17
        Me.Panfletos.Text = "Panfletos"
        Me.Panfletos.UseVisualStyleBackColor = True
        '
        'Berco
        '
        Me.Berco.AutoSize = True
        Me.Berco.Location = New System.Drawing.Point(127, 38)
        Me.Berco.Name = "Berco"
        Me.Berco.Size = New System.Drawing.Size(54, 17)
        Me.Berco.TabIndex = 16
        Me.Berco.Text = "Berço"
        Me.Berco.UseVisualStyleBackColor = True
        '
        'Cartucho
        '
        Me.Cartucho.AutoSize = True
        Me.Cartucho.Location = New System.Drawing.Point(4, 19)
        Me.Cartucho.Name = "Cartucho"
        Me.Cartucho.Size = New System.Drawing.Size(107, 17)
        Me.Cartucho.TabIndex = 10
        Me.Cartucho.Text = "Cartucho / Disco"
        Me.Cartucho.UseVisualStyleBackColor = True
        '
        'Caixa
        '
        Me.Caixa.AutoSize = True
        Me.Caixa.Location = New System.Drawing.Point(4, 39)
        Me.Caixa.Name = "Caixa"
        Me.Caixa.Size = New System.Drawing.Size(52, 17)
        Me.Caixa.TabIndex = 14
        Me.Caixa.Text = "Caixa"
        Me.Caixa.UseVisualStyleBackColor = True
        '
        'Manual
        '
        Me.Manual.AutoSize = True
        Me.Manual.Location = New System.Drawing.Point(57, 39)
        Me.Manual.Name = "Manual"
        Me.Manual.Size = New System.Drawing.Size(61, 17)
        Me.Manual.TabIndex = 15
        Me.Manual.Text = "Manual"
        Me.Manual.UseVisualStyleBackColor = True
        '
        'GroupValor
        '
        Me.GroupValor.Controls.Add(Me.Label20)
        Me.GroupValor.Controls.Add(Me.valor)
        Me.GroupValor.Controls.Add(Me.Label29)
        Me.GroupValor.Controls.Add(Me.ValorPago)
        Me.GroupValor.Location = New System.Drawing.Point(277, 187)
        Me.GroupValor.Name = "GroupValor"
        Me.GroupValor.Size = New System.Drawing.Size(292, 56)
        Me.GroupValor.TabIndex = 5
        Me.GroupValor.TabStop = False
        Me.GroupValor.Text = "Valor"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(6, 27)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(34, 13)
        Me.Label20.TabIndex = 17
        Me.Label20.Text = "Atual:"
        '
        'valor
        '
        Me.valor.Location = New System.Drawing.Point(41, 22)
        Me.valor.Name = "valor"
        Me.valor.Size = New System.Drawing.Size(100, 20)
        Me.valor.TabIndex = 5
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(144, 27)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(35, 13)
        Me.Label29.TabIndex = 27
        Me.Label29.Text = "Pago:"
        '
        'ValorPago
        '
        Me.ValorPago.Location = New System.Drawing.Point(180, 22)
        Me.ValorPago.Name = "ValorPago"
        Me.ValorPago.Size = New System.Drawing.Size(105, 20)
        Me.ValorPago.TabIndex = 6
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Similar)
        Me.GroupBox3.Controls.Add(Me.Reprogramado)
        Me.GroupBox3.Controls.Add(Me.Original)
        Me.GroupBox3.Location = New System.Drawing.Point(277, 246)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(292, 49)
        Me.GroupBox3.TabIndex = 7
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Procedencia"
        '
        'Similar
        '
        Me.Similar.AutoSize = True
        Me.Similar.Location = New System.Drawing.Point(179, 20)
        Me.Similar.Name = "Similar"
        Me.Similar.Size = New System.Drawing.Size(104, 17)
        Me.Similar.TabIndex = 9
        Me.Similar.Text = "Similar / Paralelo"
        Me.Similar.UseVisualStyleBackColor = True
        '
        'Reprogramado
        '
        Me.Reprogramado.AutoSize = True
        Me.Reprogramado.Location = New System.Drawing.Point(75, 20)
        Me.Reprogramado.Name = "Reprogramado"
        Me.Reprogramado.Size = New System.Drawing.Size(95, 17)
        Me.Reprogramado.TabIndex = 8
        Me.Reprogramado.Text = "Reprogramado"
        Me.Reprogramado.UseVisualStyleBackColor = True
        '
        'Original
        '
        Me.Original.AutoSize = True
        Me.Original.Checked = True
        Me.Original.Location = New System.Drawing.Point(9, 20)
        Me.Original.Name = "Original"
        Me.Original.Size = New System.Drawing.Size(60, 17)
        Me.Original.TabIndex = 7
        Me.Original.TabStop = True
        Me.Original.Text = "Original"
        Me.Original.UseVisualStyleBackColor = True
        '
        'btnLimparFoto
        '
        Me.btnLimparFoto.Image = My.Resources.Resources.excluir
        Me.btnLimparFoto.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnLimparFoto.Location = New System.Drawing.Point(104, 217)
        Me.btnLimparFoto.Name = "btnLimparFoto"
        Me.btnLimparFoto.Size = New System.Drawing.Size(151, 39)
        Me.btnLimparFoto.TabIndex = 29
        Me.btnLimparFoto.Text = "Excluir a Foto do Item"
        Me.btnLimparFoto.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnLimparFoto.UseVisualStyleBackColor = True
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(291, 53)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(31, 13)
        Me.Label15.TabIndex = 23
        Me.Label15.Text = "Tipo:"
        '
        'btnSave
        '
        Me.btnSave.Image = My.Resources.Resources.refresh
        Me.btnSave.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnSave.Location = New System.Drawing.Point(104, 257)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(151, 39)
        Me.btnSave.TabIndex = 22
        Me.btnSave.Text = "Salvar a Foto no PC"
        Me.btnSave.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnSave.UseVisualStyleBackColor = True
        '
        'TipoItem
        '
        Me.TipoItem.AutoCompleteCustomSource.AddRange(New String() {"Consoles", "Fontes", "Cabos", "Jogos", "Cartão de Memoria", "Rumble Packs", "Outros Acessorios", "Adaptdadores", "Tvs", "Arcades", "Action Figures", ""})
        Me.TipoItem.FormattingEnabled = True
        Me.TipoItem.Items.AddRange(New Object() {"Action Figures", "Adaptadores", "Amiibo", "Arcades", "Cabos", "Cartões de memoria", "Consoles", "Controles", "Fontes", "Jogos", "Outros Acessorios", "Panfletos", "Posters", "Revistas", "Rumble pack", "Tvs"})
        Me.TipoItem.Location = New System.Drawing.Point(322, 45)
        Me.TipoItem.Name = "TipoItem"
        Me.TipoItem.Size = New System.Drawing.Size(247, 21)
        Me.TipoItem.Sorted = True
        Me.TipoItem.TabIndex = 1
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.Red
        Me.Label23.Location = New System.Drawing.Point(279, 53)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(14, 17)
        Me.Label23.TabIndex = 20
        Me.Label23.Text = "*"
        '
        'btnZoom
        '
        Me.btnZoom.Image = My.Resources.Resources._7666_64x64_alerta
        Me.btnZoom.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnZoom.Location = New System.Drawing.Point(6, 257)
        Me.btnZoom.Name = "btnZoom"
        Me.btnZoom.Size = New System.Drawing.Size(90, 39)
        Me.btnZoom.TabIndex = 16
        Me.btnZoom.Text = "Zoom"
        Me.btnZoom.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnZoom.UseVisualStyleBackColor = True
        '
        'Descricao
        '
        Me.Descricao.Location = New System.Drawing.Point(322, 125)
        Me.Descricao.Multiline = True
        Me.Descricao.Name = "Descricao"
        Me.Descricao.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Descricao.Size = New System.Drawing.Size(247, 56)
        Me.Descricao.TabIndex = 4
        '
        'btnFoto
        '
        Me.btnFoto.Image = My.Resources.Resources.Pesquisar1
        Me.btnFoto.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnFoto.Location = New System.Drawing.Point(6, 217)
        Me.btnFoto.Name = "btnFoto"
        Me.btnFoto.Size = New System.Drawing.Size(90, 39)
        Me.btnFoto.TabIndex = 0
        Me.btnFoto.Text = "Procurar"
        Me.btnFoto.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnFoto.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(264, 128)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(58, 13)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "Descrição:"
        '
        'Data
        '
        Me.Data.BackColor = System.Drawing.SystemColors.MenuBar
        Me.Data.Enabled = False
        Me.Data.Location = New System.Drawing.Point(477, 19)
        Me.Data.Name = "Data"
        Me.Data.Size = New System.Drawing.Size(92, 20)
        Me.Data.TabIndex = 7
        '
        'Foto
        '
        Me.Foto.BackColor = System.Drawing.Color.White
        Me.Foto.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Foto.ErrorImage = CType(resources.GetObject("Foto.ErrorImage"), System.Drawing.Image)
        Me.Foto.InitialImage = CType(resources.GetObject("Foto.InitialImage"), System.Drawing.Image)
        Me.Foto.Location = New System.Drawing.Point(6, 19)
        Me.Foto.Name = "Foto"
        Me.Foto.Size = New System.Drawing.Size(249, 195)
        Me.Foto.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Foto.TabIndex = 14
        Me.Foto.TabStop = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(401, 26)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(77, 13)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Data cadastro:"
        '
        'Titulo
        '
        Me.Titulo.Location = New System.Drawing.Point(322, 99)
        Me.Titulo.MaxLength = 255
        Me.Titulo.Name = "Titulo"
        Me.Titulo.Size = New System.Drawing.Size(247, 20)
        Me.Titulo.TabIndex = 3
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(285, 102)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(36, 13)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Titulo:"
        '
        'Plataforma
        '
        Me.Plataforma.FormattingEnabled = True
        Me.Plataforma.Items.AddRange(New Object() {"3DO", "3DS", "Amiga", "Amstrad CPC", "Android", "Arcade", "Atari 2600", "Atari 5200", "Atari 7800", "Atari Jaguar", "Atari Jaguar CD", "Atari Lynx", "Atari XE", "ColecoVision", "Commodore 64", "Dreamcast", "Fairchild Channel F", "Game Gear", "Game.com", "GB", "GBA", "GBC", "GCN", "Intellivision", "iOS", "Mac", "MSX", "MSX2", "N64", "NDS", "Nenhuma das Citadas", "Neo-Geo", "NES", "NGP", "NGPC", "Odyssey 2", "Ouya", "PC", "Philips CD-i", "PS Vita", "PS1", "PS2", "PS3", "PS4", "PSP", "Sega 32X", "Sega CD", "Sega Genesis", "Sega Master System", "Sega Mega Drive", "Sega Saturn", "SNES", "TurboGrafx 16", "Vectrex", "Wii", "Wii U", "WonderSwan", "WonderSwan Color", "Xbox", "Xbox 360", "Xbox One", "ZX Spectrum"})
        Me.Plataforma.Location = New System.Drawing.Point(322, 72)
        Me.Plataforma.Name = "Plataforma"
        Me.Plataforma.Size = New System.Drawing.Size(247, 21)
        Me.Plataforma.Sorted = True
        Me.Plataforma.TabIndex = 2
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(263, 75)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(60, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Plataforma:"
        '
        'CodGame
        '
        Me.CodGame.BackColor = System.Drawing.SystemColors.MenuBar
        Me.CodGame.Enabled = False
        Me.CodGame.Location = New System.Drawing.Point(322, 19)
        Me.CodGame.Name = "CodGame"
        Me.CodGame.Size = New System.Drawing.Size(73, 20)
        Me.CodGame.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(264, 26)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(52, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Cod. Sys:"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.Red
        Me.Label19.Location = New System.Drawing.Point(233, 103)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(14, 17)
        Me.Label19.TabIndex = 24
        Me.Label19.Text = "*"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.Red
        Me.Label24.Location = New System.Drawing.Point(252, 76)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(14, 17)
        Me.Label24.TabIndex = 21
        Me.Label24.Text = "*"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.Red
        Me.Label25.Location = New System.Drawing.Point(274, 102)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(14, 17)
        Me.Label25.TabIndex = 25
        Me.Label25.Text = "*"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label17)
        Me.GroupBox2.Controls.Add(Me.CodUser)
        Me.GroupBox2.Controls.Add(Me.Label16)
        Me.GroupBox2.Controls.Add(Me.Label11)
        Me.GroupBox2.Controls.Add(Me.Label10)
        Me.GroupBox2.Controls.Add(Me.Label9)
        Me.GroupBox2.Controls.Add(Me.Local3)
        Me.GroupBox2.Controls.Add(Me.Local2)
        Me.GroupBox2.Controls.Add(Me.Local1)
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Location = New System.Drawing.Point(584, 27)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(185, 200)
        Me.GroupBox2.TabIndex = 25
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Local do armazenamento"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.Label17.Location = New System.Drawing.Point(44, 182)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(120, 13)
        Me.Label17.TabIndex = 14
        Me.Label17.Text = "Ex.  SNS-001, GBA-032"
        '
        'CodUser
        '
        Me.CodUser.Location = New System.Drawing.Point(51, 153)
        Me.CodUser.MaxLength = 255
        Me.CodUser.Name = "CodUser"
        Me.CodUser.Size = New System.Drawing.Size(130, 20)
        Me.CodUser.TabIndex = 28
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(3, 156)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(51, 13)
        Me.Label16.TabIndex = 12
        Me.Label16.Text = "CodUser:"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.Label11.Location = New System.Drawing.Point(44, 129)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(116, 13)
        Me.Label11.TabIndex = 11
        Me.Label11.Text = "Ex.  Caixa 1, Posição 1"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.Label10.Location = New System.Drawing.Point(44, 84)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(133, 13)
        Me.Label10.TabIndex = 10
        Me.Label10.Text = "Ex. Prateleira 1, Gondola 2"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.Label9.Location = New System.Drawing.Point(44, 40)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(137, 13)
        Me.Label9.TabIndex = 9
        Me.Label9.Text = "Ex. Armario, Prateleira, Sala"
        '
        'Local3
        '
        Me.Local3.Location = New System.Drawing.Point(51, 102)
        Me.Local3.MaxLength = 255
        Me.Local3.Name = "Local3"
        Me.Local3.Size = New System.Drawing.Size(130, 20)
        Me.Local3.TabIndex = 27
        '
        'Local2
        '
        Me.Local2.Location = New System.Drawing.Point(48, 61)
        Me.Local2.MaxLength = 255
        Me.Local2.Name = "Local2"
        Me.Local2.Size = New System.Drawing.Size(130, 20)
        Me.Local2.TabIndex = 26
        '
        'Local1
        '
        Me.Local1.Location = New System.Drawing.Point(48, 18)
        Me.Local1.MaxLength = 255
        Me.Local1.Name = "Local1"
        Me.Local1.Size = New System.Drawing.Size(130, 20)
        Me.Local1.TabIndex = 25
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(5, 109)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(45, 13)
        Me.Label8.TabIndex = 3
        Me.Label8.Text = "Local 3:"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(3, 68)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(45, 13)
        Me.Label7.TabIndex = 2
        Me.Label7.Text = "Local 2:"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(5, 25)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(45, 13)
        Me.Label6.TabIndex = 1
        Me.Label6.Text = "Local 1:"
        '
        'gvDados
        '
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.gvDados.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.gvDados.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.gvDados.DefaultCellStyle = DataGridViewCellStyle2
        Me.gvDados.Location = New System.Drawing.Point(4, 465)
        Me.gvDados.Name = "gvDados"
        Me.gvDados.ReadOnly = True
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.gvDados.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.gvDados.Size = New System.Drawing.Size(891, 196)
        Me.gvDados.TabIndex = 4
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(147, 425)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(85, 13)
        Me.Label12.TabIndex = 5
        Me.Label12.Text = "Filtro: Plataforma"
        '
        'txtFiltro
        '
        Me.txtFiltro.Location = New System.Drawing.Point(413, 441)
        Me.txtFiltro.Name = "txtFiltro"
        Me.txtFiltro.Size = New System.Drawing.Size(192, 20)
        Me.txtFiltro.TabIndex = 7
        '
        'PlataformaFiltro
        '
        Me.PlataformaFiltro.FormattingEnabled = True
        Me.PlataformaFiltro.Items.AddRange(New Object() {"-- Todos --", "3DO", "3DS", "Amiga", "Amstrad CPC", "Android", "Arcade", "Atari 2600", "Atari 5200", "Atari 7800", "Atari Jaguar CD", "Atari Jaguar", "Atari Lynx", "Atari XE", "ColecoVision", "Commodore 64", "Dreamcast", "Fairchild Channel F", "Game Gear", "Game.com", "GB", "GBA", "GBC", "GCN", "Intellivision", "iOS", "Mac", "MSX2", "MSX", "N64", "NDS", "Neo-Geo", "NES", "NGP", "NGPC", "Odyssey 2", "Ouya", "PC", "Philips CD-i", "PS1", "PS2", "PS3", "PS4", "PS Vita", "PSP", "Sega 32X", "Sega CD", "Sega Genesis", "Sega Master System", "Sega Mega Drive", "Sega Saturn", "SNES", "TurboGrafx 16", "Vectrex", "Wii U", "Wii", "Xbox 360", "Xbox One", "Xbox", "ZX Spectrum", "WonderSwan", "WonderSwan Color", "Nenhuma das Citadas"})
        Me.PlataformaFiltro.Location = New System.Drawing.Point(150, 440)
        Me.PlataformaFiltro.Name = "PlataformaFiltro"
        Me.PlataformaFiltro.Size = New System.Drawing.Size(147, 21)
        Me.PlataformaFiltro.TabIndex = 9
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(411, 425)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(150, 13)
        Me.Label13.TabIndex = 10
        Me.Label13.Text = "Titulo ou Codigo ou Descrição"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(4, 666)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(106, 13)
        Me.Label14.TabIndex = 11
        Me.Label14.Text = "Quantidade de Itens:"
        '
        'Total
        '
        Me.Total.AutoSize = True
        Me.Total.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Total.ForeColor = System.Drawing.Color.Red
        Me.Total.Location = New System.Drawing.Point(106, 666)
        Me.Total.Name = "Total"
        Me.Total.Size = New System.Drawing.Size(14, 13)
        Me.Total.TabIndex = 12
        Me.Total.Text = "0"
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "")
        Me.ImageList1.Images.SetKeyName(1, "")
        '
        'lblValorTotalAtual
        '
        Me.lblValorTotalAtual.AutoSize = True
        Me.lblValorTotalAtual.Location = New System.Drawing.Point(681, 666)
        Me.lblValorTotalAtual.Name = "lblValorTotalAtual"
        Me.lblValorTotalAtual.Size = New System.Drawing.Size(84, 13)
        Me.lblValorTotalAtual.TabIndex = 31
        Me.lblValorTotalAtual.Text = "Valor total Atual:"
        '
        'totalbusca
        '
        Me.totalbusca.AutoSize = True
        Me.totalbusca.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.totalbusca.ForeColor = System.Drawing.Color.Red
        Me.totalbusca.Location = New System.Drawing.Point(787, 666)
        Me.totalbusca.Name = "totalbusca"
        Me.totalbusca.Size = New System.Drawing.Size(14, 13)
        Me.totalbusca.TabIndex = 32
        Me.totalbusca.Text = "0"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(1, 425)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(79, 13)
        Me.Label26.TabIndex = 35
        Me.Label26.Text = "Filtro: Tipo Item"
        '
        'TipoItemFiltro
        '
        Me.TipoItemFiltro.AutoCompleteCustomSource.AddRange(New String() {"-- Todos -- ", "Consoles", "Fontes", "Cabos", "Jogos", "Cartão de Memoria", "Rumble Packs", "Outros Acessorios", "Adaptdadores", "Tvs", "Arcades", "Action Figures"})
        Me.TipoItemFiltro.FormattingEnabled = True
        Me.TipoItemFiltro.Items.AddRange(New Object() {"-- Todos --", "Action Figures", "Adaptadores", "Amiibo", "Arcades", "Cabos", "Cartões de memoria", "Consoles", "Controles", "Fontes", "Jogos", "Outros Acessorios", "Panfletos", "Posters", "Revistas", "Rumble pack", "Tvs"})
        Me.TipoItemFiltro.Location = New System.Drawing.Point(4, 440)
        Me.TipoItemFiltro.Name = "TipoItemFiltro"
        Me.TipoItemFiltro.Size = New System.Drawing.Size(139, 21)
        Me.TipoItemFiltro.Sorted = True
        Me.TipoItemFiltro.TabIndex = 36
        '
        'chkLimpa
        '
        Me.chkLimpa.AutoSize = True
        Me.chkLimpa.Checked = True
        Me.chkLimpa.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkLimpa.Location = New System.Drawing.Point(585, 340)
        Me.chkLimpa.Name = "chkLimpa"
        Me.chkLimpa.Size = New System.Drawing.Size(284, 17)
        Me.chkLimpa.TabIndex = 37
        Me.chkLimpa.Text = "Não limpar campos em comum ao inserir novos itens  ?"
        Me.chkLimpa.UseVisualStyleBackColor = True
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(304, 425)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(97, 13)
        Me.Label28.TabIndex = 39
        Me.Label28.Text = "Locais ou CodUser"
        '
        'LocalFiltro
        '
        Me.LocalFiltro.Location = New System.Drawing.Point(303, 441)
        Me.LocalFiltro.Name = "LocalFiltro"
        Me.LocalFiltro.Size = New System.Drawing.Size(104, 20)
        Me.LocalFiltro.TabIndex = 38
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SobreToolStripMenuItem, Me.SobreToolStripMenuItem1, Me.SobreToolStripMenuItem2, Me.SairToolStripMenuItem1})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1180, 24)
        Me.MenuStrip1.TabIndex = 40
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'SobreToolStripMenuItem
        '
        Me.SobreToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ColeçãoToolStripMenuItem, Me.TaradometroToolStripMenuItem, Me.CadastrosToolStripMenuItem, Me.AdministraçãoToolStripMenuItem})
        Me.SobreToolStripMenuItem.Name = "SobreToolStripMenuItem"
        Me.SobreToolStripMenuItem.Size = New System.Drawing.Size(50, 20)
        Me.SobreToolStripMenuItem.Text = "Menu"
        '
        'ColeçãoToolStripMenuItem
        '
        Me.ColeçãoToolStripMenuItem.Name = "ColeçãoToolStripMenuItem"
        Me.ColeçãoToolStripMenuItem.Size = New System.Drawing.Size(156, 22)
        Me.ColeçãoToolStripMenuItem.Text = "Welletix Explorer"
        '
        'TaradometroToolStripMenuItem
        '
        Me.TaradometroToolStripMenuItem.Name = "TaradometroToolStripMenuItem"
        Me.TaradometroToolStripMenuItem.Size = New System.Drawing.Size(156, 22)
        Me.TaradometroToolStripMenuItem.Text = "Taradometro"
        Me.TaradometroToolStripMenuItem.Visible = False
        '
        'CadastrosToolStripMenuItem
        '
        Me.CadastrosToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ListaDeDesejoToolStripMenuItem, Me.PlataformaToolStripMenuItem, Me.TipoDeItemToolStripMenuItem})
        Me.CadastrosToolStripMenuItem.Name = "CadastrosToolStripMenuItem"
        Me.CadastrosToolStripMenuItem.Size = New System.Drawing.Size(156, 22)
        Me.CadastrosToolStripMenuItem.Text = "Cadastros"
        Me.CadastrosToolStripMenuItem.Visible = False
        '
        'ListaDeDesejoToolStripMenuItem
        '
        Me.ListaDeDesejoToolStripMenuItem.Name = "ListaDeDesejoToolStripMenuItem"
        Me.ListaDeDesejoToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.ListaDeDesejoToolStripMenuItem.Text = "Lista de Desejo"
        '
        'PlataformaToolStripMenuItem
        '
        Me.PlataformaToolStripMenuItem.Name = "PlataformaToolStripMenuItem"
        Me.PlataformaToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.PlataformaToolStripMenuItem.Text = "Plataforma"
        Me.PlataformaToolStripMenuItem.Visible = False
        '
        'TipoDeItemToolStripMenuItem
        '
        Me.TipoDeItemToolStripMenuItem.Name = "TipoDeItemToolStripMenuItem"
        Me.TipoDeItemToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.TipoDeItemToolStripMenuItem.Text = "Tipo de Item"
        Me.TipoDeItemToolStripMenuItem.Visible = False
        '
        'AdministraçãoToolStripMenuItem
        '
        Me.AdministraçãoToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AlterarSenhaToolStripMenuItem, Me.ExportaçãoToolStripMenuItem, Me.ImportaçãoToolStripMenuItem1, Me.ConfiguraçõesToolStripMenuItem})
        Me.AdministraçãoToolStripMenuItem.Name = "AdministraçãoToolStripMenuItem"
        Me.AdministraçãoToolStripMenuItem.Size = New System.Drawing.Size(156, 22)
        Me.AdministraçãoToolStripMenuItem.Text = "Administração"
        '
        'AlterarSenhaToolStripMenuItem
        '
        Me.AlterarSenhaToolStripMenuItem.Name = "AlterarSenhaToolStripMenuItem"
        Me.AlterarSenhaToolStripMenuItem.Size = New System.Drawing.Size(151, 22)
        Me.AlterarSenhaToolStripMenuItem.Text = "Alterar Senha"
        '
        'ExportaçãoToolStripMenuItem
        '
        Me.ExportaçãoToolStripMenuItem.Name = "ExportaçãoToolStripMenuItem"
        Me.ExportaçãoToolStripMenuItem.Size = New System.Drawing.Size(151, 22)
        Me.ExportaçãoToolStripMenuItem.Text = "Exportação"
        '
        'ImportaçãoToolStripMenuItem1
        '
        Me.ImportaçãoToolStripMenuItem1.Name = "ImportaçãoToolStripMenuItem1"
        Me.ImportaçãoToolStripMenuItem1.Size = New System.Drawing.Size(151, 22)
        Me.ImportaçãoToolStripMenuItem1.Text = "Importação"
        '
        'ConfiguraçõesToolStripMenuItem
        '
        Me.ConfiguraçõesToolStripMenuItem.Name = "ConfiguraçõesToolStripMenuItem"
        Me.ConfiguraçõesToolStripMenuItem.Size = New System.Drawing.Size(151, 22)
        Me.ConfiguraçõesToolStripMenuItem.Text = "Configurações"
        '
        'SobreToolStripMenuItem1
        '
        Me.SobreToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DeWelletixToolStripMenuItem})
        Me.SobreToolStripMenuItem1.Name = "SobreToolStripMenuItem1"
        Me.SobreToolStripMenuItem1.Size = New System.Drawing.Size(71, 20)
        Me.SobreToolStripMenuItem1.Text = "Relatorios"
        '
        'DeWelletixToolStripMenuItem
        '
        Me.DeWelletixToolStripMenuItem.Name = "DeWelletixToolStripMenuItem"
        Me.DeWelletixToolStripMenuItem.Size = New System.Drawing.Size(128, 22)
        Me.DeWelletixToolStripMenuItem.Text = "De Welletix"
        '
        'SobreToolStripMenuItem2
        '
        Me.SobreToolStripMenuItem2.Name = "SobreToolStripMenuItem2"
        Me.SobreToolStripMenuItem2.Size = New System.Drawing.Size(49, 20)
        Me.SobreToolStripMenuItem2.Text = "Sobre"
        '
        'SairToolStripMenuItem1
        '
        Me.SairToolStripMenuItem1.Name = "SairToolStripMenuItem1"
        Me.SairToolStripMenuItem1.Size = New System.Drawing.Size(38, 20)
        Me.SairToolStripMenuItem1.Text = "Sair"
        '
        'AdLink4
        '
        Me.AdLink4.AutoSize = True
        Me.AdLink4.Location = New System.Drawing.Point(10, 579)
        Me.AdLink4.Name = "AdLink4"
        Me.AdLink4.Size = New System.Drawing.Size(123, 13)
        Me.AdLink4.TabIndex = 47
        Me.AdLink4.TabStop = True
        Me.AdLink4.Text = "www.ZendaRio.example"
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.PictureBox8)
        Me.GroupBox7.Controls.Add(Me.PictureBox7)
        Me.GroupBox7.Controls.Add(Me.PictureBox6)
        Me.GroupBox7.Controls.Add(Me.PictureBox5)
        Me.GroupBox7.Controls.Add(Me.PictureBox4)
        Me.GroupBox7.Controls.Add(Me.PictureBox2)
        Me.GroupBox7.Controls.Add(Me.Aval5)
        Me.GroupBox7.Controls.Add(Me.Aval4)
        Me.GroupBox7.Controls.Add(Me.Aval3)
        Me.GroupBox7.Controls.Add(Me.Aval2)
        Me.GroupBox7.Controls.Add(Me.Aval1)
        Me.GroupBox7.Controls.Add(Me.Aval0)
        Me.GroupBox7.Location = New System.Drawing.Point(773, 27)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(124, 200)
        Me.GroupBox7.TabIndex = 29
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Avaliação do item"
        '
        'PictureBox8
        '
        Me.PictureBox8.Image = My.Resources.Resources.star_5
        Me.PictureBox8.Location = New System.Drawing.Point(22, 157)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(94, 24)
        Me.PictureBox8.TabIndex = 55
        Me.PictureBox8.TabStop = False
        '
        'PictureBox7
        '
        Me.PictureBox7.Image = My.Resources.Resources.star_4
        Me.PictureBox7.Location = New System.Drawing.Point(22, 131)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(94, 24)
        Me.PictureBox7.TabIndex = 54
        Me.PictureBox7.TabStop = False
        '
        'PictureBox6
        '
        Me.PictureBox6.Image = My.Resources.Resources.star_3
        Me.PictureBox6.Location = New System.Drawing.Point(22, 105)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(94, 24)
        Me.PictureBox6.TabIndex = 53
        Me.PictureBox6.TabStop = False
        '
        'PictureBox5
        '
        Me.PictureBox5.Image = My.Resources.Resources.star_2
        Me.PictureBox5.Location = New System.Drawing.Point(22, 78)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(94, 24)
        Me.PictureBox5.TabIndex = 52
        Me.PictureBox5.TabStop = False
        '
        'PictureBox4
        '
        Me.PictureBox4.Image = My.Resources.Resources.star_1
        Me.PictureBox4.Location = New System.Drawing.Point(22, 52)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(94, 24)
        Me.PictureBox4.TabIndex = 51
        Me.PictureBox4.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = My.Resources.Resources.star_01
        Me.PictureBox2.Location = New System.Drawing.Point(22, 26)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(94, 24)
        Me.PictureBox2.TabIndex = 50
        Me.PictureBox2.TabStop = False
        '
        'Aval5
        '
        Me.Aval5.AutoSize = True
        Me.Aval5.Checked = True
        Me.Aval5.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Aval5.ImageIndex = 5
        Me.Aval5.Location = New System.Drawing.Point(5, 163)
        Me.Aval5.Name = "Aval5"
        Me.Aval5.Size = New System.Drawing.Size(14, 13)
        Me.Aval5.TabIndex = 34
        Me.Aval5.TabStop = True
        Me.Aval5.UseVisualStyleBackColor = True
        '
        'Aval4
        '
        Me.Aval4.AutoSize = True
        Me.Aval4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Aval4.ImageIndex = 4
        Me.Aval4.Location = New System.Drawing.Point(5, 136)
        Me.Aval4.Name = "Aval4"
        Me.Aval4.Size = New System.Drawing.Size(14, 13)
        Me.Aval4.TabIndex = 33
        Me.Aval4.UseVisualStyleBackColor = True
        '
        'Aval3
        '
        Me.Aval3.AutoSize = True
        Me.Aval3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Aval3.ImageIndex = 3
        Me.Aval3.Location = New System.Drawing.Point(5, 109)
        Me.Aval3.Name = "Aval3"
        Me.Aval3.Size = New System.Drawing.Size(14, 13)
        Me.Aval3.TabIndex = 32
        Me.Aval3.UseVisualStyleBackColor = True
        '
        'Aval2
        '
        Me.Aval2.AutoSize = True
        Me.Aval2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Aval2.ImageIndex = 2
        Me.Aval2.Location = New System.Drawing.Point(5, 82)
        Me.Aval2.Name = "Aval2"
        Me.Aval2.Size = New System.Drawing.Size(14, 13)
        Me.Aval2.TabIndex = 31
        Me.Aval2.UseVisualStyleBackColor = True
        '
        'Aval1
        '
        Me.Aval1.AutoSize = True
        Me.Aval1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Aval1.ImageIndex = 1
        Me.Aval1.Location = New System.Drawing.Point(5, 56)
        Me.Aval1.Name = "Aval1"
        Me.Aval1.Size = New System.Drawing.Size(14, 13)
        Me.Aval1.TabIndex = 30
        Me.Aval1.UseVisualStyleBackColor = True
        '
        'Aval0
        '
        Me.Aval0.AutoSize = True
        Me.Aval0.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Aval0.Location = New System.Drawing.Point(5, 32)
        Me.Aval0.Name = "Aval0"
        Me.Aval0.Size = New System.Drawing.Size(14, 13)
        Me.Aval0.TabIndex = 29
        Me.Aval0.UseVisualStyleBackColor = True
        '
        'StarImages
        '
        Me.StarImages.ImageStream = CType(resources.GetObject("StarImages.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.StarImages.TransparentColor = System.Drawing.Color.Transparent
        Me.StarImages.Images.SetKeyName(0, "star-0.png")
        Me.StarImages.Images.SetKeyName(1, "star-1.png")
        Me.StarImages.Images.SetKeyName(2, "star-2.png")
        Me.StarImages.Images.SetKeyName(3, "star-3.png")
        Me.StarImages.Images.SetKeyName(4, "star-4.png")
        Me.StarImages.Images.SetKeyName(5, "star-5.png")
        '
        'ValorTotalPago
        '
        Me.ValorTotalPago.AutoSize = True
        Me.ValorTotalPago.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValorTotalPago.ForeColor = System.Drawing.Color.Red
        Me.ValorTotalPago.Location = New System.Drawing.Point(582, 666)
        Me.ValorTotalPago.Name = "ValorTotalPago"
        Me.ValorTotalPago.Size = New System.Drawing.Size(14, 13)
        Me.ValorTotalPago.TabIndex = 51
        Me.ValorTotalPago.Text = "0"
        '
        'lblValorTotalPago
        '
        Me.lblValorTotalPago.AutoSize = True
        Me.lblValorTotalPago.Location = New System.Drawing.Point(483, 666)
        Me.lblValorTotalPago.Name = "lblValorTotalPago"
        Me.lblValorTotalPago.Size = New System.Drawing.Size(85, 13)
        Me.lblValorTotalPago.TabIndex = 50
        Me.lblValorTotalPago.Text = "Valor total Pago:"
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.AdLink4)
        Me.GroupBox8.Controls.Add(Me.PictureBox1)
        Me.GroupBox8.Controls.Add(Me.LinkZenbeNix)
        Me.GroupBox8.Controls.Add(Me.Label31)
        Me.GroupBox8.Controls.Add(Me.AdImage4)
        Me.GroupBox8.Controls.Add(Me.AdTexto3)
        Me.GroupBox8.Controls.Add(Me.AdLink3)
        Me.GroupBox8.Controls.Add(Me.AdImage3)
        Me.GroupBox8.Controls.Add(Me.AdTexto2)
        Me.GroupBox8.Controls.Add(Me.AdLink2)
        Me.GroupBox8.Controls.Add(Me.AdImage2)
        Me.GroupBox8.Controls.Add(Me.ShapeContainer1)
        Me.GroupBox8.Location = New System.Drawing.Point(899, 27)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(146, 652)
        Me.GroupBox8.TabIndex = 55
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Anuncios Patrocinados"
        '
        'PictureBox1
        '
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PictureBox1.ErrorImage = CType(resources.GetObject("PictureBox1.ErrorImage"), System.Drawing.Image)
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(7, 608)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(127, 29)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 62
        Me.PictureBox1.TabStop = False
        '
        'LinkZenbeNix
        '
        Me.LinkZenbeNix.AutoSize = True
        Me.LinkZenbeNix.Location = New System.Drawing.Point(12, 636)
        Me.LinkZenbeNix.Name = "LinkZenbeNix"
        Me.LinkZenbeNix.Size = New System.Drawing.Size(119, 13)
        Me.LinkZenbeNix.TabIndex = 63
        Me.LinkZenbeNix.TabStop = True
        Me.LinkZenbeNix.Text = "www.ZenbeNix.example"
        '
        'Label31
        '
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.ForeColor = System.Drawing.Color.Gray
        Me.Label31.Location = New System.Drawing.Point(1, 590)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(99, 21)
        Me.Label31.TabIndex = 64
        Me.Label31.Text = "Desenvolvido por"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'AdImage4
        '
        Me.AdImage4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.AdImage4.Image = My.Resources.Resources.zendaRio
        Me.AdImage4.Location = New System.Drawing.Point(6, 548)
        Me.AdImage4.Name = "AdImage4"
        Me.AdImage4.Size = New System.Drawing.Size(127, 30)
        Me.AdImage4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.AdImage4.TabIndex = 46
        Me.AdImage4.TabStop = False
        '
        'AdTexto3
        '
        Me.AdTexto3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AdTexto3.ForeColor = System.Drawing.Color.Gray
        Me.AdTexto3.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.AdTexto3.Location = New System.Drawing.Point(9, 389)
        Me.AdTexto3.Name = "AdTexto3"
        Me.AdTexto3.Size = New System.Drawing.Size(126, 45)
        Me.AdTexto3.TabIndex = 61
        Me.AdTexto3.Text = "Saiba Como por sua marca aqui!"
        Me.AdTexto3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'AdLink3
        '
        Me.AdLink3.Location = New System.Drawing.Point(3, 527)
        Me.AdLink3.Name = "AdLink3"
        Me.AdLink3.Size = New System.Drawing.Size(137, 18)
        Me.AdLink3.TabIndex = 60
        Me.AdLink3.TabStop = True
        Me.AdLink3.Text = "www.SuaMarca.com.br"
        Me.AdLink3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'AdImage3
        '
        Me.AdImage3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.AdImage3.ErrorImage = CType(resources.GetObject("AdImage3.ErrorImage"), System.Drawing.Image)
        Me.AdImage3.Image = CType(resources.GetObject("AdImage3.Image"), System.Drawing.Image)
        Me.AdImage3.Location = New System.Drawing.Point(9, 437)
        Me.AdImage3.Name = "AdImage3"
        Me.AdImage3.Size = New System.Drawing.Size(127, 87)
        Me.AdImage3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.AdImage3.TabIndex = 59
        Me.AdImage3.TabStop = False
        '
        'AdTexto2
        '
        Me.AdTexto2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AdTexto2.ForeColor = System.Drawing.Color.Gray
        Me.AdTexto2.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.AdTexto2.Location = New System.Drawing.Point(8, 202)
        Me.AdTexto2.Name = "AdTexto2"
        Me.AdTexto2.Size = New System.Drawing.Size(126, 45)
        Me.AdTexto2.TabIndex = 57
        Me.AdTexto2.Text = "Saiba Como por sua marca aqui!"
        Me.AdTexto2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'AdLink2
        '
        Me.AdLink2.Location = New System.Drawing.Point(2, 373)
        Me.AdLink2.Name = "AdLink2"
        Me.AdLink2.Size = New System.Drawing.Size(136, 16)
        Me.AdLink2.TabIndex = 56
        Me.AdLink2.TabStop = True
        Me.AdLink2.Text = "www.SuaMarca.com.br"
        Me.AdLink2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'AdImage2
        '
        Me.AdImage2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.AdImage2.ErrorImage = CType(resources.GetObject("AdImage2.ErrorImage"), System.Drawing.Image)
        Me.AdImage2.Image = My.Resources.Resources.download
        Me.AdImage2.Location = New System.Drawing.Point(9, 247)
        Me.AdImage2.Name = "AdImage2"
        Me.AdImage2.Size = New System.Drawing.Size(127, 123)
        Me.AdImage2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.AdImage2.TabIndex = 55
        Me.AdImage2.TabStop = False
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(3, 16)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape3, Me.LineShape2, Me.LineShape1})
        Me.ShapeContainer1.Size = New System.Drawing.Size(140, 633)
        Me.ShapeContainer1.TabIndex = 58
        Me.ShapeContainer1.TabStop = False
        '
        'LineShape3
        '
        Me.LineShape3.Name = "LineShape3"
        Me.LineShape3.X1 = 4
        Me.LineShape3.X2 = 127
        Me.LineShape3.Y1 = 527
        Me.LineShape3.Y2 = 527
        '
        'LineShape2
        '
        Me.LineShape2.Name = "LineShape2"
        Me.LineShape2.X1 = 9
        Me.LineShape2.X2 = 132
        Me.LineShape2.Y1 = 183
        Me.LineShape2.Y2 = 183
        '
        'LineShape1
        '
        Me.LineShape1.Name = "LineShape1"
        Me.LineShape1.X1 = 8
        Me.LineShape1.X2 = 131
        Me.LineShape1.Y1 = 372
        Me.LineShape1.Y2 = 372
        '
        'StatusBar
        '
        Me.StatusBar.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1, Me.tsVersao, Me.ToolStripStatusLabel2, Me.stBar, Me.sbAcao, Me.ToolStripStatusLabel3, Me.tsMensagem1, Me.ToolStripStatusLabel4, Me.tsMensagem2})
        Me.StatusBar.Location = New System.Drawing.Point(0, 684)
        Me.StatusBar.Name = "StatusBar"
        Me.StatusBar.Size = New System.Drawing.Size(1180, 22)
        Me.StatusBar.TabIndex = 57
        Me.StatusBar.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(95, 17)
        Me.ToolStripStatusLabel1.Text = "RalvoRo - v."
        '
        'tsVersao
        '
        Me.tsVersao.Name = "tsVersao"
        Me.tsVersao.Size = New System.Drawing.Size(40, 17)
        Me.tsVersao.Text = "2.0.0.0"
        '
        'ToolStripStatusLabel2
        '
        Me.ToolStripStatusLabel2.Name = "ToolStripStatusLabel2"
        Me.ToolStripStatusLabel2.Size = New System.Drawing.Size(13, 17)
        Me.ToolStripStatusLabel2.Text = "  "
        '
        'stBar
        '
        Me.stBar.Name = "stBar"
        Me.stBar.Size = New System.Drawing.Size(100, 16)
        '
        'sbAcao
        '
        Me.sbAcao.Name = "sbAcao"
        Me.sbAcao.Size = New System.Drawing.Size(55, 17)
        Me.sbAcao.Text = "Acao ......"
        '
        'ToolStripStatusLabel3
        '
        Me.ToolStripStatusLabel3.Name = "ToolStripStatusLabel3"
        Me.ToolStripStatusLabel3.Size = New System.Drawing.Size(13, 17)
        Me.ToolStripStatusLabel3.Text = "  "
        '
        'tsMensagem1
        '
        Me.tsMensagem1.Name = "tsMensagem1"
        Me.tsMensagem1.Size = New System.Drawing.Size(624, 17)
        Me.tsMensagem1.Text = "Versão gratuita - Proibida a comercialização - Todos os direitos reservados a ZenbeNix consultoria em Informatica ..."
        '
        'ToolStripStatusLabel4
        '
        Me.ToolStripStatusLabel4.Name = "ToolStripStatusLabel4"
        Me.ToolStripStatusLabel4.Size = New System.Drawing.Size(0, 17)
        '
        'tsMensagem2
        '
        Me.tsMensagem2.Name = "tsMensagem2"
        Me.tsMensagem2.Size = New System.Drawing.Size(87, 17)
        Me.tsMensagem2.Text = "Copyright 2015"
        '
        'adLink1
        '
        Me.adLink1.Location = New System.Drawing.Point(906, 209)
        Me.adLink1.Name = "adLink1"
        Me.adLink1.Size = New System.Drawing.Size(141, 17)
        Me.adLink1.TabIndex = 63
        Me.adLink1.TabStop = True
        Me.adLink1.Text = "www.SuaMarca.com.br"
        Me.adLink1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'AdTexto1
        '
        Me.AdTexto1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AdTexto1.ForeColor = System.Drawing.Color.Gray
        Me.AdTexto1.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.AdTexto1.Location = New System.Drawing.Point(915, 38)
        Me.AdTexto1.Name = "AdTexto1"
        Me.AdTexto1.Size = New System.Drawing.Size(126, 45)
        Me.AdTexto1.TabIndex = 64
        Me.AdTexto1.Text = "Saiba Como por sua marca aqui!"
        Me.AdTexto1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'IdLogIn
        '
        Me.IdLogIn.AutoSize = True
        Me.IdLogIn.Location = New System.Drawing.Point(594, 394)
        Me.IdLogIn.Name = "IdLogIn"
        Me.IdLogIn.Size = New System.Drawing.Size(0, 13)
        Me.IdLogIn.TabIndex = 66
        Me.IdLogIn.Visible = False
        '
        'Raridade
        '
        Me.Raridade.FormattingEnabled = True
        Me.Raridade.Items.AddRange(New Object() {"", "A-     Necessita de Paciência e uma carteira gorda.", "A      Ultra Rara.", "A +    Mega Ultra Rara, lançamento Limitado ou promocionais.", "Apenas PAL  Versão Europeia", "B      Raro, você vai ter que fazer uma caçada legal.", "B +    Raro, Terá dificuldade em encontrar.", "BOOT   Bootlegs", "C      Incomum, mais ainda não é difícil encontrar.", "D      Comum , você encontrará em qualquer lugar.", "F      Muito comum, Produzido em grande escala.", "NR     Não tem autorização de venda.", "PROTO  protótipo do jogo antes de lançado."})
        Me.Raridade.Location = New System.Drawing.Point(587, 246)
        Me.Raridade.Name = "Raridade"
        Me.Raridade.Size = New System.Drawing.Size(308, 21)
        Me.Raridade.TabIndex = 35
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(584, 230)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(90, 13)
        Me.Label18.TabIndex = 68
        Me.Label18.Text = "Raridade do item:"
        '
        'Redireciona3
        '
        Me.Redireciona3.AutoSize = True
        Me.Redireciona3.Location = New System.Drawing.Point(586, 409)
        Me.Redireciona3.Name = "Redireciona3"
        Me.Redireciona3.Size = New System.Drawing.Size(34, 13)
        Me.Redireciona3.TabIndex = 80
        Me.Redireciona3.Text = "www."
        Me.Redireciona3.Visible = False
        '
        'Redireciona2
        '
        Me.Redireciona2.AutoSize = True
        Me.Redireciona2.Location = New System.Drawing.Point(617, 409)
        Me.Redireciona2.Name = "Redireciona2"
        Me.Redireciona2.Size = New System.Drawing.Size(34, 13)
        Me.Redireciona2.TabIndex = 81
        Me.Redireciona2.Text = "www."
        Me.Redireciona2.Visible = False
        '
        'redireciona1
        '
        Me.redireciona1.AutoSize = True
        Me.redireciona1.Location = New System.Drawing.Point(654, 409)
        Me.redireciona1.Name = "redireciona1"
        Me.redireciona1.Size = New System.Drawing.Size(34, 13)
        Me.redireciona1.TabIndex = 82
        Me.redireciona1.Text = "www."
        Me.redireciona1.Visible = False
        '
        'Redireciona4
        '
        Me.Redireciona4.AutoSize = True
        Me.Redireciona4.Location = New System.Drawing.Point(694, 409)
        Me.Redireciona4.Name = "Redireciona4"
        Me.Redireciona4.Size = New System.Drawing.Size(34, 13)
        Me.Redireciona4.TabIndex = 83
        Me.Redireciona4.Text = "www."
        Me.Redireciona4.Visible = False
        '
        'btnAnunciar
        '
        Me.btnAnunciar.Image = My.Resources.Resources.Fechar
        Me.btnAnunciar.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnAnunciar.Location = New System.Drawing.Point(706, 376)
        Me.btnAnunciar.Name = "btnAnunciar"
        Me.btnAnunciar.Size = New System.Drawing.Size(193, 39)
        Me.btnAnunciar.TabIndex = 65
        Me.btnAnunciar.Text = "quer anunciar aqui? saiba mais"
        Me.btnAnunciar.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnAnunciar.UseVisualStyleBackColor = True
        '
        'AdImage1
        '
        Me.AdImage1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.AdImage1.ErrorImage = CType(resources.GetObject("AdImage1.ErrorImage"), System.Drawing.Image)
        Me.AdImage1.Image = CType(resources.GetObject("AdImage1.Image"), System.Drawing.Image)
        Me.AdImage1.Location = New System.Drawing.Point(908, 82)
        Me.AdImage1.Name = "AdImage1"
        Me.AdImage1.Size = New System.Drawing.Size(127, 123)
        Me.AdImage1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.AdImage1.TabIndex = 62
        Me.AdImage1.TabStop = False
        '
        'btnImportar
        '
        Me.btnImportar.Image = My.Resources.Resources.Excel
        Me.btnImportar.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnImportar.Location = New System.Drawing.Point(706, 423)
        Me.btnImportar.Name = "btnImportar"
        Me.btnImportar.Size = New System.Drawing.Size(94, 39)
        Me.btnImportar.TabIndex = 45
        Me.btnImportar.Text = "Importar"
        Me.btnImportar.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnImportar.UseVisualStyleBackColor = True
        '
        'btnExport
        '
        Me.btnExport.Image = My.Resources.Resources.Teste_Impressora
        Me.btnExport.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnExport.Location = New System.Drawing.Point(801, 423)
        Me.btnExport.Name = "btnExport"
        Me.btnExport.Size = New System.Drawing.Size(94, 39)
        Me.btnExport.TabIndex = 44
        Me.btnExport.Text = "Export"
        Me.btnExport.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnExport.UseVisualStyleBackColor = True
        '
        'btnNovo
        '
        Me.btnNovo.Image = My.Resources.Resources.BotaoComandaNova
        Me.btnNovo.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnNovo.Location = New System.Drawing.Point(585, 375)
        Me.btnNovo.Name = "btnNovo"
        Me.btnNovo.Size = New System.Drawing.Size(119, 39)
        Me.btnNovo.TabIndex = 36
        Me.btnNovo.Text = "Incluir 1 Novo"
        Me.btnNovo.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnNovo.UseVisualStyleBackColor = True
        '
        'btnBuscar
        '
        Me.btnBuscar.Image = My.Resources.Resources.Pesquisar1
        Me.btnBuscar.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnBuscar.Location = New System.Drawing.Point(611, 423)
        Me.btnBuscar.Name = "btnBuscar"
        Me.btnBuscar.Size = New System.Drawing.Size(93, 39)
        Me.btnBuscar.TabIndex = 8
        Me.btnBuscar.Text = "Buscar "
        Me.btnBuscar.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnBuscar.UseVisualStyleBackColor = True
        '
        'btnCancelar
        '
        Me.btnCancelar.Image = My.Resources.Resources.Cancelar
        Me.btnCancelar.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnCancelar.Location = New System.Drawing.Point(797, 300)
        Me.btnCancelar.Name = "btnCancelar"
        Me.btnCancelar.Size = New System.Drawing.Size(101, 39)
        Me.btnCancelar.TabIndex = 3
        Me.btnCancelar.Text = "Cancelar"
        Me.btnCancelar.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnCancelar.UseVisualStyleBackColor = True
        '
        'btnExcluir
        '
        Me.btnExcluir.Image = My.Resources.Resources.excluir
        Me.btnExcluir.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnExcluir.Location = New System.Drawing.Point(705, 300)
        Me.btnExcluir.Name = "btnExcluir"
        Me.btnExcluir.Size = New System.Drawing.Size(90, 39)
        Me.btnExcluir.TabIndex = 2
        Me.btnExcluir.Text = "Excluir"
        Me.btnExcluir.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnExcluir.UseVisualStyleBackColor = True
        '
        'btnGravar
        '
        Me.btnGravar.Image = My.Resources.Resources.Gravar_1
        Me.btnGravar.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnGravar.Location = New System.Drawing.Point(584, 300)
        Me.btnGravar.Name = "btnGravar"
        Me.btnGravar.Size = New System.Drawing.Size(119, 39)
        Me.btnGravar.TabIndex = 36
        Me.btnGravar.Text = "Gravar o Item"
        Me.btnGravar.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnGravar.UseVisualStyleBackColor = True
        '
        'lblMoeda
        '
        Me.lblMoeda.AutoSize = True
        Me.lblMoeda.Location = New System.Drawing.Point(738, 409)
        Me.lblMoeda.Name = "lblMoeda"
        Me.lblMoeda.Size = New System.Drawing.Size(21, 13)
        Me.lblMoeda.TabIndex = 84
        Me.lblMoeda.Text = "R$"
        Me.lblMoeda.Visible = False
        '
        'idCodUser
        '
        Me.idCodUser.AutoSize = True
        Me.idCodUser.Location = New System.Drawing.Point(591, 389)
        Me.idCodUser.Name = "idCodUser"
        Me.idCodUser.Size = New System.Drawing.Size(0, 13)
        Me.idCodUser.TabIndex = 85
        Me.idCodUser.Visible = False
        '
        'chkAtualiza
        '
        Me.chkAtualiza.AutoSize = True
        Me.chkAtualiza.Checked = True
        Me.chkAtualiza.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkAtualiza.Location = New System.Drawing.Point(585, 356)
        Me.chkAtualiza.Name = "chkAtualiza"
        Me.chkAtualiza.Size = New System.Drawing.Size(246, 17)
        Me.chkAtualiza.TabIndex = 86
        Me.chkAtualiza.Text = "Atualizar a listagem abaixo apos gravar o item?"
        Me.chkAtualiza.UseVisualStyleBackColor = True
        '
        'cboResolucao
        '
        Me.cboResolucao.FormattingEnabled = True
        Me.cboResolucao.Items.AddRange(New Object() {"200 x 160 ", "250 x 200 (otimo p/ App android ) ", "450 x 400", "800 x 600 (otimo p/ App Windows)", "1280 x 800 "})
        Me.cboResolucao.Location = New System.Drawing.Point(684, 271)
        Me.cboResolucao.Name = "cboResolucao"
        Me.cboResolucao.Size = New System.Drawing.Size(211, 21)
        Me.cboResolucao.TabIndex = 87
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(587, 270)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(94, 13)
        Me.Label21.TabIndex = 88
        Me.Label21.Text = "Resolução da foto"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(626, 283)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(59, 13)
        Me.Label22.TabIndex = 89
        Me.Label22.Text = "Gravar em:"
        '
        'Principal
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1180, 706)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.cboResolucao)
        Me.Controls.Add(Me.chkAtualiza)
        Me.Controls.Add(Me.idCodUser)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Raridade)
        Me.Controls.Add(Me.IdLogIn)
        Me.Controls.Add(Me.btnAnunciar)
        Me.Controls.Add(Me.AdTexto1)
        Me.Controls.Add(Me.adLink1)
        Me.Controls.Add(Me.StatusBar)
        Me.Controls.Add(Me.AdImage1)
        Me.Controls.Add(Me.GroupBox8)
        Me.Controls.Add(Me.ValorTotalPago)
        Me.Controls.Add(Me.lblValorTotalPago)
        Me.Controls.Add(Me.GroupBox7)
        Me.Controls.Add(Me.btnImportar)
        Me.Controls.Add(Me.btnExport)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.LocalFiltro)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.chkLimpa)
        Me.Controls.Add(Me.TipoItemFiltro)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.btnNovo)
        Me.Controls.Add(Me.totalbusca)
        Me.Controls.Add(Me.lblValorTotalAtual)
        Me.Controls.Add(Me.Total)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.PlataformaFiltro)
        Me.Controls.Add(Me.btnBuscar)
        Me.Controls.Add(Me.txtFiltro)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.gvDados)
        Me.Controls.Add(Me.btnCancelar)
        Me.Controls.Add(Me.btnExcluir)
        Me.Controls.Add(Me.btnGravar)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.lblMoeda)
        Me.Controls.Add(Me.Redireciona4)
        Me.Controls.Add(Me.redireciona1)
        Me.Controls.Add(Me.Redireciona2)
        Me.Controls.Add(Me.Redireciona3)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "Principal"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "RalvoRo"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupValor.ResumeLayout(False)
        Me.GroupValor.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.Foto, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.gvDados, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AdImage4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AdImage3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AdImage2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StatusBar.ResumeLayout(False)
        Me.StatusBar.PerformLayout()
        CType(Me.AdImage1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
