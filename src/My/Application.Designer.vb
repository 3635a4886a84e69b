Option Strict On
Option Explicit On


Namespace My

    ' The project's part of the application class that the compiler supplies for MyType
    ' WindowsForms. Every menu choice opens its screen and then closes the menu, so the
    ' application ends only when all of its forms have closed.
    Partial Friend Class MyApplication

        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Public Sub New()
            MyBase.New(Global.Microsoft.VisualBasic.ApplicationServices.AuthenticationMode.Windows)
            Me.IsSingleInstance = False
            Me.EnableVisualStyles = True
            Me.SaveMySettingsOnExit = True
            Me.ShutdownStyle = Global.Microsoft.VisualBasic.ApplicationServices.ShutdownMode.AfterAllFormsClose
        End Sub

        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.Block_Builder_2.Main_Menu_Form
        End Sub
    End Class
End Namespace
