Module Module1

    ' The folder for the program's own data; Form1_Load sets and creates it.
    Public strProgramDataFolder As String

    ' Ends the program at once, without closing the other forms first.
    Public Sub KillApp()
        End
    End Sub

End Module
