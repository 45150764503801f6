' Browses a game collection stored in an Access database beside the executable, reading it through
' OLE DB. On load the form builds the connection string, clears the detail panel, fills a
' three-level tree (platform, item type, title) and shows the first record that matches the
' filters. Double-clicking a title node, or using the first, previous, next and last buttons,
' resolves a game code that PesquisaRegistro loads into the labels and picture box. Previous and
' next use the code held in codgame.Text as their cursor. They combine the title, platform and
' item-type filters with the clause that RetornaFiltros builds. Every query method opens, closes
' and disposes its own connection.
Imports System.Data.OleDb

Public Class WelletixExplorer
    ''' <summary>
    ''' Connection string used by every query method. Load sets it before anything else runs, so any
    ''' query made earlier would have no database path.
    ''' </summary>
    Public sConn As String

    Private Sub WelletixExplorer_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'carrega Conexao geral com o BD
        ' Conexcao Com o Banco de dados 
        sConn = Application.ExecutablePath
        ' The database is expected beside the executable with the same name. Example:
        ' C:\Jogos\Welletix.exe becomes c:\jogos\welletix.mdb. The whole path is lowercased and every
        ' ".exe" in it is replaced.
        sConn = sConn.ToLower.Replace(".exe", ".mdb")
        ' Jet 4.0 is the OLE DB provider for .mdb files. It has no 64-bit build, so Open only
        ' succeeds when the process runs as 32-bit.
        sConn = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & sConn & ";" & "Persist Security Info=False;"


        'Limpa Formulario
        Call LimpaFormulario()

        'carrega Tree
        call CarregaTreeview()


        ' Reuses the first-record handler, which ignores sender and e. At this point the filter
        ' controls still hold their initial states, so the record shown depends on them through
        ' RetornaFiltros.
        btnprimeiro_Click( Nothing, Nothing)

    End Sub

    ''' <summary>
    ''' Rebuilds the whole tree: one root, then platforms, item types and titles beneath it.
    ''' BeginUpdate and EndUpdate stop repainting while the many nodes are added.
    ''' </summary>
    Private Sub CarregaTreeview()
        'Carregando Dispositivos
        TreeView.BeginUpdate()
        TreeView.Nodes.Clear()
        ' Every ImageIndex set in the loaders below refers to images in this list.
        TreeView.ImageList = ImageList

        'valor raiz
        Dim node As New TreeNode()
        ' The root is always Nodes(0), and the loaders find their parents by index from it.
        node.Text = "Welletix Explorer ( games ) "
        node.ImageIndex = 24
        node.SelectedImageIndex = 24
        TreeView.Nodes.Add(node)

        'Carrega as Plataformas
        Call CarregaPlataforma()

        TreeView.EndUpdate()

        'expande o primeiro elemento
        TreeView.Nodes(0).Expand()
    End Sub

    ''' <summary>
    ''' Runs one query for the distinct platforms. For each one it appends a child to the root and
    ''' then loads that platform's item types. It passes iCont as the child's position, which holds
    ''' because Nodes.Clear left the root empty and children are added in row order.
    ''' </summary>
    Private Sub CarregaPlataforma()
        'carrega as Coleções de Software
        Dim Conn As New OleDbConnection(sConn)
        ' Open sits outside the Try, so a failure here goes to the caller instead of to the
        ' message box below.
        Conn.Open()
        Dim cmd As New OleDbCommand("Select distinct [Plataforma] from Game", Conn)
        Dim DT As New DataTable
        Dim DA As New OleDbDataAdapter(cmd)

        Try
            'Adicionando Colecoes 
            DA.Fill(DT)
            Dim iCont As Integer

            ' An empty result gives zero passes, leaving the root with no children.
            For iCont = 0 To DT.Rows.Count - 1
                Dim nodeFilho As New TreeNode()
                ' The per-row Try shows the error and moves on to the next platform, so one bad
                ' row does not stop the whole tree.
                Try
                    ' A NULL platform becomes a node with empty text.
                    nodeFilho.Text = NullToEmpty(DT.Rows(iCont)("Plataforma"))
                    nodeFilho.ImageIndex = 2
                    nodeFilho.SelectedImageIndex = 1
                    TreeView.Nodes(0).Nodes.Add(nodeFilho)

                    ' The nested loaders open further connections to the same file while this one
                    ' is still open.
                    CarregaTipoItem(NullToEmpty(DT.Rows(iCont)("Plataforma")), iCont)

                Catch ex As Exception
                    MsgBox(ex.Message, MsgBoxStyle.Critical, "ralvoro")
                Finally
                    nodeFilho = Nothing
                End Try
            Next

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Ralvoro")
        Finally
            Conn.Close()
            DA.Dispose()
            cmd.Dispose()
            Conn.Dispose()
            DT.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Adds the distinct item types for one platform under the platform node at position Indice,
    ''' then loads each type's titles.
    ''' </summary>
    Private Sub CarregaTipoItem(ByVal Plataforma As String, ByVal Indice As Integer)
        'carrega as Coleções de Software
        Dim Conn As New OleDbConnection(sConn)
        Conn.Open()
        ' OLE DB binds ? placeholders by position, so the name given to AddWithValue has no
        ' effect. A NULL platform arrives here as "", and "= ?" does not match NULL, so such a
        ' node gets no children.
        Dim cmd As New OleDbCommand("Select distinct [TipoItem] from Game where [plataforma] = ? ", Conn)
        cmd.Parameters.AddWithValue("@Plataforma", Plataforma)
        Dim DT As New DataTable
        Dim DA As New OleDbDataAdapter(cmd)

        Try
            'Adicionando Colecoes 
            DA.Fill(DT)
            Dim iCont As Integer

            For iCont = 0 To DT.Rows.Count - 1
                Dim nodeFilho As New TreeNode()
                Try
                    nodeFilho.Text = NullToEmpty(DT.Rows(iCont)("TipoItem"))
                    nodeFilho.ImageIndex = 2
                    nodeFilho.SelectedImageIndex = 1
                    ' Nodes(Indice) exists because CarregaPlataforma adds the platform node before
                    ' it calls this method.
                    TreeView.Nodes(0).Nodes(Indice).Nodes.Add(nodeFilho)

                    CarregaItem(Plataforma, NullToEmpty(DT.Rows(iCont)("TipoItem")), Indice, iCont)

                Catch ex As Exception
                    MsgBox(ex.Message, MsgBoxStyle.Critical, "ralvoro")
                Finally
                    nodeFilho = Nothing
                End Try
            Next

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Ralvoro")
        Finally
            Conn.Close()
            DA.Dispose()
            cmd.Dispose()
            Conn.Dispose()
            DT.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Adds the titles for one platform and item type, sorted by title, as leaves under root, then
    ''' platform node Indice, then type node Indice2.
    ''' </summary>
    Private Sub CarregaItem(ByVal Plataforma As String, ByVal TipoItem As String, ByVal Indice As Integer, ByVal Indice2 As Integer)

        'carrega as Coleções de Software
        Dim Conn As New OleDbConnection(sConn)
        Conn.Open()
        ' The two placeholders take the parameters in the order they are added below: platform
        ' first, then item type.
        Dim cmd As New OleDbCommand("Select [CodGame] , [Titulo] from Game where [plataforma] = ? and [TipoItem] = ? order by titulo ", Conn)
        cmd.Parameters.AddWithValue("@Plataforma", Plataforma)
        cmd.Parameters.AddWithValue("@TipoItem", TipoItem)
        Dim DT As New DataTable
        Dim DA As New OleDbDataAdapter(cmd)

        Try
            'Adicionando Colecoes 
            DA.Fill(DT)
            Dim iCont As Integer

            For iCont = 0 To DT.Rows.Count - 1
                Dim nodeFilho As New TreeNode()
                Try
                    ' Titles longer than 35 characters are cut to 30 plus "...". A 40-character
                    ' title shows as 33 characters, while a 35-character title shows whole. A NULL
                    ' title's ToString gives empty text.
                    if DT.Rows(iCont)("Titulo").ToString.Length > 35 then
                        nodeFilho.Text = DT.Rows(iCont)("Titulo").ToString.Substring(0, 30) & "..."
                    else
                        nodeFilho.Text = DT.Rows(iCont)("Titulo").ToString
                    end if
                    nodeFilho.ImageIndex = 26
                    nodeFilho.SelectedImageIndex = 26
                    ' The game code rides on the node, and the double-click handler passes it to
                    ' PesquisaRegistro.
                    nodeFilho.Tag = DT.Rows(iCont)("CodGame")
                    ' The exact text "Item" marks a leaf. The double-click handler checks it to
                    ' tell titles from platform and type nodes.
                    nodeFilho.ToolTipText = "Item"
                    TreeView.Nodes(0).Nodes(Indice).Nodes(Indice2).Nodes.Add(nodeFilho)
                Catch ex As Exception
                    MsgBox(ex.Message, MsgBoxStyle.Critical, "ralvoro")
                Finally
                    nodeFilho = Nothing
                End Try
            Next

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Ralvoro")
        Finally
            Conn.Close()
            DA.Dispose()
            cmd.Dispose()
            Conn.Dispose()
            DT.Dispose()
        End Try

    End Sub 
    ''' <summary>
    ''' Returns "" for DBNull. Any other value is returned through implicit conversion to String, so
    ''' the number 42 becomes "42".
    ''' </summary>
    Private Function NullToEmpty(ByVal Valor As Object) As String
        If IsDBNull(Valor) Then
            Return ""
        End If

        Return Valor
    End Function

    ''' <summary>
    ''' Maps DBNull or "" to "0", and returns other values converted to String. Callers pass the
    ''' output of NullToEmpty, so here NULL arrives as "" and still yields "0".
    ''' </summary>
    Private Function NullToZero(ByVal Valor As Object) As String
        If IsDBNull(Valor) Then
            Return "0"
        End If

        If Valor = "" Then
            Return "0"
        End If

        Return Valor
    End Function


    ''' <summary>
    ''' Resets the detail panel to its empty state. Regiao, Raridade, the accessory flags after
    ''' Original, the location labels and CodUser are not reset here; PesquisaRegistro overwrites
    ''' them whenever it finds a row.
    ''' </summary>
    Private Sub LimpaFormulario()

        ' Image 0 of ImageList1 is the placeholder, and PesquisaRegistro uses it again for rows
        ' without a photo.
        Foto.Image = ImageList1.Images(0)

        GroupBox1.Text = "Detalhe do Item"

        Titulo.Text = ""
        valor.Text = ""
        Tipo.Text = ""
        Descricao.Text = ""
        Data.Text = ""

        Caixa.Text = ""
        Manual.Text = ""
        Original.Text = ""



        ' The integer 0 becomes the text "0". Navigation reads it with Val, so after a reset, next
        ' searches from code 0 upward.
        codgame.Text = 0
    End Sub

    ''' <summary>
    ''' Loads one game row by code into the detail panel. Callers pass a string or the node Tag,
    ''' which converts implicitly to Integer.
    ''' </summary>
    Public Sub PesquisaRegistro(ByVal Cod As Integer)

        ' Runs a full collection and blocks until pending finalizers finish before each load.
        GC.Collect()
        GC.WaitForPendingFinalizers()

        Call LimpaFormulario()

        'carrega as Coleções de Software
        Dim Conn As New OleDbConnection(sConn)
        Conn.Open()
        ' Cod is typed Integer, so only digits are concatenated into the statement.
        Dim cmd As New OleDbCommand("Select * from Game where Codgame = " & Cod, Conn)
        Dim DT As New DataTable
        Dim DA As New OleDbDataAdapter(cmd)

        Try

            'Adicionando Colecoes 
            DA.Fill(DT)

            ' With zero rows, the panel stays in the cleared state from LimpaFormulario and a
            ' message is shown.
            If DT.Rows.Count > 0 Then
                codgame.Text = NullToEmpty(DT.Rows(0)("Codgame"))
                GroupBox1.Text = "Detalhe do Item #" & NullToEmpty(DT.Rows(0)("Codgame"))

                Tipo.Text = NullToEmpty(DT.Rows(0)("Plataforma")) & " / " & NullToEmpty(DT.Rows(0)("TipoItem"))
                Data.Text = NullToEmpty(DT.Rows(0)("data"))
                Titulo.Text = NullToEmpty(DT.Rows(0)("Titulo"))
                Descricao.Text = NullToEmpty(DT.Rows(0)("Descricao"))
                ' Shows "paid / value", each with two decimals. A NULL becomes "" and then "0",
                ' giving "0,00". Dots are turned into commas before FormatNumber parses the text
                ' with the current culture. Under a comma-decimal culture such as pt-BR, "12.5"
                ' becomes "12,5" and then "12,50".
                valor.Text = FormatNumber(NullToZero(NullToEmpty(DT.Rows(0)("valorPago"))).Replace(".", ","), 2) & " / " &  FormatNumber(NullToZero(NullToEmpty(DT.Rows(0)("valor"))).Replace(".", ","), 2) 
                

                'Original - 0 - Similar  1 - Original / 2 - Reprogramada  

                If NullToEmpty(DT.Rows(0)("Original")) = "1" Then
                    Original.Text = "Original"
                ElseIf NullToEmpty(DT.Rows(0)("Original")) = "2" Then
                    Original.Text = "Reprogramada"
                ElseIf NullToEmpty(DT.Rows(0)("Original")) = "0" Then
                    Original.Text = "Similar"
                Else
                    'Colocamos por padrão / migração do banco original 
                    Original.Text = "Similar"
                End If

                'Regiao - 1 - Brasil / 2 - EUA / 3 Japoa / 4 - PAL EUropa
                If NullToEmpty(DT.Rows(0)("Regiao")) = "1" Then
                    ' Region codes outside 1 to 4, including NULL, fall through to "BRA".
                    Regiao.Text = "BRA"
                ElseIf NullToEmpty(DT.Rows(0)("Regiao")) = "2" Then
                    Regiao.Text = "USA"
                ElseIf NullToEmpty(DT.Rows(0)("Regiao")) = "3" Then
                    Regiao.Text = "JAP"
                ElseIf NullToEmpty(DT.Rows(0)("Regiao")) = "4" Then
                    Regiao.Text = "PAL"
                Else
                    Regiao.Text = "BRA"
                End If


                'Avaliacao - de 0 a 5 estrelas 

                If NullToEmpty(DT.Rows(0)("Avaliacao")) = "0" Then
                    ' A rating of "0" and any unexpected or NULL rating both use the star_01
                    ' image.
                    PicAvaliacao.Image = My.Resources.star_01
                ElseIf NullToEmpty(DT.Rows(0)("Avaliacao")) = "1" Then
                    PicAvaliacao.Image = My.Resources.star_1
                ElseIf NullToEmpty(DT.Rows(0)("Avaliacao")) = "2" Then
                    PicAvaliacao.Image = My.Resources.star_2
                ElseIf NullToEmpty(DT.Rows(0)("Avaliacao")) = "3" Then
                    PicAvaliacao.Image = My.Resources.star_3
                ElseIf NullToEmpty(DT.Rows(0)("Avaliacao")) = "4" Then
                    PicAvaliacao.Image = My.Resources.star_4
                ElseIf NullToEmpty(DT.Rows(0)("Avaliacao")) = "5" Then
                    PicAvaliacao.Image = My.Resources.star_5
                Else
                    PicAvaliacao.Image = My.Resources.star_01
                End If

                Raridade.Text = NullToEmpty(DT.Rows(0)("Raridade"))

                ' Each accessory flag is stored as text. Only "1" shows "Sim", and anything else,
                ' NULL included, shows "Não". The same rule holds for all the flags below.
                If NullToEmpty(DT.Rows(0)("Caixa")) = "1" Then
                    Caixa.Text = "Sim"
                Else
                    Caixa.Text = "Não"
                End If

                If NullToEmpty(DT.Rows(0)("Manual")) = "1" Then
                    Manual.Text = "Sim"
                Else
                    Manual.Text = "Não"
                End If

                If NullToEmpty(DT.Rows(0)("Panfleto")) = "1" Then
                    Panfleto.Text = "Sim"
                Else
                    Panfleto.Text = "Não"
                End If
                If NullToEmpty(DT.Rows(0)("Poster")) = "1" Then
                    Poster.Text = "Sim"
                Else
                    Poster.Text = "Não"
                End If
                If NullToEmpty(DT.Rows(0)("Berco")) = "1" Then
                    Berco.Text = "Sim"
                Else
                    Berco.Text = "Não"
                End If
                If NullToEmpty(DT.Rows(0)("Duster")) = "1" Then
                    Duster.Text = "Sim"
                Else
                    Duster.Text = "Não"
                End If
                If NullToEmpty(DT.Rows(0)("Protetores")) = "1" Then
                    Protetores.Text = "Sim"
                Else
                    Protetores.Text = "Não"
                End If
                If NullToEmpty(DT.Rows(0)("CD")) = "1" Then
                    CD.Text = "Sim"
                Else
                    CD.Text = "Não"
                End If
                If NullToEmpty(DT.Rows(0)("Cartucho")) = "1" Then
                    Cartucho.Text = "Sim"
                Else
                    Cartucho.Text = "Não"
                End If
                If NullToEmpty(DT.Rows(0)("NF")) = "1" Then
                    NF.Text = "Sim"
                Else
                    NF.Text = "Não"
                End If
                If NullToEmpty(DT.Rows(0)("Lacrado")) = "1" Then
                    Lacrado.Text = "Sim"
                Else
                    Lacrado.Text = "Não"
                End If

                ' The three location fields and CodUser are shown as stored, with NULL as empty
                ' text.
                local1.Text = NullToEmpty(DT.Rows(0)("Local"))
                local2.Text = NullToEmpty(DT.Rows(0)("Local2"))
                local3.Text = NullToEmpty(DT.Rows(0)("Local3"))
                CodUser.Text = NullToEmpty(DT.Rows(0)("CodUser"))

                'recuperando Foto 
                Dim Foto() As Byte
                ' The stream is created even when there is no photo, and it is disposed after
                ' either branch.
                Dim stream As New System.IO.MemoryStream
                If Not IsDBNull(DT.Rows(0)("Foto")) Then
                    Foto = DT.Rows(0)("Foto")
                    Dim B As Byte
                    ' Copies the stored bytes into the stream one at a time. Position is then
                    ' reset to 0 so that FromStream reads from the first byte.
                    For Each B In Foto
                        stream.WriteByte(B)
                    Next
                    stream.Position = 0
                    ' A copy, so the picture does not depend on the stream disposed below.
                    Me.Foto.Image = New Bitmap(Image.FromStream(stream))
                    ' Zoom and save are only enabled when a real photo was loaded, not the
                    ' placeholder.
                    btnZoom.Enabled = True
                    btnSave.Enabled = True
                Else
                    btnZoom.Enabled = False
                    btnSave.Enabled = False
                    Me.Foto.Image = ImageList1.Images(0)
                End If


                ' Erase sets the array variable to Nothing. Disposing the stream is fine because
                ' the displayed image is a separate Bitmap.
                Erase Foto
                stream.Dispose()

            Else
                MsgBox("nenhum registro encontrado", MsgBoxStyle.Critical, "RalvoRo")
            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Ralvoro")
        Finally
            Conn.Close()
            DA.Dispose()
            cmd.Dispose()
            Conn.Dispose()
            DT.Dispose()
        End Try

    End Sub


    ''' <summary>
    ''' Only leaves marked "Item" trigger a load. Platform and type nodes do nothing on
    ''' double-click.
    ''' </summary>
    Private Sub TreeView_NodeMouseDoubleClick(sender As Object, e As TreeNodeMouseClickEventArgs) Handles TreeView.NodeMouseDoubleClick
        If e.Node.ToolTipText = "Item" Then
            Call PesquisaRegistro(e.Node.Tag)
        End If
    End Sub
    Private Sub btnSair_Click(sender As Object, e As EventArgs) Handles btnSair.Click
        Call Me.Close()
    End Sub

    ''' <summary>
    ''' Finds the previous record: the highest code below the current one that passes every filter.
    ''' For example, with current code 17 and matching codes 3, 9 and 20, "top 1" with "order by
    ''' Codgame desc" picks 9.
    ''' </summary>
    Private Sub btnAnterior_Click(sender As Object, e As EventArgs) Handles btnAnterior.Click
        'recupera o Anterior Registro Com Filtro

        'carrega as Coleções de Software
        Dim Conn As New OleDbConnection(sConn)
        Conn.Open()
        Dim qrSQL As String
        Dim lParametros As New List(Of Object)
        ' Parameters are collected in the same order as the ? marks: code, title, then the
        ' optional platform and item type. RetornaFiltros inlines literal values and adds no
        ' placeholders, so the order stays aligned.
        qrSQL = "Select top 1 [Codgame] from Game where [Codgame] < ? and [titulo] like ?  "
        ' Val returns 0 for empty or non-numeric text, so previous then finds nothing and next
        ' starts from the lowest code.
        lParametros.Add(Val(codgame.Text))
        ' The % wildcards make this a substring match. An empty filter gives "%%", which matches
        ' every non-NULL title. Apostrophes typed in the filter are replaced by an acute accent
        ' before matching.
        lParametros.Add("%" & TituloFiltro.Text.Replace("'", "´") & "%")

        'Filtro de Tipo Plataforma
        If PlataformaFiltro.SelectedIndex <> -1 Then
            'Verifica se o Tipo de Item selecionado é todos , ou diferente ( a cada registro vai dar suporte a varios itens ao mesmo tempo !! por enquanto vai ser sequencial )
            If PlataformaFiltro.SelectedItem <> "-- Todos --" Then
                qrSQL = qrSQL & " and [plataforma] = ? "
                lParametros.Add(PlataformaFiltro.SelectedItem)
            End If
        End If

        'Filtro de Tipo Itens
        If TipoItemFiltro.SelectedIndex <> -1 Then
            'Verifica se o Tipo de Item selecionado é todos , ou diferente ( a cada registro vai dar suporte a varios itens ao mesmo tempo !! por enquanto vai ser sequencial )
            If TipoItemFiltro.SelectedItem <> "-- Todos --" Then
                qrSQL = qrSQL & " and [TipoItem] = ? "
                lParametros.Add(TipoItemFiltro.SelectedItem)
            End If
        End If

        ' The fragment always begins with " and (", so it can be appended straight after the
        ' existing WHERE conditions.
        qrSQL = qrSQL & RetornaFiltros()

        qrSQL = qrSQL & " order by Codgame desc "
        Dim cmd As New OleDbCommand(qrSQL, Conn)
        For Each lValor As Object In lParametros
            ' Binding is by position, so every parameter can share the name "?".
            cmd.Parameters.AddWithValue("?", lValor)
        Next
        Dim DT As New DataTable
        Dim DA As New OleDbDataAdapter(cmd)

        Try

            'Adicionando Colecoes 
            DA.Fill(DT)

            If DT.Rows.Count > 0 Then

                'verifica opcao antes de ir para proxima imagem 
                PesquisaRegistro(NullToEmpty(DT.Rows(0)("Codgame")))


                ' When chkLimpa is unchecked, the view jumps back to the first tab after each
                ' move.
                If chkLimpa.Checked = False Then
                    TabControl.SelectedIndex = 0
                End If

            Else

                ' No row means there are no more records in this direction under the current
                ' filters. The record already shown stays on screen.
                MsgBox("Não há mais itens para ser exibidos", MsgBoxStyle.Critical, "RalvoRo")
            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Ralvoro")
        Finally
            Conn.Close()
            DA.Dispose()
            cmd.Dispose()
            Conn.Dispose()
            DT.Dispose()
        End Try

    End Sub

    ''' <summary>
    ''' Mirror of previous: the lowest code above the current one. With current code 17 and matching
    ''' codes 3, 9 and 20, ascending order with "top 1" picks 20.
    ''' </summary>
    Private Sub btnProxima_Click(sender As Object, e As EventArgs) Handles btnProxima.Click

        'carrega as Coleções de Software
        Dim Conn As New OleDbConnection(sConn)
        Conn.Open()
        Dim qrSQL As String
        Dim lParametros As New List(Of Object)
        qrSQL = "Select top 1 [Codgame] from Game where [Codgame] > ? and [titulo] like ?  "
        lParametros.Add(Val(codgame.Text))
        lParametros.Add("%" & TituloFiltro.Text.Replace("'", "´") & "%")

        'Filtro de Tipo Plataforma
        If PlataformaFiltro.SelectedIndex <> -1 Then
            'Verifica se o Tipo de Item selecionado é todos , ou diferente ( a cada registro vai dar suporte a varios itens ao mesmo tempo !! por enquanto vai ser sequencial )
            If PlataformaFiltro.SelectedItem <> "-- Todos --" Then
                qrSQL = qrSQL & " and [plataforma] = ? "
                lParametros.Add(PlataformaFiltro.SelectedItem)
            End If
        End If


        'Filtro de Tipo Itens
        If TipoItemFiltro.SelectedIndex <> -1 Then
            'Verifica se o Tipo de Item selecionado é todos , ou diferente ( a cada registro vai dar suporte a varios itens ao mesmo tempo !! por enquanto vai ser sequencial )
            If TipoItemFiltro.SelectedItem <> "-- Todos --" Then
                qrSQL = qrSQL & " and [TipoItem] = ? "
                lParametros.Add(TipoItemFiltro.SelectedItem)
            End If
        End If

        qrSQL = qrSQL & RetornaFiltros()
       
        qrSQL = qrSQL & " order by Codgame  "

        Dim cmd As New OleDbCommand(qrSQL, Conn)
        For Each lValor As Object In lParametros
            cmd.Parameters.AddWithValue("?", lValor)
        Next
        Dim DT As New DataTable
        Dim DA As New OleDbDataAdapter(cmd)

        Try

            'Adicionando Colecoes 
            DA.Fill(DT)

            If DT.Rows.Count > 0 Then

                'verifica opcao antes de ir para proxima imagem 
                PesquisaRegistro(NullToEmpty(DT.Rows(0)("Codgame")))


                If chkLimpa.Checked = False Then
                    TabControl.SelectedIndex = 0
                End If
            Else

                MsgBox("Não há mais itens para ser exibidos", MsgBoxStyle.Critical, "RalvoRo")

            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Ralvoro")
        Finally
            Conn.Close()
            DA.Dispose()
            cmd.Dispose()
            Conn.Dispose()
            DT.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Ignores the current code and jumps to the highest code that passes the filters.
    ''' </summary>
    Private Sub btnUltimo_Click(sender As Object, e As EventArgs) Handles btnUltimo.Click

        'carrega as Coleções de Software
        Dim Conn As New OleDbConnection(sConn)
        Conn.Open()
        Dim qrSQL As String
        Dim lParametros As New List(Of Object)
        qrSQL = "Select top 1 [Codgame] from Game where  [titulo] like ?  "
        lParametros.Add("%" & TituloFiltro.Text.Replace("'", "´") & "%")

        'Filtro de Tipo Plataforma
        If PlataformaFiltro.SelectedIndex <> -1 Then
            'Verifica se o Tipo de Item selecionado é todos , ou diferente ( a cada registro vai dar suporte a varios itens ao mesmo tempo !! por enquanto vai ser sequencial )
            If PlataformaFiltro.SelectedItem <> "-- Todos --" Then
                qrSQL = qrSQL & " and [plataforma] = ? "
                lParametros.Add(PlataformaFiltro.SelectedItem)
            End If
        End If


        'Filtro de Tipo Itens
        If TipoItemFiltro.SelectedIndex <> -1 Then
            'Verifica se o Tipo de Item selecionado é todos , ou diferente ( a cada registro vai dar suporte a varios itens ao mesmo tempo !! por enquanto vai ser sequencial )
            If TipoItemFiltro.SelectedItem <> "-- Todos --" Then
                qrSQL = qrSQL & " and [TipoItem] = ? "
                lParametros.Add(TipoItemFiltro.SelectedItem)
            End If
        End If
        qrSQL = qrSQL & RetornaFiltros()

        qrSQL = qrSQL & " order by Codgame desc "
        Dim cmd As New OleDbCommand(qrSQL, Conn)
        For Each lValor As Object In lParametros
            cmd.Parameters.AddWithValue("?", lValor)
        Next
        Dim DT As New DataTable
        Dim DA As New OleDbDataAdapter(cmd)

        Try

            'Adicionando Colecoes 
            DA.Fill(DT)

            If DT.Rows.Count > 0 Then

                'verifica opcao antes de ir para proxima imagem 
                PesquisaRegistro(NullToEmpty(DT.Rows(0)("Codgame")))


                If chkLimpa.Checked = False Then
                    TabControl.SelectedIndex = 0
                End If

            Else

                MsgBox("Não há mais itens para ser exibidos", MsgBoxStyle.Critical, "RalvoRo")
            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Ralvoro")
        Finally
            Conn.Close()
            DA.Dispose()
            cmd.Dispose()
            Conn.Dispose()
            DT.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Ignores the current code and jumps to the lowest code that passes the filters. Load and the
    ''' Enter key also use it to apply the filters.
    ''' </summary>
    Private Sub btnprimeiro_Click(sender As Object, e As EventArgs) Handles btnprimeiro.Click
        'carrega as Coleções de Software
        Dim Conn As New OleDbConnection(sConn)
        Conn.Open()
        Dim qrSQL As String
        Dim lParametros As New List(Of Object)
        qrSQL = "Select top 1 [Codgame] from Game where  [titulo] like ?   "
        lParametros.Add("%" & TituloFiltro.Text.Replace("'", "´") & "%")

        'Filtro de Tipo Plataforma
        If PlataformaFiltro.SelectedIndex <> -1 Then
            'Verifica se o Tipo de Item selecionado é todos , ou diferente ( a cada registro vai dar suporte a varios itens ao mesmo tempo !! por enquanto vai ser sequencial )
            If PlataformaFiltro.SelectedItem <> "-- Todos --" Then
                qrSQL = qrSQL & " and [plataforma] = ? "
                lParametros.Add(PlataformaFiltro.SelectedItem)
            End If
        End If


        'Filtro de Tipo Itens
        If TipoItemFiltro.SelectedIndex <> -1 Then
            'Verifica se o Tipo de Item selecionado é todos , ou diferente ( a cada registro vai dar suporte a varios itens ao mesmo tempo !! por enquanto vai ser sequencial )
            If TipoItemFiltro.SelectedItem <> "-- Todos --" Then
                qrSQL = qrSQL & " and [TipoItem] = ? "
                lParametros.Add(TipoItemFiltro.SelectedItem)
            End If
        End If


        qrSQL = qrSQL & RetornaFiltros()
       
        qrSQL = qrSQL & " order by Codgame  "
        Dim cmd As New OleDbCommand(qrSQL, Conn)
        For Each lValor As Object In lParametros
            cmd.Parameters.AddWithValue("?", lValor)
        Next
        Dim DT As New DataTable
        Dim DA As New OleDbDataAdapter(cmd)

        Try

            'Adicionando Colecoes 
            DA.Fill(DT)

            If DT.Rows.Count > 0 Then

                'verifica opcao antes de ir para proxima imagem 
                PesquisaRegistro(NullToEmpty(DT.Rows(0)("Codgame")))


                If chkLimpa.Checked = False Then
                    TabControl.SelectedIndex = 0
                End If
            Else

                MsgBox("Não há mais itens para ser exibidos", MsgBoxStyle.Critical, "RalvoRo")

            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Ralvoro")
        Finally
            Conn.Close()
            DA.Dispose()
            cmd.Dispose()
            Conn.Dispose()
            DT.Dispose()
        End Try
    End Sub


    ''' <summary>
    ''' Builds the extra WHERE text from the filter controls, with values inlined as quoted
    ''' literals. It covers eleven accessory flags, and every flag is tested: a checked box requires
    ''' '1' and an unchecked box requires '0'. In AND mode with only Caixa checked, it matches rows
    ''' with Caixa '1' and the other ten flags '0'. In OR mode it matches rows with Caixa '1' or any
    ''' other flag '0'.
    ''' </summary>
    Private Function RetornaFiltros() As String

        Dim lQr As String
        Dim lOperador As String

        If optCriterio1.Checked Then
            lOperador = " or "
        Else
            lOperador = " and "
        End If

        lQr = ""
        lQr = lQr + " and ( "

        'Cartucho
        lQr = lQr + "  [Cartucho] = '" + IIf(chkCartucho.Checked, "1'", "0'")

        'Duster / slaves
        lQr = lQr + lOperador + " [Duster] = '" + IIf(chkDuster.Checked, "1'", "0'")

        'Protetores
        lQr = lQr + lOperador + "[Protetores] = '" + IIf(chkProtetores.Checked, "1'", "0'")

        'CD
        lQr = lQr + lOperador + "[Cd] = '" + IIf(chkCd.Checked, "1'", "0'")

        'Caixa
        lQr = lQr + lOperador + " [Caixa] = '" + IIf(chkCaixa.Checked, "1'", "0'")

        'Manual
        lQr = lQr + lOperador + " [Manual] = '" + IIf(chkManual.Checked, "1'", "0'")

        'Berco
        lQr = lQr + lOperador + " [Berco] = '" + IIf(chkBerco.Checked, "1'", "0'")

        'Panfleto 
        lQr = lQr + lOperador + " [Panfleto] = '" + IIf(chkPanfletos.Checked, "1'", "0'")

        ' poster
        lQr = lQr + lOperador + " [poster] = '" + IIf(chkPoster.Checked, "1'", "0'")

        'NF
        lQr = lQr + lOperador + " [NF] = '" + IIf(chkNF.Checked, "1'", "0'")

        'Lacrado
        lQr = lQr + lOperador + " [Lacrado] = '" + IIf(chkLacrado.Checked, "1'", "0'")

        ' The parentheses keep flags joined by OR from binding with the AND conditions before and
        ' after them.
        lQr = lQr & " ) "

        'Regiao
        If chkTodasRegioes.Checked = False Then

            ' The first checked option wins, tested in the order BRA, USA, JAP, PAL. If none is
            ' checked, code "1" is used.
            Dim lRegiao As String = "1"

            If BRA.Checked Then
                lRegiao = "1"
            ElseIf USA.Checked Then
                lRegiao = "2"
            ElseIf JAP.Checked Then
                lRegiao = "3"
            ElseIf PAL.Checked Then
                lRegiao = "4"
            Else
                lRegiao = "1"
            End If


            lQr = lQr & " and [regiao] = '" & lRegiao & "' "

        End If

        If chkTodosProcedencia.Checked = False Then

            ' The integer 0 initialises the string as "0". Codes are 1 for original, 2 for
            ' reprogrammed and 0 for similar, with "0" as the fallback.
            Dim lOriginal As String = 0
            If OptOriginal.Checked Then
                lOriginal = "1"
            ElseIf optReprogramado.Checked Then
                lOriginal = "2"
            ElseIf optSimilar.Checked Then
                lOriginal = "0"
            Else
                lOriginal = "0"
            End If


            ' Region and origin are compared as quoted text, in the same way PesquisaRegistro
            ' compares them to "1", "2" and so on.
            lQr = lQr & " and [Original] = '" & lOriginal & "' "

        End If

        Return lQr

    End Function

    ''' <summary>
    ''' The form receives keys pressed in child controls only when its KeyPreview is on. Escape
    ''' closes the form, and Enter reruns the first-record search with the current filters.
    ''' </summary>
    Private Sub WelletixExplorer_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then
            Call Close()
        End If

        If e.KeyCode = Keys.Enter Then
            btnprimeiro_Click(Nothing, Nothing)
        End If

    End Sub

    ''' <summary>
    ''' Hands the same Image object to frmFoto's default instance, not a copy, and shows it modally.
    ''' </summary>
    Private Sub btnZoom_Click(sender As Object, e As EventArgs) Handles btnZoom.Click
        frmFoto.iFoto.Image = Foto.Image
        frmFoto.Text = "Foto de " & Titulo.Text
        frmFoto.ShowDialog()
    End Sub

    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        'salvando a foto
        SaveFileDialog1.FileName = Titulo.Text.Replace(" ", "-") & ".jpg"
        If SaveFileDialog1.ShowDialog() = DialogResult.OK Then
            Try
                ' Always encodes as JPEG, whatever extension the user chooses.
                Foto.Image.Save(SaveFileDialog1.FileName, System.Drawing.Imaging.ImageFormat.Jpeg)
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical, "Ralvoro")
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Sets all eleven accessory checkboxes to the master box's state, and RetornaFiltros then
    ''' tests each one.
    ''' </summary>
    Private Sub chkTodosItens_CheckedChanged(sender As Object, e As EventArgs) Handles chkTodosItens.CheckedChanged
        If chkTodosItens.Checked Then
            chkManual.Checked = True
            chkProtetores.Checked = True
            chkCaixa.Checked = True
            chkCartucho.Checked = True
            chkCd.Checked = True
            chkNF.Checked = True
            chkBerco.Checked = True
            chkPanfletos.Checked = True
            chkPoster.Checked = True
            chkDuster.Checked = True
            chkLacrado.Checked = True
        Else
            chkManual.Checked = False
            chkProtetores.Checked = False
            chkCaixa.Checked = False
            chkCartucho.Checked = False
            chkCd.Checked = False
            chkNF.Checked = False
            chkBerco.Checked = False
            chkPanfletos.Checked = False
            chkPoster.Checked = False
            chkDuster.Checked = False
            chkLacrado.Checked = False
        End If

    End Sub

    ''' <summary>
    ''' Disabling the group only greys out the region options. RetornaFiltros skips the region
    ''' condition whenever this box is checked.
    ''' </summary>
    Private Sub chkTodasRegioes_CheckedChanged(sender As Object, e As EventArgs) Handles chkTodasRegioes.CheckedChanged
        If chkTodasRegioes.Checked Then
            gpRegiao.Enabled = false
        Else
            gpRegiao.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Same as regions: when checked, RetornaFiltros adds no origin condition, so the disabled
    ''' options are ignored.
    ''' </summary>
    Private Sub chkTodosProcedencia_CheckedChanged(sender As Object, e As EventArgs) Handles chkTodosProcedencia.CheckedChanged
        If chkTodosProcedencia.Checked Then
            gpProcedencia.Enabled = False
        Else
            gpProcedencia.Enabled = True
        End If

    End Sub
End Class
