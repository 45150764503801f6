Imports System.Drawing
Imports System.IO
Imports System.Windows.Forms
Imports Xunit

''' <summary>The windows the main window opens: Alterar Senha, Configurações, the report, the Explorer and Sobre.</summary>
Public Class JanelasTeste
    Inherits Teste

    ''' <summary>
    ''' Walks a password change from start to end: an empty password is refused, the new one
    ''' replaces the old at login, and a missing database is reported as a failure.
    ''' </summary>
    <Fact>
    Public Sub SenhaVaziaRecusadaENovaEntraNoLugarDaAntiga()
        ' A Login is opened and disposed first because its first load creates the adm user, as
        ' LoginTeste's first test shows, so the Senha window has a stored user to change.
        Abre(New Login).Dispose()
        Dim senha As Senha = Abre(New Senha)
        ' Saving with the box still empty gives "Digite a senha", the first of the two expected
        ' texts, and stores nothing.
        Clica(senha, "btnSalvar")
        Membro(Of TextBox)(senha, "txtSenha").Text = "nova"
        ' Enter in the key handler saves just as the button does, and gives the second text.
        Chama(senha, "Senha_KeyDown", senha, New KeyEventArgs(Keys.Enter))
        Assert.Equal({"Digite a senha", "Senha alterada com sucesso"}, Caixas.Textos)
        ' Escape in the same handler hides the window rather than saving.
        Chama(senha, "Senha_KeyDown", senha, New KeyEventArgs(Keys.Escape))
        Assert.False(senha.Visible)

        Dim login As Login = Abre(New Login)
        Caixas.AoAbrir = AddressOf Carregada
        Membro(Of TextBox)(login, "txtlogin").Text = "ADM"
        Membro(Of TextBox)(login, "Senha").Text = "adm"
        ' The old pair is tried first and then the new one. The last text is the refusal and only
        ' one window is recorded as opened, so the old password stopped working and the new one
        ' let the user in.
        Clica(login, "btnprimeiro")
        Membro(Of TextBox)(login, "Senha").Text = "nova"
        Clica(login, "btnprimeiro")
        Assert.Equal("Usuario ou senha incorretos", Caixas.Textos.Last())
        Assert.Single(Caixas.Janelas)

        ' With the database gone, the failure is shown and nothing is said to be saved.
        File.Delete(Banco)
        Dim outra As Senha = Abre(New Senha)
        Membro(Of TextBox)(outra, "txtSenha").Text = "outra"
        ' Textos is cleared just before the click, so both texts counted after it come from that
        ' one save, and the failure text comes last.
        Caixas.Textos.Clear()
        Clica(outra, "btnSalvar")
        Assert.Equal("Senha não alterada ", Caixas.Textos.Last())
        Assert.Equal(2, Caixas.Textos.Count)
    End Sub

    ''' <summary>
    ''' Saves three times and checks that one row with Id 1 holds the last values, so later saves
    ''' update the row instead of adding more.
    ''' </summary>
    <Fact>
    Public Sub ConfiguracaoInsereDepoisAtualizaAIdUm()
        Dim primeira As Configuracao = Abre(New Configuracao)
        ' The generated idApp is kept so the reopened window can be checked to read back the same
        ' GUID, not a new one.
        Dim idApp As String = Membro(Of Label)(primeira, "idApp").Text
        Assert.True(Guid.TryParse(idApp, Nothing))
        Assert.Equal("2.0.0.0", Membro(Of Label)(primeira, "Versao").Text)
        Membro(Of TextBox)(primeira, "Nome").Text = "Ana"
        Membro(Of ComboBox)(primeira, "Moeda").SelectedItem = "U$"
        Clica(primeira, "btnSalvar")
        ' The two boxes are ticked only before the second save, so reloading them as True proves
        ' that an update stores them too.
        Membro(Of CheckBox)(primeira, "chkLogin").Checked = True
        Membro(Of CheckBox)(primeira, "chkSenha").Checked = True
        Clica(primeira, "btnSalvar")
        ' Disposing the first window makes the second load every value from the database.
        primeira.Dispose()

        Dim segunda As Configuracao = Abre(New Configuracao)
        Assert.Equal("Ana|U$|" & idApp & "|True|True", String.Join("|", Membro(Of TextBox)(segunda, "Nome").Text, Membro(Of ComboBox)(segunda, "Moeda").SelectedItem, Membro(Of Label)(segunda, "idApp").Text, Membro(Of CheckBox)(segunda, "chkLogin").Checked, Membro(Of CheckBox)(segunda, "chkSenha").Checked))
        ' Unticking chkLogin also disables and unticks chkSenha, so the password option can only
        ' be on when login is on.
        Membro(Of CheckBox)(segunda, "chkLogin").Checked = False
        Assert.False(Membro(Of CheckBox)(segunda, "chkSenha").Enabled)
        Assert.False(Membro(Of CheckBox)(segunda, "chkSenha").Checked)
        Membro(Of TextBox)(segunda, "Nome").Text = "Bia"
        Membro(Of ComboBox)(segunda, "Referencia").Text = "Um amigo"
        Clica(segunda, "btnSalvar")

        ' Login and Senha are stored as 0 from the unticked boxes. The name and the referral come
        ' from the third save, which updated the row inserted by the first.
        Assert.Equal("1|Bia|0|0|Um amigo", String.Join("|", Sql("select Id, Nome, Login, Senha, Referencia from Configuracao").Rows.Cast(Of DataRow)().Single().ItemArray))
        ' Each of the three saves, the insert and both updates, gives one success text.
        Assert.All(Caixas.Textos, Sub(texto) Assert.StartsWith("Atualizado com sucesso!", texto))
        Assert.Equal(3, Caixas.Textos.Count)
        ' With chkAtualizacao left unticked, saving never calls the service's GravarMembro.
        ' Compare the test that ticks it.
        Assert.DoesNotContain(Chamadas, Function(c) c.StartsWith("GravarMembro("))
    End Sub

    ''' <summary>
    ''' Enviar checks Nome before Email. Each missing field gives one text and sends nothing. Only
    ''' the third click and the fourth actually send.
    ''' </summary>
    <Fact>
    Public Sub EnviarExigeNomeEEmailEMostraOIdDoServico()
        Dim janela As Configuracao = Abre(New Configuracao)
        Clica(janela, "btnEnviar")
        Membro(Of TextBox)(janela, "Nome").Text = "Ana"
        Clica(janela, "btnEnviar")
        Membro(Of TextBox)(janela, "Email").Text = "ana@example.com"
        Clica(janela, "btnEnviar")
        ' The idServer shown after the first successful send is captured so that the repeat send
        ' can be checked to keep it.
        Dim id As String = Membro(Of Label)(janela, "idServer").Text
        Clica(janela, "btnEnviar")

        Assert.Equal({"Campo Nome é obrigatorio", "Campo e-mail é obrigatorio", "Dados enviados com sucesso, Obrigado! ", "Dados enviados com sucesso, Obrigado! "}, Caixas.Textos)
        Assert.NotEqual("0", id)
        Assert.Equal(id, Membro(Of Label)(janela, "idServer").Text)
        ' Espera is used here, not a direct check, because the GravarMembro call may reach
        ' Chamadas after the click returns. The call carries the form's email and the app version.
        Assert.True(Espera(Function() Chamadas.Any(Function(c) c.StartsWith("GravarMembro(") AndAlso c.Contains("Email=ana@example.com") AndAlso c.Contains("Versao=2.0.0.0"))))
    End Sub

    ''' <summary>
    ''' Ticking chkAtualizacao makes the first save also send the data, without a click on Enviar,
    ''' and fills idServer.
    ''' </summary>
    <Fact>
    Public Sub PrimeiraGravacaoEnviaSozinhaComAtualizacaoMarcada()
        Dim janela As Configuracao = Abre(New Configuracao)
        Membro(Of TextBox)(janela, "Nome").Text = "Ana"
        Membro(Of TextBox)(janela, "Email").Text = "ana@example.com"
        Membro(Of CheckBox)(janela, "chkAtualizacao").Checked = True
        Clica(janela, "btnSalvar")

        Assert.Equal("Dados enviados com sucesso, Obrigado! ", Caixas.Textos.Last())
        Assert.NotEqual("0", Membro(Of Label)(janela, "idServer").Text)
    End Sub

    <Fact>
    Public Sub SemServicoEnviarEAtualizacaoDizemQueNaoHaInternet()
        Dim janela As Configuracao = Abre(New Configuracao)
        Membro(Of TextBox)(janela, "Nome").Text = "Ana"
        Membro(Of TextBox)(janela, "Email").Text = "ana@example.com"
        ' Stopping the service before both clicks makes sending and the update check each fail
        ' with the no-internet text.
        Servico.Para()
        Clica(janela, "btnEnviar")
        Clica(janela, "btnAtualizacao")

        Assert.Equal(2, Caixas.Textos.Count)
        Assert.All(Caixas.Textos, Sub(texto) Assert.StartsWith("Seu aplicativo não esta conseguindo acessar a internet", texto))
        ' After the failed send, the Enviado label holds "E".
        Assert.Equal("E", Membro(Of Label)(janela, "Enviado").Text)
    End Sub

    <Fact>
    Public Sub AtualizacaoComparaAVersaoDoServico()
        Dim janela As Configuracao = Abre(New Configuracao)
        ' The first check runs before any newer version is set and reports the app as current.
        Clica(janela, "btnAtualizacao")
        Servico.Garante("versao=2.1.0.0")
        ' The queued No is the answer to that question.
        Caixas.Respostas.Enqueue(DialogResult.No)
        Clica(janela, "btnAtualizacao")

        Assert.Equal({"Parabens seu Welletix já esta com a ultima versao do programa!", "Voce não está com a ultima versão do RalvoRo, Deseja atualizar para a ultima versão?"}, Caixas.Textos)
    End Sub

    <Fact>
    Public Sub RelatorioContaPorPlataformaETipoComFiltros()
        ' Five items on two platforms: one platform has 3 items (2 of one type, 1 console) and the
        ' other has 2 items of different types, so the total label reads 5.
        Item("Jogos", "SNES", "A", 1, 1)
        Item("Jogos", "SNES", "B", 1, 1)
        Item("Consoles", "SNES", "C", 1, 1)
        Item("Jogos", "NES", "D", 1, 1)
        Item("Cartões de memoria", "NES", "E", 1, 1)
        Dim janela As RelatorioDeWelletix = Abre(New RelatorioDeWelletix)
        ' linhas turns a grid into "cell,cell;cell,cell" text and skips the placeholder row for
        ' new entries, so whole grids can be compared as strings.
        Dim linhas = Function(grade As String) String.Join(";", Membro(Of DataGridView)(janela, grade).Rows.Cast(Of DataGridViewRow)().Where(Function(r) Not r.IsNewRow).Select(Function(r) String.Join(",", r.Cells.Cast(Of DataGridViewCell)().Select(Function(c) c.Value))))

        Assert.Equal("NES,2;SNES,3", linhas("gvrelatorio"))
        Assert.Equal("NES,Cartões de memoria,1;NES,Jogos,1;SNES,Consoles,1;SNES,Jogos,2", linhas("gvWelletix"))
        Assert.Equal("5", Membro(Of Label)(janela, "total").Text)

        Membro(Of ComboBox)(janela, "FiltroRelatorio").SelectedItem = "SNES"
        ' Filtering by a platform leaves only its row in the first grid. The total follows the
        ' filtered count: 3 here.
        Clica(janela, "btnFiltrorelatorio")
        Assert.Equal("SNES,3", linhas("gvrelatorio"))
        Assert.Equal("3", Membro(Of Label)(janela, "total").Text)

        Membro(Of ComboBox)(janela, "FiltroRelatorioItem").SelectedItem = "Jogos"
        ' The type filter works together with the platform filter, so only the 2 items of that
        ' type on that platform remain.
        Clica(janela, "btnFiltrorelatorio")
        Assert.Equal("SNES,Jogos,2", linhas("gvWelletix"))
        Assert.Equal("2", Membro(Of Label)(janela, "total").Text)

        ' The type names the item form saves are the report's filter values.
        Membro(Of ComboBox)(janela, "FiltroRelatorio").SelectedItem = "-- Todos --"
        ' With the platform reset to all and only the type filter set, one item is left.
        Membro(Of ComboBox)(janela, "FiltroRelatorioItem").SelectedItem = "Cartões de memoria"
        Clica(janela, "btnFiltrorelatorio")
        Assert.Equal("NES,1", linhas("gvrelatorio"))
        Assert.Equal("NES,Cartões de memoria,1", linhas("gvWelletix"))
        Assert.Equal("1", Membro(Of Label)(janela, "total").Text)
        ' None of the filter changes shows a message.
        Assert.Empty(Caixas.Textos)
    End Sub

    <Fact>
    Public Sub ExplorerMontaArvoreEMostraOItem()
        ' Items with no platform or no type get a folder with no name, and the others stay in place.
        Sql("insert into Game (TipoItem, Titulo) values ('Jogos', 'Sem plataforma')")
        Sql("insert into Game (Plataforma, Titulo) values ('SNES', 'Sem tipo')")
        ' The extra arguments give this item a location and a user code, which the detail labels
        ' show later.
        Item("Jogos", "SNES", "Mario", 100, 80.5, "Estante", "SNS-001")
        Item("Consoles", "SNES", "Super Nintendo", 500, 400)
        Item("Jogos", "NES", "Zelda", 50, 30)
        ' Coded columns are set so the detail labels can be checked against their decoded text.
        ' Original 2 shows as Reprogramada, Regiao 3 as JAP, Caixa 1 as Sim, and the unset Manual
        ' as Não.
        Sql("update Game set Foto = ?, Regiao = '3', Original = '2', Avaliacao = '4', Caixa = '1', Raridade = 'A      Ultra Rara.' where Titulo = 'Mario'", Jpeg())
        Dim janela As WelletixExplorer = Abre(New WelletixExplorer)

        Dim arvore As TreeView = Membro(Of TreeView)(janela, "TreeView")
        Dim nos = Function(no As TreeNode) String.Join(",", no.Nodes.Cast(Of TreeNode)().Select(Function(n) n.Text))
        ' The platform node is found by its text, not by index, because the empty-name folder for
        ' items without a platform sits first.
        Dim snes As TreeNode = arvore.Nodes(0).Nodes.Cast(Of TreeNode)().Single(Function(n) n.Text = "SNES")
        Assert.Equal(",SNES,NES", nos(arvore.Nodes(0)))
        Assert.Equal(",Jogos,Consoles", nos(snes))
        ' Index 1 under the platform is the type folder holding the item, since the type folder
        ' with no name takes index 0.
        Dim mario As TreeNode = snes.Nodes(1).Nodes(0)
        Assert.Equal("Mario", mario.Text)

        ' The double-click handler is called directly with the item's node, as a left-button
        ' double click.
        Chama(janela, "TreeView_NodeMouseDoubleClick", arvore, New TreeNodeMouseClickEventArgs(mario, MouseButtons.Left, 2, 0, 0))

        ' The valor label shows the paid amount before the value, "80,50 / 100,00", each with two
        ' decimals and a comma separator.
        Assert.Equal("Mario|SNES / Jogos|80,50 / 100,00|Reprogramada|JAP|Sim|Não|Estante|SNS-001|A      Ultra Rara.", String.Join("|", {"Titulo", "Tipo", "valor", "Original", "Regiao", "Caixa", "Manual", "local1", "CodUser", "Raridade"}.Select(Function(nome) Membro(Of Label)(janela, nome).Text)))
        ' The shown picture keeps the 40x30 size of the stored JPEG.
        Assert.Equal(New Size(40, 30), Membro(Of PictureBox)(janela, "Foto").Image.Size)
        Assert.True(Membro(Of Button)(janela, "btnZoom").Enabled)
        Assert.Empty(Caixas.Textos)
    End Sub

    <Fact>
    Public Sub ExplorerNavegaPelosFiltrosAteOFim()
        Item("Jogos", "SNES", "Mario World", 1, 1)
        Item("Jogos", "NES", "Mario Bros", 1, 1)
        Item("Consoles", "SNES", "Console", 1, 1)
        Item("Jogos", "SNES", "Mario Kart", 1, 1)
        ' Item 4 gets region and origin codes for the region and origin filters below. Item 3 gets
        ' every component flag set.
        Sql("update Game set Regiao = '2', Original = '0' where CodGame = 4")
        Sql("update Game set Cartucho = '1', Duster = '1', Protetores = '1', CD = '1', Caixa = '1', Manual = '1', Berco = '1', Panfleto = '1', Poster = '1', NF = '1', Lacrado = '1' where CodGame = 3")
        Dim janela As WelletixExplorer = Abre(New WelletixExplorer)
        Dim atual = Function() Membro(Of Label)(janela, "CodGame").Text
        Assert.Equal("1", atual())

        ' Under the default filters, Next moves from 1 to 2 and then to 4, passing over item 3. A
        ' third press finds nothing and gives the one message.
        Clica(janela, "btnProxima")
        Assert.Equal("2", atual())
        Clica(janela, "btnProxima")
        Assert.Equal("4", atual())
        Clica(janela, "btnProxima")
        Assert.Equal({"Não há mais itens para ser exibidos"}, Caixas.Textos)
        ' After the message, Previous goes from 4 back to 2, so the failed move left the position
        ' on item 4.
        Clica(janela, "btnAnterior")
        Assert.Equal("2", atual())

        ' The lower-case title filter still matches, and with the platform filter the last match
        ' is item 4.
        Membro(Of TextBox)(janela, "TituloFiltro").Text = "mario"
        Membro(Of ComboBox)(janela, "PlataformaFiltro").SelectedItem = "SNES"
        Clica(janela, "btnUltimo")
        Assert.Equal("4", atual())
        Membro(Of CheckBox)(janela, "chkTodasRegioes").Checked = False
        Membro(Of RadioButton)(janela, "BRA").Checked = True
        ' Enter reruns the search. Item 4, whose region was set to 2, no longer passes the region
        ' filter, so item 1 is the only match.
        Chama(janela, "WelletixExplorer_KeyDown", janela, New KeyEventArgs(Keys.Enter))
        Assert.Equal("1", atual())

        Membro(Of TextBox)(janela, "TituloFiltro").Text = ""
        Membro(Of ComboBox)(janela, "PlataformaFiltro").SelectedItem = "-- Todos --"
        Membro(Of CheckBox)(janela, "chkTodasRegioes").Checked = True
        Membro(Of CheckBox)(janela, "chkTodosItens").Checked = True
        Membro(Of RadioButton)(janela, "optcriterio2").Checked = True
        Clica(janela, "btnprimeiro")
        ' With the text, platform and region filters cleared, all items allowed and optcriterio2
        ' chosen, the first match is item 3, the one with every flag set.
        Assert.Equal("3", atual())

        Membro(Of CheckBox)(janela, "chkTodosItens").Checked = False
        Membro(Of CheckBox)(janela, "chkTodosProcedencia").Checked = False
        Membro(Of RadioButton)(janela, "optSimilar").Checked = True
        Clica(janela, "btnUltimo")
        ' With origin no longer open to all and optSimilar chosen, the last match is item 4, the
        ' item whose Original is 0.
        Assert.Equal("4", atual())
    End Sub

    <Fact>
    Public Sub SlideMontaArvoreEVoltaAoAnterior()
        ' The item without a platform gets CodGame 1, so the two full items are 2 and 3.
        Sql("insert into Game (TipoItem, Titulo) values ('Jogos', 'Sem plataforma')")
        Item("Jogos", "SNES", "Mario", 1, 1)
        Item("Jogos", "NES", "Zelda", 1, 1)
        Dim janela As Slide = Abre(New Slide)
        Dim arvore As TreeView = Membro(Of TreeView)(janela, "TreeView")
        Assert.Equal(",SNES,NES", String.Join(",", arvore.Nodes(0).Nodes.Cast(Of TreeNode)().Select(Function(n) n.Text)))
        ' Under the root, index 2 is the third platform folder, after the empty-name one. Its
        ' first type folder holds the last item.
        Assert.Equal("Zelda", arvore.Nodes(0).Nodes(2).Nodes(0).Nodes(0).Text)

        Clica(janela, "btnUltimo")
        Clica(janela, "btnAnterior")
        ' Last goes to item 3 and Previous returns to item 2, whose value 1 shows as "1,00".
        Assert.Equal("2|1,00", Membro(Of Label)(janela, "CodGame").Text & "|" & Membro(Of Label)(janela, "valor").Text)
        Assert.Empty(Caixas.Textos)
    End Sub

    <Fact>
    Public Sub ExplorerAmpliaESalvaAFoto()
        Item("Jogos", "SNES", "Mario Kart", 1, 1)
        Sql("update Game set Foto = ?", Jpeg())
        Dim janela As WelletixExplorer = Abre(New WelletixExplorer)
        ' Only frmFoto windows are recorded, so Caixas.Janelas holds just the zoom window's title.
        Caixas.AoAbrir = Function(aberta) TypeOf aberta Is frmFoto
        Clica(janela, "btnZoom")
        Assert.Equal({"Foto de Mario Kart"}, Caixas.Janelas)

        ' Saving goes through btnSave to a JPEG under Pasta.
        SalvaJpeg(janela, "btnSave", Path.Combine(Pasta, "Mario-Kart.jpg"))
    End Sub

    <Fact>
    Public Sub SobreMostraAVersaoEFechaComEscape()
        Dim sobre As Sobre = Abre(New Sobre)
        Assert.Equal("2.0.0.0", Membro(Of Label)(sobre, "lblVersao").Text)
        Chama(sobre, "Sobre_KeyDown", sobre, New KeyEventArgs(Keys.Escape))
        Assert.False(sobre.Visible)
    End Sub

    ''' <summary>
    ''' Builds a blank 40x30 JPEG to store as an item photo. The Explorer test checks that the shown
    ''' picture keeps this size.
    ''' </summary>
    Private Shared Function Jpeg() As Byte()
        Using imagem As New Bitmap(40, 30), saida As New MemoryStream
            imagem.Save(saida, Imaging.ImageFormat.Jpeg)
            Return saida.ToArray()
        End Using
    End Function
End Class
