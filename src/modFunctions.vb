Module modFunctions
    Public strProgramDataFolder As String

    Public Sub KillApp()
        'End the program at once
        End
    End Sub

End Module
