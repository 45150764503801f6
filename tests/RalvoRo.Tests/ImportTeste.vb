Imports System.Drawing
Imports System.IO
Imports System.Windows.Forms
Imports Xunit

Public Class ImportTeste
    Inherits Teste

    <Fact>
    Public Sub CodigosViramNomesDeTipoEPlataforma()
        Assert.Equal("Cartões de memoria", Import.retornaTipo("6"))
        Assert.Equal("Jogos", Import.retornaTipo("10"))
        Assert.Equal(" ", Import.retornaTipo("0"))
        Assert.Equal("", Import.retornaTipo("99"))
        Assert.Equal("SNES", Import.retornaPlataforma("52"))
        Assert.Equal("ZX Spectrum", Import.retornaPlataforma("62"))
        Assert.Equal(" ", Import.retornaPlataforma("0"))
        Assert.Equal("", Import.retornaPlataforma("63"))
        Dim principal As New Principal
        Dim tipos As Object() = Membro(Of ComboBox)(principal, "TipoItem").Items.Cast(Of Object)().ToArray()
        For codigo As Integer = 1 To 16
            Assert.Contains(Import.retornaTipo(codigo.ToString()), tipos)
        Next
    End Sub

    <Fact>
    Public Sub ListaMarcaEGravaOsMarcadosComSeusErros()
        Dim arquivo As String = Tge(Registro("1", "Mario World", "10", "52", Foto(600, 300), "12.50"),
                                    Registro("2", "Memory Card", "6", "41", "", "3"),
                                    "#TG@3þQuebrado",
                                    "#TG@9",
                                    Registro("4", "Pulado", "10", "33", "", "1"))
        Dim janela As Import = Abre(New Import)
        Caixas.Arquivo(arquivo)
        Clica(janela, "btnImportar")
        Dim lista As CheckedListBox = Membro(Of CheckedListBox)(janela, "chkListaExport")
        Assert.Equal({"00001 | Mario World", "00002 | Memory Card", "00003 | Quebrado", "#TG@9", "00004 | Pulado"}, lista.Items.Cast(Of String)())
        Assert.Equal(5, lista.CheckedItems.Count)
        Membro(Of CheckBox)(janela, "chkAll").Checked = False
        Assert.Equal(0, lista.CheckedItems.Count)
        Membro(Of CheckBox)(janela, "chkAll").Checked = True
        lista.SetItemChecked(4, False)

        Clica(janela, "btnGravar")
        ' The file is closed again: it can be opened for writing with no sharing.
        File.Open(arquivo, FileMode.Open, FileAccess.Write, FileShare.None).Dispose()

        Assert.Equal({"Arquivo foi importado com sucesso"}, Caixas.Textos)
        Assert.Equal("2 2 1", Membro(Of Label)(janela, "totInseridos").Text & " " & Membro(Of Label)(janela, "TotErros").Text & " " & Membro(Of Label)(janela, "TotNaoInseridos").Text)
        Assert.Contains("00003 | Quebrado", Membro(Of ListBox)(janela, "lstErros").Items(0).ToString())
        Assert.Contains("#TG@9", Membro(Of ListBox)(janela, "lstErros").Items(1).ToString())
        Assert.Contains("00004 | Pulado", Membro(Of ListBox)(janela, "lstNaoInseridos").Items(0).ToString())
        Dim itens As DataTable = Sql("select * from Game order by CodGame")
        Assert.Equal("Jogos|SNES|Mario World|desc #ImportadoAppRalvoRo|12.5|2|SNS-1", Linha(itens.Rows(0), "TipoItem", "Plataforma", "Titulo", "Descricao", "valor", "Regiao", "CodUser"))
        Assert.Equal("Cartões de memoria|PS1|3", Linha(itens.Rows(1), "TipoItem", "Plataforma", "valor"))
        Assert.Equal(Date.Now.ToString("dd/MM/yy"), itens.Rows(0)("Data"))
        Using foto As Image = Image.FromStream(New MemoryStream(DirectCast(itens.Rows(0)("Foto"), Byte())))
            Assert.Equal(New Size(250, 200), foto.Size)
        End Using
        Assert.True(IsDBNull(itens.Rows(1)("Foto")))
    End Sub

    <Fact>
    Public Sub ArquivoQueSumiuDaSuaMensagem()
        Dim arquivo As String = Tge(Registro("1", "Mario", "10", "52", "", "1"))
        Dim janela As Import = Abre(New Import)
        Caixas.Arquivo(arquivo)
        Clica(janela, "btnImportar")
        File.Delete(arquivo)
        Clica(janela, "btnGravar")

        Assert.Equal({"Arquivo invalido ou nao encontrado"}, Caixas.Textos)
        Assert.Equal(0, Sql("select * from Game").Rows.Count)
    End Sub

    <Fact>
    Public Sub SairDevolveAJanelaPrincipal()
        Dim janela As Principal = AbrePrincipal()
        Caixas.AoAbrir = Function(aberta)
                             If Not TypeOf aberta Is Import OrElse Caixas.Janelas.Count > 0 Then Return False
                             Caixas.Janelas.Add(aberta.Text)
                             aberta.BeginInvoke(New MethodInvoker(AddressOf Membro(Of Button)(aberta, "btnFechar").PerformClick))
                             Return False
                         End Function
        Clica(janela, "btnImportar")

        Assert.Single(Caixas.Janelas)
        Assert.False(Application.OpenForms.OfType(Of Import)().Any())
    End Sub

    <Fact>
    Public Sub FotosVemNasMedidasDaResolucao()
        Dim principal As New Principal
        Dim importacao As New Import
        Dim medidas = {New Size(200, 160), New Size(250, 200), New Size(450, 400), New Size(800, 600), New Size(1280, 800), New Size(200, 160)}
        Dim original As Byte() = Convert.FromBase64String(Foto(300, 600))
        For indice As Integer = 0 To 5
            For Each resultado As Byte() In {Chama(principal, "ResizeByteFoto", original, indice), Chama(importacao, "ResizeByteFoto", original, indice)}
                Using foto As Image = Image.FromStream(New MemoryStream(resultado))
                    Assert.Equal(medidas(indice), foto.Size)
                    Assert.Equal(Imaging.ImageFormat.Jpeg.Guid, foto.RawFormat.Guid)
                End Using
            Next
        Next
    End Sub

    Private Shared Function Linha(ByVal registro As DataRow, ParamArray colunas As String()) As String
        Return String.Join("|", colunas.Select(Function(c) Convert.ToString(registro(c), Globalization.CultureInfo.InvariantCulture)))
    End Function

    ''' <summary>A record as Import reads it: 27 fields split by "þ", the code with "#TG@".</summary>
    Private Shared Function Registro(ByVal codigo As String, ByVal titulo As String, ByVal tipo As String, ByVal plataforma As String, ByVal foto As String, ByVal valor As String) As String
        Return String.Join("þ", {"#TG@" & codigo, titulo, tipo, plataforma, "desc", foto, "1", "0", "1", "Estante", "", "", "SNS-" & codigo, valor, "1.00",
                                 "2", "4", "1", "0", "0", "0", "0", "0", "0", "0", "null", "A      Ultra Rara."})
    End Function

    Private Shared Function Tge(ParamArray registros As String()) As String
        Dim arquivo As String = Path.Combine(Pasta, "ralvoro-teste.tge")
        File.WriteAllText(arquivo, String.Join(";", registros))
        Return arquivo
    End Function

    ''' <summary>A PNG in Base64 with ";" and "þ" turned into the tokens the export writes.</summary>
    Private Shared Function Foto(ByVal largura As Integer, ByVal altura As Integer) As String
        Using imagem As New Bitmap(largura, altura), saida As New MemoryStream
            imagem.Save(saida, Imaging.ImageFormat.Png)
            Return Convert.ToBase64String(saida.ToArray()).Replace(";", "TARADOMOBGAME").Replace("þ", "FORAPTCORRUPTO")
        End Using
    End Function
End Class
