' Stand-in for the maker's web service (wsWelletix.RalvoRo), which can't be had here: a plain
' console program that answers the SOAP 1.1 document/literal calls RalvoRo makes, on
' http://127.0.0.1:8733/ralvoro.asmx (the address src/app.config gives), in the namespace
' http://tempuri.org/. It keeps what it is told in memory and prints every call with its
' arguments. Arguments when it starts: mensagem=<text> (VerificaMSG, none by default) and
' versao=<version> (VerificaUltimaVersao, 2.0.0.0 by default), porta=<port> (8733).
Imports System.Drawing
Imports System.IO
Imports System.Net
Imports System.Text
Imports System.Xml.Serialization

Module Servico

    Private Const Tempuri As String = "http://tempuri.org/"
    Private ReadOnly Opcoes As New Dictionary(Of String, String) From {{"mensagem", ""}, {"versao", "2.0.0.0"}, {"porta", "8733"}}
    Private ReadOnly Membros As New Dictionary(Of Integer, Dictionary(Of String, String))
    Private ReadOnly Itens As New Dictionary(Of String, String)

    Sub Main(ByVal args As String())
        For Each arg As String In args
            Dim partes As String() = arg.Split(New Char() {"="c}, 2)
            If partes.Length = 2 Then Opcoes(partes(0)) = partes(1)
        Next
        Dim ouvinte As New HttpListener
        ouvinte.Prefixes.Add("http://127.0.0.1:" & Opcoes("porta") & "/")
        ouvinte.Start()
        Console.WriteLine("ws: ouvindo em http://127.0.0.1:" & Opcoes("porta") & "/ralvoro.asmx")
        Do
            Dim contexto As HttpListenerContext = ouvinte.GetContext()
            Try
                Responde(contexto)
            Catch ex As Exception
                Console.WriteLine("ws: erro " & ex.Message)
            End Try
        Loop
    End Sub

    Private Sub Responde(ByVal contexto As HttpListenerContext)
        Dim pedido As New XmlDocument
        pedido.Load(contexto.Request.InputStream)
        Dim corpo As XmlNode = pedido.GetElementsByTagName("Body", "http://schemas.xmlsoap.org/soap/envelope/")(0)
        Dim operacao As XmlElement = corpo.ChildNodes.OfType(Of XmlElement)().First()
        Dim argumentos As New Dictionary(Of String, String)
        For Each argumento As XmlElement In operacao.ChildNodes.OfType(Of XmlElement)()
            argumentos(argumento.LocalName) = argumento.InnerText
        Next
        Console.WriteLine(operacao.LocalName & "(" & String.Join(", ", argumentos.Select(Function(a) a.Key & "=" & a.Value)) & ")")

        Dim resposta As New MemoryStream
        Dim escritor As XmlWriter = XmlWriter.Create(resposta, New XmlWriterSettings With {.Encoding = New UTF8Encoding(False)})
        escritor.WriteStartElement("soap", "Envelope", "http://schemas.xmlsoap.org/soap/envelope/")
        escritor.WriteStartElement("soap", "Body", "http://schemas.xmlsoap.org/soap/envelope/")
        Dim resultado As Object = Executa(operacao.LocalName, argumentos)
        If resultado Is Nothing Then
            contexto.Response.StatusCode = 500
            escritor.WriteStartElement("soap", "Fault", "http://schemas.xmlsoap.org/soap/envelope/")
            escritor.WriteElementString("faultcode", "soap:Client")
            escritor.WriteElementString("faultstring", "Operação desconhecida: " & operacao.LocalName)
            escritor.WriteEndElement()
        Else
            escritor.WriteStartElement(operacao.LocalName & "Response", Tempuri)
            escritor.WriteStartElement(operacao.LocalName & "Result", Tempuri)
            If TypeOf resultado Is DataTable Then
                DirectCast(resultado, IXmlSerializable).WriteXml(escritor)
            Else
                escritor.WriteString(resultado.ToString())
            End If
            escritor.WriteEndElement()
            escritor.WriteEndElement()
        End If
        escritor.WriteEndElement()
        escritor.WriteEndElement()
        escritor.Flush()
        contexto.Response.ContentType = "text/xml; charset=utf-8"
        contexto.Response.OutputStream.Write(resposta.ToArray(), 0, CInt(resposta.Length))
        contexto.Response.Close()
    End Sub

    Private Function Executa(ByVal operacao As String, ByVal argumentos As Dictionary(Of String, String)) As Object
        Select Case operacao
            Case "VerificaMSG"
                Return Opcoes("mensagem")
            Case "VerificaUltimaVersao"
                Return Opcoes("versao")
            Case "VerificaSBMSGG"
                Return "Serviço local do RalvoRo no ar"
            Case "VerificaSBMSGP"
                Return Membros.Count & " membro(s) e " & Itens.Count & " coleção(ões) registrados"
            Case "CarregaAd"
                Return Anuncios()
            Case "GravarMembro"
                Dim id As Integer = 0
                Integer.TryParse(argumentos("idServer"), id)
                If Not Membros.ContainsKey(id) Then id = Membros.Count + 1
                Membros(id) = argumentos
                Return id
            Case "AtualizarItens"
                Itens(argumentos("idUser")) = argumentos("QtdItens")
                Return 1
            Case "LogOut"
                Return 1
        End Select
        Return Nothing
    End Function

    ''' <summary>
    ''' Three ads, one without a picture: the main window's fourth slot shows its fallback.
    ''' </summary>
    Private Function Anuncios() As DataTable
        Dim tabela As New DataTable("Anuncios")
        tabela.Columns.Add("TextoAd", GetType(String))
        tabela.Columns.Add("LinkAd", GetType(String))
        tabela.Columns.Add("UrlAd", GetType(String))
        tabela.Columns.Add("FotoAd", GetType(Byte()))
        tabela.Rows.Add("Cartuchos revisados com garantia", "www.loja-retro.example", "http://www.loja-retro.example/", Figura(Color.SteelBlue))
        tabela.Rows.Add("Consoles antigos restaurados", "www.oficina-retro.example", "http://www.oficina-retro.example/", Figura(Color.DarkOrange))
        tabela.Rows.Add("Encontro de colecionadores", "www.encontro-retro.example", "http://www.encontro-retro.example/", DBNull.Value)
        Return tabela
    End Function

    Private Function Figura(ByVal cor As Color) As Byte()
        Using imagem As New Bitmap(120, 90)
            Using g As Graphics = Graphics.FromImage(imagem)
                g.Clear(cor)
            End Using
            Using saida As New MemoryStream
                imagem.Save(saida, Imaging.ImageFormat.Png)
                Return saida.ToArray()
            End Using
        End Using
    End Function
End Module
