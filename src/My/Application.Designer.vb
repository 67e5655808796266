Namespace My

    ''' <summary>
    ''' The start: Form_ballonimo is the main window, or Form1 when the program is started with
    ''' the argument Form1.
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
            If Me.CommandLineArgs.Contains("Form1") Then
                Me.MainForm = Global.Ballonimo.Form1
            Else
                Me.MainForm = Global.Ballonimo.Form_ballonimo
            End If
        End Sub
    End Class
End Namespace
