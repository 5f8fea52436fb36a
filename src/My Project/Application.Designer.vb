Namespace My

    Partial Friend Class MyApplication

        <Global.System.Diagnostics.DebuggerStepThroughAttribute()>
        Public Sub New()
            MyBase.New(Global.Microsoft.VisualBasic.ApplicationServices.AuthenticationMode.Windows)
            Me.IsSingleInstance = False
            Me.EnableVisualStyles = True
            Me.SaveMySettingsOnExit = True
            Me.ShutDownStyle = Global.Microsoft.VisualBasic.ApplicationServices.ShutdownMode.AfterAllFormsClose
        End Sub

        'Form3 signs in; a form's name as the first argument (eDiary4U.exe CreateSecProfile) opens that form instead.
        <Global.System.Diagnostics.DebuggerStepThroughAttribute()>
        Protected Overrides Sub OnCreateMainForm()
            If Me.CommandLineArgs.Count > 0 Then
                Me.MainForm = CType(CallByName(My.Forms, Me.CommandLineArgs(0), CallType.Get), Form)
            Else
                Me.MainForm = Global.eDiary4U.Form3
            End If
        End Sub
    End Class
End Namespace
