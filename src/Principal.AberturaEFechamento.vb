' Brings the Game table's schema up to date and handles shutdown of the main form. Each Verifica
' method probes one column with a one-row select on an open connection. If filling the table
' throws, the method adds the columns with ALTER TABLE on that same connection, and Finally closes
' and disposes everything. Closing the form logs the session out through a web service, ignores
' any failure there, and then ends the application.
Imports System.Data.OleDb

Partial Public Class Principal

    ''' <summary>
    ''' Any exception from the probe leads to the ALTER, not only a missing column. If the ALTER
    ''' itself throws, the exception leaves the method after Finally runs.
    ''' </summary>
    Private Sub VerificaCampoCoduser()
        Dim cn As New OleDb.OleDbConnection(sConn)
        cn.Open()
        Dim cmd As New System.Data.OleDb.OleDbCommand("Select top 1 [CodUser] from Game ", cn)
        Dim dt As New DataTable
        Dim da As New OleDb.OleDbDataAdapter(cmd)

        Try
            da.Fill(dt)
        Catch ex As Exception
            ' Uses the connection opened above, which stays open until Finally.
            Dim cmd2 As New System.Data.OleDb.OleDbCommand("alter table Game add [CodUser] varchar(100) ", cn)
            cmd2.ExecuteNonQuery()
            cmd2.Dispose()
        Finally
            cn.Close()
            da.Dispose()
            cmd.Dispose()
            cn.Dispose()
            dt.Dispose()
        End Try

    End Sub

    Private Sub VerificaCampoV2()
        Dim cn As New OleDb.OleDbConnection(sConn)
        cn.Open()
        Dim cmd As New System.Data.OleDb.OleDbCommand("Select top 1 [ValorPago] from Game ", cn)
        Dim dt As New DataTable
        Dim da As New OleDb.OleDbDataAdapter(cmd)

        Try
            ' Only ValorPago is probed, but the ALTER adds every listed column in one statement,
            ' so it relies on none of them existing yet.
            da.Fill(dt)
        Catch ex As Exception
            Dim sSQL As String
            sSQL = "alter table Game add [ValorPago] Money null default 0, " & _
                    " [Regiao] varchar(1) null , " & _
                    " [Avaliacao] varchar(1) null "
            sSQL = sSQL & " , [Cartucho] varchar(1), [Duster] varchar(1), [Protetores] varchar(1), [CD] varchar(1) "
            sSQL = sSQL & " , [Berco] varchar(1), [Panfleto] varchar(1), [Poster] varchar(1), [NF] varchar(1), [Lacrado] varchar(1), " & _
                            " [Raridade] varchar(100)"
            Dim cmd2 As New System.Data.OleDb.OleDbCommand(sSQL, cn)
            cmd2.ExecuteNonQuery()
            cmd2.Dispose()

            ' Sets the new flag columns to '0' on every existing row. Regiao, Avaliacao and
            ' Raridade stay null.
            sSQL = "update [Game] set [Cartucho] = '0' , " & _
                    " [Duster] = '0' , [Protetores] = '0' , [CD] = '0' , [Berco] = '0' , [Panfleto] = '0' , " & _
                    " [Poster] = '0' , " & _
                    " [NF] = '0' , [Lacrado] = '0'"
            Dim cmd3 As New System.Data.OleDb.OleDbCommand(sSQL, cn)
            cmd3.ExecuteNonQuery()
            cmd3.Dispose()
        Finally
            cn.Close()
            da.Dispose()
            cmd.Dispose()
            cn.Dispose()
            dt.Dispose()
        End Try
    End Sub

    Private Sub Principal_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Try
            Dim ws As New wsWelletix.RalvoRo
            ' Ends the session named by IdLogIn's text. Any failure is swallowed so closing
            ' continues.
            ws.LogOut(IdLogIn.Text, "SERVICE_KEY_PLACEHOLDER")
            ws.Dispose()
        Catch ex As Exception

        End Try

        ' Exits the whole application, not just this form.
        Application.Exit()

    End Sub

    ''' <summary>
    ''' ShowDialog blocks the caller until the Aguarde form is closed; Principal_Load aborts this
    ''' thread when the load ends, and the window is closed with it. Under Mono ShowDialog also
    ''' disables the main window from this thread, which can fail while that window paints.
    ''' </summary>
    Private Sub MostraAguarde()
        Dim a As New Aguarde
        Try
            a.ShowDialog()
        Catch ex As Exception
            ' Reached when ShowDialog throws, for example on thread abort, so the dialog is closed
            ' here.
            a.Fechar()
        End Try
    End Sub

End Class
