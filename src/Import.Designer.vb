<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Import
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Import))
        Me.chkListaExport = New System.Windows.Forms.CheckedListBox()
        Me.Total = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.chkAll = New System.Windows.Forms.CheckBox()
        Me.btnFechar = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cboResolucao = New System.Windows.Forms.ComboBox()
        Me.btnImportar = New System.Windows.Forms.Button()
        Me.btnGravar = New System.Windows.Forms.Button()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.NomArquivo = New System.Windows.Forms.Label()
        Me.lstImportados = New System.Windows.Forms.ListBox()
        Me.lstNaoInseridos = New System.Windows.Forms.ListBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.totInseridos = New System.Windows.Forms.Label()
        Me.TotNaoInseridos = New System.Windows.Forms.Label()
        Me.TotErros = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.lstErros = New System.Windows.Forms.ListBox()
        Me.SuspendLayout()
        '
        'chkListaExport
        '
        Me.chkListaExport.FormattingEnabled = True
        Me.chkListaExport.Location = New System.Drawing.Point(12, 121)
        Me.chkListaExport.Name = "chkListaExport"
        Me.chkListaExport.Size = New System.Drawing.Size(322, 304)
        Me.chkListaExport.TabIndex = 0
        '
        'Total
        '
        Me.Total.AutoSize = True
        Me.Total.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Total.ForeColor = System.Drawing.Color.Red
        Me.Total.Location = New System.Drawing.Point(283, 99)
        Me.Total.Name = "Total"
        Me.Total.Size = New System.Drawing.Size(14, 13)
        Me.Total.TabIndex = 50
        Me.Total.Text = "0"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(181, 99)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(106, 13)
        Me.Label14.TabIndex = 49
        Me.Label14.Text = "Quantidade de Itens:"
        '
        'chkAll
        '
        Me.chkAll.AutoSize = True
        Me.chkAll.Location = New System.Drawing.Point(13, 98)
        Me.chkAll.Name = "chkAll"
        Me.chkAll.Size = New System.Drawing.Size(109, 17)
        Me.chkAll.TabIndex = 51
        Me.chkAll.Text = "Selecionar Todos"
        Me.chkAll.UseVisualStyleBackColor = True
        '
        'btnFechar
        '
        Me.btnFechar.Image = My.Resources.Resources.Sairw2
        Me.btnFechar.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnFechar.Location = New System.Drawing.Point(505, 436)
        Me.btnFechar.Name = "btnFechar"
        Me.btnFechar.Size = New System.Drawing.Size(81, 39)
        Me.btnFechar.TabIndex = 53
        Me.btnFechar.Text = "Sair"
        Me.btnFechar.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnFechar.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 436)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(97, 13)
        Me.Label1.TabIndex = 54
        Me.Label1.Text = "Resolução da foto:"
        '
        'cboResolucao
        '
        Me.cboResolucao.FormattingEnabled = True
        Me.cboResolucao.Items.AddRange(New Object() {"200 x 160 ", "250 x 200 (otimo p/ App Welletix Celular) ", "450 x 400", "800 x 600", "1280 x 800 "})
        Me.cboResolucao.Location = New System.Drawing.Point(12, 454)
        Me.cboResolucao.Name = "cboResolucao"
        Me.cboResolucao.Size = New System.Drawing.Size(240, 21)
        Me.cboResolucao.TabIndex = 55
        '
        'btnImportar
        '
        Me.btnImportar.Image = My.Resources.Resources.Excel
        Me.btnImportar.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnImportar.Location = New System.Drawing.Point(13, 21)
        Me.btnImportar.Name = "btnImportar"
        Me.btnImportar.Size = New System.Drawing.Size(94, 39)
        Me.btnImportar.TabIndex = 57
        Me.btnImportar.Text = "Importar"
        Me.btnImportar.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnImportar.UseVisualStyleBackColor = True
        '
        'btnGravar
        '
        Me.btnGravar.Image = My.Resources.Resources.Gravar_1
        Me.btnGravar.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnGravar.Location = New System.Drawing.Point(366, 436)
        Me.btnGravar.Name = "btnGravar"
        Me.btnGravar.Size = New System.Drawing.Size(119, 39)
        Me.btnGravar.TabIndex = 56
        Me.btnGravar.Text = "Gravar o Item"
        Me.btnGravar.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnGravar.UseVisualStyleBackColor = True
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        Me.OpenFileDialog1.Filter = "RalvoRo Files (*.tge)|*.tge"
        Me.OpenFileDialog1.Title = "Selecione o arquivo de importaçãp"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(130, 47)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(54, 13)
        Me.Label2.TabIndex = 58
        Me.Label2.Text = "Arquivo:"
        '
        'NomArquivo
        '
        Me.NomArquivo.AutoSize = True
        Me.NomArquivo.Location = New System.Drawing.Point(181, 47)
        Me.NomArquivo.Name = "NomArquivo"
        Me.NomArquivo.Size = New System.Drawing.Size(16, 13)
        Me.NomArquivo.TabIndex = 59
        Me.NomArquivo.Text = "..."
        '
        'lstImportados
        '
        Me.lstImportados.FormattingEnabled = True
        Me.lstImportados.Location = New System.Drawing.Point(340, 137)
        Me.lstImportados.Name = "lstImportados"
        Me.lstImportados.Size = New System.Drawing.Size(245, 82)
        Me.lstImportados.TabIndex = 60
        '
        'lstNaoInseridos
        '
        Me.lstNaoInseridos.FormattingEnabled = True
        Me.lstNaoInseridos.Location = New System.Drawing.Point(340, 241)
        Me.lstNaoInseridos.Name = "lstNaoInseridos"
        Me.lstNaoInseridos.Size = New System.Drawing.Size(245, 82)
        Me.lstNaoInseridos.TabIndex = 61
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(340, 121)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(49, 13)
        Me.Label3.TabIndex = 62
        Me.Label3.Text = "Inseridos"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(339, 225)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(72, 13)
        Me.Label4.TabIndex = 63
        Me.Label4.Text = "Não Inseridos"
        '
        'totInseridos
        '
        Me.totInseridos.AutoSize = True
        Me.totInseridos.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.totInseridos.ForeColor = System.Drawing.Color.Red
        Me.totInseridos.Location = New System.Drawing.Point(395, 121)
        Me.totInseridos.Name = "totInseridos"
        Me.totInseridos.Size = New System.Drawing.Size(14, 13)
        Me.totInseridos.TabIndex = 64
        Me.totInseridos.Text = "0"
        '
        'TotNaoInseridos
        '
        Me.TotNaoInseridos.AutoSize = True
        Me.TotNaoInseridos.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotNaoInseridos.ForeColor = System.Drawing.Color.Red
        Me.TotNaoInseridos.Location = New System.Drawing.Point(417, 225)
        Me.TotNaoInseridos.Name = "TotNaoInseridos"
        Me.TotNaoInseridos.Size = New System.Drawing.Size(14, 13)
        Me.TotNaoInseridos.TabIndex = 65
        Me.TotNaoInseridos.Text = "0"
        '
        'TotErros
        '
        Me.TotErros.AutoSize = True
        Me.TotErros.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotErros.ForeColor = System.Drawing.Color.Red
        Me.TotErros.Location = New System.Drawing.Point(417, 327)
        Me.TotErros.Name = "TotErros"
        Me.TotErros.Size = New System.Drawing.Size(14, 13)
        Me.TotErros.TabIndex = 68
        Me.TotErros.Text = "0"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(339, 327)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(55, 13)
        Me.Label6.TabIndex = 67
        Me.Label6.Text = "Com Erros"
        '
        'lstErros
        '
        Me.lstErros.FormattingEnabled = True
        Me.lstErros.Location = New System.Drawing.Point(340, 343)
        Me.lstErros.Name = "lstErros"
        Me.lstErros.Size = New System.Drawing.Size(245, 82)
        Me.lstErros.TabIndex = 66
        '
        'Import
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(598, 487)
        Me.Controls.Add(Me.TotErros)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.lstErros)
        Me.Controls.Add(Me.TotNaoInseridos)
        Me.Controls.Add(Me.totInseridos)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.lstNaoInseridos)
        Me.Controls.Add(Me.lstImportados)
        Me.Controls.Add(Me.NomArquivo)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.btnImportar)
        Me.Controls.Add(Me.btnGravar)
        Me.Controls.Add(Me.cboResolucao)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btnFechar)
        Me.Controls.Add(Me.chkAll)
        Me.Controls.Add(Me.Total)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.chkListaExport)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Import"
        Me.Text = "Exportação de arquivos"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents chkListaExport As System.Windows.Forms.CheckedListBox
    Friend WithEvents Total As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents chkAll As System.Windows.Forms.CheckBox
    Friend WithEvents btnFechar As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cboResolucao As System.Windows.Forms.ComboBox
    Friend WithEvents btnImportar As System.Windows.Forms.Button
    Friend WithEvents btnGravar As System.Windows.Forms.Button
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents NomArquivo As System.Windows.Forms.Label
    Friend WithEvents lstImportados As System.Windows.Forms.ListBox
    Friend WithEvents lstNaoInseridos As System.Windows.Forms.ListBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents totInseridos As System.Windows.Forms.Label
    Friend WithEvents TotNaoInseridos As System.Windows.Forms.Label
    Friend WithEvents TotErros As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents lstErros As System.Windows.Forms.ListBox
End Class
