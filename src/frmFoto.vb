''' <summary>
''' Shows a picture in iFoto and lets the user save it as a JPEG named after the title on Principal;
''' Escape or the close button dismisses the form.
''' </summary>
Public Class frmFoto

    Private Sub btnFechar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFechar.Click
        Me.Close()
    End Sub

    Private Sub frmFoto_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub frmFoto_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        Select Case e.KeyCode
            Case Keys.Escape
                Me.Close()
        End Select
    End Sub


    Private Sub btnSalvar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSalvar.Click
        ' Spaces in the title become hyphens in the suggested name, for example "Super Jogo" gives
        ' "Super-Jogo.jpg"; the title is read from Principal.
        SaveFileDialog1.FileName = Principal.Titulo.Text.Replace(" ", "-") & ".jpg"
        ' Saving happens in the FileOk handler below, which fires only when the user confirms a
        ' name, so cancelling writes nothing.
        SaveFileDialog1.ShowDialog()
    End Sub

    Private Sub SaveFileDialog1_FileOk(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles SaveFileDialog1.FileOk
        Dim strFileName As String = System.IO.Path.Combine(My.Computer.FileSystem.SpecialDirectories.Temp, SaveFileDialog1.FileName)

        ' The image is encoded as JPEG regardless of the extension the user typed.
        iFoto.Image.Save(strFileName, System.Drawing.Imaging.ImageFormat.Jpeg)
    End Sub

End Class
