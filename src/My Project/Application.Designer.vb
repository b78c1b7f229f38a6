'------------------------------------------------------------------------------
' The application framework's start: Form2, the splash, is the main form; it shows Form1 itself.
'------------------------------------------------------------------------------

Option Strict On
Option Explicit On

Namespace My

    Partial Friend Class MyApplication

        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.Alarm_Clock.Form2
        End Sub
    End Class
End Namespace
