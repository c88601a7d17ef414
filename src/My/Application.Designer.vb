Namespace My

    ' The start of the program: the compiler's My template (MyType WindowsForms) runs
    ' My.Application, which opens the main window Form1 through its default instance.
    Partial Friend Class MyApplication

        <Global.System.Diagnostics.DebuggerStepThroughAttribute()>
        Public Sub New()
            MyBase.New(Global.Microsoft.VisualBasic.ApplicationServices.AuthenticationMode.Windows)
            Me.IsSingleInstance = False
            Me.EnableVisualStyles = True
            ' Read by MySettings.AutoSaveSettings: nothing changes a setting, so none is saved on
            ' exit and user.config is only read.
            Me.SaveMySettingsOnExit = False
            Me.ShutdownStyle = Global.Microsoft.VisualBasic.ApplicationServices.ShutdownMode.AfterMainFormCloses
        End Sub

        <Global.System.Diagnostics.DebuggerStepThroughAttribute()>
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.Tarock_2.Form1
        End Sub
    End Class
End Namespace
