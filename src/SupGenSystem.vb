Public Module SupGenSystem

    ''' <summary>
    ''' Lets the user interface process the messages waiting for it.
    ''' </summary>
    Public Sub DoEvents()
        Call System.Windows.Forms.Application.DoEvents()
    End Sub

End Module
