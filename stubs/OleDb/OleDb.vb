' Stand-in for the Jet 4.0 OLE DB provider, which exists only on Windows (Mono's System.Data.OleDb
' throws "OleDb is not implemented"). Compiled into RalvoRo.exe off Windows, it takes the calls the
' program makes and hands them to SQLite through Mono.Data.Sqlite, doing what the program's SQL
' expects of Jet: the Data Source file must exist and is found without regard to case, SELECT TOP n,
' ALTER TABLE ... ADD with several columns, text that compares without regard to case, "?" marks
' bound by position, and text turned into a number where a numeric column takes it.
Imports System.Data.Common
Imports System.Globalization
Imports System.IO
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Enum OleDbType
        [Double] = 5
        Binary = 128
    End Enum

    Public Class OleDbParameter
        Public Property ParameterName As String
        Public Property OleDbType As OleDbType
        Public Property Value As Object
        Friend TemTipo As Boolean
    End Class

    Public Class OleDbParameterCollection
        Inherits Collections.ObjectModel.Collection(Of OleDbParameter)

        Public Overloads Function Add(ByVal parameterName As String, ByVal oleDbType As OleDbType) As OleDbParameter
            Dim parametro As New OleDbParameter With {.ParameterName = parameterName, .OleDbType = oleDbType, .TemTipo = True}
            Add(parametro)
            Return parametro
        End Function

        Public Function AddWithValue(ByVal parameterName As String, ByVal value As Object) As OleDbParameter
            Dim parametro As New OleDbParameter With {.ParameterName = parameterName, .Value = value}
            Add(parametro)
            Return parametro
        End Function
    End Class

    Public Class OleDbConnection
        Implements IDisposable

        Private ReadOnly arquivo As String
        Friend Conexao As SqliteConnection

        Public Sub New(ByVal connectionString As String)
            Dim construtor As New DbConnectionStringBuilder With {.ConnectionString = connectionString}
            arquivo = CStr(construtor("Data Source"))
        End Sub

        ''' <summary>
        ''' Like Jet, fails when the file is missing rather than creating it; a path whose case
        ''' differs from the one on disk (every window lowercases it) still finds the file.
        ''' </summary>
        Public Sub Open()
            Dim caminho As String = LocalizaSemCaixa(arquivo)
            If caminho Is Nothing Then Throw New FileNotFoundException("Could not find file '" & arquivo & "'.", arquivo)
            Conexao = New SqliteConnection("Data Source=" & caminho & ";FailIfMissing=True")
            Conexao.Open()
            ' Result columns are named as the query writes them, as Jet names them.
            Using comando As New SqliteCommand("pragma short_column_names = 0", Conexao)
                comando.ExecuteNonQuery()
            End Using
        End Sub

        Public Sub Close()
            If Conexao IsNot Nothing Then Conexao.Close()
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            If Conexao IsNot Nothing Then Conexao.Dispose()
            Conexao = Nothing
        End Sub

        Private Shared Function LocalizaSemCaixa(ByVal caminho As String) As String
            If File.Exists(caminho) Then Return caminho
            Dim atual As String = Path.GetPathRoot(Path.GetFullPath(caminho))
            For Each parte As String In Path.GetFullPath(caminho).Substring(atual.Length).Split(Path.DirectorySeparatorChar)
                If Not Directory.Exists(atual) Then Return Nothing
                Dim achado As String = Nothing
                For Each item As String In Directory.GetFileSystemEntries(atual)
                    If String.Equals(Path.GetFileName(item), parte, StringComparison.OrdinalIgnoreCase) Then achado = item : Exit For
                Next
                If achado Is Nothing Then Return Nothing
                atual = achado
            Next
            If File.Exists(atual) Then Return atual
            Return Nothing
        End Function
    End Class

    Public Class OleDbCommand
        Implements IDisposable

        Private ReadOnly texto As String
        Private ReadOnly conexao As OleDbConnection
        Public ReadOnly Property Parameters As New OleDbParameterCollection

        Public Sub New(ByVal cmdText As String, ByVal connection As OleDbConnection)
            texto = cmdText
            conexao = connection
        End Sub

        Public Function ExecuteNonQuery() As Integer
            Dim alterada As Match = Regex.Match(texto, "^\s*alter\s+table\s+(\S+)\s+add\s+(.*)$", RegexOptions.IgnoreCase Or RegexOptions.Singleline)
            If Not alterada.Success Then
                Using comando As SqliteCommand = CriaComando()
                    Return comando.ExecuteNonQuery()
                End Using
            End If
            ' SQLite adds one column per statement.
            For Each coluna As String In Regex.Split(alterada.Groups(2).Value, ",(?![^(]*\))")
                Using comando As New SqliteCommand("alter table " & alterada.Groups(1).Value & " add " & SemCaixa(coluna), conexao.Conexao)
                    comando.ExecuteNonQuery()
                End Using
            Next
            Return 0
        End Function

        Friend Function CriaComando() As SqliteCommand
            Dim sql As String = texto
            Dim topo As Match = Regex.Match(sql, "^(\s*select\s+)top\s+(\d+)\s", RegexOptions.IgnoreCase)
            If topo.Success Then sql = topo.Groups(1).Value & sql.Substring(topo.Length) & " limit " & topo.Groups(2).Value
            If Regex.IsMatch(sql, "^\s*create\s+table", RegexOptions.IgnoreCase) Then sql = SemCaixa(sql)
            Dim comando As New SqliteCommand(sql, conexao.Conexao)
            Dim tipos As List(Of String) = TiposDasColunas(sql)
            For indice As Integer = 0 To Parameters.Count - 1
                Dim parametro As New SqliteParameter With {.Value = Parameters(indice).Value}
                If Parameters(indice).TemTipo Then parametro.DbType = If(Parameters(indice).OleDbType = OleDbType.Binary, DbType.Binary, DbType.Double)
                If tipos IsNot Nothing AndAlso TypeOf parametro.Value Is String AndAlso Regex.IsMatch(tipos(indice), "money|currency|double|numeric|decimal|int", RegexOptions.IgnoreCase) Then
                    Dim numero As Double
                    If Double.TryParse(CStr(parametro.Value), NumberStyles.Number, CultureInfo.CurrentCulture, numero) Then parametro = New SqliteParameter(DbType.Double) With {.Value = numero}
                End If
                comando.Parameters.Add(parametro)
            Next
            Return comando
        End Function

        ''' <summary>
        ''' Jet turns text into the type of the column that takes it; for "insert into t (cols)
        ''' values (...)" this gives the declared type of the column behind each "?" mark.
        ''' </summary>
        Private Function TiposDasColunas(ByVal sql As String) As List(Of String)
            Dim insercao As Match = Regex.Match(sql, "^\s*insert\s+into\s+\[?(\w+)\]?\s*\(([^)]*)\)\s*values\s*\((.*)\)\s*$", RegexOptions.IgnoreCase Or RegexOptions.Singleline)
            If Not insercao.Success Then Return Nothing
            Dim declarados As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
            Using consulta As New SqliteCommand("pragma table_info([" & insercao.Groups(1).Value & "])", conexao.Conexao)
                Using leitor As SqliteDataReader = consulta.ExecuteReader()
                    While leitor.Read()
                        declarados(CStr(leitor("name"))) = CStr(leitor("type"))
                    End While
                End Using
            End Using
            Dim colunas As String() = insercao.Groups(2).Value.Split(","c)
            Dim valores As String() = insercao.Groups(3).Value.Split(","c)
            Dim tipos As New List(Of String)
            For indice As Integer = 0 To Math.Min(colunas.Length, valores.Length) - 1
                Dim tipo As String = ""
                declarados.TryGetValue(colunas(indice).Trim().Trim("["c, "]"c), tipo)
                If valores(indice).Trim() = "?" Then tipos.Add(tipo)
            Next
            While tipos.Count < Parameters.Count
                tipos.Add("")
            End While
            Return tipos
        End Function

        ''' <summary>
        ''' Jet compares text without regard to case: text columns the program declares get NOCASE.
        ''' </summary>
        Private Shared Function SemCaixa(ByVal definicao As String) As String
            Return Regex.Replace(definicao, "\b((?:var)?char\s*\(\s*\d+\s*\)|text|memo)", "$1 collate nocase", RegexOptions.IgnoreCase)
        End Function

        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub
    End Class

    Public Class OleDbDataAdapter
        Implements IDisposable

        Private ReadOnly comando As OleDbCommand

        Public Sub New(ByVal selectCommand As OleDbCommand)
            comando = selectCommand
        End Sub

        Public Function Fill(ByVal dataTable As DataTable) As Integer
            Using adaptador As New SqliteDataAdapter(comando.CriaComando())
                Fill = adaptador.Fill(dataTable)
            End Using
            SemColchetes(dataTable)
        End Function

        Public Function Fill(ByVal dataSet As DataSet) As Integer
            Using adaptador As New SqliteDataAdapter(comando.CriaComando())
                Fill = adaptador.Fill(dataSet)
            End Using
            For Each tabela As DataTable In dataSet.Tables
                SemColchetes(tabela)
            Next
        End Function

        ''' <summary>
        ''' SQLite names a column "[titulo]" where the query writes [titulo]; Jet names it titulo.
        ''' </summary>
        Private Shared Sub SemColchetes(ByVal tabela As DataTable)
            For Each coluna As DataColumn In tabela.Columns
                If coluna.ColumnName.StartsWith("[") AndAlso coluna.ColumnName.EndsWith("]") Then coluna.ColumnName = coluna.ColumnName.Trim("["c, "]"c)
            Next
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub
    End Class
End Namespace
