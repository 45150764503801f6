' Shows the games stored in an Access (.mdb) database beside the executable, with a three-level
' tree of platform, item type and title, and a detail panel for one record. On load the form
' builds the connection string, clears the panel, fills the tree and shows the first record that
' matches the filters. Every record display goes through PesquisaRegistro, which reads one row by
' its code and fills the labels and the picture. Tree double-clicks and the four navigation
' buttons only find a code and pass it on; the buttons use the current code in CodGame plus the
' title, platform and item-type filters. Each query opens and closes its own connection from
' sConn, so sConn must be set in Slide_Load before any of them runs.
Imports System.Data.OleDb
Imports System.IO

Public Class Slide
    ''' <summary>
    ''' Connection string used by every query in the form; it stays Nothing until Slide_Load assigns
    ''' it.
    ''' </summary>
    Public sConn As String
    Private Sub Slide_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '=================================================================================
        '======================== Abrindo a conexão com o banco de dados ==============================================
        sConn = Application.ExecutablePath.ToLower.Replace(".exe", ".mdb")
        ' The database is expected beside the executable with the same name and an .mdb extension,
        ' for example "C:\Jogos\Welletix.exe" becomes "c:\jogos\welletix.mdb". The whole path is
        ' lowercased first, so an upper-case ".EXE" is also replaced.
        sConn = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & sConn & ";Persist Security Info=False;"

        '===================================================================================================================


        LimpaFormulario()
        ' The tree must be built only after sConn is set, because each loader opens its own
        ' connection from it.
        CarregaTreeview()
        ' Called with Nothing for both arguments, which the handler never reads; it shows the
        ' lowest-code record matching whatever the filter controls hold when the form loads.
        btnprimeiro_Click(Nothing, Nothing)
    End Sub
