' Stand-in for the CAD system's program: it loads plug-ins (NETLOAD) and runs the commands typed at
' its Command: line, the plug-ins' and its own 3DFACE, LIST and QUIT.
Imports System.IO
Imports System.Reflection
Imports Bricscad.ApplicationServices
Imports Bricscad.EditorInput
Imports Teigha.DatabaseServices
Imports Teigha.Geometry
Imports Teigha.Runtime

Namespace Bricscad

    Public Class CommandLine
        Private ReadOnly Cmds As New Dictionary(Of String, Action)(StringComparer.OrdinalIgnoreCase)
        Public ReadOnly Property Document As Document

        ''' <summary>A new empty drawing, made the active one, that reads the user's answers from Inp.</summary>
        Public Sub New(Inp As TextReader, Out As TextWriter, Echo As Boolean)
            Document = New Document(Inp, Out, Echo)
            Application.DocumentManager.MdiActiveDocument = Document
            Cmds("3DFACE") = AddressOf Face3d
            Cmds("LIST") = AddressOf List
        End Sub

        ''' <summary>Registers the plug-in's commands: its public shared methods marked CommandMethod.</summary>
        Public Sub Load(Plugin As Assembly)
            For Each Mtd As MethodInfo In Plugin.GetTypes.SelectMany(Function(Typ) Typ.GetMethods(BindingFlags.Public Or BindingFlags.Static))
                For Each Atr As CommandMethodAttribute In Mtd.GetCustomAttributes(GetType(CommandMethodAttribute), False)
                    Cmds(Atr.GlobalName) = Sub() Mtd.Invoke(Nothing, Nothing)
                Next
            Next
        End Sub

        ''' <summary>Runs the commands typed, in any case, until QUIT or the end of input.</summary>
        Public Sub Run()
            Dim Ed As Editor = Document.Editor
            Do
                Dim Nam As String = Ed.Ask("Command: ")
                If Nam Is Nothing OrElse Nam.Equals("QUIT", StringComparison.OrdinalIgnoreCase) Then Exit Do
                If Nam = "" Then Continue Do
                If Not Cmds.ContainsKey(Nam) Then
                    Ed.WriteMessage(vbLf & "Unknown command """ & Nam.ToUpper & """.")
                    Continue Do
                End If
                Try
                    Cmds(Nam)()
                Catch Ex As TargetInvocationException
                    Ed.WriteMessage(vbLf & "Error: " & Ex.InnerException.Message)
                End Try
            Loop
            Ed.WriteMessage(vbLf)
        End Sub

        ''' <summary>A face from four points; Enter at the fourth makes a triangle.</summary>
        Private Sub Face3d()
            Dim Pts As New List(Of Point3d)
            For Each Pmt As String In {"First point:", "Second point:", "Third point:", "Fourth point <create three-sided face>:"}
                Dim Rst As PromptPointResult = Document.Editor.GetPoint(New PromptPointOptions(Pmt))
                If Rst.Status = PromptStatus.OK Then
                    Pts.Add(Rst.Value)
                ElseIf Rst.Status = PromptStatus.None AndAlso Pts.Count = 3 Then
                    Pts.Add(Pts(2))
                Else
                    Exit Sub
                End If
            Next
            Dim Dbs As Database = Document.Database
            Using Tx As Transaction = Dbs.TransactionManager.StartTransaction
                Dim Fac As New Face(Pts(0), Pts(1), Pts(2), Pts(3), True, True, True, True)
                Call Fac.SetDatabaseDefaults()
                Call CType(Tx.GetObject(Dbs.CurrentSpaceId, OpenMode.ForWrite), BlockTableRecord).AppendEntity(Fac)
                Call Tx.Commit()
            End Using
        End Sub

        ''' <summary>Every entity with its number, type, layer, colour and geometry; an invisible face edge
        ''' is marked i after the vertex it starts at.</summary>
        Private Sub List()
            Dim Dbs As Database = Document.Database
            Using Tx As Transaction = Dbs.TransactionManager.StartTransaction
                For Each Id As ObjectId In CType(Tx.GetObject(Dbs.CurrentSpaceId, OpenMode.ForRead), BlockTableRecord)
                    Dim Ent As Entity = Tx.GetObject(Id, OpenMode.ForRead)
                    Dim Lyr As LayerTableRecord = Tx.GetObject(Ent.LayerId, OpenMode.ForRead)
                    Document.Editor.WriteMessage(vbLf & Id.Handle & " " & Ent.DxfName & " layer " & Lyr.Name &
                                                 " colour " & Ent.ColorIndex & " " & Ent.Describe)
                Next
            End Using
        End Sub
    End Class

    Module Program
        ''' <summary>Bricscad.exe PLUGIN.dll ...: loads the plug-ins, then reads commands from standard input.</summary>
        <STAThread>
        Function Main(Args As String()) As Integer
            ' The assemblies that a plug-in brings are found beside it, whatever version it asks for.
            AddHandler AppDomain.CurrentDomain.AssemblyResolve,
                Function(Snd, Evt)
                    Dim Fil As String = Args.Select(Function(Arg) Path.Combine(Path.GetDirectoryName(Path.GetFullPath(Arg)),
                        New AssemblyName(Evt.Name).Name & ".dll")).FirstOrDefault(AddressOf File.Exists)
                    Return If(Fil Is Nothing, Nothing, Assembly.LoadFrom(Fil))
                End Function
            Dim Cli As New CommandLine(Console.In, Console.Out, Console.IsInputRedirected)
            For Each Arg As String In Args
                Cli.Load(Assembly.LoadFrom(Arg))
            Next
            Cli.Run()
            Return 0
        End Function
    End Module

End Namespace
