Public Module SupExtRegistry

    ''' <summary>
    ''' A setting of the application kept for the user between runs, or the default where it has none.
    ''' </summary>
    Public Function RegGetValue(App As String, Sct As String, Key As String, Dft As String) As String
        Return GetSetting(App, Sct, Key, Dft)
    End Function

    ''' <summary>
    ''' Keeps a setting of the application for the user between runs.
    ''' </summary>
    Public Sub RegPutValue(App As String, Sct As String, Key As String, Val As String)
        Call SaveSetting(App, Sct, Key, Val)
    End Sub

End Module
