Imports Bricscad.ApplicationServices

Public Module DwgPrcCmds

    ''' <summary>
    ''' This opens the drawing-processing dialog as a modal dialog of the CAD window.
    ''' </summary>
    <Teigha.Runtime.CommandMethod("DwgProcess")>
    Public Sub DwgPrcCmd()
        Using Frm As New DwgProcess
            Call Application.ShowModalDialog(Frm)
        End Using
    End Sub

End Module
