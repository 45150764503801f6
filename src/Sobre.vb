''' <summary>
''' About window that shows the running product version, opens two web pages from its link labels,
''' and closes when Escape is pressed.
''' </summary>
Public Class Sobre
    Private Sub Sobre_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' The version comes from the executing assembly's version attributes, so it updates with
        ' each build.
        lblVersao.Text = Application.ProductVersion
    End Sub

    Private Sub LinkLabel1_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        System.Diagnostics.Process.Start("http://www.zenbenix.com.br")
    End Sub

    Private Sub LinkLabel2_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        System.Diagnostics.Process.Start("https://www.microsoft.com/en-us/download/details.aspx?id=23734")
    End Sub

    Private Sub Sobre_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' Other keys are ignored.
        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If
    End Sub
End Class
