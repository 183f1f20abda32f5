Imports Bricscad.ApplicationServices
Imports Teigha.DatabaseServices

Public Module SupExtDatabase

    ''' <summary>
    ''' The database of the active document.
    ''' </summary>
    Public ReadOnly Property ActDbs As Database
        Get
            Return Application.DocumentManager.MdiActiveDocument.Database
        End Get
    End Property

End Module
