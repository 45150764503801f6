Imports System.IO
Imports System.Net
Public Class atualizacao
    ''' <summary>
    ''' Filled in through the ByRef argument of DownloadUpdate with this program's command-line
    ''' arguments, minus the update marker.
    ''' </summary>
    Public CommandLine As String

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim updater As New AutoUpdate
        If updater.DownloadUpdate(CommandLine) = True Then
            Return
        End If
    End Sub

End Class

Public Class AutoUpdate

    Public Function DownloadUpdate(ByRef CommandLine As String) As Boolean
        Dim AppName As String
        ' If this marker appears in the command-line arguments, the program was just started at
        ' the end of an update.
        Dim delimiter As String = "&**#@!"
        Dim UpdateURL As String
        Dim DownloadURL As String

        AppName = System.Reflection.Assembly.GetEntryAssembly().GetName().Name
        UpdateURL = "https://www.updates.example/ralvoro/versao.txt"
        DownloadURL = "https://www.updates.example/ralvoro/RalvoRo.exe"

        'Get any Command Line Arguments, so that we may send it back to the updated version of the program upon completion
        CommandLine = Replace(Command, delimiter, "")

        If InStr(Command, delimiter) > 0 Then
            'We have just completed a download and are starting the new version
            Try
                ' Removes the downloaded executable. Any error here, such as the file being
                ' absent, is ignored.
                File.Delete(Application.StartupPath + "\RalvoRo.exe")
            Catch ex As Exception

            End Try
            ' False means no update was started, so the program carries on as normal.
            Return False 'Start This Program   
        End If

        Dim UpdateDownloaded As Boolean = False
        Try
            Dim client As WebClient = New WebClient()
            Dim reader As StreamReader = New StreamReader(client.OpenRead(UpdateURL))
            Dim updateinfo As String = reader.ReadToEnd()
            reader.Close()

            If updateinfo <> "" Then
                Dim pieces As String() = Split(updateinfo, "|")
                If New Version(pieces(0)) > New Version(Application.ProductVersion) Then
                    ' The downloaded program receives five "|"-separated fields: this executable's
                    ' path, the download address, the second field of the version file, the
                    ' marker, and the original arguments.
                    Dim UpdateArgs As String = (Application.ExecutablePath + "|" + DownloadURL + "|" + pieces(1) + "|" + delimiter + "|" + Command())
                    client.DownloadFile(DownloadURL, Application.StartupPath + "\Ralvoro.exe")
                    Process.Start(Application.StartupPath + "\Ralvoro.exe", UpdateArgs)
                    UpdateDownloaded = True
                End If
            End If
        Catch ex As Exception
            ' A failure also returns True, after the message is shown.
            UpdateDownloaded = True
            MsgBox("There was a problem runing the Auto Update." + vbCr + "Please Contact [contact info]" + vbCr + ex.Message, MsgBoxStyle.Critical)
        End Try
        Return UpdateDownloaded
    End Function

End Class