#Region "TREEVIEW"
    ''' <summary>
    ''' Rebuilds the whole tree from scratch. The root must end up as Nodes(0), because the loaders
    ''' below reach the child nodes by position from it.
    ''' </summary>
    Private Sub CarregaTreeview()

        ' Redrawing is suspended while every node of all three levels is added, and resumes at
        ' EndUpdate.
        TreeView.BeginUpdate()

        ' Limpa todos os Nós
        TreeView.Nodes.Clear()

        ' Seta as imagens
        TreeView.ImageList = ImageList

        ' Adiciona o nó raiz
        Dim mParentNode As New TreeNode
        mParentNode.Text = "Welletix Explorer ( games ) "
        mParentNode.ImageIndex = 24
        mParentNode.SelectedImageIndex = 24

        ' Adiciona o nó raiz na TreeView
        TreeView.Nodes.Add(mParentNode)

        ' Carrega as plataformas, tipos e itens
        CarregaPlataforma()

        ' Finaliza a atualização

        TreeView.EndUpdate()


        '================================================================
        ' Expande o nó raiz
        TreeView.Nodes(0).Expand()

    End Sub
    ''' <summary>
    ''' Adds one node per distinct platform under the root. For each one it calls CarregaTipoItem
    ''' with the loop counter as that node's position under the root; this matches only because the
    ''' root was just cleared and nodes are added in row order.
    ''' </summary>
    Private Sub CarregaPlataforma()

        Dim bdCon As New System.Data.OleDb.OleDbConnection(sConn)
        ' Open is outside the Try, so if the database cannot be opened the exception goes to the
        ' caller instead of the message box below.
        bdCon.Open()

        Dim bdCmd As New System.Data.OleDb.OleDbCommand("Select distinct [Plataforma] from Game", bdCon)

        Dim dt1 As New System.Data.DataTable
        Dim bdAdapter As New OleDbDataAdapter(bdCmd)
        Try
            bdAdapter.Fill(dt1)

            Dim i As Integer
            For i = 0 To (dt1.Rows.Count - 1)
                ' Laço de repetição para preencher porgressivamente
                Dim Filho As New TreeNode
                ' A failure on one row shows a message and the loop goes on with the next row.
                Try
                    Filho.Text = NullToEmpty(dt1.Rows(i)("Plataforma"))
                    Filho.ImageIndex = 2
                    Filho.SelectedImageIndex = 1
                    TreeView.Nodes(0).Nodes.Add(Filho)

                    ' Runs while this method's connection is still open, so connections nest three
                    ' deep during the load.
                    CarregaTipoItem(NullToEmpty(dt1.Rows(i)("Plataforma")), i)
                Catch ex As Exception
                    MsgBox(ex.Message, vbCritical, "ralvoro")
                Finally
                    Filho = Nothing
                End Try
            Next
        Catch ex As Exception
            MsgBox(ex.Message, vbCritical, "Ralvoro")
        Finally

            bdCon.Close()
            bdAdapter.Dispose()
            bdCmd.Dispose()
            bdCon.Dispose()
            dt1.Dispose()

        End Try

    End Sub
    ''' <summary>
    ''' Adds the distinct item types of one platform under the platform node at position Indice,
    ''' then fills each type through CarregaItem, again passing the loop counter as the node's
    ''' position.
    ''' </summary>
    Private Sub CarregaTipoItem(ByVal Plataforma As String, ByVal Indice As Integer)

        Dim bdCon As New System.Data.OleDb.OleDbConnection(sConn)
        bdCon.Open()
        Dim bdCmd As New System.Data.OleDb.OleDbCommand("Select distinct [TipoItem] from Game where [plataforma] = ? ", bdCon)
        ' OLE DB binds "?" placeholders by the order in which parameters are added; the name given
        ' here plays no part in the matching.
        bdCmd.Parameters.AddWithValue("@Plataforma", Plataforma)
        Dim dt1 As New System.Data.DataTable
        Dim bdAdapter As New OleDbDataAdapter(bdCmd)
        Try
            bdAdapter.Fill(dt1)

            Dim i As Integer
            For i = 0 To (dt1.Rows.Count - 1)
                ' Laço de repetição para preencher porgressivamente
                Dim Filho As New TreeNode
                Try
                    Filho.Text = NullToEmpty(dt1.Rows(i)("TipoItem"))
                    Filho.ImageIndex = 2
                    Filho.SelectedImageIndex = 1
                    TreeView.Nodes(0).Nodes(Indice).Nodes.Add(Filho)

                    CarregaItem(Plataforma, NullToEmpty(dt1.Rows(i)("TipoItem")), Indice, i)
                Catch ex As Exception
                    MsgBox(ex.Message, vbCritical, "ralvoro")
                Finally
                    Filho = Nothing
                End Try
            Next
        Catch ex As Exception
            MsgBox(ex.Message, vbCritical, "Ralvoro")
        Finally

            bdCon.Close()
            bdAdapter.Dispose()
            bdCmd.Dispose()
            bdCon.Dispose()
            dt1.Dispose()

        End Try

    End Sub
    ''' <summary>
    ''' Adds one leaf per game of the given platform and item type, sorted by title, under the node
    ''' at Nodes(Indice).Nodes(Indice2).
    ''' </summary>
    Private Sub CarregaItem(ByVal Plataforma As String, ByVal TipoItem As String, ByVal Indice As Integer, ByVal Indice2 As Integer)

        Dim bdCon As New System.Data.OleDb.OleDbConnection(sConn)
        bdCon.Open()
        Dim bdCmd As New System.Data.OleDb.OleDbCommand("Select [CodGame] , [Titulo] from Game where [plataforma] = ? and [TipoItem] = ? order by titulo ", bdCon)
        bdCmd.Parameters.AddWithValue("@Plataforma", Plataforma)
        bdCmd.Parameters.AddWithValue("@TipoItem", TipoItem)
        Dim dt1 As New System.Data.DataTable
        Dim bdAdapter As New OleDbDataAdapter(bdCmd)
        Try
            bdAdapter.Fill(dt1)

            Dim i As Integer
            For i = 0 To (dt1.Rows.Count - 1)
                ' Laço de repetição para preencher porgressivamente
                Dim Filho As New TreeNode
                Try
                    ' Long titles are cut for the tree: a 50-character title becomes its first 44
                    ' characters plus "..." (47 in all), while a title of exactly 45 characters is
                    ' kept whole.
                    If dt1.Rows(i)("Titulo").ToString.Length > 45 Then
                        Filho.Text = dt1.Rows(i)("Titulo").ToString.Substring(0, 44) & "..."
                    Else
                        Filho.Text = dt1.Rows(i)("Titulo").ToString
                    End If
                    Filho.ImageIndex = 26
                    Filho.SelectedImageIndex = 26
                    ' The record code is kept in Tag, and the tooltip "Item" marks the node as a
                    ' record; TreeView_NodeMouseDoubleClick checks both.
                    Filho.Tag = dt1.Rows(i)("CodGame")
                    Filho.ToolTipText = "Item"

                    TreeView.Nodes(0).Nodes(Indice).Nodes(Indice2).Nodes.Add(Filho)
                Catch ex As Exception
                    MsgBox(ex.Message, vbCritical, "ralvoro")
                Finally
                    Filho = Nothing
                End Try
            Next
        Catch ex As Exception
            MsgBox(ex.Message, vbCritical, "Ralvoro")
        Finally

            bdCon.Close()
            bdAdapter.Dispose()
            bdCmd.Dispose()
            bdCon.Dispose()
            dt1.Dispose()

        End Try

    End Sub
