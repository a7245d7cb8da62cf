Option Strict On
Option Explicit On


Namespace My

    'The startup form of the program; the compiler supplies Sub Main and the rest of MyApplication.
    Partial Friend Class MyApplication

        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.WAVlibDiagE1.Form1
        End Sub
    End Class
End Namespace
