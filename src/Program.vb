''' <summary>
''' Entry point that enables visual styles and runs the settings form.
''' </summary>
Module Program

    <STAThread()> _
    Sub Main()
        Application.EnableVisualStyles()
        Application.Run(New SettingsForm())
    End Sub
End Module
