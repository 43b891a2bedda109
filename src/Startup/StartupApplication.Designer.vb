Option Strict On
Option Explicit On


Namespace Startup
    Partial Friend Class StartupApplication
        Inherits Global.Microsoft.VisualBasic.ApplicationServices.WindowsFormsApplicationBase

        <Global.System.Diagnostics.DebuggerStepThroughAttribute()>
        Protected Overrides Sub OnCreateMainForm()
        End Sub
    End Class
End Namespace
