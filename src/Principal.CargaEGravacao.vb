' The form's load sequence builds a Jet OLE DB connection string from the executable's path and
' runs two checks. It then reads two messages from a web service, loads an ad, and fills the item
' grid and its totals, with a status label and a five-step progress bar reporting each stage. The
' grid and the two sum queries share the class-level connection string, and each opens and
' disposes its own connection. Saving validates the form, turns check boxes and radio groups into
' codes, and builds an insert or an update depending on whether CodGame holds "0"; a photo and the
' item key travel as positional parameters.
Imports System.Data.OleDb
Imports System.IO
Imports System.Threading
Partial Public Class Principal

    Private Sub Principal_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        sbAcao.Text = "Carregando a Tela ... Aguarde"
        ' DoEvents lets the status label repaint before the blocking work that follows, since all
        ' of it runs on the UI thread.
        Application.DoEvents()

        ' Five matches the number of stages; the value steps from 1 to 5 as each stage completes.
        stBar.Maximum = 5
        stBar.Value = 0

        ' MostraAguarde runs on its own thread while this method keeps loading, and it is aborted
        ' once the grid and counters are in place.
        Dim threadAguarde As Thread = New Thread(AddressOf MostraAguarde)
        threadAguarde.Start()

        cboResolucao.SelectedIndex = 3

        Dim asExec As String = Application.ExecutablePath

        ' The database is the executable's path with ".exe" swapped for ".mdb", so
        ' C:\Apps\RalvoRo.exe opens c:\apps\ralvoro.mdb in the same folder.
        asExec = asExec.ToLower().Replace(".exe", ".mdb")

        ' sConn is the class-level field every query here reads, so it has to be set before the
        ' checks and the grid load below.
        sConn = "Provider=Microsoft.Jet.OLEDB.4.0;" &
                "Data Source=" & asExec & ";" & "Persist Security Info=False;"

        stBar.Value = 1
        sbAcao.Text = "Verificando atualizações ... Aguarde"
        Application.DoEvents()

        ' Both checks run after sConn exists and before anything queries the Game table.
        VerificaCampoCoduser()
        stBar.Value = 2
        VerificaCampoV2()
        stBar.Value = 3

        sbAcao.Text = "Carregando Dados, Msg e Ads ... Aguarde"
        Application.DoEvents()

        Data.Text = DateTime.Now.ToString("dd/MM/yy")

        ' A CodGame of 0 marks the form as holding a new item; btnGravar_Click inserts in that
        ' case and updates otherwise.
        CodGame.Text = 0

        ' Any failure of the web service call is swallowed and the message labels keep their text,
        ' so the form still loads without a connection.
        Try
            Dim ws As New wsWelletix.RalvoRo
            Dim msggeral As String = ws.VerificaSBMSGG("YOUR_WS_PASSWORD")
            Dim msgterror As String = ws.VerificaSBMSGP("YOUR_WS_PASSWORD")

            If msggeral <> "" Then
                tsMensagem1.Text = msggeral
            End If

            If msgterror <> "" Then
                tsMensagem2.Text = msgterror
            End If

        Catch ex As Exception

        End Try

        LimpaFormulario()

        ' A failure to load the ad is ignored in the same way, so loading continues to the grid.
        Try
            CarregaAd()
        Catch ex As Exception

        End Try

        stBar.Value = 4
        sbAcao.Text = "Carregando Grid ... Aguarde"
        Application.DoEvents()

        CarregaGrid()

        PlataformaFiltro.SelectedIndex = 0
        TipoItemFiltro.SelectedIndex = 0
        tsVersao.Text = Application.ProductVersion

        InformaQtdWs()

        threadAguarde.Abort()

        stBar.Value = 5
        sbAcao.Text = "Tela carregada ... Ok"

    End Sub

    ''' <summary>
    ''' Sums Valor across every Game row into totalbusca. An aggregate always returns one row, even
    ''' on an empty table, so row 0 exists. Its sum passes through NullToZero and is formatted with
    ''' two decimals, so 12.5 shows as "R$ 12,50" under a comma-decimal culture.
    ''' </summary>
    Private Sub SomaGeral()

        Dim conn As New OleDbConnection(sConn)
        conn.Open()

        ' The alias is lower-case but the row is read as "Valor"; DataTable column lookup falls
        ' back to a case-insensitive match, so both name the same column.
        Dim cmd As New OleDbCommand("Select sum([Valor]) as valor from Game", conn)

        Dim dt As New DataTable
        Dim da As New OleDbDataAdapter(cmd)

        Try
            da.Fill(dt)

            totalbusca.Text = "R$ " & FormatNumber(NullToZero(dt.Rows(0).Item("Valor").ToString), 2)

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Ralvoro")
        Finally
            conn.Close()
            da.Dispose()
            cmd.Dispose()
            conn.Dispose()
            dt.Dispose()
        End Try

    End Sub

    ''' <summary>
    ''' Same pattern as SomaGeral, summing ValorPago across all rows into ValorTotalPago.
    ''' </summary>
    Private Sub SomaGeralPago()

        Dim conn As New OleDbConnection(sConn)
        conn.Open()

        Dim cmd As New OleDbCommand("Select sum([ValorPago]) as valor from Game", conn)

        Dim dt As New DataTable
        Dim da As New OleDbDataAdapter(cmd)

        Try
            da.Fill(dt)

            ValorTotalPago.Text = "R$ " & FormatNumber(NullToZero(dt.Rows(0).Item("Valor").ToString), 2)

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Ralvoro")
        Finally
            conn.Close()
            da.Dispose()
            cmd.Dispose()
            conn.Dispose()
            dt.Dispose()
        End Try

    End Sub

    ''' <summary>
    ''' Reloads the whole Game table ordered by code into gvDados, sets column widths and headers,
    ''' and then refreshes both totals.
    ''' </summary>
    Private Sub CarregaGrid()

        Dim conn As New OleDbConnection(sConn)
        conn.Open()

        Dim cmd As New OleDbCommand("Select [Codgame], [TipoItem], [plataforma], [titulo], [CodUser], [local], [local2], [local3], [valor] " &
                                    " from Game order by [Codgame] ", conn)

        Dim dt As New DataTable
        Dim da As New OleDbDataAdapter(cmd)

        Try
            da.Fill(dt)

            ' Binding the view creates one grid column per Select column, so the width and header
            ' settings must come after this line.
            gvDados.DataSource = dt.DefaultView


            ' These names must match the Select list as written: under Mono the grid finds a column
            ' by name with case, so "plataforma" finds [plataforma] and "Plataforma" would not.
            gvDados.Columns("Codgame").Width = 40
            gvDados.Columns("Codgame").HeaderText = "#"

            gvDados.Columns("TipoItem").HeaderText = "Tipo"
            gvDados.Columns("valor").HeaderText = "Atual (" & lblMoeda.Text & ")"
            gvDados.Columns("valor").DefaultCellStyle.Format = "N2"
            gvDados.Columns("TipoItem").Width = 75

            gvDados.Columns("plataforma").Width = 65

            gvDados.Columns("titulo").Width = 170
            gvDados.Columns("CodUser").HeaderText = "#User"
            gvDados.Columns("CodUser").Width = 60

            ' One row is left out of the count for the blank entry row the grid shows when users
            ' may add rows: 10 items with that row give RowCount 11 and a Total of 10.
            Total.Text = gvDados.RowCount - 1

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Ralvoro")
        Finally
            conn.Close()
            da.Dispose()
            cmd.Dispose()
            conn.Dispose()
            dt.Dispose()
        End Try

        'soma total
        SomaGeral()
        ' The totals run after the grid's connection is closed, and each opens its own.
        SomaGeralPago()
    End Sub

    ''' <summary>
    ''' Saves the form as a new Game row or over the row whose code is in CodGame, after checking
    ''' the required fields and that the amounts are numeric.
    ''' </summary>
    Private Sub btnGravar_Click(sender As Object, e As System.EventArgs) Handles btnGravar.Click

        If TipoItem.SelectedIndex = -1 Then
            MsgBox("O tipo do item é obrigatorio", MsgBoxStyle.Critical, "RalvoRo")
            TipoItem.Focus()
            Exit Sub
        End If

        If Plataforma.SelectedIndex = -1 Then
            MsgBox("A plataforma é obrigatorio", MsgBoxStyle.Critical, "RalvoRo")
            Plataforma.Focus()
            Exit Sub
        End If

        If Titulo.Text = "" Then
            MsgBox("O titulo é obrigatorio", MsgBoxStyle.Critical, "RalvoRo")
            Titulo.Focus()
            Exit Sub
        End If

        ' A blank amount passes this check and is turned into 0 further down; IsNumeric judges the
        ' text by the current culture.
        If valor.Text.Trim <> "" And Not IsNumeric(valor.Text) Then
            MsgBox("Campo valor aceita apenas numeros", MsgBoxStyle.Critical, "RalvoRo")
            valor.Focus()
            Exit Sub
        End If

        If ValorPago.Text.Trim <> "" And Not IsNumeric(ValorPago.Text) Then
            MsgBox("Campo valor aceita apenas numeros", MsgBoxStyle.Critical, "RalvoRo")
            ValorPago.Focus()
            Exit Sub
        End If

        sbAcao.Text = "Gravando Item ... Aguarde"
        Application.DoEvents()

        stBar.Maximum = 5
        stBar.Value = 0

        Dim conn As New OleDbConnection(sConn)
        conn.Open()

        Dim SqlStr As String

        Dim btBin As Byte()
        Dim linhas As Integer

        Dim msFoto As MemoryStream
        Dim sqlFoto As String
        Dim cmd As OleDbCommand

        Dim sCaixa, sManual, sOriginal, regiao, avaliacao, sCartucho, sDuster, sProtetores, sCd, sBerco As String

        Dim panfleto, sPoster, sNf, sLacrado As String

        ' Each flag is held as the string "1" or "0" and written as a quoted literal into the
        ' statement.
        If Caixa.Checked Then sCaixa = 1 Else sCaixa = 0
        If Manual.Checked Then sManual = 1 Else sManual = 0
        If Panfletos.Checked Then panfleto = 1 Else panfleto = 0
        If Poster.Checked Then sPoster = 1 Else sPoster = 0
        If Cartucho.Checked Then sCartucho = 1 Else sCartucho = 0
        If Duster.Checked Then sDuster = 1 Else sDuster = 0
        If Protetores.Checked Then sProtetores = 1 Else sProtetores = 0
        If CD.Checked Then sCd = 1 Else sCd = 0
        If Berco.Checked Then sBerco = 1 Else sBerco = 0
        If NF.Checked Then sNf = 1 Else sNf = 0
        If Lacrado.Checked Then sLacrado = 1 Else sLacrado = 0

        stBar.Value = 1

        ' Original gives 1, Reprogramado gives 2, and Similar or no choice gives 0.
        If Original.Checked Then sOriginal = 1 _
        Else If Reprogramado.Checked Then sOriginal = 2 Else If Similar.Checked Then sOriginal = 0 Else sOriginal = 0

        ' BRA gives 1, USA 2, JAP 3 and PAL 4; with none checked the region falls back to 1.
        regiao = "1"
        If BRA.Checked Then
            regiao = 1
        ElseIf USA.Checked Then
            regiao = 2
        ElseIf JAP.Checked Then
            regiao = 3
        ElseIf PAL.Checked Then
            regiao = 4
        Else
            regiao = 1
        End If

        stBar.Value = 2

        ' The checked rating from 0 to 5 is used, and 3 when none is checked.
        avaliacao = "3"
        If Aval0.Checked Then
            avaliacao = 0
        ElseIf Aval1.Checked Then
            avaliacao = 1
        ElseIf Aval2.Checked Then
            avaliacao = 2
        ElseIf Aval3.Checked Then
            avaliacao = 3
        ElseIf Aval4.Checked Then
            avaliacao = 4
        ElseIf Aval5.Checked Then
            avaliacao = 5
        Else
            avaliacao = 3
        End If

        msFoto = New MemoryStream

        If Not IsNothing(Foto.Image) Then
            Try
                ' Saving in the image's own RawFormat can throw, for example for a format with no
                ' encoder; the catch then stores the photo as NULL instead of failing the save.
                Foto.Image.Save(msFoto, (Foto.Image.RawFormat))
                ' ResizeByteFoto gets the saved bytes and the resolution index picked in
                ' cboResolucao, which the load sets to 3.
                btBin = ResizeByteFoto(msFoto.GetBuffer(), cboResolucao.SelectedIndex)
                ' sqlFoto is spliced into the statement text as-is: "?" leaves a slot for the
                ' binary parameter, "NULL" writes no photo.
                sqlFoto = "?"
            Catch ex As Exception
                btBin = Nothing
                sqlFoto = "NULL"
            End Try
        Else
            btBin = Nothing
            sqlFoto = "NULL"
        End If

        stBar.Value = 3

        ' A blank amount is written back as 0 so the number spliced into the SQL is never empty.
        If valor.Text.Trim = "" Then valor.Text = 0

        If ValorPago.Text.Trim = "" Then ValorPago.Text = 0

        If CodGame.Text = "0" Then

            ' Amounts go from Brazilian to SQL form by dropping dots and then turning the comma
            ' into a dot, so "1.234,56" becomes 1234.56. Apostrophes in text become an acute
            ' accent so they cannot close a quoted literal.
            SqlStr = "insert into [Game] ( [Plataforma], [Titulo], [Descricao], [Data], [Caixa], [Manual], [Original], [Local], [Local2], [Local3], [Foto], " &
                        "[valor],[TipoItem], [CodUser], [ValorPago], [regiao], [avaliacao], [cartucho], [duster], " &
                     "[Protetores], [CD], [Berco], [Panfleto], [Poster], [NF], [Lacrado], [Raridade] ) values ('" & _
                     Plataforma.SelectedItem.replace("'", "´") & "','" & _
                     Titulo.Text.Replace("'", "´") & "','" & _
                     Descricao.Text.Replace("'", "´") & "','" & _
                     Data.Text.Replace("'", "´") & "','" & _
                     sCaixa & "','" & _
                     sManual & "','" & _
                     sOriginal & "','" & _
                     Local1.Text.Replace("'", "´") & "','" & _
                     Local2.Text.Replace("'", "´") & "','" & _
                     Local3.Text.Replace("'", "´") & "'," & _
                     sqlFoto & "," & _
                     valor.Text.Replace(".", "").Replace(",", ".") & ",'" & _
                     TipoItem.SelectedItem.replace("'", "´") & "','" & _
                     CodUser.Text.replace("'", "´") & "'" & "," & _
                         ValorPago.Text.Replace(".", "").Replace(",", ".") & ",'" & _
                        regiao & "','" & _
                        avaliacao & "','" & _
                        sCartucho & "','" & _
                        sDuster & "','" & _
                        sProtetores & "','" & _
                        sCd & "','" & _
                        sBerco & "','" & _
                        panfleto & "','" & _
                        sPoster & "','" & _
                        sNf & "','" & _
                        sLacrado & "','" & _
                        Raridade.SelectedItem.replace("'", "´") & "' )"
        Else
            ' The key is the last "?" in the text, after the Foto slot when there is one. When no
            ' photo is present, the update sets Foto to NULL, so an existing stored photo is
            ' cleared.
            SqlStr = "update [Game] set [Plataforma] = '" & _
             Plataforma.SelectedItem.replace("'", "´") & "', [Titulo] = '" & _
             Titulo.Text.Replace("'", "´") & "', [Descricao] ='" & _
             Descricao.Text.Replace("'", "´") & "', [Caixa] = '" & _
             sCaixa & "', [Manual] = '" & _
             sManual & "', [Original] = '" & _
             sOriginal & "', [Local] = '" & _
             Local1.Text.Replace("'", "´") & "', [Local2] = '" & _
             Local2.Text.Replace("'", "´") & "', [Local3] = '" & _
             Local3.Text.Replace("'", "´") & "', [Foto] = " & _
             sqlFoto & ", [valor] = " & _
             valor.Text.Replace(".", "").Replace(",", ".") & ", [TipoItem] = '" & _
             TipoItem.SelectedItem.replace("'", "´") & "', [CodUser] = '" & _
             CodUser.Text.replace("'", "´") & "', [ValorPago] = " & _
             ValorPago.Text.Replace(".", "").Replace(",", ".") & " , [regiao] = '" & _
                            regiao & "' , [avaliacao] = '" & _
                            avaliacao & "' , [cartucho] = '" & _
                            sCartucho & "', [duster] = '" & _
                            sDuster & "', [protetores] = '" & _
                            sProtetores & "' , [cd] = '" & _
                            sCd & "', [Berco] = '" & _
                            sBerco & "', [Panfleto] = '" & _
                            panfleto & "' , [poster] = '" & _
                            sPoster & "', [NF] = '" & _
                            sNf & "', [Lacrado] = '" & _
                            sLacrado & "', [Raridade] = '" & Raridade.SelectedItem.replace("'", "´") & "'  where [codgame] = ?"
        End If

        cmd = New OleDbCommand(SqlStr, conn)
        ' OLE DB binds "?" marks by position, not by name, so the photo must be added before the
        ' key to match their order in the update text.
        If sqlFoto = "?" Then
            cmd.Parameters.Add(sqlFoto, OleDbType.Binary).Value = btBin
        End If
        If CodGame.Text <> "0" Then
            ' Val reads the code from CodGame, and it is bound as a Double to match the "where
            ' [codgame] = ?" slot.
            cmd.Parameters.Add("codgame", OleDbType.Double).Value = Val(CodGame.Text)
        End If

        stBar.Value = 4

        linhas = 0

        Try
            linhas = cmd.ExecuteNonQuery()
            stBar.Value = 5
            sbAcao.Text = "Item Gravado ... Ok "

            ' An update whose key matches no row affects zero rows and lands in the error branch
            ' instead of reporting success.
            If linhas > 0 Then
                MsgBox("Item Gravado com sucesso", MsgBoxStyle.Information, "Ralvoro")
                ' btnBuscar_Click is called with Nothing for both arguments, so it must not depend
                ' on its sender or event args.
                If chkAtualiza.Checked Then btnBuscar_Click(Nothing, Nothing)
                LimpaFormulario()
            Else
                MsgBox("Item não registrado, verifique", MsgBoxStyle.Critical, "Ralvoro")
            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Ralvoro")
        Finally
            conn.Close()
            cmd.Dispose()
            conn.Dispose()
        End Try

        GC.Collect()
        System.GC.WaitForPendingFinalizers()

        acaoEnter = ""

    End Sub

End Class
