' The stored item is the program's user settings: Form1 and the Add dialog share this one instance.
Friend Class ItemStore

    Public Shared Function GetInstance() As My.MySettings
        Return My.Settings
    End Function
End Class
