Namespace My

    ''' <summary>
    ''' The Windows Forms application model starts the program: the compiler's Sub Main runs
    ''' My.Application, which opens the form that OnCreateMainForm names and ends when it closes.
    ''' </summary>
    Partial Friend Class MyApplication

        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.Tweaks.RT_Registry_Tweaker
        End Sub
    End Class
End Namespace
