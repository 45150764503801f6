Imports System.Windows.Forms
Imports Xunit

Public Class LoginTeste
    Inherits Teste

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
        Caixas.AoAbrir = AddressOf Carregada

        Clica(login, "btnprimeiro")

        Assert.Single(Caixas.Janelas)
        Assert.Empty(Caixas.Textos)
    End Sub

    <Fact>
    Public Sub ParErradoOuVazioEhRecusado()
        Dim login As Login = Abre(New Login)
        Membro(Of TextBox)(login, "Senha").Text = "errada"
        Clica(login, "btnprimeiro")
        Membro(Of TextBox)(login, "Senha").Text = ""
        Clica(login, "btnprimeiro")
        Membro(Of TextBox)(login, "txtlogin").Text = ""
        Clica(login, "btnprimeiro")

        Assert.Equal({"Usuario ou senha incorretos", "Digite a senha", "Digite o login"}, Caixas.Textos)
    End Sub
End Class
