' Gates access to the Principal form with a login checked against a Usuario table in a Jet
' database beside the executable. On load, the form first asks a web service for a notice and the
' latest version. It then builds the connection string into sConn, which both the table check and
' the login click rely on. The table check creates or seeds the table when needed. A matching
' login opens Principal modally. Escape closes the form and Enter submits it.
Imports System.Data.OleDb

Public Class Login
    ''' <summary>
    ''' Holds nothing until Login_Load assigns it; every database method here opens its connection
    ''' from it.
    ''' </summary>
    Public sConn As String

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        Process.Start("http://www.zenbenix.com.br")
    End Sub


    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    Private Sub btnprimeiro_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnprimeiro.Click
        ' Both fields are required; each check returns focus to the empty field and exits before
        ' any connection is opened.
        If txtlogin.Text = "" Then
            MsgBox("Digite o login", MsgBoxStyle.Critical, "Ralvoro")
            txtlogin.Focus()
            Exit Sub
        End If

        If Senha.Text = "" Then
            MsgBox("Digite a senha", MsgBoxStyle.Critical, "Ralvoro")
            Senha.Focus()
            Exit Sub
        End If

        Dim Conect As New OleDbConnection(sConn)
        Conect.Open()

        Dim cmdConsulta As New OleDbCommand("Select * from Usuario where [login] = ? and [Senha] = ? ", Conect)
        ' OleDb binds the ? placeholders by position rather than by name, so the login must be
        ' added before the password; swapping these two lines would compare each value against the
        ' wrong column.
        cmdConsulta.Parameters.AddWithValue("@login", txtlogin.Text)
        cmdConsulta.Parameters.AddWithValue("@senha", Senha.Text)

        Dim dtUsuario As New DataTable
        Dim daUsuario As New OleDbDataAdapter(cmdConsulta)

        Try
            daUsuario.Fill(dtUsuario)
            ' Any matching row counts as success; the row's contents are never read.
            If dtUsuario.Rows.Count > 0 Then
                ' ShowDialog blocks until Principal closes, so this form is hidden only afterwards.
                Principal.ShowDialog()
                Me.Hide()
            Else
                MsgBox("Usuario ou senha incorretos", MsgBoxStyle.Critical, "Ralvoro")
                Senha.Focus()
            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Ralvoro")
        Finally
            Conect.Close()
            daUsuario.Dispose()
            cmdConsulta.Dispose()
            Conect.Dispose()
            dtUsuario.Dispose()

        End Try

    End Sub
    Private Sub Verificacoes()
        Dim wsTara As New wsWelletix.RalvoRo

        Dim mensagem As String
        Dim UltimaVersao As String

        mensagem = wsTara.VerificaMSG("YOUR_SERVICE_KEY")
        UltimaVersao = wsTara.VerificaUltimaVersao("YOUR_SERVICE_KEY")

        If mensagem <> "" Then
            MsgBox(mensagem, MsgBoxStyle.Information, "Informação RalvoRo")
        End If

        If Application.ProductVersion <> UltimaVersao Then
            ' Choosing Yes only hands the download address to the default handler; nothing is
            ' installed here.
            If MsgBox("Voce não está com a ultima versão do RalvoRo, Deseja atualizar para a ultima versão?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "RalvoRo") = MsgBoxResult.Yes Then
                Process.Start("https://www.zenbenix.com.br/ralvoro/atualizacao.zip")
                MsgBox("Apos o download concluir, feche o programa, extraia os arquivos e siga as intruções do LeiaMe.txt", MsgBoxStyle.Information, "RalvoRo")
            End If
        End If

    End Sub
    Private Sub Login_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The button stays disabled while the web checks run and is re-enabled whether they
        ' succeed or throw, so a service failure only shows its message and loading continues.
        btnprimeiro.Enabled = False
        Try
            Verificacoes()
            btnprimeiro.Enabled = True
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "RalvoRo")
            btnprimeiro.Enabled = True
        End Try

        ' For example, C:\Jogos\RalvoRo.EXE becomes c:\jogos\ralvoro.mdb; ToLower runs first
        ' so the replace also matches an uppercase extension.
        sConn = Application.ExecutablePath
        sConn = sConn.ToLower.Replace(".exe", ".mdb")
        sConn = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & sConn & ";Persist Security Info=False;"

        ' This call must follow the sConn assignment above, since it opens its connection from it.
        VerificaTabelaExistente()

        txtlogin.Focus()
    End Sub

    Private Sub VerificaTabelaExistente()
        Dim Conect As New OleDbConnection(sConn)
        Conect.Open()

        Dim cmdConsulta As New OleDbCommand("Select * from Usuario ", Conect)
        Dim dtUsuario As New DataTable
        Dim daUsuario As New OleDbDataAdapter(cmdConsulta)

        Try
            daUsuario.Fill(dtUsuario)
            ' An existing but empty table gets one seeded adm/adm row, so there is an account to
            ' log in with.
            If dtUsuario.Rows.Count <= 0 Then
                Dim cmdInsert As New OleDbCommand("insert into Usuario values ( 'adm' , 'adm' )  ", Conect)
                cmdInsert.ExecuteNonQuery()
                cmdInsert.Dispose()
            Else
                txtlogin.Focus()

            End If
        Catch ex As Exception
            ' Any failure of the query above, such as a missing table, is handled as if the table
            ' did not exist. The table is created and seeded, and the fields are prefilled with
            ' the new credentials.
            Dim cmdTable As New OleDbCommand("create table Usuario ( [Login] varchar(100), [Senha] varchar(40) )  ", Conect)
            cmdTable.ExecuteNonQuery()
            Dim cmdInsert As New OleDbCommand("insert into Usuario values ( 'adm' , 'adm' )  ", Conect)
            cmdInsert.ExecuteNonQuery()
            cmdTable.Dispose()
            cmdInsert.Dispose()
            txtlogin.Text = "adm"
            Senha.Text = "adm"

        Finally
            Conect.Close()
            daUsuario.Dispose()
            cmdConsulta.Dispose()
            Conect.Dispose()
            dtUsuario.Dispose()

        End Try
    End Sub

    Private Sub Login_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        Select Case e.KeyCode
            Case Keys.Escape
                Me.Close()
            Case Keys.Enter
                ' Enter submits by calling the click handler directly; the handler ignores sender
                ' and e, so passing Nothing is harmless.
                btnprimeiro_Click(Nothing, Nothing)

        End Select
    End Sub

End Class
