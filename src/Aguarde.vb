''' <summary>
''' A form whose Fechar method closes it and then releases its resources.
''' </summary>
Public Class Aguarde

    Private Sub Aguarde_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
    End Sub

    Public Sub Fechar()
        Me.Close()
        Me.Dispose()
    End Sub

End Class
