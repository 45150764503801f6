Imports System.Data.OleDb

Public Class Senha
    ''' <summary>
    ''' Set by Senha_Load; btnSalvar_Click opens a new connection with it on each save.
    ''' </summary>
    Public sConn As String

    Private Sub btnSair_Click(sender As Object, e As EventArgs) Handles btnSair.Click
        Me.Close()
    End Sub

    Private Sub btnSalvar_Click(sender As Object, e As EventArgs) Handles btnSalvar.Click

        ' An empty box stops the save before any database work and returns focus to the box.
        If txtSenha.Text = "" Then
            MsgBox("Digite a senha", MsgBoxStyle.Critical, "Ralvoro")
            txtSenha.Focus()
            Exit Sub
        End If


        Dim cnn As OleDbConnection = New OleDbConnection(Me.sConn)
        Dim cmd As OleDbCommand
        Dim retorno As Integer

        ' OleDb matches ? placeholders by position, so the parameter name is ignored. Only the row
        ' with login Adm is updated.
        cmd = New OleDbCommand("update Usuario set [Senha] = ? where [login] = 'Adm' ", cnn)
        cmd.Parameters.AddWithValue("@Senha", txtSenha.Text)

        ' Stays 0 when opening or executing throws, so the failure message also follows the
        ' exception message.
        retorno = 0
        Try
            cnn.Open()
            retorno = cmd.ExecuteNonQuery
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Ralvoro")
        Finally
            cnn.Close()
            cmd.Dispose()
            cnn.Dispose()
        End Try

        ' ExecuteNonQuery returns the count of affected rows, so 0 means no Adm row matched.
        If retorno > 0 Then
            MsgBox("Senha alterada com sucesso", MsgBoxStyle.Information, "Ralvoro")
        Else
            MsgBox("Senha não alterada ", MsgBoxStyle.Critical, "Ralvoro")
        End If

    End Sub

    Private Sub Senha_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim strCaminhoMDB As String
        strCaminhoMDB = Application.ExecutablePath

        ' The whole path is lowercased before the extension is swapped, e.g. C:\App\Prog.EXE
        ' becomes c:\app\prog.mdb beside the executable.
        strCaminhoMDB = strCaminhoMDB.ToLower.Replace(".exe", ".mdb")

        sConn = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & strCaminhoMDB & ";Persist Security Info=False;"
        txtSenha.Focus()
    End Sub

    Private Sub Senha_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        ' Verifica se a tecla foi "ESCAPE"
        Select Case e.KeyCode
            Case Keys.Escape
                Me.Close()
        End Select

        ' Verifica se a tecla foi "ENTER"
        Select Case e.KeyCode
            Case Keys.Enter
                ' The save handler ignores its arguments, so it is called with Nothing for both.
                btnSalvar_Click(Nothing, Nothing)
        End Select
    End Sub
End Class
