' Drives the CAD system's stand-in as a user does: lines typed at its Command: line, with ToolPac loaded.
Imports Bricscad
Imports Teigha.DatabaseServices
Imports Teigha.Geometry
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>What the user types, a line at a time; the end of what was typed ends the input.</summary>
Friend Class Typed
    Inherits IO.TextReader
    Public ReadOnly Lines As New Queue(Of String)

    Public Overrides Function ReadLine() As String
        Return If(Lines.Count = 0, Nothing, Lines.Dequeue)
    End Function
End Class

Friend Class Session
    Private ReadOnly Inp As New Typed
    Private ReadOnly Out As New IO.StringWriter
    Public ReadOnly Cli As CommandLine

    Public Sub New()
        Cli = New CommandLine(Inp, Out, True)
        Cli.Load(GetType(FacCmdUtils).Assembly)
    End Sub

    ''' <summary>Types the lines and runs them; returns what the command line showed meanwhile.</summary>
    Public Function Enter(ParamArray Lines() As String) As String
        Dim Bgn As Integer = Out.GetStringBuilder.Length
        For Each Lin As String In Lines
            Inp.Lines.Enqueue(Lin)
        Next
        Cli.Run()
        Return Out.ToString.Substring(Bgn)
    End Function

    ''' <summary>The 3DFACE command's lines for the points; three points make a triangle.</summary>
    Public Shared Function Face(ParamArray Pts() As String) As String()
        Return {"3DFACE"}.Concat(Pts).Concat(If(Pts.Length = 3, {""}, {})).ToArray
    End Function

    ''' <summary>The drawing's entities of the type, in order.</summary>
    Public Function Ents(Of T As Entity)() As List(Of T)
        Dim Dbs As Database = Cli.Document.Database
        Using Tx As Transaction = Dbs.TransactionManager.StartTransaction
            Return CType(Tx.GetObject(Dbs.CurrentSpaceId, OpenMode.ForRead), BlockTableRecord).
                Select(Function(Id) Tx.GetObject(Id, OpenMode.ForRead)).OfType(Of T).ToList
        End Using
    End Function
End Class
