Module mod_Main
    ''' <summary>
    ''' Runs the form's default instance, the one the modules reach as WscTrainer.
    ''' </summary>
    Public Sub Main()
        Application.EnableVisualStyles()
        Application.Run(My.Forms.WscTrainer)
    End Sub
End Module
