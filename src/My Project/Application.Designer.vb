Namespace My

    ''' <summary>
    ''' The application framework's start: Login is the main form, and it opens Principal after
    ''' sign-in.
    ''' </summary>
    Partial Friend Class MyApplication

        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Public Sub New()
            MyBase.New(Global.Microsoft.VisualBasic.ApplicationServices.AuthenticationMode.Windows)
            Me.IsSingleInstance = False
            Me.EnableVisualStyles = True
            Me.SaveMySettingsOnExit = True
            Me.ShutDownStyle = Global.Microsoft.VisualBasic.ApplicationServices.ShutdownMode.AfterMainFormCloses
        End Sub

        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.RalvoRo.Login
            AddHandler Me.MainForm.Disposed, AddressOf MainFormDisposed
        End Sub

        ''' <summary>
        ''' Principal's closing calls Application.Exit inside its dialog. Under Mono that Exit
        ''' disposes this form, then posts its quit message to it, and the message is lost: the
        ''' exit is repeated once the dialog's loop is over, with no main form to lose it.
        ''' </summary>
        Private Sub MainFormDisposed(ByVal sender As Object, ByVal e As Global.System.EventArgs)
            Me.ApplicationContext.MainForm = Nothing
            Dim relogio As New Global.System.Windows.Forms.Timer With {.Interval = 1, .Enabled = True}
            AddHandler relogio.Tick, Sub() Global.System.Windows.Forms.Application.Exit()
        End Sub
    End Class
End Namespace
