Option Strict On
Option Explicit On


Namespace My

    'The application framework's part of MyApplication: Co_Wita is the main form.
    Partial Friend Class MyApplication

        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.Tortato.Co_Wita
        End Sub
    End Class
End Namespace
