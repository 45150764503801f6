' Builds a game-count report from a Jet database that sits beside the executable. On load the form
' builds the connection string, selects the first entry of both filter lists and runs the filter
' handler. That handler fills the per-platform grid, then calls Welletix for the
' platform-and-item-type grid and Count for the grand total. Each of the three opens its own
' connection from sConn and adds the same optional platform and item-type conditions as positional
' parameters.
Imports System.Data.OleDb

Public Class RelatorioDeWelletix

    ''' <summary>
    ''' Set only in the Load handler, which must run before any query method opens a connection with
    ''' it.
    ''' </summary>
    Public sConn As String

    Private Sub RelatorioDeWelletix_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim sDataSource As String = System.Windows.Forms.Application.ExecutablePath

        ' The database shares the executable's path with the extension swapped, so a program at
        ' C:\App\Jogos.exe reads c:\app\jogos.mdb; the whole path is lowercased first.
        sDataSource = sDataSource.ToLower().Replace(".exe", ".mdb")

        sConn = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & sDataSource & ";Persist Security Info=False;"

        ' Both lists need at least one item here, since index 0 on an empty list throws before any
        ' query runs.
        FiltroRelatorio.SelectedIndex = 0
        FiltroRelatorioItem.SelectedIndex = 0

        ' The handler never reads sender or e, so passing Nothing just runs the first report on
        ' load.
        btnFiltrorelatorio_Click(Nothing, Nothing)


    End Sub

    Private Sub btnFiltrorelatorio_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFiltrorelatorio.Click

        Dim oConn As New OleDbConnection(sConn)
        Dim sSQL As String
        Dim oData As DataTable
        Dim oAdp As OleDbDataAdapter
        Dim oComm As OleDbCommand
        Dim sPlataforma As String = Nothing
        Dim sTipoItem As String = Nothing

        oConn.Open()

        ' The [CodGame] <> 0 condition and both filters are repeated in Welletix and Count; keep all
        ' three queries alike so the grids and the grand total count the same rows.
        sSQL = " Select [Plataforma], count(1) as Total from [Game] where [CodGame] <> 0 "

        If FiltroRelatorio.SelectedIndex <> -1 Then
            If FiltroRelatorio.SelectedItem <> "-- Todos --" Then
                sSQL = sSQL & " and [plataforma] = ?"
                sPlataforma = CStr(FiltroRelatorio.SelectedItem)
            End If
        End If
        If FiltroRelatorioItem.SelectedIndex <> -1 Then
            If FiltroRelatorioItem.SelectedItem <> "-- Todos --" Then
                sSQL = sSQL & " and [TipoItem] = ?"
                sTipoItem = CStr(FiltroRelatorioItem.SelectedItem)
            End If
        End If

        ' Gives one row per platform whose Total counts the matching games.
        sSQL = sSQL & " group by [Plataforma] "

        oComm = New OleDbCommand(sSQL, oConn)
        ' OleDb binds "?" placeholders by position, so the platform value must be added before the
        ' item type, matching the order the conditions were appended.
        If sPlataforma IsNot Nothing Then oComm.Parameters.AddWithValue("?", sPlataforma)
        If sTipoItem IsNot Nothing Then oComm.Parameters.AddWithValue("?", sTipoItem)

        oData = New DataTable

        oAdp = New OleDbDataAdapter(oComm)

        Try

            oAdp.Fill(oData)
            gvrelatorio.DataSource = oData.DefaultView

        Catch ex As Exception

            MsgBox(ex.Message, MsgBoxStyle.Critical, "Ralvoro")

        Finally

            ' Runs on success and failure, so the connection is closed even when Fill raises and
            ' the message box is shown.
            oConn.Close()
            oAdp.Dispose()
            oComm.Dispose()
            oConn.Dispose()
            oData.Dispose()
        End Try


        ' These run whether or not the first grid loaded, each reporting its own errors.
        Welletix()
        Count()

    End Sub

    Private Sub Welletix()
        Dim oConn As New OleDbConnection(sConn)
        Dim sSQL As String
        Dim oData As DataTable
        Dim oAdp As OleDbDataAdapter
        Dim oComm As OleDbCommand
        Dim sPlataforma As String = Nothing
        Dim sTipoItem As String = Nothing


        oConn.Open()

        sSQL = " Select [Plataforma], [TipoItem], count(1) as Total from [Game] where [CodGame] <> 0 "

        If FiltroRelatorio.SelectedIndex <> -1 Then
            If FiltroRelatorio.SelectedItem <> "-- Todos --" Then
                sSQL = sSQL & " and [plataforma] = ?"
                sPlataforma = CStr(FiltroRelatorio.SelectedItem)
            End If
        End If
        If FiltroRelatorioItem.SelectedIndex <> -1 Then
            If FiltroRelatorioItem.SelectedItem <> "-- Todos --" Then
                sSQL = sSQL & " and [TipoItem] = ?"
                sTipoItem = CStr(FiltroRelatorioItem.SelectedItem)
            End If
        End If

        ' Sorting keeps every item type of one platform on adjacent rows.
        sSQL = sSQL & " group by [Plataforma],  [TipoItem] order by [Plataforma],  [TipoItem] "

        oComm = New OleDbCommand(sSQL, oConn)
        If sPlataforma IsNot Nothing Then oComm.Parameters.AddWithValue("?", sPlataforma)
        If sTipoItem IsNot Nothing Then oComm.Parameters.AddWithValue("?", sTipoItem)

        oData = New DataTable

        oAdp = New OleDbDataAdapter(oComm)

        Try

            oAdp.Fill(oData)
            gvWelletix.DataSource = oData.DefaultView

        Catch ex As Exception

            MsgBox(ex.Message, MsgBoxStyle.Critical, "Ralvoro")

        Finally

            oConn.Close()
            oAdp.Dispose()
            oComm.Dispose()
            oConn.Dispose()
            oData.Dispose()
        End Try

    End Sub

    Private Sub Count()
        Dim oConn As New OleDbConnection(sConn)
        Dim sSQL As String
        Dim oData As DataTable
        Dim oAdp As OleDbDataAdapter
        Dim oComm As OleDbCommand
        Dim sPlataforma As String = Nothing
        Dim sTipoItem As String = Nothing


        oConn.Open()

        sSQL = " Select count(1) as Total from [Game] where [CodGame] <> 0 "

        If FiltroRelatorio.SelectedIndex <> -1 Then
            If FiltroRelatorio.SelectedItem <> "-- Todos --" Then
                sSQL = sSQL & " and [plataforma] = ?"
                sPlataforma = CStr(FiltroRelatorio.SelectedItem)
            End If
        End If
        If FiltroRelatorioItem.SelectedIndex <> -1 Then
            If FiltroRelatorioItem.SelectedItem <> "-- Todos --" Then
                sSQL = sSQL & " and [TipoItem] = ?"
                sTipoItem = CStr(FiltroRelatorioItem.SelectedItem)
            End If
        End If

        ' Nothing is grouped here, so the aggregate returns exactly one row, with Total 0 when no
        ' game matches.
        sSQL = sSQL & "  "

        oComm = New OleDbCommand(sSQL, oConn)
        If sPlataforma IsNot Nothing Then oComm.Parameters.AddWithValue("?", sPlataforma)
        If sTipoItem IsNot Nothing Then oComm.Parameters.AddWithValue("?", sTipoItem)

        oData = New DataTable

        oAdp = New OleDbDataAdapter(oComm)

        Try

            oAdp.Fill(oData)

            Try
                ' Item(0) is the Total column, converted implicitly to text; if no row exists or
                ' the conversion fails, the inner handler shows "0" instead of the error box.
                total.Text = oData.Rows(0).Item(0)
            Catch ex As Exception
                total.Text = "0"
            End Try



        Catch ex As Exception

            MsgBox(ex.Message, MsgBoxStyle.Critical, "Ralvoro")

        Finally

            oConn.Close()
            oAdp.Dispose()
            oComm.Dispose()
            oConn.Dispose()
            oData.Dispose()
        End Try

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Closing the form is the only action of this button.
        Close()
    End Sub
End Class
