Option Strict On
Option Explicit On

Namespace My

    'The program's start: ElementList is the main form, so closing it ends the program, and
    'PeroidicTableControl opens beside it.
    Partial Friend Class MyApplication

        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Public Sub New()
            MyBase.New(Global.Microsoft.VisualBasic.ApplicationServices.AuthenticationMode.Windows)
            Me.IsSingleInstance = False
            Me.EnableVisualStyles = True
            Me.SaveMySettingsOnExit = True
            Me.ShutdownStyle = Global.Microsoft.VisualBasic.ApplicationServices.ShutdownMode.AfterMainFormCloses
        End Sub

        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.Materials_DLL_Test_App.My.Forms.ElementList
            Global.Materials_DLL_Test_App.My.Forms.PeroidicTableControl.Show()
        End Sub
    End Class
End Namespace
