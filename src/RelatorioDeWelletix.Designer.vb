<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RelatorioDeWelletix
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
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(RelatorioDeWelletix))
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.total = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.gvWelletix = New System.Windows.Forms.DataGridView()
        Me.FiltroRelatorioItem = New System.Windows.Forms.ComboBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.gvrelatorio = New System.Windows.Forms.DataGridView()
        Me.FiltroRelatorio = New System.Windows.Forms.ComboBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.btnFiltrorelatorio = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.GroupBox3.SuspendLayout()
        CType(Me.gvWelletix, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvrelatorio, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.total)
        Me.GroupBox3.Controls.Add(Me.Label3)
        Me.GroupBox3.Controls.Add(Me.Label2)
        Me.GroupBox3.Controls.Add(Me.Label1)
        Me.GroupBox3.Controls.Add(Me.gvWelletix)
        Me.GroupBox3.Controls.Add(Me.FiltroRelatorioItem)
        Me.GroupBox3.Controls.Add(Me.Label27)
        Me.GroupBox3.Controls.Add(Me.gvrelatorio)
        Me.GroupBox3.Controls.Add(Me.FiltroRelatorio)
        Me.GroupBox3.Controls.Add(Me.Label15)
        Me.GroupBox3.Controls.Add(Me.btnFiltrorelatorio)
        Me.GroupBox3.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(758, 460)
        Me.GroupBox3.TabIndex = 17
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Relatorios de tarados"
        '
        'total
        '
        Me.total.AutoSize = True
        Me.total.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.total.ForeColor = System.Drawing.Color.Red
        Me.total.Location = New System.Drawing.Point(288, 433)
        Me.total.Name = "total"
        Me.total.Size = New System.Drawing.Size(19, 20)
        Me.total.TabIndex = 23
        Me.total.Text = "0"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(14, 433)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(273, 20)
        Me.Label3.TabIndex = 22
        Me.Label3.Text = "Total geral de itens encontrados:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(397, 82)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(229, 13)
        Me.Label2.TabIndex = 21
        Me.Label2.Text = "Total de tipos de itens  por plataformas"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(18, 82)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(176, 13)
        Me.Label1.TabIndex = 20
        Me.Label1.Text = "Total de itens por plataformas"
        '
        'gvWelletix
        '
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle7.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.gvWelletix.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle7
        Me.gvWelletix.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle8.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.gvWelletix.DefaultCellStyle = DataGridViewCellStyle8
        Me.gvWelletix.Location = New System.Drawing.Point(400, 101)
        Me.gvWelletix.Name = "gvWelletix"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle9.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle9.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle9.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle9.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle9.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.gvWelletix.RowHeadersDefaultCellStyle = DataGridViewCellStyle9
        Me.gvWelletix.Size = New System.Drawing.Size(352, 315)
        Me.gvWelletix.TabIndex = 19
        '
        'FiltroRelatorioItem
        '
        Me.FiltroRelatorioItem.AutoCompleteCustomSource.AddRange(New String() {"-- Todos -- ", "Consoles", "Fontes", "Cabos", "Jogos", "Cartão de Memoria", "Rumble Packs", "Outros Acessorios", "Adaptdadores", "Tvs", "Arcades", "Action Figures"})
        Me.FiltroRelatorioItem.FormattingEnabled = True
        Me.FiltroRelatorioItem.Items.AddRange(New Object() {"-- Todos --", "Action Figures", "Adaptadores", "Amiibo", "Arcades", "Cabos", "Cartões de memoria", "Consoles", "Controles", "Fontes", "Jogos", "Outros Acessorios", "Panfletos", "Posters", "Revistas", "Rumble pack", "Tvs"})
        Me.FiltroRelatorioItem.Location = New System.Drawing.Point(74, 23)
        Me.FiltroRelatorioItem.Name = "FiltroRelatorioItem"
        Me.FiltroRelatorioItem.Size = New System.Drawing.Size(233, 21)
        Me.FiltroRelatorioItem.TabIndex = 18
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(21, 31)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(54, 13)
        Me.Label27.TabIndex = 17
        Me.Label27.Text = "Tipo Item:"
        '
        'gvrelatorio
        '
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle10.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle10.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle10.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle10.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle10.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.gvrelatorio.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle10
        Me.gvrelatorio.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle11.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle11.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle11.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle11.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle11.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.gvrelatorio.DefaultCellStyle = DataGridViewCellStyle11
        Me.gvrelatorio.Location = New System.Drawing.Point(18, 101)
        Me.gvrelatorio.Name = "gvrelatorio"
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle12.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle12.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle12.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle12.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle12.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.gvrelatorio.RowHeadersDefaultCellStyle = DataGridViewCellStyle12
        Me.gvrelatorio.Size = New System.Drawing.Size(352, 315)
        Me.gvrelatorio.TabIndex = 16
        '
        'FiltroRelatorio
        '
        Me.FiltroRelatorio.FormattingEnabled = True
        Me.FiltroRelatorio.Items.AddRange(New Object() {"-- Todos --", "3DO", "3DS", "Amiga", "Amstrad CPC", "Android", "Arcade", "Atari 2600", "Atari 5200", "Atari 7800", "Atari Jaguar CD", "Atari Jaguar", "Atari Lynx", "Atari XE", "ColecoVision", "Commodore 64", "Dreamcast", "Fairchild Channel F", "Game Gear", "Game.com", "GB", "GBA", "GBC", "GCN", "Intellivision", "iOS", "Mac", "MSX2", "MSX", "N64", "NDS", "Neo-Geo", "NES", "NGP", "NGPC", "Odyssey 2", "Ouya", "PC", "Philips CD-i", "PS1", "PS2", "PS3", "PS4", "PS Vita", "PSP", "Sega 32X", "Sega CD", "Sega Genesis", "Sega Master System", "Sega Mega Drive", "Sega Saturn", "SNES", "TurboGrafx 16", "Vectrex", "Wii U", "Wii", "Xbox 360", "Xbox One", "Xbox", "ZX Spectrum", "WonderSwan", "WonderSwan Color", "Nenhuma das Citadas"})
        Me.FiltroRelatorio.Location = New System.Drawing.Point(74, 47)
        Me.FiltroRelatorio.Name = "FiltroRelatorio"
        Me.FiltroRelatorio.Size = New System.Drawing.Size(233, 21)
        Me.FiltroRelatorio.TabIndex = 15
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(15, 52)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(60, 13)
        Me.Label15.TabIndex = 13
        Me.Label15.Text = "Plataforma:"
        '
        'btnFiltrorelatorio
        '
        Me.btnFiltrorelatorio.Image = Global.RalvoRo.My.Resources.Resources.Pesquisar1
        Me.btnFiltrorelatorio.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnFiltrorelatorio.Location = New System.Drawing.Point(313, 29)
        Me.btnFiltrorelatorio.Name = "btnFiltrorelatorio"
        Me.btnFiltrorelatorio.Size = New System.Drawing.Size(116, 39)
        Me.btnFiltrorelatorio.TabIndex = 14
        Me.btnFiltrorelatorio.Text = "Buscar"
        Me.btnFiltrorelatorio.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnFiltrorelatorio.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Image = Global.RalvoRo.My.Resources.Resources.Sairw2
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.Location = New System.Drawing.Point(654, 478)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(116, 39)
        Me.Button1.TabIndex = 24
        Me.Button1.Text = "Sair"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button1.UseVisualStyleBackColor = True
        '
        'relatorioWelletix
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(782, 526)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.GroupBox3)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "relatorioWelletix"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Relatorio de Welletix"
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.gvWelletix, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvrelatorio, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents FiltroRelatorioItem As System.Windows.Forms.ComboBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents gvrelatorio As System.Windows.Forms.DataGridView
    Friend WithEvents FiltroRelatorio As System.Windows.Forms.ComboBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents btnFiltrorelatorio As System.Windows.Forms.Button
    Friend WithEvents gvWelletix As System.Windows.Forms.DataGridView
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents total As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
End Class
