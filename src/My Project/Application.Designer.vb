Namespace My

    Partial Friend Class MyApplication

        'Makes the splash screen the form that the program runs.
        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.Trivia_Game_Mod.TriviaSplashScreen
        End Sub
    End Class
End Namespace
