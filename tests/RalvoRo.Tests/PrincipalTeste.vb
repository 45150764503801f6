Imports System.Drawing
Imports System.IO
Imports System.Windows.Forms
Imports Xunit

Public Class PrincipalTeste
    Inherits Teste

    ''' <summary>
    ''' Loading Principal over an older Game table adds every newer column the loop checks, and
    ''' fills the new flag columns of existing rows with 0.
    ''' </summary>
    <Fact>
    Public Sub CargaAtualizaGameAntigaMostraServicoEGrade()
        Sql("drop table Game")
        ' Recreates Game with only the older columns, keeping one row to see how it is upgraded.
        Sql("create table Game ([CodGame] integer primary key autoincrement, [TipoItem] varchar(100), [Plataforma] varchar(100), [Titulo] varchar(255), [Descricao] memo, [Data] varchar(10), " &
            "[Caixa] varchar(1), [Manual] varchar(1), [Original] varchar(1), [Local] varchar(100), [Local2] varchar(100), [Local3] varchar(100), [Foto] image, [valor] money)")
        Sql("insert into Game (TipoItem, Plataforma, Titulo, valor) values ('Jogos', 'SNES', 'Antigo', 7.5)")

        Dim janela As Principal = AbrePrincipal()

        Dim colunas = Sql("pragma table_info(Game)").Rows.Cast(Of DataRow)().Select(Function(c) CStr(c("name"))).ToList()
        For Each coluna In {"CodUser", "ValorPago", "Regiao", "Avaliacao", "Cartucho", "Duster", "Protetores", "CD", "Berco", "Panfleto", "Poster", "NF", "Lacrado", "Raridade"}
            Assert.Contains(coluna, colunas)
        Next
        ' The row that existed before the upgrade holds 0 in each of the nine added flag columns.
        Assert.Equal("0|0|0|0|0|0|0|0|0", String.Join("|", Sql("select Cartucho, Duster, Protetores, CD, Berco, Panfleto, Poster, NF, Lacrado from Game").Rows(0).ItemArray))
        Assert.Equal("Tela carregada ... Ok", Membro(Of ToolStripStatusLabel)(janela, "sbAcao").Text)
        ' The status and ad labels show the texts and links the test service supplies.
        Assert.Equal("Serviço local do RalvoRo no ar", Membro(Of ToolStripStatusLabel)(janela, "tsMensagem1").Text)
        Assert.Equal("Cartuchos revisados com garantia", Membro(Of Label)(janela, "AdTexto1").Text)
        Assert.Equal("http://www.encontro-retro.example/", Membro(Of Label)(janela, "Redireciona3").Text)
        Assert.Equal("www.exemplo-software.example", Membro(Of LinkLabel)(janela, "AdLink4").Text)
        Assert.Equal("1", Membro(Of Label)(janela, "Total").Text)
        ' The single value 7.5 totals "R$ 7,50", with a comma separator. With no paid values, the
        ' paid total is "R$ 0,00".
        Assert.Equal("R$ 7,50", Membro(Of Label)(janela, "totalbusca").Text)
        Assert.Equal("R$ 0,00", Membro(Of Label)(janela, "ValorTotalPago").Text)
        Assert.Equal("2.0.0.0", Membro(Of ToolStripStatusLabel)(janela, "tsVersao").Text)
        ' The AtualizarItens call is awaited because it may reach Chamadas after loading ends. It
        ' reports the one item.
        Assert.True(Espera(Function() Chamadas.Any(Function(c) c.StartsWith("AtualizarItens(") AndAlso c.Contains("QtdItens=1"))))
        Assert.Empty(Caixas.Textos)
    End Sub

    <Fact>
    Public Sub GravarExigeTipoPlataformaTituloEValoresNumericos()
        Dim janela As Principal = AbrePrincipal()
        ' Each click fills one more field. Checks run in the order type, platform, title, value,
        ' paid, and each failure stops the save with one text.
        Clica(janela, "btnGravar")
        Membro(Of ComboBox)(janela, "TipoItem").SelectedItem = "Jogos"
        Clica(janela, "btnGravar")
        Membro(Of ComboBox)(janela, "Plataforma").SelectedItem = "SNES"
        Clica(janela, "btnGravar")
        Membro(Of TextBox)(janela, "Titulo").Text = "Jogo"
        ' "doze" is refused as a value. Then "12,50" passes and "dez" in ValorPago gives the same
        ' text, so both amount fields share one message.
        Membro(Of TextBox)(janela, "valor").Text = "doze"
        Clica(janela, "btnGravar")
        Membro(Of TextBox)(janela, "valor").Text = "12,50"
        Membro(Of TextBox)(janela, "ValorPago").Text = "dez"
        Clica(janela, "btnGravar")

        Assert.Equal({"O tipo do item é obrigatorio", "A plataforma é obrigatorio", "O titulo é obrigatorio", "Campo valor aceita apenas numeros", "Campo valor aceita apenas numeros"}, Caixas.Textos)
        Assert.Equal(0, Sql("select * from Game").Rows.Count)
    End Sub

    <Fact>
    Public Sub GravarInsereItemNovoEAtualizaOCarregado()
        Dim janela As Principal = AbrePrincipal()
        Preenche(janela, "Super Jogo", "12,50", "10,25")
        Membro(Of PictureBox)(janela, "Foto").Image = New Bitmap(640, 480)
        ' Resolution index 1 makes the stored photo 250x200, down from the 640x480 bitmap.
        Membro(Of ComboBox)(janela, "cboResolucao").SelectedIndex = 1
        Clica(janela, "btnGravar")

        Dim gravado As DataRow = Sql("select * from Game").Rows(0)
        ' InvariantCulture prints the stored amounts as 12.5 and 10.25. The radio choices are
        ' stored as codes 2, 3 and 4, and the check boxes as 1 or 0.
        Assert.Equal("Jogos|SNES|Super Jogo|Armario|SNS-001|12.5|10.25|2|3|4|1|1|0", String.Join("|", {"TipoItem", "Plataforma", "Titulo", "Local", "CodUser", "valor", "ValorPago", "Original", "Regiao", "Avaliacao", "Cartucho", "Caixa", "Manual"}.Select(Function(c) Convert.ToString(gravado(c), Globalization.CultureInfo.InvariantCulture))))
        Using foto As Image = Image.FromStream(New MemoryStream(DirectCast(gravado("Foto"), Byte())))
            Assert.Equal(New Size(250, 200), foto.Size)
        End Using
        Assert.Equal("1", Membro(Of Label)(janela, "Total").Text)

        ' Loading the saved row by CodGame makes the next save update it. The single row
        ' afterwards carries the new title.
        Chama(janela, "PesquisaRegistro", CInt(gravado("CodGame")))
        Membro(Of TextBox)(janela, "Titulo").Text = "Super Jogo 2"
        Clica(janela, "btnGravar")

        Assert.Equal({"Item Gravado com sucesso", "Item Gravado com sucesso"}, Caixas.Textos)
        Assert.Equal("Super Jogo 2", Sql("select Titulo from Game").Rows.Cast(Of DataRow)().Single()(0))
    End Sub

    <Fact>
    Public Sub GravarLimpaOFormularioSegundoChkLimpaEChkAtualiza()
        Dim janela As Principal = AbrePrincipal()
        ' With chkAtualiza off and chkLimpa left as it is, the save clears only Titulo and
        ' CodGame, keeps the other fields, and does not refresh the count.
        Membro(Of CheckBox)(janela, "chkAtualiza").Checked = False
        Preenche(janela, "Primeiro", "1", "1")
        Clica(janela, "btnGravar")

        Assert.Equal("Jogos", Membro(Of ComboBox)(janela, "TipoItem").SelectedItem)
        Assert.Equal("Armario", Membro(Of TextBox)(janela, "Local1").Text)
        Assert.True(Membro(Of CheckBox)(janela, "Cartucho").Checked)
        Assert.Equal("", Membro(Of TextBox)(janela, "Titulo").Text)
        Assert.Equal("0", Membro(Of TextBox)(janela, "CodGame").Text)
        Assert.Equal("0", Membro(Of Label)(janela, "Total").Text)

        ' With chkLimpa off and chkAtualiza on, the save clears every field, leaves no type
        ' selected, and reloads the count to 2.
        Membro(Of CheckBox)(janela, "chkLimpa").Checked = False
        Membro(Of CheckBox)(janela, "chkAtualiza").Checked = True
        Membro(Of TextBox)(janela, "Titulo").Text = "Segundo"
        Clica(janela, "btnGravar")

        Assert.Equal(-1, Membro(Of ComboBox)(janela, "TipoItem").SelectedIndex)
        Assert.Equal("", Membro(Of TextBox)(janela, "Local1").Text)
        Assert.False(Membro(Of CheckBox)(janela, "Cartucho").Checked)
        Assert.Equal("2", Membro(Of Label)(janela, "Total").Text)
    End Sub

    <Fact>
    Public Sub DuploCliqueNaLinhaCarregaOItemComFoto()
        Dim janela As Principal = AbrePrincipal()
        Preenche(janela, "Com Foto", "12,50", "10,25")
        Membro(Of PictureBox)(janela, "Foto").Image = New Bitmap(300, 600)
        Clica(janela, "btnGravar")
        ' Cancelar clears the form first, so everything checked below comes from the grid row and
        ' the database.
        Clica(janela, "btnCancelar")

        Dim grade As DataGridView = Membro(Of DataGridView)(janela, "gvDados")
        ' Double-clicks column 1 of row 0, the only row.
        Chama(janela, "gvDados_CellDoubleClick", grade, New DataGridViewCellEventArgs(1, 0))

        Assert.Equal("Com Foto", Membro(Of TextBox)(janela, "Titulo").Text)
        ' "12,50" comes back as "12,5", the stored number without its trailing zero.
        Assert.Equal("12,5", Membro(Of TextBox)(janela, "valor").Text)
        Assert.Equal("10,25", Membro(Of TextBox)(janela, "ValorPago").Text)
        Assert.Equal("SNES", Membro(Of ComboBox)(janela, "Plataforma").SelectedItem)
        Assert.True(Membro(Of RadioButton)(janela, "Reprogramado").Checked)
        Assert.True(Membro(Of RadioButton)(janela, "JAP").Checked)
        Assert.True(Membro(Of RadioButton)(janela, "Aval4").Checked)
        Assert.True(Membro(Of CheckBox)(janela, "Caixa").Checked)
        Assert.False(Membro(Of CheckBox)(janela, "Lacrado").Checked)
        ' The photo saved from a 300x600 bitmap comes back as 800x600. Both photo buttons are
        ' enabled once a photo is loaded.
        Assert.Equal(New Size(800, 600), Membro(Of PictureBox)(janela, "Foto").Image.Size)
        Assert.True(Membro(Of Button)(janela, "btnZoom").Enabled)
        Assert.True(Membro(Of Button)(janela, "btnSave").Enabled)
    End Sub

    <Fact>
    Public Sub ExcluirPedeItemEConfirmacao()
        Item("Jogos", "SNES", "Fica", 1, 1)
        Item("Jogos", "NES", "Sai", 2, 2)
        Dim janela As Principal = AbrePrincipal()
        ' The first click, with no item loaded, asks the user to pick one.
        Clica(janela, "btnExcluir")
        ' Item 2 is loaded and the question names it by title. No keeps it, and the second
        ' question with Yes removes it.
        Chama(janela, "PesquisaRegistro", 2)
        Caixas.Respostas.Enqueue(DialogResult.No)
        Clica(janela, "btnExcluir")
        Caixas.Respostas.Enqueue(DialogResult.Yes)
        Clica(janela, "btnExcluir")

        Assert.Equal({"Selecione um item para poder excluir", "deseja realmente excluir o item Sai?", "deseja realmente excluir o item Sai?", "Item excluido com sucesso"}, Caixas.Textos)
        Assert.Equal("Fica", Sql("select Titulo from Game").Rows.Cast(Of DataRow)().Single()(0))
        ' After the delete, the count is refreshed to the one item left.
        Assert.Equal("1", Membro(Of Label)(janela, "Total").Text)
    End Sub

    <Fact>
    Public Sub BuscarFiltraGradeContagemETotais()
        Item("Jogos", "SNES", "Mario World", 100, 80, "Estante", "SNS-001", "caixa azul")
        Item("Jogos", "NES", "Mario Bros", 50, 30, "Gaveta")
        Item("Consoles", "SNES", "Console", 500, 400, "Estante")
        Dim janela As Principal = AbrePrincipal()
        ' busca sets all four filters, clicks Buscar, and returns "count total paid" in one
        ' string.
        Dim busca = Function(texto As String, plataforma As String, tipo As String, local As String) As String
                        Membro(Of TextBox)(janela, "txtFiltro").Text = texto
                        Membro(Of ComboBox)(janela, "PlataformaFiltro").SelectedItem = plataforma
                        Membro(Of ComboBox)(janela, "TipoItemFiltro").SelectedItem = tipo
                        Membro(Of TextBox)(janela, "LocalFiltro").Text = local
                        Clica(janela, "btnBuscar")
                        Return Membro(Of Label)(janela, "Total").Text & " " & Membro(Of Label)(janela, "totalbusca").Text & " " & Membro(Of Label)(janela, "ValorTotalPago").Text
                    End Function

        ' Both titles containing the text match, case aside: 100 + 50 = 150 in value and 80 + 30 =
        ' 110 paid.
        Assert.Equal("2 R$ 150,00 R$ 110,00", busca("mario", "-- Todos --", "-- Todos --", ""))
        ' The text also searches the description, case-insensitively: only the first item's
        ' description holds it.
        Assert.Equal("1 R$ 100,00 R$ 80,00", busca("AZUL", "-- Todos --", "-- Todos --", ""))
        ' Only item 2, whose CodGame is 2, matches "2". No title, description, location or code
        ' holds that digit.
        Assert.Equal("1 R$ 50,00 R$ 30,00", busca("2", "-- Todos --", "-- Todos --", ""))
        Assert.Equal("2 R$ 600,00 R$ 480,00", busca("", "SNES", "-- Todos --", ""))
        Assert.Equal("1 R$ 500,00 R$ 400,00", busca("", "SNES", "Consoles", ""))
        ' The location filter ignores case. Two items are in that place: 100 + 500 = 600 and 80 +
        ' 400 = 480.
        Assert.Equal("2 R$ 600,00 R$ 480,00", busca("", "-- Todos --", "-- Todos --", "estante"))
        ' The location filter also matches the user code, in lower case.
        Assert.Equal("1 R$ 100,00 R$ 80,00", busca("", "-- Todos --", "-- Todos --", "sns-001"))
        ' With no match, the count and both totals fall to zero.
        Assert.Equal("0 R$ 0,00 R$ 0,00", busca("Zelda", "-- Todos --", "-- Todos --", ""))
        Assert.Empty(Caixas.Textos)
    End Sub

    <Fact>
    Public Sub EnterBuscaNosFiltrosEGravaNoResto()
        Item("Jogos", "SNES", "Mario", 1, 1)
        Item("Jogos", "NES", "Zelda", 1, 1)
        Dim janela As Principal = AbrePrincipal()
        Dim filtro As TextBox = Membro(Of TextBox)(janela, "txtFiltro")
        filtro.Focus()
        filtro.Text = "Zelda"
        ' With the focus in txtFiltro, Enter runs the search, leaving one item.
        Chama(janela, "Principal_KeyDown", janela, New KeyEventArgs(Keys.Enter))
        Assert.Equal("1", Membro(Of Label)(janela, "Total").Text)

        Clica(janela, "btnBuscar")
        ' After the Buscar click, Enter saves instead, so the empty form fails on its first check.
        Chama(janela, "Principal_KeyDown", janela, New KeyEventArgs(Keys.Enter))
        Assert.Equal({"O tipo do item é obrigatorio"}, Caixas.Textos)
    End Sub

    <Fact>
    Public Sub NovoECancelarLimpamERecarregam()
        Item("Jogos", "SNES", "Mario", 1, 1)
        Dim janela As Principal = AbrePrincipal()
        Chama(janela, "PesquisaRegistro", 1)
        ' An item is added behind the window's back, to see whether Novo reloads.
        Item("Jogos", "NES", "Zelda", 1, 1)
        ' Novo clears the form and reloads the count, which now includes the item added after
        ' loading.
        Clica(janela, "btnNovo")
        Assert.Equal("0", Membro(Of TextBox)(janela, "CodGame").Text)
        Assert.Equal("", Membro(Of TextBox)(janela, "Titulo").Text)
        Assert.Equal("2", Membro(Of Label)(janela, "Total").Text)

        Chama(janela, "PesquisaRegistro", 2)
        Item("Jogos", "GB", "Tetris", 1, 1)
        ' Cancelar does the same, counting the third item added meanwhile.
        Clica(janela, "btnCancelar")
        Assert.Equal("0", Membro(Of TextBox)(janela, "CodGame").Text)
        Assert.Equal("3", Membro(Of Label)(janela, "Total").Text)
    End Sub

    <Fact>
    Public Sub FotoExcluiAmpliaESalvaJpeg()
        Dim janela As Principal = AbrePrincipal()
        Dim foto As PictureBox = Membro(Of PictureBox)(janela, "Foto")
        ' The default picture's size is recorded so the test can check that clearing the photo
        ' restores it.
        Dim placeholder As Size = foto.Image.Size
        Preenche(janela, "Meu Jogo", "1", "1")
        foto.Image = New Bitmap(64, 48)
        Clica(janela, "btnGravar")
        Chama(janela, "PesquisaRegistro", 1)
        ' Only frmFoto windows are recorded, so the zoom's title can be checked alone.
        Caixas.AoAbrir = Function(aberta) TypeOf aberta Is frmFoto
        Clica(janela, "btnZoom")
        Assert.Equal({"Foto de Meu Jogo"}, Caixas.Janelas)

        Dim destino As String = Path.Combine(Pasta, "ralvoro-foto.jpg")
        SalvaJpeg(janela, "btnSave", destino)
        ' Mono's file dialog reads the pictures of the folder it opens in on a thread of its own,
        ' which libgdiplus doesn't bear: none is left where the next dialog opens.
        File.Delete(destino)

        Clica(janela, "btnLimparFoto")
        Assert.Equal(placeholder, foto.Image.Size)

        Dim arquivo As String = Path.Combine(Directory.CreateDirectory(Path.Combine(Pasta, "capa")).FullName, "capa.png")
        Using capa As New Bitmap(120, 90)
            capa.Save(arquivo, Imaging.ImageFormat.Png)
        End Using
        ' Caixas.Arquivo supplies the path the next file dialog returns, here the PNG just
        ' written.
        Caixas.Arquivo(arquivo)
        Clica(janela, "btnFoto")
        ' A picked file is shown at its own 120x90 size.
        Assert.Equal(New Size(120, 90), foto.Image.Size)
    End Sub

    <Fact>
    Public Sub FotoAmpliadaSalvaJpegEFechaComEscape()
        Dim ampliada As frmFoto = Abre(New frmFoto)
        Membro(Of PictureBox)(ampliada, "iFoto").Image = New Bitmap(64, 48)
        ' The zoom window saves its own picture to a JPEG through btnSalvar.
        SalvaJpeg(ampliada, "btnSalvar", Path.Combine(Pasta, "ampliada.jpg"))

        ' Escape in the key handler hides the zoom window.
        Chama(ampliada, "frmFoto_KeyDown", ampliada, New KeyEventArgs(Keys.Escape))
        Assert.False(ampliada.Visible)
    End Sub

    <Fact>
    Public Sub ExportEMenuGravamOsItensFiltradosEmXml()
        Item("Jogos", "SNES", "Mario", 10, 5)
        Item("Jogos", "NES", "Zelda", 20, 15)
        Dim janela As Principal = AbrePrincipal()
        ' The platform filter alone limits what is exported, with no Buscar click needed.
        Membro(Of ComboBox)(janela, "PlataformaFiltro").SelectedItem = "NES"
        Dim destino As String = Path.Combine(Pasta, "ralvoro-export.xml")
        Caixas.Arquivo(destino)
        Clica(janela, "btnExport")

        Dim exportado As New DataSet
        exportado.ReadXml(destino)
        ' Only the item on the filtered platform is written to the XML.
        Assert.Equal({"Zelda"}, exportado.Tables(0).Rows.Cast(Of DataRow)().Select(Function(r) CStr(r("Titulo"))))

        Caixas.Arquivo(destino & ".2")
        ' The menu item exports the same way to a second path, and each export gives one
        ' completion text.
        Membro(Of ToolStripMenuItem)(janela, "ExportaçãoToolStripMenuItem").PerformClick()
        Assert.True(File.Exists(destino & ".2"))
        Assert.Equal({"Exportação concluida", "Exportação concluida"}, Caixas.Textos)
    End Sub

    <Fact>
    Public Sub EscapePerguntaEDesconectaAoSair()
        Dim janela As Principal = AbrePrincipal()
        ' No keeps the window open. The same question is asked again for the Yes below.
        Caixas.Respostas.Enqueue(DialogResult.No)
        Chama(janela, "Principal_KeyDown", janela, New KeyEventArgs(Keys.Escape))
        Assert.True(janela.Visible)

        Caixas.Respostas.Enqueue(DialogResult.Yes)
        Chama(janela, "Principal_KeyDown", janela, New KeyEventArgs(Keys.Escape))
        Assert.False(janela.Visible)
        Assert.Equal({"deseja realmente sair do aplicativo Ralvoro?", "deseja realmente sair do aplicativo Ralvoro?"}, Caixas.Textos)
        ' Leaving calls LogOut on the service, which is awaited because the call may reach
        ' Chamadas after the handler returns.
        Assert.True(Espera(Function() Chamadas.Any(Function(c) c.StartsWith("LogOut("))))
    End Sub

    <Fact>
    Public Sub LinksSoEntreganEnderecosWeb()
        Dim janela As Principal = AbrePrincipal()
        Membro(Of Label)(janela, "redireciona1").Text = "javascript:alert(1)"
        ' Redireciona_1 is called with a text that is not a web address and must not throw.
        Chama(janela, "Redireciona_1", Nothing, Nothing)
        Membro(Of Label)(janela, "redireciona1").Text = "http://www.loja-retro.example/"
        ' A web address is handed on to be opened. A Win32Exception is allowed because there may
        ' be no program to open it.
        Dim entregue As Exception = Record.Exception(Sub() Chama(janela, "Redireciona_1", Nothing, Nothing))
        Assert.True(entregue Is Nothing OrElse TypeOf entregue Is System.ComponentModel.Win32Exception)
    End Sub

    ''' <summary>Fills the form as a user does for a new item.</summary>
    Private Sub Preenche(ByVal janela As Principal, ByVal titulo As String, ByVal valor As String, ByVal pago As String)
        ' The choices match the codes the save test expects: Reprogramado 2, JAP 3, Aval4 4,
        ' Cartucho and Caixa 1, Manual 0.
        Membro(Of ComboBox)(janela, "TipoItem").SelectedItem = "Jogos"
        Membro(Of ComboBox)(janela, "Plataforma").SelectedItem = "SNES"
        Membro(Of TextBox)(janela, "Titulo").Text = titulo
        Membro(Of TextBox)(janela, "valor").Text = valor
        Membro(Of TextBox)(janela, "ValorPago").Text = pago
        Membro(Of TextBox)(janela, "Local1").Text = "Armario"
        Membro(Of TextBox)(janela, "CodUser").Text = "SNS-001"
        Membro(Of RadioButton)(janela, "Reprogramado").Checked = True
        Membro(Of RadioButton)(janela, "JAP").Checked = True
        Membro(Of RadioButton)(janela, "Aval4").Checked = True
        Membro(Of CheckBox)(janela, "Cartucho").Checked = True
        Membro(Of CheckBox)(janela, "Caixa").Checked = True
        Membro(Of CheckBox)(janela, "Manual").Checked = False
    End Sub
End Class
