' Handles the main form's commands for a collection of items kept in an OleDb table named Game:
' filtered search, totals, deletion, XML export, picture handling and logout on exit.
' btnBuscar_Click, SomaFiltro, SomaFiltroPago and the XML export each build a WHERE clause from
' the same filter controls (txtFiltro, PlataformaFiltro, TipoItemFiltro, LocalFiltro) along with a
' list of positional parameters. Each of them opens its own connection and releases it in Finally.
' After a search, the grid is filled first and the two totals are computed after it. The acaoEnter
' field is set by the filter controls' Enter events and cleared after each search, and it decides
' whether the Enter key searches or saves.
Imports System.Data.OleDb
Imports System.IO

Partial Public Class Principal

    ''' <summary>
    ''' Deletes the item whose code is in CodGame; "0" there means no item is loaded, so nothing is
    ''' asked or deleted. After a deletion that touched at least one row, the grid and totals are
    ''' reloaded through btnBuscar_Click before the form is cleared.
    ''' </summary>
    Private Sub btnExcluir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExcluir.Click

        If CodGame.Text = "0" Then
            MsgBox("Selecione um item para poder excluir", MsgBoxStyle.Critical, "RalvoRo")
            Exit Sub
        End If

        ' The prompt names the title currently in the form, and only a Yes answer goes on to open
        ' a connection.
        If MsgBox("deseja realmente excluir o item " & Titulo.Text & "?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "RalvoRo") = MsgBoxResult.Yes Then

            Dim Conexao As New OleDbConnection(sConn)
            Conexao.Open()

            Dim textoDelete As String = "delete from [Game] where [codgame] = ?"
            Dim dcDelete As New OleDbCommand(textoDelete, Conexao)
            ' OleDb binds parameters by position, not by name, so "?" is only a placeholder name;
            ' the bound value is the code as text.
            dcDelete.Parameters.AddWithValue("?", CodGame.Text)
            Dim linhas As Integer = 0

            Try
                linhas = dcDelete.ExecuteNonQuery()
                ' ExecuteNonQuery returns the number of deleted rows; 0 means no row had that
                ' code, which is reported as a failure.
                If linhas > 0 Then
                    MsgBox("Item excluido com sucesso", MsgBoxStyle.Information, "Ralvoro")
                    btnBuscar_Click(Nothing, Nothing)
                    LimpaFormulario()
                Else
                    MsgBox("Item não excluido, verifique", MsgBoxStyle.Critical, "Ralvoro")
                End If
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical, "Ralvoro")
            Finally
                ' Finally releases the connection and command whether the delete removed a row,
                ' found none or threw.
                Conexao.Close()
                dcDelete.Dispose()
                Conexao.Dispose()
            End Try

        End If

    End Sub

    ''' <summary>
    ''' Puts the sum of Valor over the rows that match the current filters into totalbusca.
    ''' </summary>
    Private Sub SomaFiltro()

        Dim Conexao As New OleDbConnection(sConn)
        Conexao.Open()


        Dim dt As DataTable
        Dim da As OleDbDataAdapter
        Dim dcSoma As OleDbCommand
        Dim parametros As New List(Of Object)

        ' This where clause and its parameter order must stay in step with btnBuscar_Click, or the
        ' total stops describing the rows in the grid. SomaFiltroPago has the same rule.
        Dim textoSoma As String = "Select sum([Valor]) as valor from Game where (  [descricao] like ? or [titulo] like ? or  [Codgame] = ?) "
        ' The apostrophe is swapped for an acute accent before the text is wrapped in % wildcards,
        ' so typing Zelda's searches for %Zelda´s%; the same value is bound for descricao and for
        ' titulo.
        parametros.Add("%" & txtFiltro.Text.Replace("'", "´") & "%")
        parametros.Add("%" & txtFiltro.Text.Replace("'", "´") & "%")
        ' Value for the code test: empty or non-numeric text gives 0, numeric text gives its
        ' value, e.g. "12" gives 12.0 and "abc" gives 0. IIf evaluates every argument, which is
        ' harmless here because they are plain values.
        parametros.Add(CDbl(IIf(txtFiltro.Text = "", 0, IIf(Not IsNumeric(txtFiltro.Text), 0, txtFiltro.Text))))

        If PlataformaFiltro.SelectedIndex <> -1 AndAlso PlataformaFiltro.SelectedItem <> "-- Todos --" Then
            textoSoma = textoSoma & " and [plataforma] = ?"
            parametros.Add(CStr(PlataformaFiltro.SelectedItem))
        End If
        If TipoItemFiltro.SelectedIndex <> -1 AndAlso TipoItemFiltro.SelectedItem <> "-- Todos --" Then
            textoSoma = textoSoma & " and [TipoItem] = ?"
            parametros.Add(CStr(TipoItemFiltro.SelectedItem))
        End If

        ' One trimmed value fills all four ? marks, so a row matches if any of the three location
        ' columns or CodUser contains it.
        If LocalFiltro.Text.Trim() <> "" Then
            textoSoma = textoSoma & " and ( [local] like ? or [local2] like ? or  [local3] like ? or  [CodUser] like ?) "
            parametros.Add("%" & LocalFiltro.Text.Trim & "%")
            parametros.Add("%" & LocalFiltro.Text.Trim & "%")
            parametros.Add("%" & LocalFiltro.Text.Trim & "%")
            parametros.Add("%" & LocalFiltro.Text.Trim & "%")
        End If

        dcSoma = New OleDbCommand(textoSoma, Conexao)
        ' Parameters are bound in the order they were collected, which must match the order of the
        ' ? marks in textoSoma.
        For Each parametro As Object In parametros
            dcSoma.Parameters.AddWithValue("?", parametro)
        Next

        dt = New DataTable()
        da = New OleDbDataAdapter(dcSoma)
        Try


            da.Fill(dt)


            ' SUM gives one row; when no row matches, its value is NULL, so its text goes through
            ' NullToZero before FormatNumber rounds to two decimals. For example, 1234.5 shows as
            ' R$ followed by 1234.50 in the machine's number format.
            totalbusca.Text = "R$ " & FormatNumber(NullToZero(dt.Rows(0).Item("Valor").ToString), 2)


        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Ralvoro")
        Finally
            Conexao.Close()
            da.Dispose()
            dcSoma.Dispose()
            Conexao.Dispose()
            dt.Dispose()
        End Try

    End Sub

    ''' <summary>
    ''' Uses the same filters as SomaFiltro but sums ValorPago and writes to ValorTotalPago, so a
    ''' change to one filter block needs the same change here.
    ''' </summary>
    Private Sub SomaFiltroPago()

        Dim Conexao As New OleDbConnection(sConn)
        Conexao.Open()


        Dim dt As DataTable
        Dim da As OleDbDataAdapter
        Dim dcSoma As OleDbCommand
        Dim parametros As New List(Of Object)

        Dim textoSoma As String = "Select sum([ValorPago]) as valor from Game where (  [descricao] like ? or [titulo] like ? or  [Codgame] = ?) "
        parametros.Add("%" & txtFiltro.Text.Replace("'", "´") & "%")
        parametros.Add("%" & txtFiltro.Text.Replace("'", "´") & "%")
        parametros.Add(CDbl(IIf(txtFiltro.Text = "", 0, IIf(Not IsNumeric(txtFiltro.Text), 0, txtFiltro.Text))))

        If PlataformaFiltro.SelectedIndex <> -1 AndAlso PlataformaFiltro.SelectedItem <> "-- Todos --" Then
            textoSoma = textoSoma & " and [plataforma] = ?"
            parametros.Add(CStr(PlataformaFiltro.SelectedItem))
        End If
        If TipoItemFiltro.SelectedIndex <> -1 AndAlso TipoItemFiltro.SelectedItem <> "-- Todos --" Then
            textoSoma = textoSoma & " and [TipoItem] = ?"
            parametros.Add(CStr(TipoItemFiltro.SelectedItem))
        End If

        If LocalFiltro.Text.Trim() <> "" Then
            textoSoma = textoSoma & " and ( [local] like ? or [local2] like ? or  [local3] like ? or  [CodUser] like ?) "
            parametros.Add("%" & LocalFiltro.Text.Trim & "%")
            parametros.Add("%" & LocalFiltro.Text.Trim & "%")
            parametros.Add("%" & LocalFiltro.Text.Trim & "%")
            parametros.Add("%" & LocalFiltro.Text.Trim & "%")
        End If

        dcSoma = New OleDbCommand(textoSoma, Conexao)
        For Each parametro As Object In parametros
            dcSoma.Parameters.AddWithValue("?", parametro)
        Next

        dt = New DataTable()
        da = New OleDbDataAdapter(dcSoma)
        Try


            da.Fill(dt)


            ValorTotalPago.Text = "R$ " & FormatNumber(NullToZero(dt.Rows(0).Item("Valor").ToString), 2)


        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Ralvoro")
        Finally
            Conexao.Close()
            da.Dispose()
            dcSoma.Dispose()
            Conexao.Dispose()
            dt.Dispose()
        End Try

    End Sub

    ''' <summary>
    ''' Runs the filtered search, shows the result in gvDados, then refreshes both totals. stBar
    ''' steps from 0 to 5 as each stage passes, and Application.DoEvents lets the status text paint
    ''' before the query holds the UI thread.
    ''' </summary>
    Private Sub btnBuscar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscar.Click

        sbAcao.Text = "Atualizando Grid  ... Aguarde"
        Application.DoEvents()
        stBar.Maximum = 5
        stBar.Value = 0

        Dim Conexao As New OleDbConnection(sConn)
        Conexao.Open()
        stBar.Value = 1
        Dim dt As DataTable
        Dim da As OleDbDataAdapter
        Dim dcSelect As OleDbCommand
        Dim parametros As New List(Of Object)

        ' Only these nine columns reach the grid; the column settings below look them up by these
        ' names, so the names must stay in step.
        Dim textoSelect As String = "Select [Codgame], [TipoItem], [plataforma], [titulo], [CodUser], [local], [local2], [local3], [valor]  from [Game] where ( [descricao] like ? or  [titulo] like ? or  [Codgame] = ?) "
        parametros.Add("%" & txtFiltro.Text.Replace("'", "´") & "%")
        parametros.Add("%" & txtFiltro.Text.Replace("'", "´") & "%")
        parametros.Add(CDbl(IIf(txtFiltro.Text = "", 0, IIf(Not IsNumeric(txtFiltro.Text), 0, txtFiltro.Text))))


        If PlataformaFiltro.SelectedIndex <> -1 AndAlso PlataformaFiltro.SelectedItem <> "-- Todos --" Then
            textoSelect = textoSelect & " and [plataforma] = ?"
            parametros.Add(CStr(PlataformaFiltro.SelectedItem))
        End If
        If TipoItemFiltro.SelectedIndex <> -1 AndAlso TipoItemFiltro.SelectedItem <> "-- Todos --" Then
            textoSelect = textoSelect & " and [TipoItem] = ?"
            parametros.Add(CStr(TipoItemFiltro.SelectedItem))
        End If

        If LocalFiltro.Text.Trim() <> "" Then
            textoSelect = textoSelect & " and ( [local] like ? or [local2] like ? or  [local3] like ?  or  [CodUser] like ?) "
            parametros.Add("%" & LocalFiltro.Text.Trim & "%")
            parametros.Add("%" & LocalFiltro.Text.Trim & "%")
            parametros.Add("%" & LocalFiltro.Text.Trim & "%")
            parametros.Add("%" & LocalFiltro.Text.Trim & "%")
        End If

        ' The order by goes last, after every optional filter condition has been appended, because
        ' SQL needs it after the whole WHERE clause.
        textoSelect = textoSelect & " order by [CodGame] "

        stBar.Value = 2

        dcSelect = New OleDbCommand(textoSelect, Conexao)
        For Each parametro As Object In parametros
            dcSelect.Parameters.AddWithValue("?", parametro)
        Next

        dt = New DataTable()
        da = New OleDbDataAdapter(dcSelect)
        Try

            stBar.Value = 3
            da.Fill(dt)

            ' The grid binds to the table's default view; widths and headers can only be set after
            ' binding has created the columns.
            gvDados.DataSource = dt.DefaultView
            Total.Text = gvDados.RowCount - 1

            gvDados.Columns.Item("Codgame").Width = 40
            gvDados.Columns.Item("Codgame").HeaderText = "#"

            ' The value header carries the currency text from lblMoeda, and the N2 format shows
            ' two decimals.
            gvDados.Columns.Item("valor").HeaderText = "Atual (" & lblMoeda.Text & ")"

            gvDados.Columns.Item("valor").DefaultCellStyle.Format = "N2"
            gvDados.Columns.Item("TipoItem").Width = 75
            gvDados.Columns.Item("plataforma").Width = 65
            gvDados.Columns.Item("titulo").Width = 150

            gvDados.Columns.Item("CodUser").HeaderText = "#User"
            gvDados.Columns.Item("CodUser").Width = 60

            stBar.Value = 4

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Ralvoro")
        Finally
            Conexao.Close()
            da.Dispose()
            dcSelect.Dispose()
            Conexao.Dispose()
            dt.Dispose()
        End Try

        ' The totals run after the grid, each on its own connection, and reuse the same filters so
        ' they describe the rows shown.
        SomaFiltro()
        SomaFiltroPago()

        stBar.Value = 5
        sbAcao.Text = "Grid atualizado ... Ok "

        ' Clearing acaoEnter makes the next Enter save the item unless focus passes through a
        ' filter field again.
        acaoEnter = ""

    End Sub

    Private Sub btnFoto_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFoto.Click

        If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            ' The picture is read from a copy of the file's bytes, so the file is not kept open.
            Foto.Image = Image.FromStream(New MemoryStream(File.ReadAllBytes(OpenFileDialog1.FileName)))
        End If


    End Sub

    ''' <summary>
    ''' Hands the current picture to frmFoto and shows it modally, with the item's title in the
    ''' caption.
    ''' </summary>
    Private Sub btnZoom_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnZoom.Click

        frmFoto.iFoto.Image = Foto.Image
        frmFoto.Text = "Foto de " & Titulo.Text
        frmFoto.ShowDialog()

    End Sub

    Private Sub btnNovo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNovo.Click
        ' Reuses the cancel handler to reset the form for a new item, then puts focus on the first
        ' field.
        btnCancelar_Click(Nothing, Nothing)
        TipoItem.Focus()
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        ' Suggests the title with spaces turned into hyphens as the file name, e.g. Super Mario
        ' becomes Super-Mario.jpg; the file itself is written in SaveFileDialog1_FileOk.
        SaveFileDialog1.FileName = Titulo.Text.Replace(" ", "-") & ".jpg"
        SaveFileDialog1.ShowDialog()
    End Sub

    Private Sub SaveFileDialog1_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles SaveFileDialog1.FileOk
        ' The dialog's FileName is a full path, and Path.Combine returns a rooted second argument
        ' unchanged, so the picture is written as JPEG where the user chose.
        Dim dirTempFiles As String = System.IO.Path.Combine(My.Computer.FileSystem.SpecialDirectories.Temp, SaveFileDialog1.FileName)
        Foto.Image.Save(dirTempFiles, System.Drawing.Imaging.ImageFormat.Jpeg)
    End Sub

    Private Sub SairToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub


    Private Sub SobreToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SobreToolStripMenuItem2.Click
        Sobre.ShowDialog()
    End Sub

    Private Sub ColeçãoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ColeçãoToolStripMenuItem.Click
        WelletixExplorer.ShowDialog()
    End Sub

    Private Sub btnExport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExport.Click
        SaveFileDialog2.ShowDialog()
    End Sub

    ''' <summary>
    ''' Exports the rows that match the filters, with every column, as XML through a DataSet. Unlike
    ''' btnBuscar_Click, the text filter here tests only titulo and the code, and the location
    ''' filter leaves out CodUser, so the export can hold different rows than the grid shows.
    ''' </summary>
    Private Sub SaveFileDialog2_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles SaveFileDialog2.FileOk


        Dim Conexao As New OleDbConnection(sConn)
        Conexao.Open()


        Dim ds As DataSet
        Dim da As OleDbDataAdapter
        Dim dcSelect As OleDbCommand
        Dim parametros As New List(Of Object)

        Dim textoSelect As String = "Select *  from [Game] where ( [titulo] like ? or  [Codgame] = ?) "
        parametros.Add("%" & txtFiltro.Text.Replace("'", "´") & "%")
        parametros.Add(CDbl(IIf(txtFiltro.Text = "", 0, IIf(Not IsNumeric(txtFiltro.Text), 0, txtFiltro.Text))))


        If PlataformaFiltro.SelectedIndex <> -1 AndAlso PlataformaFiltro.SelectedItem <> "-- Todos --" Then
            textoSelect = textoSelect & " and [plataforma] = ?"
            parametros.Add(CStr(PlataformaFiltro.SelectedItem))
        End If
        If TipoItemFiltro.SelectedIndex <> -1 AndAlso TipoItemFiltro.SelectedItem <> "-- Todos --" Then
            textoSelect = textoSelect & " and [TipoItem] = ?"
            parametros.Add(CStr(TipoItemFiltro.SelectedItem))
        End If

        If LocalFiltro.Text.Trim() <> "" Then
            textoSelect = textoSelect & " and ( [local] like ? or [local2] like ? or  [local3] like ? ) "
            parametros.Add("%" & LocalFiltro.Text.Trim & "%")
            parametros.Add("%" & LocalFiltro.Text.Trim & "%")
            parametros.Add("%" & LocalFiltro.Text.Trim & "%")
        End If


        dcSelect = New OleDbCommand(textoSelect, Conexao)
        For Each parametro As Object In parametros
            dcSelect.Parameters.AddWithValue("?", parametro)
        Next

        ds = New DataSet
        da = New OleDbDataAdapter(dcSelect)
        Try

            da.Fill(ds)


        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Ralvoro")
            ' Exit Sub still runs the Finally block, so the connection is released and no file is
            ' written when the query fails.
            Exit Sub
        Finally
            Conexao.Close()
            da.Dispose()
            dcSelect.Dispose()
            Conexao.Dispose()
        End Try


        ' As with the picture, the dialog's full path passes through Path.Combine unchanged.
        Dim dirTempFiles As String = System.IO.Path.Combine(My.Computer.FileSystem.SpecialDirectories.Temp, SaveFileDialog2.FileName)

        ds.WriteXml(dirTempFiles)

        MsgBox("Exportação concluida", MsgBoxStyle.Information, "RalvoRo")

    End Sub

    Private Sub ImportaçãoToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImportaçãoToolStripMenuItem1.Click
        Import.ShowDialog()
    End Sub

    Private Sub AlterarSenhaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AlterarSenhaToolStripMenuItem.Click
        Senha.ShowDialog()
    End Sub

    Private Sub Principal_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' Me.Close goes through Principal_FormClosing, which logs out of the service.
        If e.KeyCode = Keys.Escape Then
            If MsgBox("deseja realmente sair do aplicativo Ralvoro?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "RalvoRo") = MsgBoxResult.Yes Then
                Me.Close()
            End If
        End If

        ' Enter runs the search when a filter field had focus last and saves the item otherwise.
        If e.KeyCode = Keys.Enter Then
            If acaoEnter = "B" Then
                btnBuscar_Click(Nothing, Nothing)
            Else
                btnGravar_Click(Nothing, Nothing)
            End If
        End If

    End Sub

    ''' <summary>
    ''' Each of the four filter controls sets acaoEnter to B when it gets focus, so Enter in
    ''' Principal_KeyDown then searches instead of saving.
    ''' </summary>
    Private Sub txtFiltro_Focus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFiltro.Enter
        acaoEnter = "B"
    End Sub

    Private Sub LocalFiltro_Focus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LocalFiltro.Enter
        acaoEnter = "B"
    End Sub

    Private Sub TipoItemFiltro_Focus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TipoItemFiltro.Enter
        acaoEnter = "B"
    End Sub

    Private Sub PlataformaFiltro_Focus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PlataformaFiltro.Enter
        acaoEnter = "B"
    End Sub

    ''' <summary>
    ''' Logs out of the web service and ends the application, ignoring service errors so the exit
    ''' still goes ahead. Application.Exit then closes the form, which raises Principal_FormClosing
    ''' with CloseReason ApplicationExitCall.
    ''' </summary>
    Private Sub SairToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SairToolStripMenuItem1.Click

        If MsgBox("deseja realmente sair do aplicativo Ralvoro?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "RalvoRo") = MsgBoxResult.Yes Then

            Try
                Dim wsProxy As New wsWelletix.RalvoRo
                wsProxy.LogOut(IdLogIn.Text, "<service-key>")
                wsProxy.Dispose()

            Catch ex As Exception

            End Try


            Application.Exit()
        End If
    End Sub

    Private Sub SobreToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Sobre.ShowDialog()
    End Sub

    Private Sub AdLink4_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles AdLink4.LinkClicked
        ' Process.Start opens the address with the system's default handler.
        System.Diagnostics.Process.Start("http://www.advertiser.example")
    End Sub


    Private Sub DeWelletixToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeWelletixToolStripMenuItem.Click
        RelatorioDeWelletix.ShowDialog()
    End Sub

    Private Sub btnImportar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnImportar.Click
        Import.ShowDialog()
    End Sub

    Private Sub ListaDeDesejoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListaDeDesejoToolStripMenuItem.Click
        MsgBox("Aguarde seu welletix ... em construção ", MsgBoxStyle.Information, "Ralvoro")
    End Sub

    Private Sub PlataformaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PlataformaToolStripMenuItem.Click
        MsgBox("Aguarde seu welletix ... em construção ", MsgBoxStyle.Information, "Ralvoro")
    End Sub

    Private Sub TipoDeItemToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TipoDeItemToolStripMenuItem.Click
        MsgBox("Aguarde seu welletix ... em construção ", MsgBoxStyle.Information, "Ralvoro")
    End Sub

    Private Sub ConfiguraçõesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ConfiguraçõesToolStripMenuItem.Click
        Configuracao.ShowDialog()
    End Sub

    Private Sub btnLimparFoto_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLimparFoto.Click
        ' The first image of ImageList1 serves as the empty-picture placeholder.
        Foto.Image = Me.ImageList1.Images(0)
    End Sub

    Private Sub LinkZenbeNix_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkZenbeNix.LinkClicked
        System.Diagnostics.Process.Start("http://www.developer.example")
    End Sub

    ''' <summary>
    ''' Runs on every close of the main form, whether from Esc, the menu or the window button. It
    ''' logs out of the service with errors ignored, and it never sets Cancel, so closing is not
    ''' blocked.
    ''' </summary>
    Private Sub Principal_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        Try
            Dim wsProxy As New wsWelletix.RalvoRo
            wsProxy.LogOut(IdLogIn.Text, "<service-key>")
            wsProxy.Dispose()

        Catch ex As Exception

        End Try

        ' A closing that Application.Exit raised needs no second Exit (Mono would raise it again).
        If e.CloseReason <> CloseReason.ApplicationExitCall Then Application.Exit()

    End Sub

    Private Sub btnAnunciar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAnunciar.Click
        System.Diagnostics.Process.Start("http://developer.example/Fale-Conosco.aspx")
    End Sub

    Private Sub ExportaçãoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExportaçãoToolStripMenuItem.Click
        SaveFileDialog2.ShowDialog()
    End Sub

    ''' <summary>
    ''' Pairs a display text with a value for list controls. ToString returns the text, so a
    ''' ComboBox or ListBox shows the text while Value stays readable from the selected item.
    ''' </summary>
    Public Class MyListItem
        Private mText As String
        Private mValue As String

        Public Sub New(ByVal pText As String, ByVal pValue As String)
            mText = pText
            mValue = pValue
        End Sub

        Public ReadOnly Property Text() As String
            Get
                Return mText
            End Get
        End Property

        Public ReadOnly Property Value() As String
            Get
                Return mValue
            End Get
        End Property

        Public Overrides Function ToString() As String
            Return mText
        End Function
    End Class
End Class
