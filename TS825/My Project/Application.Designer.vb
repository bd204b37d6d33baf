Namespace My

    ' The start of the program: AnaForm is the main form, and a project file given as the
    ' first command-line argument is opened by AnaForm_Load through OpenFileName.
    Partial Friend Class MyApplication

        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Public Sub New()
            MyBase.New(Global.Microsoft.VisualBasic.ApplicationServices.AuthenticationMode.Windows)
            Me.IsSingleInstance = False
            Me.EnableVisualStyles = True
            Me.SaveMySettingsOnExit = False
            Me.ShutDownStyle = Global.Microsoft.VisualBasic.ApplicationServices.ShutdownMode.AfterMainFormCloses
        End Sub

        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Protected Overrides Sub OnCreateMainForm()
            Dim frm As New Global.TS825.AnaForm
            If Me.CommandLineArgs.Count > 0 Then frm.OpenFileName = Me.CommandLineArgs(0)
            Me.MainForm = frm
        End Sub

    End Class

End Namespace
