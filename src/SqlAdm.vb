Imports System.Data.OleDb


Public Class SqlAdm

    Public sConn As String

    Private Sub SqlAdm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


        Dim sDataSource As String

        sDataSource = Application.ExecutablePath

        ' The whole path is lowercased and every ".exe" in it becomes ".mdb", so
        ' C:\Jogo\Welletix.exe gives c:\jogo\welletix.mdb beside the program.
        sDataSource = sDataSource.ToLower.Replace(".exe", ".mdb")

        ' Both query functions read this string, so it must be set here before any button runs a
        ' query.
        sConn = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & sDataSource & ";Persist Security Info=False;"


    End Sub

    Private Sub btnExecutar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExecutar.Click

        'checando campo vazio

        If txtQuery.Text = "" Then

            ' Only an empty box is refused; spaces alone still reach the database.
            MsgBox("Preencha com a Query", MsgBoxStyle.Critical)
            Me.txtQuery.Focus()
            Exit Sub

        End If


        If Me.optComando.Checked Then
            ' If the query fails the function returns 0 after its message, so the label reads "0
            ' linhas afetadas!"; a SELECT run here reports -1.
            lblMsg.Text = ExecutaComando(txtQuery.Text) & " linhas afetadas!"
        Else
            lblMsg.Text = ExecutaDataSet(txtQuery.Text) & " registros encontrados!"
        End If

    End Sub
    'Comando que vai buscar um conjunto de registos
    Private Function ExecutaDataSet(ByVal Comando As String) As Integer

        Dim RegistosAfectados As Integer = 0
        'ligacao
        Using cn As New OleDbConnection(sConn)

            Try

                'table virtual
                Dim dtSource As New DataTable

                ' Using para terminar quando acabar o que estiver na thread
                Using cn

                    Dim cmd As New OleDbCommand(Comando, cn)
                    'liga a base de dados
                    cn.Open()
                    'envia-se a table virtual para esta
                    Dim tda As New OleDbDataAdapter(cmd)
                    'preenche a table virtual
                    tda.Fill(dtSource)
                    'util par memory leaks
                    cmd.Dispose()
                    'fecho da base de dados
                    cn.Close()
                    'preencher a varavel com o numero de linhas encontradas
                    RegistosAfectados = dtSource.Rows.Count

                End Using

                ' The grid is rebound only after a successful fill; on an error it keeps the
                ' previous result.
                gvDados.DataSource = dtSource.DefaultView

            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical)
                Return RegistosAfectados
            End Try

        End Using


        Return RegistosAfectados

    End Function
    'Comando que vai buscar um número de registos afectados
    Private Function ExecutaComando(ByVal Comando As String) As Integer

        Dim RegistosAfectados As Integer = 0

        'ligacao
        Using cn As New OleDbConnection(sConn)

            Try

                Using cn
                    Dim cmd As New OleDbCommand(Comando, cn)
                    cn.Open()

                    'preenche o número de linhas afectadas
                    RegistosAfectados = cmd.ExecuteNonQuery

                    cmd.Dispose()
                    cn.Close()
                End Using

            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical)
                Return RegistosAfectados
            End Try
        End Using

        Return RegistosAfectados

    End Function

    Private Sub btnLimpar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLimpar.Click
        txtQuery.Text = ""
        lblMsg.Text = ""
        gvDados.DataSource = Nothing
    End Sub

    Private Sub btnLogin_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLogin.Click

        Principal.Show()

        Me.Close()

    End Sub

    Private Sub btnSair_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSair.Click

        Me.Close()

    End Sub
End Class
