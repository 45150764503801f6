' Settings form for one configuration row (Id 1) in an Access database named after the executable.
' On load, the connection string goes into sConn and CarregaConfiguracao fills the controls from
' the row. If there is no row, it prepares a new one with a fresh GUID. Hidden text boxes carry
' shared state between handlers: Acao picks insert or update in btnSalvar_Click, and Enviado
' records whether btnEnviar_Click has sent the member data to the web service. Saving a new row
' with updates ticked sends the data automatically; the server id that comes back is written to
' the database only on a later save.
Imports System.Data.OleDb

Public Class Configuracao
    ''' <summary>
    ''' Built in Configuracao_Load; CarregaConfiguracao and btnSalvar_Click both open connections
    ''' from it, so it must be set before either runs.
    ''' </summary>
    Public sConn As String

    Private Sub btnSair_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSair.Click
        Me.Close()
    End Sub

    Private Sub Configuracao_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim tmpPath As String = Application.ExecutablePath
        ' The whole path is lowercased and every ".exe" is swapped, e.g. "C:\Apps\Welletix.exe"
        ' becomes "c:\apps\welletix.mdb".
        tmpPath = tmpPath.ToLower.Replace(".exe", ".mdb")
        sConn = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & tmpPath & ";Persist Security Info=False;"

        ' ConnOleDB.Open sits outside the Try in CarregaConfiguracao, so a missing or locked
        ' database file raises its exception here, in the Load handler.
        CarregaConfiguracao(1)

        Me.Versao.Text = Application.ProductVersion
    End Sub
    ''' <summary>
    ''' Resets every control so values from an earlier load never survive; Enviado is left empty,
    ''' not "N", so only a freshly prepared row triggers the automatic send on save.
    ''' </summary>
    Private Sub LimpaFormulario()
        NomeWelletix.Text = ""
        Nome.Text = ""
        chkAtualizacao.Checked = False
        chkLogin.Checked = False
        chkSenha.Checked = False
        Email.Text = ""
        Mensagem.Text = ""
        Moeda.SelectedIndex = 0
        Idioma.SelectedIndex = 0
        Referencia.SelectedIndex = 0
        idApp.Text = ""
        Acao.Text = ""
        Enviado.Text = ""
        idServer.Text = "0"

    End Sub
    ''' <summary>
    ''' Relies on implicit conversion for non-null values, so a numeric idServer of 5 comes back as
    ''' "5".
    ''' </summary>
    Private Function NullToEmpty(ByVal Valor As Object) As String
        If IsDBNull(Valor) Then
            Return ""
        Else
            Return Valor
        End If

    End Function
    ''' <summary>
    ''' Always reads the row with Id 1, closes the connection and disposes the command, adapter and
    ''' table in Finally, and sets Acao to "U" when the row exists or "I" when it is missing.
    ''' </summary>
    Public Sub CarregaConfiguracao(ByVal Cod As Integer)
        LimpaFormulario()

        Dim ConnOleDB As New OleDbConnection(sConn)
        ConnOleDB.Open()

        Dim MyCommand As New OleDbCommand("Select * from Configuracao where Id = 1", ConnOleDB)
        Dim dt As New DataTable
        Dim da As New OleDb.OleDbDataAdapter(MyCommand)

        Try
            da.Fill(dt)
            If dt.Rows.Count > 0 Then
                Nome.Text = NullToEmpty(dt.Rows(0).Item("Nome"))
                Moeda.SelectedItem = NullToEmpty(dt.Rows(0).Item("Moeda"))
                Idioma.SelectedItem = NullToEmpty(dt.Rows(0).Item("Idioma"))
                Referencia.SelectedItem = NullToEmpty(dt.Rows(0).Item("Referencia"))
                Mensagem.Text = NullToEmpty(dt.Rows(0).Item("Mensagem"))
                NomeWelletix.Text = NullToEmpty(dt.Rows(0).Item("NomeWelletix"))
                idApp.Text = NullToEmpty(dt.Rows(0).Item("idApp"))
                idServer.Text = NullToEmpty(dt.Rows(0).Item("idServer"))
                Email.Text = NullToEmpty(dt.Rows(0).Item("Email"))
                ' Flags are stored as the strings "1" and "0"; anything else, including null,
                ' leaves the box unchecked.
                If NullToEmpty(dt.Rows(0).Item("Login")) = "1" Then
                    chkLogin.Checked = True
                Else
                    chkLogin.Checked = False
                End If
                ' Senha is applied after Login, because setting chkLogin to False fires
                ' chkLogin_CheckedChanged, which clears chkSenha.
                If NullToEmpty(dt.Rows(0).Item("Senha")) = "1" Then
                    chkSenha.Checked = True
                Else
                    chkSenha.Checked = False

                End If
                If NullToEmpty(dt.Rows(0).Item("Atualizacao")) = "1" Then
                    chkAtualizacao.Checked = True
                Else
                    chkAtualizacao.Checked = False

                End If
                Acao.Text = "U"
            Else
                ' A new GUID identifies this installation; it is written as IdApp by the insert
                ' and sent to the service by btnEnviar_Click.
                idApp.Text = System.Guid.NewGuid.ToString()
                ' The Integer 0 becomes the text "0" through implicit conversion.
                idServer.Text = 0
                Acao.Text = "I"
                Enviado.Text = "N"
            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Ralvoro")

        Finally
            ConnOleDB.Close()
            da.Dispose()
            MyCommand.Dispose()
            ConnOleDB.Dispose()
            dt.Dispose()

        End Try

    End Sub

    Private Sub btnSalvar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSalvar.Click

        Dim ConnOleDB As New OleDbConnection(sConn)
        ConnOleDB.Open()

        Dim SQL As String
        Dim Login As String
        Dim Senha As String
        Dim Atualiza As String

        Dim MyCommand As OleDbCommand

        ' Check boxes become "1" or "0", the same strings CarregaConfiguracao tests for.
        If chkLogin.Checked = True Then
            Login = "1"
        Else
            Login = "0"
        End If

        If chkSenha.Checked = True Then
            Senha = "1"
        Else
            Senha = "0"
        End If


        If chkAtualizacao.Checked = True Then
            Atualiza = "1"
        Else
            Atualiza = "0"
        End If


        If Acao.Text = "I" Then
            SQL = "insert into [Configuracao] ( [Id], [NomeWelletix], [Login], [Senha], [Moeda], [Idioma], [IdApp], [idServer], [Atualizacao], [Nome], [Email], [Mensagem], [Referencia]) values " & _
            "(1, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ? )"

        Else
            SQL = "update [Configuracao] set [NomeWelletix] = ?, [Login] = ?, [senha] = ?, [Moeda] = ?, [Idioma] = ?, [Idapp] = ?, " & _
                        "[idServer] = ?, [Atualizacao] = ?, [Nome] = ?, [Email] = ?, [mensagem] = ?, " & _
                        "[referencia] = ? where [Id] = 1 "

        End If

        ' OLE DB binds "?" placeholders by position and ignores parameter names, so the order of
        ' the AddWithValue calls must match the column order, which is the same in both the insert
        ' and the update.
        MyCommand = New OleDbCommand(SQL, ConnOleDB)
        MyCommand.Parameters.AddWithValue("@NomeWelletix", NomeWelletix.Text.Replace("'", "´"))
        MyCommand.Parameters.AddWithValue("@Login", Login)
        MyCommand.Parameters.AddWithValue("@Senha", Senha)
        MyCommand.Parameters.AddWithValue("@Moeda", Moeda.Text.Replace("'", "´"))
        MyCommand.Parameters.AddWithValue("@Idioma", Idioma.Text.Replace("'", "´"))
        ' idApp and idServer are written unchanged, with no quote replacement.
        MyCommand.Parameters.AddWithValue("@IdApp", idApp.Text)
        MyCommand.Parameters.AddWithValue("@idServer", idServer.Text)
        MyCommand.Parameters.AddWithValue("@Atualizacao", Atualiza)
        MyCommand.Parameters.AddWithValue("@Nome", Nome.Text.Replace("'", "´"))
        MyCommand.Parameters.AddWithValue("@Email", Email.Text.Replace("'", "´"))
        MyCommand.Parameters.AddWithValue("@Mensagem", Mensagem.Text.Replace("'", "´"))
        ' Insert and update both store the combo's text, typed or chosen from the list.
        MyCommand.Parameters.AddWithValue("@Referencia", Referencia.Text.Replace("'", "´"))
        Dim intCount As Integer = 0

        Try
            intCount = MyCommand.ExecuteNonQuery
            If intCount > 0 Then
                ' The row now exists, so a further save in this session updates it.
                Acao.Text = "U"
                MsgBox("Atualizado com sucesso! Para ver as atualizações por favor fecher o RalvoRo e abra novamente!", MsgBoxStyle.Information, "RalvoRo")
            Else
                MsgBox("Não Atualizado, verifique  ", MsgBoxStyle.Critical, "Ralvoro")
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Ralvoro")
        Finally
            ConnOleDB.Close()
            MyCommand.Dispose()
            ConnOleDB.Dispose()

        End Try
        GC.Collect()
        GC.WaitForPendingFinalizers()

        ' Runs after the Try whatever the save result was; with Enviado "N" it fires only on the
        ' first save of a newly prepared row, and then only if updates are ticked.
        If Enviado.Text = "N" And chkAtualizacao.Checked = True Then
            btnEnviar_Click(Nothing, Nothing)

        End If


    End Sub

    ''' <summary>
    ''' Needs Nome and Email; focus goes to the first empty one. Nothing here writes to the
    ''' database, and the Enviado flag is never stored, so it lasts only while the form is open.
    ''' </summary>
    Private Sub btnEnviar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEnviar.Click

        If Nome.Text = "" Then
            MsgBox("Campo Nome é obrigatorio", MsgBoxStyle.Critical, "RalvoRo")
            Nome.Focus()
            Exit Sub

        ElseIf Email.Text = "" Then
            MsgBox("Campo e-mail é obrigatorio", MsgBoxStyle.Critical, "RalvoRo")
            Email.Focus()
            Exit Sub
        End If
        Dim Atualiza As String
        ' The service receives "Sim" or "Nao", unlike the "1" or "0" kept in the database.
        If chkAtualizacao.Checked = True Then
            Atualiza = "Sim"
        Else
            Atualiza = "Nao"
        End If

        Try
            Dim ws As New wsWelletix.RalvoRo
            ' Referencia goes to the service as its selected list item, while the save stores the
            ' combo's text.
            Dim tmpServerId As String = ws.GravarMembro(idServer.Text, Nome.Text, Email.Text, Mensagem.Text, Referencia.SelectedItem, idApp.Text, Atualiza, "YOUR_SERVICE_KEY", "", "", "", Application.ProductVersion, "")

            Enviado.Text = "S"
            MsgBox("Dados enviados com sucesso, Obrigado! ", MsgBoxStyle.Information, "RalvoRo")
            ' Set only after a successful call; the new id reaches the database when the user
            ' saves again.
            Me.idServer.Text = tmpServerId
        Catch ex As Exception
            Enviado.Text = "E"
            MsgBox("Seu aplicativo não esta conseguindo acessar a internet para enviar o formulario, verifique se o firewall nao esta impedindo o acesso. Erro: " & ex.Message, MsgBoxStyle.Critical, "RalvoRo")
        End Try
    End Sub

    Private Sub btnAtualizacao_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAtualizacao.Click
        Try
            Dim ws As New wsWelletix.RalvoRo()
            Dim tmpVersao As String = ws.VerificaUltimaVersao("YOUR_SERVICE_KEY")
            ' Plain string inequality, so any difference prompts, including when the local version
            ' is newer.
            If Application.ProductVersion <> tmpVersao Then
                If MsgBox("Voce não está com a ultima versão do RalvoRo, Deseja atualizar para a ultima versão?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "RalvoRo") = MsgBoxResult.Yes Then
                    ' Opens the download address with the shell's default handler; the user must
                    ' finish the update by hand.
                    System.Diagnostics.Process.Start("https://www.zenbenix.com.br/ralvoro/atualizacao.zip")
                    MsgBox("Apos o download concluir, feche o programa, extraia os arquivos e siga as intruções do arquivo LeiaMe.txt", MsgBoxStyle.Information, "RalvoRo")

                End If

            Else
                MsgBox("Parabens seu Welletix já esta com a ultima versao do programa!", MsgBoxStyle.Information, "RalvoRo")

            End If
        Catch ex As Exception
            MsgBox("Seu aplicativo não esta conseguindo acessar a internet para verificar atualizações e outros recursos, verifique se o firewall nao esta impedindo o acesso. Erro: " & ex.Message, MsgBoxStyle.Critical, "RalvoRo")

        End Try

    End Sub


    ''' <summary>
    ''' Keeps Senha dependent on Login: clearing Login disables and unticks Senha, so a save from
    ''' this form never stores Senha "1" with Login "0".
    ''' </summary>
    Private Sub chkLogin_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkLogin.CheckedChanged
        If chkLogin.Checked = True Then
            Me.chkSenha.Enabled = True
        Else
            Me.chkSenha.Enabled = False
            Me.chkSenha.Checked = False
        End If
    End Sub

End Class
