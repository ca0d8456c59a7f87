''' <summary>
''' Runs the dashboard form as the main window until it closes.
''' </summary>
Module Program
    Sub Main()
        Application.Run(New FrmDashboard)
    End Sub
End Module
