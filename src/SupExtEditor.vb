Imports Bricscad.ApplicationServices
Imports Bricscad.EditorInput
Imports Teigha.DatabaseServices
Imports Teigha.Geometry

Public Module SupExtEditor

    ''' <summary>
    ''' The help topic of the running command ("" for the general help).
    ''' </summary>
    Public Property CommandHelp As String = ""

    ''' <summary>
    ''' The editor of the active document.
    ''' </summary>
    Public ReadOnly Property ActEdt As Editor
        Get
            Return Application.DocumentManager.MdiActiveDocument.Editor
        End Get
    End Property

    ''' <summary>
    ''' The current space's record, open for write in the top transaction.
    ''' </summary>
    Public ReadOnly Property ActSpc As BlockTableRecord
        Get
            Dim Dbs As Database = SupExtDatabase.ActDbs
            Return Dbs.TransactionManager.TopTransaction.GetObject(Dbs.CurrentSpaceId, OpenMode.ForWrite)
        End Get
    End Property

    ''' <summary>
    ''' Sets the help topic of the command running in the editor.
    ''' </summary>
    Public Sub SetCommandHelp(Ed As Editor, Topic As String)
        CommandHelp = Topic
    End Sub

    ''' <summary>
    ''' Writes the text on a new line of the command line; a line that is not done is left open, so
    ''' that what follows continues it.
    ''' </summary>
    Public Sub EchoString(Ed As Editor, Txt As String, Done As Boolean)
        Call Ed.WriteMessage(vbLf & Txt & IIf(Done, vbLf, ""))
    End Sub

    ''' <summary>
    ''' Asks for a radius, typed or shown as a point that far from the base point; 0 when cancelled.
    ''' </summary>
    Public Function GetRadius(Ed As Editor, BasPnt As Point3d) As Double
        Dim RadOpt As New PromptDistanceOptions(vbLf & "DS> Radius:")
        RadOpt.BasePoint = BasPnt
        RadOpt.UseBasePoint = True
        Dim RadPmt As PromptDoubleResult = Ed.GetDistance(RadOpt)
        Return IIf(RadPmt.Status = PromptStatus.OK, RadPmt.Value, 0)
    End Function

End Module