#End Region
    ''' <summary>
    ''' Turns DBNull into "". Any other value is returned through Visual Basic's late-bound
    ''' conversion to String, so the number 7 comes back as "7".
    ''' </summary>
    Private Function NullToEmpty(ByVal Valor As Object) As String
        If IsDBNull(Valor) Then
            Return ""
        Else
            Return Valor
        End If
    End Function
    ''' <summary>
    ''' Turns DBNull or an empty string into "0". PesquisaRegistro passes it NullToEmpty output, so
    ''' a null value arrives as "" and still becomes "0".
    ''' </summary>
    Private Function NullToZero(ByVal Valor As Object) As String
        If IsDBNull(Valor) Then
            Return "0"
        Else
            If Valor = "" Then Return "0"
            Return Valor
        End If
    End Function
    ''' <summary>
    ''' Puts the detail panel back to its empty state: the first picture of ImageList1 and blank
    ''' labels. CodGame becomes "0", so after a reset Anterior and Proxima search relative to code
    ''' 0.
    ''' </summary>
    Private Sub LimpaFormulario()

        Foto.Image = ImageList1.Images(0)
        GroupBox1.Text = "Detalhe do Item"

        Titulo.Text = ""
        valor.Text = ""
        Local.Text = ""
        Tipo.Text = ""
        Descricao.Text = ""
        Data.Text = ""
        Caixa.Text = ""
        Manual.Text = ""
        Original.Text = ""
        ' Val of this text is the current code used by the previous and next buttons.
        CodGame.Text = 0


    End Sub
    ''' <summary>
    ''' Shows the record with code Cod. Callers pass a string or a Tag object that is converted to
    ''' Integer, for example "12" becomes 12. The form is cleared first, so if no row matches, the
    ''' blank panel stays.
    ''' </summary>
    Public Sub PesquisaRegistro(ByVal Cod As Integer)

        GC.Collect()
        GC.WaitForPendingFinalizers()

        LimpaFormulario()

        Dim dt As New System.Data.DataTable
        Dim bdCon As New System.Data.OleDb.OleDbConnection(sConn)
        bdCon.Open()
        ' The code goes into the SQL text itself: Cod 12 gives "... where Codgame = 12".
        Dim bdCmd As New System.Data.OleDb.OleDbCommand("Select * from Game where Codgame = " & Cod, bdCon)
        Dim bdAdapter As New OleDbDataAdapter(bdCmd)
        Try
            bdAdapter.Fill(dt)
            If dt.Rows.Count > 0 Then

                CodGame.Text = NullToEmpty(dt.Rows(0)("Codgame"))
                GroupBox1.Text = "Detalhe do Item #" & NullToEmpty(dt.Rows(0)("Codgame"))
                Tipo.Text = NullToEmpty(dt.Rows(0)("Plataforma")) & " / " & NullToEmpty(dt.Rows(0)("TipoItem"))
                Data.Text = NullToEmpty(dt.Rows(0)("data"))
                Titulo.Text = NullToEmpty(dt.Rows(0)("Titulo"))
                Descricao.Text = NullToEmpty(dt.Rows(0)("Descricao"))
                ' Joins up to three location fields and leaves out empty ones: "Estante", "B" and
                ' a null Local3 give "Estante / B".
                Local.Text = NullToEmpty(dt.Rows(0)("Local")) & IIf(NullToEmpty(dt.Rows(0)("Local2")) <> "", " / " & NullToEmpty(dt.Rows(0)("Local2")), "") & IIf(NullToEmpty(dt.Rows(0)("Local3")) <> "", " / " & NullToEmpty(dt.Rows(0)("Local3")), "")
                ' A null value turns into "" and then "0". A dot becomes a comma before
                ' FormatNumber, so "12.5" is passed as "12,5"; FormatNumber parses and formats it
                ' with two decimals under the current culture.
                valor.Text = FormatNumber(NullToZero(NullToEmpty(dt.Rows(0)("valor"))).Replace(".", ","), 2)
                ' Only the exact text "1" shows "Sim"; null, "0" or any other value shows "Não".
                ' The same rule applies to Manual and Original below.
                If NullToEmpty(dt.Rows(0)("Caixa")) = "1" Then
                    Caixa.Text = "Sim"
                Else
                    Caixa.Text = "Não"
                End If
                If NullToEmpty(dt.Rows(0)("Manual")) = "1" Then
                    Manual.Text = "Sim"
                Else
                    Manual.Text = "Não"
                End If
                If NullToEmpty(dt.Rows(0)("Original")) = "1" Then
                    Original.Text = "Sim"
                Else
                    Original.Text = "Não"
                End If


                Dim buf As Byte()
                Dim oStream As New MemoryStream

                ' The Foto column holds the stored image bytes, which are copied into a memory
                ' stream for decoding.
                If Not IsDBNull(dt.Rows(0)("Foto")) Then
                    buf = dt.Rows(0)("Foto")
                    For Each bt As Byte In buf
                        oStream.WriteByte(bt)
                    Next
                    ' Without going back to position 0, the stream would sit at its end and
                    ' FromStream would have no bytes to read.
                    oStream.Position = 0
                    ' A copy, so the picture does not depend on the stream disposed below.
                    Foto.Image = New Bitmap(System.Drawing.Image.FromStream(oStream))

                    ' Zoom and Save are enabled only while a stored picture is shown, so
                    ' btnSave_Click always has a real image to copy.
                    btnZoom.Enabled = True
                    btnSave.Enabled = True
                Else
                    btnZoom.Enabled = False
                    btnSave.Enabled = False
                    Foto.Image = ImageList1.Images(0)
                End If

                buf = Nothing

                oStream.Dispose()

            Else
                ' The panel stays cleared and CodGame stays "0".
                MsgBox("nenhum registro encontrado", vbCritical, "RalvoRo")
            End If
        Catch ex As Exception
            MsgBox(ex.Message, vbCritical, "Ralvoro")
        Finally
            bdCon.Close()
            bdAdapter.Dispose()
            bdCmd.Dispose()
            bdCon.Dispose()
            dt.Dispose()
        End Try

    End Sub

    ''' <summary>
    ''' Only record leaves carry a code in Tag; double-clicks on the root, platform or type nodes do
    ''' nothing.
    ''' </summary>
    Private Sub TreeView_NodeMouseDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.TreeNodeMouseClickEventArgs) Handles TreeView.NodeMouseDoubleClick
        If e.Node.ToolTipText = "Item" Then
            PesquisaRegistro(e.Node.Tag)
        End If
    End Sub

    Private Sub btnSair_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSair.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Moves to the previous record. The query ends up with the highest code below the current one
    ''' that also matches the title, platform and item-type filters.
    ''' </summary>
    Private Sub btnAnterior_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAnterior.Click
        Dim dt As New System.Data.DataTable
        Dim bdCon As New System.Data.OleDb.OleDbConnection(sConn)
        bdCon.Open()
        Dim Parametros As New List(Of Object)
        Dim SQL As String = "Select top 1 [Codgame] from Game where [Codgame] < ? and [titulo] like ?  "
        ' Parameters are added in the same order as their "?" placeholders: current code, title
        ' pattern, then the optional platform and item type. Val gives 0 for an empty or cleared
        ' form.
        Parametros.Add(Val(CodGame.Text))
        ' Surrounding % signs make this a "contains" match; an empty filter gives "%%", which
        ' matches any non-null title. A typed apostrophe is searched as ´.
        Parametros.Add("%" & TituloFiltro.Text.Replace("'", "´") & "%")

        If PlataformaFiltro.SelectedIndex <> -1 AndAlso PlataformaFiltro.SelectedItem <> "-- Todos --" Then
            SQL &= " and [plataforma] = ?"
            Parametros.Add(PlataformaFiltro.SelectedItem)
        End If

        If TipoItemFiltro.SelectedIndex <> -1 AndAlso TipoItemFiltro.SelectedItem <> "-- Todos --" Then
            SQL &= " and [TipoItem] = ?"
            Parametros.Add(TipoItemFiltro.SelectedItem)
        End If

        ' The highest code below the current one comes first.
        SQL &= " order by Codgame desc "

        Dim bdCmd As New System.Data.OleDb.OleDbCommand(SQL, bdCon)
        For Each Parametro As Object In Parametros
            ' Every parameter is named "?"; only the order of addition links it to its
            ' placeholder.
            bdCmd.Parameters.AddWithValue("?", Parametro)
        Next
        Dim bdAdapter As New OleDbDataAdapter(bdCmd)
        Try
            bdAdapter.Fill(dt)
            If dt.Rows.Count > 0 Then
                PesquisaRegistro(NullToEmpty(dt.Rows(0)("Codgame")))

            Else
                ' When nothing matches, the record on screen stays as it was.
                MsgBox("Não há mais itens para ser exibidos", vbCritical, "RalvoRo")
            End If
        Catch ex As Exception
            MsgBox(ex.Message, vbCritical, "Ralvoro")
        Finally
            bdCon.Close()
            bdAdapter.Dispose()
            bdCmd.Dispose()
            bdCon.Dispose()
            dt.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Moves to the next record, the lowest code above the current one under the same filters, by
    ''' sorting in ascending order.
    ''' </summary>
    Private Sub btnProxima_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnProxima.Click
        Dim dt As New System.Data.DataTable
        Dim bdCon As New System.Data.OleDb.OleDbConnection(sConn)
        bdCon.Open()
        Dim Parametros As New List(Of Object)
        Dim SQL As String = "Select top 1 [Codgame] from Game where [Codgame] > ? and [titulo] like ?  "
        Parametros.Add(Val(CodGame.Text))
        Parametros.Add("%" & TituloFiltro.Text.Replace("'", "´") & "%")
        If PlataformaFiltro.SelectedIndex <> -1 AndAlso PlataformaFiltro.SelectedItem <> "-- Todos --" Then
            SQL &= " and [plataforma] = ?"
            Parametros.Add(PlataformaFiltro.SelectedItem)
        End If

        If TipoItemFiltro.SelectedIndex <> -1 AndAlso TipoItemFiltro.SelectedItem <> "-- Todos --" Then
            SQL &= " and [TipoItem] = ?"
            Parametros.Add(TipoItemFiltro.SelectedItem)
        End If
        SQL &= " order by Codgame  "

        Dim bdCmd As New System.Data.OleDb.OleDbCommand(SQL, bdCon)
        For Each Parametro As Object In Parametros
            bdCmd.Parameters.AddWithValue("?", Parametro)
        Next
        Dim bdAdapter As New OleDbDataAdapter(bdCmd)
        Try
            bdAdapter.Fill(dt)
            If dt.Rows.Count > 0 Then
                PesquisaRegistro(NullToEmpty(dt.Rows(0)("Codgame")))

            Else
                MsgBox("Não há mais itens para ser exibidos", vbCritical, "RalvoRo")
            End If
        Catch ex As Exception
            MsgBox(ex.Message, vbCritical, "Ralvoro")
        Finally
            bdCon.Close()
            bdAdapter.Dispose()
            bdCmd.Dispose()
            bdCon.Dispose()
            dt.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Moves to the last record. The current code is ignored: it takes the highest code among all
    ''' records that match the filters.
    ''' </summary>
    Private Sub btnUltimo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUltimo.Click
        Dim dt As New System.Data.DataTable
        Dim bdCon As New System.Data.OleDb.OleDbConnection(sConn)
        bdCon.Open()
        Dim Parametros As New List(Of Object)
        Dim SQL As String = "Select top 1 [Codgame] from Game where  [titulo] like ?  "
        Parametros.Add("%" & TituloFiltro.Text.Replace("'", "´") & "%")
        If PlataformaFiltro.SelectedIndex <> -1 AndAlso PlataformaFiltro.SelectedItem <> "-- Todos --" Then
            SQL &= " and [plataforma] = ?"
            Parametros.Add(PlataformaFiltro.SelectedItem)
        End If

        If TipoItemFiltro.SelectedIndex <> -1 AndAlso TipoItemFiltro.SelectedItem <> "-- Todos --" Then
            SQL &= " and [TipoItem] = ?"
            Parametros.Add(TipoItemFiltro.SelectedItem)
        End If

        SQL &= " order by Codgame desc "

        Dim bdCmd As New System.Data.OleDb.OleDbCommand(SQL, bdCon)
        For Each Parametro As Object In Parametros
            bdCmd.Parameters.AddWithValue("?", Parametro)
        Next
        Dim bdAdapter As New OleDbDataAdapter(bdCmd)
        Try
            bdAdapter.Fill(dt)
            If dt.Rows.Count > 0 Then
                PesquisaRegistro(NullToEmpty(dt.Rows(0)("Codgame")))

            Else
                MsgBox("Não há mais itens para ser exibidos", vbCritical, "RalvoRo")
            End If
        Catch ex As Exception
            MsgBox(ex.Message, vbCritical, "Ralvoro")
        Finally
            bdCon.Close()
            bdAdapter.Dispose()
            bdCmd.Dispose()
            bdCon.Dispose()
            dt.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Moves to the first record, the lowest code matching the filters. It also runs on load and
    ''' when Enter is pressed.
    ''' </summary>
    Private Sub btnprimeiro_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnprimeiro.Click
        Dim dt As New System.Data.DataTable
        Dim bdCon As New System.Data.OleDb.OleDbConnection(sConn)
        bdCon.Open()
        Dim Parametros As New List(Of Object)
        Dim SQL As String = "Select top 1 [Codgame] from Game where  [titulo] like ?   "
        Parametros.Add("%" & TituloFiltro.Text.Replace("'", "´") & "%")
        If PlataformaFiltro.SelectedIndex <> -1 AndAlso PlataformaFiltro.SelectedItem <> "-- Todos --" Then
            SQL &= " and [plataforma] = ?"
            Parametros.Add(PlataformaFiltro.SelectedItem)
        End If

        If TipoItemFiltro.SelectedIndex <> -1 AndAlso TipoItemFiltro.SelectedItem <> "-- Todos --" Then
            SQL &= " and [TipoItem] = ?"
            Parametros.Add(TipoItemFiltro.SelectedItem)
        End If
        SQL &= " order by Codgame  "

        Dim bdCmd As New System.Data.OleDb.OleDbCommand(SQL, bdCon)
        For Each Parametro As Object In Parametros
            bdCmd.Parameters.AddWithValue("?", Parametro)
        Next
        Dim bdAdapter As New OleDbDataAdapter(bdCmd)
        Try
            bdAdapter.Fill(dt)
            If dt.Rows.Count > 0 Then
                PesquisaRegistro(NullToEmpty(dt.Rows(0)("Codgame")))

            Else
                MsgBox("Não há mais itens para ser exibidos", vbCritical, "RalvoRo")
            End If
        Catch ex As Exception
            MsgBox(ex.Message, vbCritical, "Ralvoro")
        Finally
            bdCon.Close()
            bdAdapter.Dispose()
            bdCmd.Dispose()
            bdCon.Dispose()
            dt.Dispose()
        End Try
    End Sub

    Private Sub Slide_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then
            'Se a tecla apertada for o ESC, fechar o formulario
            Me.Close()
        End If


        ' Pressing Enter starts again from the first record, so a filter typed in takes effect on
        ' the next key press.
        If e.KeyCode = Keys.Enter Then
            btnprimeiro_Click(Nothing, Nothing)
        End If
    End Sub

    ''' <summary>
    ''' Passes the same Image object that is shown on this form, not a copy, and opens the window
    ''' modally, so this form waits until it closes.
    ''' </summary>
    Private Sub btnZoom_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnZoom.Click
        frmFoto.iFoto.Image = Foto.Image
        frmFoto.Text = "Foto de " & Titulo.Text
        frmFoto.ShowDialog()
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click

        ' Suggests the title as the file name with hyphens for spaces: "Super Game 2" becomes
        ' "Super-Game-2.jpg".
        SaveFileDialog1.FileName = Titulo.Text.Replace(" ", "-") & ".jpg"
        If SaveFileDialog1.ShowDialog() = DialogResult.OK Then
            ' The picture is saved from a new Bitmap copy. The file is always written as JPEG,
            ' whatever format was stored.
            Using Copia As New Bitmap(Foto.Image)
                Copia.Save(SaveFileDialog1.FileName, System.Drawing.Imaging.ImageFormat.Jpeg)
            End Using
        End If
    End Sub
End Class
