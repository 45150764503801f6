Imports System.Windows.Forms
Imports Xunit

Public Class LoginTeste
    Inherits Teste

    ''' <summary>
    ''' The first load on an empty database creates the adm/adm user and fills both boxes with it,
    ''' without showing any message.
    ''' </summary>
    <Fact>
    Public Sub PrimeiraCargaCriaUsuarioAdmEPreencheAsCaixas()
        Dim login As Login = Abre(New Login)

        Assert.Equal("adm", Membro(Of TextBox)(login, "txtlogin").Text)
        Assert.Equal("adm", Membro(Of TextBox)(login, "Senha").Text)
        Assert.Equal(1, Sql("select * from Usuario where Login = 'adm' and Senha = 'adm'").Rows.Count)
        Assert.Empty(Caixas.Textos)
    End Sub

    <Fact>
    Public Sub ParCertoAbreAJanelaPrincipal()
        Dim login As Login = Abre(New Login)
        ' The hook is set after the Login is opened, so the window recorded is the one the login
        ' click opens.
        Caixas.AoAbrir = AddressOf Carregada

        ' The pre-filled adm pair is accepted, and one window opens with no message.
        Clica(login, "btnprimeiro")

        Assert.Single(Caixas.Janelas)
        Assert.Empty(Caixas.Textos)
    End Sub

    <Fact>
    Public Sub ParErradoOuVazioEhRecusado()
        Dim login As Login = Abre(New Login)
        Membro(Of TextBox)(login, "Senha").Text = "errada"
        ' A wrong password gives the generic refusal. An empty password gives its own text. With
        ' both boxes empty, the login text wins, so the login is checked before the password.
        Clica(login, "btnprimeiro")
        Membro(Of TextBox)(login, "Senha").Text = ""
        Clica(login, "btnprimeiro")
        Membro(Of TextBox)(login, "txtlogin").Text = ""
        Clica(login, "btnprimeiro")

        Assert.Equal({"Usuario ou senha incorretos", "Digite a senha", "Digite o login"}, Caixas.Textos)
    End Sub

    <Fact>
    Public Sub CargaMostraAMensagemEOfereceAVersaoNovaDoServico()
        Servico.Garante("mensagem=Manutenção hoje", "versao=2.1.0.0")
        ' Two answers are queued in the order the boxes appear: OK for the service's message and
        ' No for the update offer.
        Caixas.Respostas.Enqueue(DialogResult.OK)
        Caixas.Respostas.Enqueue(DialogResult.No)
        Dim login As Login = Abre(New Login)

        Assert.Equal({"Manutenção hoje", "Voce não está com a ultima versão do RalvoRo, Deseja atualizar para a ultima versão?"}, Caixas.Textos)
        ' Declining the update leaves the login button enabled.
        Assert.True(Membro(Of Button)(login, "btnprimeiro").Enabled)
    End Sub

    <Fact>
    Public Sub SemServicoAindaEntra()
        ' With the service stopped, loading still shows exactly one text, and the login still
        ' opens the main window.
        Servico.Para()
        Dim login As Login = Abre(New Login)
        Caixas.AoAbrir = AddressOf Carregada
        Clica(login, "btnprimeiro")

        Assert.Single(Caixas.Textos)
        Assert.Single(Caixas.Janelas)
    End Sub

    <Fact>
    Public Sub EnterEntraEEscapeFecha()
        Dim login As Login = Abre(New Login)
        Caixas.AoAbrir = AddressOf Carregada
        ' Enter in the key handler logs in just as the button does.
        Chama(login, "Login_KeyDown", login, New KeyEventArgs(Keys.Enter))
        Assert.Single(Caixas.Janelas)

        Dim outro As Login = Abre(New Login)
        ' Escape hides a fresh Login window.
        Chama(outro, "Login_KeyDown", outro, New KeyEventArgs(Keys.Escape))
        Assert.False(outro.Visible)
    End Sub
End Class
