Namespace My

    'Le framework d'application crée Form1 comme formulaire principal au démarrage.
    Partial Friend Class MyApplication

        <Global.System.Diagnostics.DebuggerStepThroughAttribute()>
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.À_l_épreuve_des_balles.Form1
        End Sub
    End Class
End Namespace
