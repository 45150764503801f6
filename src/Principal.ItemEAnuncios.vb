' Manages the item form of Principal: clearing it, loading one Game record into its controls,
' shrinking photos into fixed-size JPEG boxes, filling four ad panels from a web service, and
' opening their links. A double-click on a grid row passes the row's CodGame to PesquisaRegistro.
' PesquisaRegistro calls LimpaFormulario first and then overwrites the controls from the database
' row. The Cancel button clears the form in the same way and then reloads the grid. CarregaAd
' attaches the link handlers and sets the hidden redirecionaN texts that those handlers later pass
' to AbreEndereco, which opens only http or https addresses.
Imports System.IO

Partial Public Class Principal

    ''' <summary>
    ''' Returns the image as a JPEG of a fixed box size chosen by TipoSize: 0 gives 200x160, 1 gives
    ''' 250x200, 2 gives 450x400, 3 gives 800x600, 4 gives 1280x800, and any other value gives
    ''' 200x160. The source is scaled to fit inside the box, keeping its aspect ratio, and centred
    ''' on a white background. For example, a 400x800 source with TipoSize 1 is drawn at 100x200
    ''' with x = 75.
    ''' </summary>
    Private Function ResizeByteFoto(ByVal logoBytes As Byte(), Optional ByVal TipoSize As Integer = 0) As Byte()

        Using inStream As New MemoryStream(logoBytes)
            ' This first decode is used only to read the source width and height that drive the
            ' scaling.
            Using inImage As Image = Image.FromStream(inStream)
                Dim widthSrc As Integer = inImage.Width
                Dim heightSrc As Integer = inImage.Height
                Dim widthDest As Integer = 250
                Dim heightDest As Integer = 200
                Dim wSrc As Integer = 0
                Dim hSrc As Integer = 0
                If TipoSize = 0 Then
                    widthDest = 200
                    heightDest = 160
                Else
                    If TipoSize = 1 Then
                        widthDest = 250
                        heightDest = 200
                    Else
                        If TipoSize = 2 Then
                            widthDest = 450
                            heightDest = 400
                        Else
                            If TipoSize = 3 Then
                                widthDest = 800
                                heightDest = 600
                            Else
                                If TipoSize = 4 Then
                                    widthDest = 1280
                                    heightDest = 800
                                Else
                                    widthDest = 200
                                    heightDest = 160
                                End If
                            End If
                        End If
                    End If
                End If

                Using bm As New Bitmap(widthDest, heightDest)
                    Using g As Graphics = Graphics.FromImage(bm)
                        Using fillBrush As New SolidBrush(Color.White)
                            ' The white fill becomes the border around any side the scaled image
                            ' does not cover.
                            g.FillRectangle(fillBrush, 0, 0, widthDest, heightDest)
                        End Using

                        ' Rewinds the stream so the second decode reads the image data from its
                        ' first byte.
                        inStream.Position = 0
                        Using thumb As Image = Image.FromStream(inStream)

                            ' Comparing the aspect of the box with that of the source decides
                            ' whether height or width is the limiting side.
                            Dim boxRatio As Decimal = Decimal.Divide(widthDest, heightDest)
                            Dim sourceRatio As Decimal = Decimal.Divide(widthSrc, heightSrc)

                            ' A wider box fits the full height and narrows the width. Otherwise
                            ' the full width is kept and the height shrinks. Example: a 1000x500
                            ' source (ratio 2) in a 250x200 box (ratio 1.25) takes the Else
                            ' branch, giving hSrc = Floor(250 / 2) = 125 and wSrc = 250.
                            If boxRatio > sourceRatio Then
                                hSrc = heightDest
                                wSrc = Math.Floor(Decimal.Multiply(sourceRatio, heightDest))
                            Else
                                hSrc = Math.Floor(Decimal.Divide(widthDest, sourceRatio))
                                wSrc = widthDest
                            End If

                            ' Clamps the drawn size to the box, so the offsets below are never
                            ' negative.
                            If wSrc > widthDest Then wSrc = widthDest
                            If hSrc > heightDest Then hSrc = heightDest

                            Dim x As Integer = 0
                            Dim y As Integer = 0
                            ' The halves are converted to Integer with round-half-to-even.
                            ' Continuing the 1000x500 example, y = (200 - 125) / 2 = 37.5, which
                            ' is stored as 38.
                            If wSrc < widthDest Then x = (widthDest - wSrc) / 2
                            If hSrc < heightDest Then y = (heightDest - hSrc) / 2

                            g.DrawImage(thumb, x, y, wSrc, hSrc)

                            Dim outStream As New MemoryStream
                            bm.Save(outStream, Imaging.ImageFormat.Jpeg)
                            ' The byte array is taken before the enclosing Using blocks dispose
                            ' the graphics, bitmap and source images on return.
                            Return outStream.ToArray()
                        End Using
                    End Using
                End Using
            End Using
        End Using
    End Function

    ''' <summary>
    ''' When chkLimpa is checked, the classification fields are kept so the next item can reuse
    ''' them. Those fields are type, platform, locations, included parts, originality, region and
    ''' rating. When it is unchecked, they are reset to Original, BRA and rating 0. The remaining
    ''' fields are always reset: rarity goes to its first entry, the date to today in dd/MM/yy form,
    ''' and CodGame to "0".
    ''' </summary>
    Public Sub LimpaFormulario()
        If Me.chkLimpa.Checked = False Then
            Me.TipoItem.SelectedIndex = -1
            Me.Plataforma.SelectedIndex = -1
            Me.Local1.Text = ""
            Me.Local2.Text = ""
            Me.Local3.Text = ""
            Me.Cartucho.Checked = False
            Me.Caixa.Checked = False
            Me.Manual.Checked = False
            Me.Berco.Checked = False
            Me.Panfletos.Checked = False
            Me.Poster.Checked = False
            Me.Duster.Checked = False
            Me.Protetores.Checked = False
            Me.CD.Checked = False
            Me.NF.Checked = False
            Me.Lacrado.Checked = False
            Me.Original.Checked = True
            Me.Reprogramado.Checked = False
            Me.Similar.Checked = False
            Me.BRA.Checked = True
            Me.JAP.Checked = False
            Me.PAL.Checked = False
            Me.USA.Checked = False
            Me.Aval0.Checked = True
            Me.Aval1.Checked = False
            Me.Aval2.Checked = False
            Me.Aval3.Checked = False
            Me.Aval4.Checked = False
            Me.Aval5.Checked = False
        End If
        Me.Raridade.SelectedIndex = 0
        Me.Data.Text = Date.Now.ToString("dd/MM/yy")
        Me.CodGame.Text = 0
        Me.CodUser.Text = ""
        Me.Titulo.Text = ""
        Me.Descricao.Text = ""
        Me.valor.Text = ""
        Me.ValorPago.Text = ""
        ' The first ImageList image serves as the empty-photo placeholder. Save and zoom stay
        ' disabled until PesquisaRegistro loads a real photo.
        Me.Foto.Image = Me.ImageList1.Images.Item(0)
        Me.btnSave.Enabled = False
        Me.btnZoom.Enabled = False
        ' Forces a collection and waits for finalizers, so image objects the form no longer
        ' references are reclaimed right away.
        System.GC.Collect()
        System.GC.WaitForPendingFinalizers()
    End Sub

    Private Sub gvDados_CellDoubleClick(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles gvDados.CellDoubleClick
        Try
            ' A RowIndex of -1 is the header row, so double-clicking a column header loads
            ' nothing.
            If e.RowIndex > -1 Then
                Dim Cod As Integer = 0
                ' A null or non-numeric CodGame cell throws here, and the Catch reports it in a
                ' message box. Any exception from PesquisaRegistro that escapes its own Try, such
                ' as a failed Conn.Open, is reported the same way.
                Cod = CInt(Me.gvDados.Rows(e.RowIndex).Cells.Item("CodGame").Value.ToString)
                PesquisaRegistro(Cod)
            End If
        Catch ex As System.Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Ralvoro")
        End Try
    End Sub

    ''' <summary>
    ''' Turns a database null into an empty string. Any other value is returned through late-bound
    ''' conversion to String.
    ''' </summary>
    Private Function NullToEmpty(Valor) As String
        If IsDBNull(Valor) Then
            Return ""
        Else
            Return Valor
        End If
    End Function

    ''' <summary>
    ''' Like NullToEmpty, but maps both a database null and an empty string to "0", so the result
    ''' can be passed to CDbl without failing on blanks.
    ''' </summary>
    Private Function NullToZero(Valor) As String
        If IsDBNull(Valor) Then
            Return "0"
        Else
            If Valor = "" Then
                Return "0"
            Else
                Return Valor
            End If
        End If
    End Function


    ''' <summary>
    ''' Opens the address with the system's default handler only when it parses as an absolute http
    ''' or https URI. Anything else, including text without a scheme, is silently ignored.
    ''' </summary>
    Private Sub AbreEndereco(ByVal Endereco As String)
        Dim Destino As Uri = Nothing
        If Uri.TryCreate(Endereco, UriKind.Absolute, Destino) AndAlso (Destino.Scheme = Uri.UriSchemeHttp OrElse Destino.Scheme = Uri.UriSchemeHttps) Then
            System.Diagnostics.Process.Start(Destino.AbsoluteUri)
        End If
    End Sub

    ''' <summary>
    ''' Each ad link handler reads the URL stored in its matching redirecionaN control by CarregaAd,
    ''' not the visible link text.
    ''' </summary>
    Private Sub Redireciona_1(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        AbreEndereco(redireciona1.Text)
    End Sub
    Private Sub Redireciona_2(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        AbreEndereco(Redireciona2.Text)
    End Sub
    Private Sub Redireciona_3(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        AbreEndereco(Redireciona3.Text)
    End Sub
    Private Sub Redireciona_4(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        AbreEndereco(Redireciona4.Text)
    End Sub

    ''' <summary>
    ''' Sends the user code and the item total to the web service. Any failure is discarded without
    ''' a message.
    ''' </summary>
    Private Sub InformaQtdWs()
        Try
            Dim ws As New wsWelletix.RalvoRo
            ws.AtualizarItens(Me.idCodUser.Text, Me.Total.Text, "YOUR_SERVICE_KEY")
            ws.Dispose()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Fills four ad slots from the table returned by the web service, using row n for slot n. Each
    ''' slot has its own Try, so a missing row or a bad image replaces only that slot with default
    ''' text, image and URL. For example, a table of two rows fills slots 1 and 2 and leaves slots 3
    ''' and 4 on defaults.
    ''' </summary>
    Private Sub CarregaAd()
        Dim ws As New wsWelletix.RalvoRo
        Dim Tabela As New DataTable

        Try
            ' If the call fails, Tabela stays an empty table, so every Rows(n) access below throws
            ' and all four slots take their defaults.
            Tabela = ws.CarregaAd("YOUR_SERVICE_KEY")

        Catch ex As Exception

        End Try
        ws.Dispose()

        ' The handlers are attached on every call to CarregaAd.
        AddHandler adLink1.LinkClicked, AddressOf Redireciona_1
        AddHandler AdLink2.LinkClicked, AddressOf Redireciona_2
        AddHandler AdLink3.LinkClicked, AddressOf Redireciona_3
        AddHandler AdLink4.LinkClicked, AddressOf Redireciona_4


        Try
            AdTexto1.Text = Tabela.Rows(0).Item("TextoAd")
            adLink1.Text = Tabela.Rows(0).Item("LinkAd")

            redireciona1.Text = Tabela.Rows(0).Item("UrlAd")
            Dim Fotos As Byte()
            Dim inStream As New MemoryStream
            ' A null FotoAd keeps the slot's text and link but shows the built-in image.
            ' Unreadable bytes throw and switch the whole slot to defaults.
            If Not IsDBNull(Tabela.Rows(0).Item("FotoAd")) Then
                Fotos = Tabela.Rows(0).Item("FotoAd")
                Dim s As Byte
                For Each s In Fotos
                    inStream.WriteByte(s)
                Next
                AdImage1.Image = Image.FromStream(inStream)
            Else
                AdImage1.Image = My.Resources.download
            End If

        Catch ex As Exception
            AdTexto1.Text = "Saiba Como por sua marca aqui!"
            AdImage1.Image = My.Resources.download
            adLink1.Text = "www.SuaMarcaAqui.com.br"
            redireciona1.Text = "http://exemplo-software.example/Fale-Conosco.aspx"
        End Try

        Try
            AdTexto2.Text = Tabela.Rows(1).Item("TextoAd")

            AdLink2.Text = Tabela.Rows(1).Item("LinkAd")

            Redireciona2.Text = Tabela.Rows(1).Item("UrlAd")

            Dim Fotos As Byte()
            Dim inStream As New MemoryStream
            If Not IsDBNull(Tabela.Rows(1).Item("FotoAd")) Then
                Fotos = Tabela.Rows(1).Item("FotoAd")
                Dim s As Byte
                For Each s In Fotos
                    inStream.WriteByte(s)
                Next
                AdImage2.Image = Image.FromStream(inStream)
            Else
                AdImage2.Image = My.Resources.download
            End If
        Catch ex As Exception
            AdTexto2.Text = "Saiba Como por sua marca aqui!"
            AdImage2.Image = My.Resources.download
            AdLink2.Text = "www.SuaMarcaAqui.com.br"
            Redireciona2.Text = "http://exemplo-software.example/Fale-Conosco.aspx"
        End Try

        Try
            AdTexto3.Text = Tabela.Rows(2).Item("TextoAd")

            AdLink3.Text = Tabela.Rows(2).Item("LinkAd")
            Redireciona3.Text = Tabela.Rows(2).Item("UrlAd")

            Dim Fotos As Byte()
            Dim inStream As New MemoryStream
            If Not IsDBNull(Tabela.Rows(2).Item("FotoAd")) Then
                Fotos = Tabela.Rows(2).Item("FotoAd")
                Dim s As Byte
                For Each s In Fotos
                    inStream.WriteByte(s)
                Next
                AdImage3.Image = Image.FromStream(inStream)
            Else
                AdImage3.Image = My.Resources.download
            End If
        Catch ex As Exception
            AdTexto3.Text = "Saiba Como por sua marca aqui!"
            AdImage3.Image = My.Resources.download
            AdLink3.Text = "www.SuaMarcaAqui.com.br"
            Redireciona3.Text = "http://exemplo-software.example/Fale-Conosco.aspx"
        End Try

        Try
            ' The fourth slot has no text label, and its fallback image and address differ from
            ' those of slots 1 to 3.
            AdLink4.Text = Tabela.Rows(3).Item("LinkAd")
            Redireciona4.Text = Tabela.Rows(3).Item("UrlAd")

            Dim Fotos As Byte()
            Dim inStream As New MemoryStream
            If Not IsDBNull(Tabela.Rows(3).Item("FotoAd")) Then

                Fotos = Tabela.Rows(3).Item("FotoAd")
                Dim s As Byte
                For Each s In Fotos
                    inStream.WriteByte(s)
                Next
                AdImage4.Image = Image.FromStream(inStream)
            Else
                AdImage4.Image = My.Resources.retroGame
            End If
        Catch ex As Exception
            AdImage4.Image = My.Resources.retroGame
            AdLink4.Text = "www.exemplo-software.example"
            Redireciona4.Text = "http://www.exemplo-software.example"
        End Try

    End Sub

    ''' <summary>
    ''' Loads one Game record into the form. stBar steps from 0 to 5 to show progress. If the record
    ''' is not found or the load fails, the form stays as LimpaFormulario left it.
    ''' </summary>
    Public Sub PesquisaRegistro(ByVal Cod As Integer)
        Me.sbAcao.Text = "Carregando Item ... Aguarde"
        Application.DoEvents()
        Me.stBar.Maximum = 5
        Me.stBar.Value = 0
        LimpaFormulario()
        Me.stBar.Value = 1
        ' The connection is opened outside the Try, so an open failure skips the Finally and
        ' propagates to the caller.
        Dim Conn As New OleDb.OleDbConnection(Me.sConn)
        Conn.Open()
        ' OLE DB binds "?" placeholders by position, so the parameter name added below does not
        ' matter, but the order does.
        Dim Comm As New OleDb.OleDbCommand("Select * from Game where Codgame = ?", Conn)
        Comm.Parameters.AddWithValue("@Codgame", Cod)
        Dim Tabelas As New DataTable
        Dim Adapter As New OleDb.OleDbDataAdapter(Comm)
        Me.stBar.Value = 2
        Try

            Adapter.Fill(Tabelas)
            Me.stBar.Value = 3
            If Tabelas.Rows.Count > 0 Then
                Me.CodGame.Text = NullToEmpty(Tabelas.Rows(0).Item("Codgame"))
                Me.TipoItem.SelectedItem = NullToEmpty(Tabelas.Rows(0).Item("TipoItem"))

                Me.Plataforma.SelectedItem = NullToEmpty(Tabelas.Rows(0).Item("Plataforma"))

                Me.Data.Text = NullToEmpty(Tabelas.Rows(0).Item("data"))

                Me.Titulo.Text = NullToEmpty(Tabelas.Rows(0).Item("Titulo"))
                Me.Descricao.Text = NullToEmpty(Tabelas.Rows(0).Item("Descricao"))

                Me.Local1.Text = NullToEmpty(Tabelas.Rows(0).Item("Local"))
                Me.Local2.Text = NullToEmpty(Tabelas.Rows(0).Item("Local2"))
                Me.Local3.Text = NullToEmpty(Tabelas.Rows(0).Item("Local3"))
                Me.CodUser.Text = NullToEmpty(Tabelas.Rows(0).Item("CodUser"))
                ' Dots are replaced by commas so stored amounts display with a comma as the
                ' decimal separator.
                Me.valor.Text = NullToEmpty(Tabelas.Rows(0).Item("valor")).Replace(".", ",")
                Me.ValorPago.Text = NullToEmpty(Tabelas.Rows(0).Item("ValorPago")).Replace(".", ",")
                ' An amount of 0 is shown as an empty box rather than "0".
                If CDbl(NullToZero(valor.Text)) = 0 Then
                    Me.valor.Text = ""
                End If
                If CDbl(NullToZero(ValorPago.Text)) = 0 Then
                    Me.ValorPago.Text = ""
                End If


                ' Each included-part flag is checked only when the stored value is exactly "1". A
                ' null or any other value leaves it unchecked.
                If NullToEmpty(Tabelas.Rows(0).Item("Caixa")) = "1" Then
                    Me.Caixa.Checked = True
                Else
                    Me.Caixa.Checked = False
                End If

                If NullToEmpty(Tabelas.Rows(0).Item("Manual")) = "1" Then
                    Me.Manual.Checked = True
                Else
                    Me.Manual.Checked = False
                End If

                If NullToEmpty(Tabelas.Rows(0).Item("Cartucho")) = "1" Then
                    Me.Cartucho.Checked = True
                Else
                    Me.Cartucho.Checked = False
                End If

                If NullToEmpty(Tabelas.Rows(0).Item("Berco")) = "1" Then
                    Me.Berco.Checked = True
                Else
                    Me.Berco.Checked = False
                End If

                If NullToEmpty(Tabelas.Rows(0).Item("Panfleto")) = "1" Then
                    Me.Panfletos.Checked = True
                Else
                    Me.Panfletos.Checked = False
                End If

                If NullToEmpty(Tabelas.Rows(0).Item("Poster")) = "1" Then
                    Me.Poster.Checked = True
                Else
                    Me.Poster.Checked = False
                End If

                If NullToEmpty(Tabelas.Rows(0).Item("Duster")) = "1" Then
                    Me.Duster.Checked = True
                Else
                    Me.Duster.Checked = False
                End If

                If NullToEmpty(Tabelas.Rows(0).Item("Protetores")) = "1" Then
                    Me.Protetores.Checked = True
                Else
                    Me.Protetores.Checked = False
                End If

                If NullToEmpty(Tabelas.Rows(0).Item("cd")) = "1" Then
                    Me.CD.Checked = True
                Else
                    Me.CD.Checked = False
                End If

                If NullToEmpty(Tabelas.Rows(0).Item("nf")) = "1" Then
                    Me.NF.Checked = True
                Else
                    Me.NF.Checked = False
                End If

                If NullToEmpty(Tabelas.Rows(0).Item("Lacrado")) = "1" Then
                    Me.Lacrado.Checked = True
                Else
                    Me.Lacrado.Checked = False
                End If

                ' Originality codes: "1" is Original, "2" is Reprogramado and "0" is Similar. A
                ' null or unknown code falls back to Original, so exactly one option is always
                ' selected.
                If NullToEmpty(Tabelas.Rows(0).Item("Original")) = "1" Then
                    Me.Original.Checked = True
                    Me.Similar.Checked = False
                    Me.Reprogramado.Checked = False
                ElseIf NullToEmpty(Tabelas.Rows(0).Item("Original")) = "2" Then
                    Me.Original.Checked = False
                    Me.Similar.Checked = False
                    Me.Reprogramado.Checked = True
                ElseIf NullToEmpty(Tabelas.Rows(0).Item("Original")) = "0" Then
                    Me.Original.Checked = False
                    Me.Similar.Checked = True
                    Me.Reprogramado.Checked = False
                Else
                    Me.Original.Checked = True
                    Me.Similar.Checked = False
                    Me.Reprogramado.Checked = False
                End If

                ' Region codes: "1" is BRA, "2" is USA, "3" is JAP and "4" is PAL. Any other value
                ' falls back to BRA.
                If NullToEmpty(Tabelas.Rows(0).Item("Regiao")) = "1" Then
                    Me.BRA.Checked = True
                    Me.USA.Checked = False
                    Me.JAP.Checked = False
                    Me.PAL.Checked = False
                ElseIf NullToEmpty(Tabelas.Rows(0).Item("Regiao")) = "2" Then
                    Me.BRA.Checked = False
                    Me.USA.Checked = True
                    Me.JAP.Checked = False
                    Me.PAL.Checked = False
                ElseIf NullToEmpty(Tabelas.Rows(0).Item("Regiao")) = "3" Then
                    Me.BRA.Checked = False
                    Me.USA.Checked = False
                    Me.JAP.Checked = True
                    Me.PAL.Checked = False
                ElseIf NullToEmpty(Tabelas.Rows(0).Item("Regiao")) = "4" Then
                    Me.BRA.Checked = False
                    Me.USA.Checked = False
                    Me.JAP.Checked = False
                    Me.PAL.Checked = True
                Else
                    Me.BRA.Checked = True
                    Me.USA.Checked = False
                    Me.JAP.Checked = False
                    Me.PAL.Checked = False
                End If

                ' Ratings "0" through "5" select the matching Aval button. Any other value,
                ' including null, selects Aval0.
                If NullToEmpty(Tabelas.Rows(0).Item("Avaliacao")) = "0" Then
                    Me.Aval0.Checked = True
                    Me.Aval1.Checked = False
                    Me.Aval2.Checked = False
                    Me.Aval3.Checked = False
                    Me.Aval4.Checked = False
                    Me.Aval5.Checked = False
                ElseIf NullToEmpty(Tabelas.Rows(0).Item("Avaliacao")) = "1" Then
                    Me.Aval0.Checked = False
                    Me.Aval1.Checked = True
                    Me.Aval2.Checked = False
                    Me.Aval3.Checked = False
                    Me.Aval4.Checked = False
                    Me.Aval5.Checked = False
                ElseIf NullToEmpty(Tabelas.Rows(0).Item("Avaliacao")) = "2" Then
                    Me.Aval0.Checked = False
                    Me.Aval1.Checked = False
                    Me.Aval2.Checked = True
                    Me.Aval3.Checked = False
                    Me.Aval4.Checked = False
                    Me.Aval5.Checked = False
                ElseIf NullToEmpty(Tabelas.Rows(0).Item("Avaliacao")) = "3" Then
                    Me.Aval0.Checked = False
                    Me.Aval1.Checked = False
                    Me.Aval2.Checked = False
                    Me.Aval3.Checked = True
                    Me.Aval4.Checked = False
                    Me.Aval5.Checked = False
                ElseIf NullToEmpty(Tabelas.Rows(0).Item("Avaliacao")) = "4" Then
                    Me.Aval0.Checked = False
                    Me.Aval1.Checked = False
                    Me.Aval2.Checked = False
                    Me.Aval3.Checked = False
                    Me.Aval4.Checked = True
                    Me.Aval5.Checked = False
                ElseIf NullToEmpty(Tabelas.Rows(0).Item("Avaliacao")) = "5" Then
                    Me.Aval0.Checked = False
                    Me.Aval1.Checked = False
                    Me.Aval2.Checked = False
                    Me.Aval3.Checked = False
                    Me.Aval4.Checked = False
                    Me.Aval5.Checked = True
                Else
                    Me.Aval0.Checked = True
                    Me.Aval1.Checked = False
                    Me.Aval2.Checked = False
                    Me.Aval3.Checked = False
                    Me.Aval4.Checked = False
                    Me.Aval5.Checked = False
                End If

                Me.Raridade.SelectedItem = NullToEmpty(Tabelas.Rows(0).Item("Raridade"))
                Me.stBar.Value = 4
                Dim Fotos As Byte()
                Dim inStream As New MemoryStream
                If Not IsDBNull(Tabelas.Rows(0).Item("Foto")) Then
                    ' The bytes are copied into a new stream and rewound before decoding. The
                    ' stream is left open because the decoded image keeps reading from it while it
                    ' is displayed.
                    Fotos = Tabelas.Rows(0).Item("Foto")
                    Dim s As Byte
                    For Each s In Fotos
                        inStream.WriteByte(s)
                    Next
                    inStream.Position = 0
                    Me.Foto.Image = Image.FromStream(inStream)
                    ' Zoom and save are enabled only when the record actually has a photo.
                    Me.btnZoom.Enabled = True
                    Me.btnSave.Enabled = True
                Else
                    Me.btnZoom.Enabled = False
                    Me.btnSave.Enabled = False
                    Me.Foto.Image = Me.ImageList1.Images.Item(0)
                End If
            Else
                MsgBox("nenhum registro encontrado", MsgBoxStyle.Critical, "RalvoRo")
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Ralvoro")
        Finally
            ' The connection, adapter, command and table are released whether the load succeeded,
            ' found no row or failed.
            Conn.Close()
            Adapter.Dispose()
            Comm.Dispose()
            Conn.Dispose()
            Tabelas.Dispose()
        End Try
        ' The progress bar reaches 5 and the status reads as loaded even after the not-found or
        ' error message.
        Me.stBar.Value = 5
        Me.sbAcao.Text = "Item Carregado ... Ok"

    End Sub

    ''' <summary>
    ''' Clears the form, subject to chkLimpa, calls CarregaGrid, and puts focus on the platform box
    ''' for the next entry.
    ''' </summary>
    Private Sub btnCancelar_Click(sender As Object, e As System.EventArgs) Handles btnCancelar.Click
        LimpaFormulario()
        CarregaGrid()
        Me.Plataforma.Focus()
    End Sub
End Class
