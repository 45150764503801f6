' Lets the user pick a text export file whose records are separated by ";" and whose fields within
' a record are separated by "þ", lists each record in chkListaExport, and then inserts the checked
' ones into the [Game] table of the .mdb that Import_Load points sConn at. btnImportar_Click must
' run first because it fills NomArquivo.Text and the list. btnGravar_Click then reads the same
' file again and relies on list item j being record j. For each insert, the photo field is passed
' through ResizeByteFoto at the size picked in cboResolucao, and numeric codes are turned into
' names by retornaPlataforma and retornaTipo. CreateThumbnail and ResizeImage form a separate
' shared path that scales an image by its longer side.
Imports System.Drawing.Imaging
Imports System.IO
Imports System.Data.OleDb

Public Class Import

    ''' <summary>
    ''' Built once in Import_Load, so btnGravar_Click can only open a connection after the form has
    ''' loaded.
    ''' </summary>
    Public sConn As String

    Private Sub Import_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim strPathApp As String = Application.ExecutablePath
        ' The database sits beside the executable under the same name with .mdb:
        ' "C:\App\Welletix.exe" becomes "c:\app\welletix.mdb".
        strPathApp = strPathApp.ToLower.Replace(".exe", ".mdb")
        'Montando a String de Conexao 

        sConn = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + strPathApp + ";Persist Security Info=False;"
        ' This index is passed as TipoSize to ResizeByteFoto in btnGravar_Click, so photos use the
        ' second size case unless the user picks another entry.
        cboResolucao.SelectedIndex = 1
    End Sub

    Private Sub btnBuscar_Click(ByVal sender As Object, ByVal e As EventArgs)
        chkAll.Checked = True 'Sempre que invocarmos essa rotina ele vai marcar todos

        ' Setting Checked raises CheckedChanged only when the value actually changes, so the
        ' direct call makes sure every item is checked even if chkAll was already checked.
        chkAll_CheckedChanged(Nothing, Nothing)
    End Sub

    ''' <summary>
    ''' Copies chkAll's state onto every item in the list; an empty list runs neither loop and
    ''' changes nothing.
    ''' </summary>
    Private Sub chkAll_CheckedChanged(sender As Object, e As EventArgs) Handles chkAll.CheckedChanged
        Dim i, x As Integer
        If chkAll.Checked = True Then
            For i = 0 To (chkListaExport.Items.Count - 1)
                chkListaExport.SetItemCheckState(i, CheckState.Checked)
            Next
        Else 'DESMARCA TODOS
            For x = 0 To (chkListaExport.Items.Count - 1)
                chkListaExport.SetItemCheckState(x, CheckState.Unchecked)
            Next
        End If

    End Sub

    Private Sub btnFechar_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnFechar.Click
        ' Closed before it is disposed: under Mono a dialog only disposed keeps its caller waiting.
        Me.Close()
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Decodes the bytes to a bitmap, scales it so its longer side equals LargestSide while keeping
    ''' the aspect ratio, and returns it as JPEG bytes. A square image takes the width branch. For
    ''' example, 800 x 600 with LargestSide 200 gives ratio 0.25, so the result is 200 x 150, while
    ''' 600 x 800 gives 150 x 200.
    ''' </summary>
    Public Shared Function CreateThumbnail(ByVal PassedImage As Byte(), ByVal LargestSide As Integer) As Byte()
        'add .net reference System.drawing to your project
        Dim ReturnedThumbnailStream As New MemoryStream()
        Dim StartingImageStream As New MemoryStream()
        StartingImageStream.Write(PassedImage, 0, PassedImage.Length)
        ' Write leaves the position at the end of the stream, and Bitmap reads from the current
        ' position, so the position has to go back to the start.
        StartingImageStream.Position = 0
        Dim StartingImage As New Bitmap(StartingImageStream)
        Dim RequiredHeight As Integer
        Dim RequiredWidth As Integer
        Dim VerticalResizeRatio As Double
        If StartingImage.Height > StartingImage.Width Then
            RequiredHeight = LargestSide
            VerticalResizeRatio = LargestSide / StartingImage.Height
            ' CInt rounds to the nearest integer, and half values go to the even neighbour, so a
            ' computed width of 150.5 becomes 150.
            RequiredWidth = CInt(VerticalResizeRatio * StartingImage.Width)
        Else
            RequiredWidth = LargestSide
            Dim HorizontalResizeRatio As Double
            HorizontalResizeRatio = LargestSide / StartingImage.Width
            RequiredHeight = CInt(HorizontalResizeRatio * StartingImage.Height)
        End If
        Dim ResizedImage As Bitmap = ResizeImage(StartingImage, RequiredWidth, RequiredHeight)
        ResizedImage.Save(ReturnedThumbnailStream, ImageFormat.Jpeg)
        Return ReturnedThumbnailStream.ToArray
    End Function


    ''' <summary>
    ''' Stretches the whole source into a new bitmap of exactly width x height using the default
    ''' Graphics settings, so the caller must pass dimensions that already keep the aspect ratio.
    ''' The returned bitmap belongs to the caller.
    ''' </summary>
    Private Shared Function ResizeImage(ByVal image As Bitmap, ByVal width As Integer, ByVal height As Integer) As Bitmap
        Dim destRect As New Rectangle(0, 0, width, height)
        Dim destImage As New Bitmap(width, height)
        Dim graphics As Graphics = Graphics.FromImage(destImage)
        graphics.DrawImage(image, destRect, 0, 0, image.Width, image.Height, GraphicsUnit.Pixel)
        ' Disposing the Graphics before returning finishes the drawing on destImage.
        graphics.Dispose()

        Return destImage
    End Function


    ''' <summary>
    ''' Letterboxes the photo into a fixed canvas with a white background: the photo is scaled to
    ''' fit inside the canvas, centred, and saved as JPEG. TipoSize values 0 to 4 select the canvas
    ''' sizes below, and any other value, including -1 when the combo has no selection, falls back
    ''' to the 200 x 160 size of case 0.
    ''' </summary>
    Private Function ResizeByteFoto(logoBytes() As Byte, Optional ByVal TipoSize As Integer = 0) As Byte()

        Using ms As New MemoryStream(logoBytes)
            Using source As Image = Image.FromStream(ms)

                Dim height As Integer = source.Height
                Dim width As Integer = source.Width

                ' These starting values are always replaced by the If chain below.
                Dim canvasWidth As Integer = 250
                Dim canvasHeight As Integer = 200

                Dim newHeightCalculated As Integer = 0
                Dim newWidthCalculated As Integer = 0

                If TipoSize = 0 Then
                    canvasWidth = 200
                    canvasHeight = 160
                ElseIf TipoSize = 1 Then
                    canvasWidth = 250
                    canvasHeight = 200
                ElseIf TipoSize = 2 Then
                    canvasWidth = 450
                    canvasHeight = 400
                ElseIf TipoSize = 3 Then
                    canvasWidth = 800
                    canvasHeight = 600
                ElseIf TipoSize = 4 Then
                    canvasWidth = 1280
                    canvasHeight = 800
                Else
                    canvasWidth = 200
                    canvasHeight = 160
                End If

                ' TipoSize 1 gives 250 wide by 200 tall, as the combo shows.
                Using Bmp As New Bitmap(canvasWidth, canvasHeight)

                    Using grPhoto As Graphics = Graphics.FromImage(Bmp)
                        Using bgBrush = New SolidBrush(Color.White)
                            ' Filling with white first means the bands the photo does not cover
                            ' come out white in the JPEG.
                            grPhoto.FillRectangle(bgBrush, 0, 0, canvasWidth, canvasHeight)
                        End Using

                        ' The source image has already been decoded from ms, so the stream is
                        ' rewound before it is decoded a second time. The dimensions come from
                        ' source, but thumb is the image that gets drawn.
                        ms.Position = 0
                        Using thumb As Image = System.Drawing.Image.FromStream(ms)

                            Dim canvasRatio As Decimal = Decimal.Divide(canvasWidth, canvasHeight)
                            Dim photoRatio As Decimal = Decimal.Divide(width, height)

                            ' Example: a 1000 x 500 photo on 250 x 200 gives canvasRatio = 1.25 and
                            ' photoRatio = 2. The photo is then drawn 250 x 125, with posY = 38.
                            If canvasRatio > photoRatio Then
                                ' A canvas relatively wider than the photo means height is the
                                ' limiting side. For example, a 500 x 1000 photo on 250 x 200 has
                                ' photoRatio 0.5, so it is drawn 100 x 200 with posX = 75.
                                newHeightCalculated = canvasHeight
                                newWidthCalculated = Math.Floor(photoRatio * canvasHeight)
                            Else
                                newHeightCalculated = Math.Floor(canvasWidth / photoRatio)
                                newWidthCalculated = canvasWidth
                            End If

                            ' These clamps keep the drawn size within the canvas whatever the
                            ' ratio arithmetic produced.
                            If newWidthCalculated > canvasWidth Then newWidthCalculated = canvasWidth
                            If newHeightCalculated > canvasHeight Then newHeightCalculated = canvasHeight

                            Dim posX As Integer = 0
                            Dim posY As Integer = 0

                            ' CInt rounds half values to even, so a drawn width of 101 on a 250
                            ' canvas gives (149 / 2) = 74.5, which becomes posX 74.
                            If newWidthCalculated < canvasWidth Then posX = CInt((canvasWidth - newWidthCalculated) / 2)
                            If newHeightCalculated < canvasHeight Then posY = CInt((canvasHeight - newHeightCalculated) / 2)

                            grPhoto.DrawImage(thumb, posX, posY, newWidthCalculated, newHeightCalculated)

                            Dim result As New IO.MemoryStream
                            Bmp.Save(result, System.Drawing.Imaging.ImageFormat.Jpeg)
                            ' Returning from inside the nested Using blocks still disposes thumb,
                            ' grPhoto, Bmp, source and ms on the way out.
                            Return result.ToArray()

                        End Using

                    End Using

                End Using

            End Using

        End Using

    End Function

    Private Sub Button1_Click(ByVal sender As Object, ByVal e As EventArgs)
        Me.Dispose()
        Me.Show()
    End Sub

    ''' <summary>
    ''' Each record's list text is built from its first two fields: "#TG@" is removed from field 0,
    ''' the result is left-padded with zeros and cut to its last five characters, and " | " plus
    ''' field 1 follows. For example, "#TG@42" with title "Zelda" becomes "00042 | Zelda", and a
    ''' seven-digit code such as "1234567" keeps only "34567".
    ''' </summary>
    Private Sub btnImportar_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnImportar.Click

        If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            NomArquivo.Text = OpenFileDialog1.FileName

            chkListaExport.Items.Clear()

            If File.Exists(NomArquivo.Text) Then
                Dim ObjFile As New StreamReader(NomArquivo.Text)
                Dim txtConteudoStr As String = ObjFile.ReadToEnd

                ' A trailing ";" produces an empty last record. Reading its field 1 throws, and
                ' because it is the last record the catch adds nothing, so no blank item appears.
                Dim result() As String = txtConteudoStr.Split(";")

                If result.Length.Equals("0") Then

                Else
                    If result(0).Length.Equals("0") Then

                    Else

                        For i As Integer = 0 To result.Length - 1
                            Dim valDados As String() = result(i).Split("þ")
                            Try
                                ' Because records are inserted in order and only the last one can
                                ' be skipped, Insert(i) always lands at the end of the list, just
                                ' as an append would.
                                chkListaExport.Items.Insert(i, Microsoft.VisualBasic.Right("000000" & valDados(0).Replace("#TG@", ""), 5) + " | " + valDados(1))
                            Catch ex As Exception
                                ' A record cut short before the last keeps its place as its own
                                ' text, so item i still stands for record i in btnGravar_Click.
                                If i < result.Length - 1 Then chkListaExport.Items.Insert(i, result(i))
                            End Try
                            ' Shows the zero-based index of the latest record, so after 10 records
                            ' the label reads 9. DoEvents lets the form repaint, and lets other
                            ' events run, during long files.
                            Total.Text = i
                            Application.DoEvents()
                        Next

                    End If

                End If

                ' Same reason as in btnBuscar_Click: the direct call checks every item even if
                ' chkAll was already checked.
                chkAll.Checked = True
                chkAll_CheckedChanged(Nothing, Nothing)

                ObjFile.Close()

            Else
                MsgBox("Arquivo não existe ou arquivo incorreto", vbCritical)
                Exit Sub
            End If

        Else

        End If

    End Sub

    ''' <summary>
    ''' Reads the file again and walks the list by index, pairing item j with record j, so the file
    ''' must not change between loading and saving. Each checked record is inserted and listed in
    ''' lstImportados if the insert succeeded or in lstErros if it failed. Unchecked records go to
    ''' lstNaoInseridos. The connection is opened before the file check and closed only at the end.
    ''' </summary>
    Private Sub btnGravar_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnGravar.Click

        Principal.sbAcao.Text = "importando Arquivo  ... Aguarde"
        Application.DoEvents()

        ' The bar is stepped once per list item, checked or not, so it ends exactly at Maximum.
        Principal.stBar.Maximum = chkListaExport.Items.Count
        Principal.stBar.Value = 0

        Dim objConn As New OleDbConnection(sConn) 'Objeto conexão 
        'Abrindo conexão
        objConn.Open()


        If File.Exists(NomArquivo.Text) Then
            Dim ObjFile As New StreamReader(NomArquivo.Text)
            Dim txtConteudoStr As String = ObjFile.ReadToEnd
            ObjFile.Close()

            Dim result() As String = txtConteudoStr.Split(";")

            Dim j As System.Int32

            For j = 0 To chkListaExport.Items.Count - 1

                Principal.stBar.Value += 1
                Application.DoEvents()

                If chkListaExport.GetItemChecked(j) Then
                    Dim valDados As String() = result(j).Split("þ")

                    Dim foto As Byte()
                    Dim sqlFoto As String

                    Try

                        ' Field 5 holds the photo as Base64. The two markers are turned back into
                        ' ";" and "þ", which cannot appear raw there because the file is split on
                        ' those characters. Any failure here, whether a missing field, bad Base64
                        ' or an undecodable image, leaves foto as Nothing and puts a literal NULL
                        ' into the SQL instead of a placeholder.
                        Dim sFoto As String = valDados(5)
                        sFoto = sFoto.Replace("TARADOMOBGAME", ";").Replace("FORAPTCORRUPTO", "þ")

                        foto = System.Convert.FromBase64String(sFoto)

                        ' The combo's SelectedIndex becomes TipoSize, so the order of its entries
                        ' must match the size cases in ResizeByteFoto.
                        foto = ResizeByteFoto(foto, cboResolucao.SelectedIndex)

                        sqlFoto = "?"
                    Catch ex As Exception
                        foto = Nothing
                        sqlFoto = "NULL"
                    End Try

                    ' Stays 0 if building or running the command throws, which sends the record to
                    ' lstErros.
                    Dim stat As Integer = 0

                    Try
                        ' OleDb placeholders are bound by position, not by name, so the parameters
                        ' below must be added in exactly the column order listed here. When the
                        ' Foto slot is the literal NULL, no parameter is added for it, and the
                        ' later ones still line up with their placeholders.
                        Dim sqlStr As String = "insert into [Game] ( [Plataforma], [Titulo], [Descricao], [Data], [Caixa], [Manual], [Original], [Local], [Local2], [Local3], [Foto], [valor],[TipoItem], [CodUser], [ValorPago], [regiao], [avaliacao], [cartucho], [duster], [Protetores], [CD], [Berco], [Panfleto], [Poster], [NF], [Lacrado], [Raridade] ) values (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, " & _
                                   sqlFoto & ", ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ? )"

                        Dim ocmdInsert As New OleDbCommand(sqlStr, objConn)

                        ocmdInsert.Parameters.AddWithValue("?", retornaPlataforma(valDados(3)))
                        ' Apostrophes in the text fields are swapped for "´" before storing.
                        ocmdInsert.Parameters.AddWithValue("?", valDados(1).Replace("'", "´"))
                        ' A fixed marker is appended to every imported description.
                        ocmdInsert.Parameters.AddWithValue("?", valDados(4).Replace("'", "´") & " #ImportadoAppRalvoRo")
                        ' The date is stored as two-digit day/month/year text of the moment of
                        ' import, not taken from the file.
                        ocmdInsert.Parameters.AddWithValue("?", DateTime.Now.ToString("dd/MM/yy"))
                        ocmdInsert.Parameters.AddWithValue("?", valDados(6))
                        ocmdInsert.Parameters.AddWithValue("?", valDados(7))
                        ocmdInsert.Parameters.AddWithValue("?", valDados(8))
                        ocmdInsert.Parameters.AddWithValue("?", valDados(9).Replace("'", "´"))
                        ocmdInsert.Parameters.AddWithValue("?", valDados(10).Replace("'", "´"))
                        ocmdInsert.Parameters.AddWithValue("?", valDados(11).Replace("'", "´"))

                        ' Only added when the Foto slot is a placeholder. Adding it here, between
                        ' Local3 and valor, matches its column position.
                        If sqlFoto = "?" Then ocmdInsert.Parameters.Add(sqlFoto, OleDb.OleDbType.Binary).Value = foto

                        ' A decimal point becomes a comma, so "12.50" is stored as "12,50". Field
                        ' 14 below gets the same treatment.
                        ocmdInsert.Parameters.AddWithValue("?", valDados(13).Replace(".", ","))
                        ocmdInsert.Parameters.AddWithValue("?", retornaTipo(valDados(2)))
                        ocmdInsert.Parameters.AddWithValue("?", valDados(12).Replace("'", "´"))
                        ocmdInsert.Parameters.AddWithValue("?", valDados(14).Replace(".", ","))
                        ' Fields 15 to 26 go through DbNullToString, so the literal text "null" is
                        ' stored as a single space.
                        ocmdInsert.Parameters.AddWithValue("?", DbNullToString(valDados(15)))
                        ocmdInsert.Parameters.AddWithValue("?", DbNullToString(valDados(16)))
                        ocmdInsert.Parameters.AddWithValue("?", DbNullToString(valDados(17)))
                        ocmdInsert.Parameters.AddWithValue("?", DbNullToString(valDados(18)))
                        ocmdInsert.Parameters.AddWithValue("?", DbNullToString(valDados(19)))
                        ocmdInsert.Parameters.AddWithValue("?", DbNullToString(valDados(20)))
                        ocmdInsert.Parameters.AddWithValue("?", DbNullToString(valDados(21)))
                        ocmdInsert.Parameters.AddWithValue("?", DbNullToString(valDados(22)))
                        ocmdInsert.Parameters.AddWithValue("?", DbNullToString(valDados(23)))
                        ocmdInsert.Parameters.AddWithValue("?", DbNullToString(valDados(24)))
                        ocmdInsert.Parameters.AddWithValue("?", DbNullToString(valDados(25)))
                        ocmdInsert.Parameters.AddWithValue("?", DbNullToString(valDados(26).Replace("'", "´")))

                        ' Returns the number of rows affected, so a successful single insert sets
                        ' stat to 1.
                        stat = ocmdInsert.ExecuteNonQuery

                    Catch ex As Exception

                    End Try

                    ' With stat used as a condition, any nonzero count counts as success and 0
                    ' counts as failure.
                    If stat Then
                        Me.lstImportados.Items.Add(New ListViewItem(chkListaExport.Items(j).ToString))
                    Else
                        Me.lstErros.Items.Add(New ListViewItem(chkListaExport.Items(j).ToString))
                    End If

                Else
                    Me.lstNaoInseridos.Items.Add(New ListViewItem(chkListaExport.Items(j).ToString))
                End If

                ' The three totals are refreshed after every item so they stay current while the
                ' loop runs.
                Me.TotErros.Text = lstErros.Items.Count
                Me.totInseridos.Text = lstImportados.Items.Count
                Me.TotNaoInseridos.Text = lstNaoInseridos.Items.Count

            Next

            Principal.sbAcao.Text = "Arquivo importado com sucesso ... Aguarde"
            Application.DoEvents()

            MsgBox("Arquivo foi importado com sucesso", vbInformation)

        Else

            MsgBox("Arquivo invalido ou nao encontrado", vbCritical)

        End If
        ' This is the only place the connection is closed.
        objConn.Close()

    End Sub

    ''' <summary>
    ''' Returns " ", or "0" when MandarZero is set, if valor equals the text "null". Otherwise it
    ''' returns valor converted to String unchanged.
    ''' </summary>
    Private Function DbNullToString(ByVal valor As Object, Optional ByVal MandarZero As Boolean = False) As String

        If valor = "null" Then
            If MandarZero Then Return "0"

            Return " "
        Else
            Return valor
        End If

    End Function


    ''' <summary>
    ''' Maps a type code from "0" to "16" to its name. "0" maps to a single space, and any other
    ''' text returns an empty string. Matching is exact, so "01" or " 1" also gives an empty string.
    ''' </summary>
    Public Shared Function retornaTipo(posicao As String) As String
        Dim sRetorno As String = ""

        Select Case posicao
            Case "0"
                sRetorno = " "
            Case "1"
                sRetorno = "Action Figures"
            Case "2"
                sRetorno = "Adaptadores"
            Case "3"
                sRetorno = "Amiibo"
            Case "4"
                sRetorno = "Arcades"
            Case "5"
                sRetorno = "Cabos"
            Case "6"
                sRetorno = "Cartões de memoria"
            Case "7"
                sRetorno = "Consoles"
            Case "8"
                sRetorno = "Controles"
            Case "9"
                sRetorno = "Fontes"
            Case "10"
                sRetorno = "Jogos"
            Case "11"
                sRetorno = "Outros Acessorios"
            Case "12"
                sRetorno = "Panfletos"
            Case "13"
                sRetorno = "Posters"
            Case "14"
                sRetorno = "Revistas"
            Case "15"
                sRetorno = "Rumble pack"
            Case "16"
                sRetorno = "Tvs"
        End Select

        Return sRetorno

    End Function

    ''' <summary>
    ''' Maps a platform code from "0" to "62" to its name, with the same rules as retornaTipo: "0"
    ''' gives a single space and any unlisted or differently formatted code gives an empty string.
    ''' </summary>
    Public Shared Function retornaPlataforma(ByVal posicao As String) As String
        Dim sRetorno As String = ""

        Select Case posicao

            Case "0"
                sRetorno = " "
            Case "1"
                sRetorno = "3DO"
            Case "2"
                sRetorno = "3DS"
            Case "3"
                sRetorno = "Amiga"
            Case "4"
                sRetorno = "Amstrad CPC"
            Case "5"
                sRetorno = "Android"
            Case "6"
                sRetorno = "Arcade"
            Case "7"
                sRetorno = "Atari 2600"
            Case "8"
                sRetorno = "Atari 5200"
            Case "9"
                sRetorno = "Atari 7800"
            Case "10"
                sRetorno = "Atari Jaguar"
            Case "11"
                sRetorno = "Atari Jaguar CD"
            Case "12"
                sRetorno = "Atari Lynx"
            Case "13"
                sRetorno = "Atari XE"
            Case "14"
                sRetorno = "ColecoVision"
            Case "15"
                sRetorno = "Commodore 64"
            Case "16"
                sRetorno = "Dreamcast"
            Case "17"
                sRetorno = "Fairchild Channel F"
            Case "18"
                sRetorno = "Game Gear"
            Case "19"
                sRetorno = "Game.com"
            Case "20"
                sRetorno = "GB"
            Case "21"
                sRetorno = "GBA"
            Case "22"
                sRetorno = "GBC"
            Case "23"
                sRetorno = "GCN"
            Case "24"
                sRetorno = "Intellivision"
            Case "25"
                sRetorno = "iOS"
            Case "26"
                sRetorno = "Mac"
            Case "27"
                sRetorno = "MSX"
            Case "28"
                sRetorno = "MSX2"
            Case "29"
                sRetorno = "N64"

            Case "30"
                sRetorno = "NDS"
            Case "31"
                sRetorno = "Nenhuma das Citadas"
            Case "32"
                sRetorno = "Neo-Geo"
            Case "33"
                sRetorno = "NES"
            Case "34"
                sRetorno = "NGP"
            Case "35"
                sRetorno = "NGPC"
            Case "36"
                sRetorno = "Odyssey 2"
            Case "37"
                sRetorno = "Ouya"
            Case "38"
                sRetorno = "PC"
            Case "39"
                sRetorno = "Philips CD-i"
            Case "40"
                sRetorno = "PS Vita"
            Case "41"
                sRetorno = "PS1"
            Case "42"
                sRetorno = "PS2"
            Case "43"
                sRetorno = "PS3"
            Case "44"
                sRetorno = "PS4"
            Case "45"
                sRetorno = "PSP"
            Case "46"
                sRetorno = "Sega 32X"
            Case "47"
                sRetorno = "Sega CD"
            Case "48"
                sRetorno = "Sega Genesis"
            Case "49"
                sRetorno = "Sega Master System"
            Case "50"
                sRetorno = "Sega Mega Drive"
            Case "51"
                sRetorno = "Sega Saturn"
            Case "52"
                sRetorno = "SNES"
            Case "53"
                sRetorno = "TurboGrafx 16"
            Case "54"
                sRetorno = "Vectrex"
            Case "55"
                sRetorno = "Wii"
            Case "56"
                sRetorno = "Wii U"
            Case "57"
                sRetorno = "WonderSwan"
            Case "58"
                sRetorno = "WonderSwan Color"
            Case "59"
                sRetorno = "Xbox"
            Case "60"
                sRetorno = "Xbox 360"
            Case "61"
                sRetorno = "Xbox One"
            Case "62"
                sRetorno = "ZX Spectrum"

        End Select

        Return sRetorno
    End Function

End Class
