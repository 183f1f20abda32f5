' Stand-in for the CAD system's drawing database (Teigha.DatabaseServices): only the members that
' ToolPac calls, and those that the stand-in's own LIST command reads.
Imports System.Collections.ObjectModel
Imports Clipper2Lib
Imports Teigha.Geometry

Namespace Teigha.DatabaseServices

    Public Enum OpenMode
        ForRead
        ForWrite
    End Enum

    Public Enum DxfCode
        Start = 0
    End Enum

    ''' <summary>Only union is part of this stand-in.</summary>
    Public Enum BooleanOperationType
        BoolUnite
    End Enum

    Public Structure TypedValue
        Public ReadOnly TypeCode As Integer, Value As Object

        Public Sub New(TypeCode As Integer, Value As Object)
            Me.TypeCode = TypeCode : Me.Value = Value
        End Sub
    End Structure

    Public Structure ObjectId
        Public ReadOnly Database As Database, Handle As Long

        Friend Sub New(Dbs As Database, Hnd As Long)
            Database = Dbs : Handle = Hnd
        End Sub

        Public ReadOnly Property IsNull As Boolean
            Get
                Return Database Is Nothing
            End Get
        End Property

        ''' <summary>Opens the object in the top transaction of its database.</summary>
        Public Function GetObject(Mode As OpenMode) As DBObject
            Return Database.TransactionManager.TopTransaction.GetObject(Me, Mode)
        End Function
    End Structure

    Public Class ObjectIdCollection
        Inherits Collection(Of ObjectId)

        Public Sub New(Ids As ObjectId())
            MyBase.New(New List(Of ObjectId)(Ids))
        End Sub
    End Class

    Public Class DBObjectCollection
        Inherits Collection(Of DBObject)
    End Class

    Public Class Database
        Private Objects As New Dictionary(Of Long, DBObject)
        Private NextHandle As Long = 1
        Public ReadOnly TransactionManager As TransactionManager
        Public ReadOnly BlockTableId, CurrentSpaceId, Clayer As ObjectId

        Public Sub New()
            TransactionManager = New TransactionManager(Me)
            Clayer = Add(New LayerTableRecord With {.Name = "0"})
            Dim Btb As New BlockTable
            BlockTableId = Add(Btb)
            CurrentSpaceId = Add(New BlockTableRecord)
            Btb.Records(BlockTableRecord.ModelSpace) = CurrentSpaceId
        End Sub

        Friend Function Add(Obj As DBObject) As ObjectId
            Obj.ObjectId = New ObjectId(Me, NextHandle)
            Objects(NextHandle) = Obj
            NextHandle += 1
            Return Obj.ObjectId
        End Function

        Friend Function GetObject(Id As ObjectId) As DBObject
            Return Objects(Id.Handle)
        End Function

        ''' <summary>A copy of every object, to restore when a transaction is aborted.</summary>
        Friend Property Snapshot As Dictionary(Of Long, DBObject)
            Get
                Return Objects.ToDictionary(Function(Kv) Kv.Key, Function(Kv) Kv.Value.Copy)
            End Get
            Set(Snp As Dictionary(Of Long, DBObject))
                Objects = Snp
            End Set
        End Property
    End Class

    Public Class TransactionManager
        Private ReadOnly Dbs As Database
        Private ReadOnly Stk As New Stack(Of Transaction)

        Friend Sub New(Dbs As Database)
            Me.Dbs = Dbs
        End Sub

        Public Function StartTransaction() As Transaction
            Dim Tx As New Transaction(Dbs)
            Stk.Push(Tx)
            Return Tx
        End Function

        Public ReadOnly Property TopTransaction As Transaction
            Get
                Return If(Stk.Count = 0, Nothing, Stk.Peek)
            End Get
        End Property

        Friend Sub Ended(Tx As Transaction)
            If Stk.Count > 0 AndAlso Stk.Peek Is Tx Then Stk.Pop()
        End Sub
    End Class

    ''' <summary>Changes last only when committed: disposing an uncommitted transaction restores the
    ''' objects as they were at its start.</summary>
    Public Class Transaction
        Implements IDisposable
        Private ReadOnly Dbs As Database
        Private ReadOnly Snp As Dictionary(Of Long, DBObject)
        Private Committed As Boolean

        Friend Sub New(Dbs As Database)
            Me.Dbs = Dbs
            Snp = Dbs.Snapshot
        End Sub

        Public Function GetObject(Id As ObjectId, Mode As OpenMode) As DBObject
            ' The mode is ignored here and the object always comes from its id's own database; the
            ' real Transaction.GetObject opens the object for read or for write as asked.
            Return Id.Database.GetObject(Id)
        End Function

        ''' <summary>The record that appended the object already holds it in this stand-in.</summary>
        Public Sub AddNewlyCreatedDBObject(Obj As DBObject, Add As Boolean)
        End Sub

        Public Sub Commit()
            Committed = True
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            If Not Committed Then Dbs.Snapshot = Snp
            Dbs.TransactionManager.Ended(Me)
        End Sub
    End Class

    Public MustInherit Class DBObject
        Implements IDisposable

        Public Property ObjectId As ObjectId

        Public ReadOnly Property Database As Database
            Get
                Return ObjectId.Database
            End Get
        End Property

        ''' <summary>Objects are always open for write in this stand-in.</summary>
        Public Sub UpgradeOpen()
        End Sub

        ''' <summary>A copy that is not in any database.</summary>
        Public Function Clone() As Object
            Dim Cpy As DBObject = Copy()
            Cpy.ObjectId = Nothing
            Return Cpy
        End Function

        Friend Overridable Function Copy() As DBObject
            Return MemberwiseClone()
        End Function

        ''' <summary>Nothing to release: the stand-in holds no native memory.</summary>
        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub
    End Class

    Public Class LayerTableRecord
        Inherits DBObject
        Public Property Name As String
    End Class

    Public Class BlockTable
        Inherits DBObject
        Friend ReadOnly Records As New Dictionary(Of String, ObjectId)(StringComparer.OrdinalIgnoreCase)

        Default Public ReadOnly Property Item(Name As String) As ObjectId
            Get
                Return Records(Name)
            End Get
        End Property
    End Class

    Public Class BlockTableRecord
        Inherits DBObject
        Implements IEnumerable(Of ObjectId)
        Public Const ModelSpace As String = "*Model_Space"
        Private Ents As New List(Of ObjectId)

        ''' <summary>Adds the entity to the database and to this record; an entity with no layer
        ''' goes on the current one.</summary>
        Public Function AppendEntity(Ent As Entity) As ObjectId
            If Ent.LayerId.IsNull Then Ent.LayerId = Database.Clayer
            Ents.Add(Database.Add(Ent))
            Return Ent.ObjectId
        End Function

        Friend Overrides Function Copy() As DBObject
            Dim Cpy As BlockTableRecord = MyBase.Copy
            Cpy.Ents = New List(Of ObjectId)(Ents)
            Return Cpy
        End Function

        Public Function GetEnumerator() As IEnumerator(Of ObjectId) Implements IEnumerable(Of ObjectId).GetEnumerator
            Return Ents.GetEnumerator
        End Function

        Private Function GetEnumerator1() As Collections.IEnumerator Implements Collections.IEnumerable.GetEnumerator
            Return GetEnumerator()
        End Function
    End Class

    Public MustInherit Class Entity
        Inherits DBObject
        Public Property LayerId As ObjectId
        Public Property ColorIndex As Integer = 256

        ''' <summary>The entity's type as a selection filter names it.</summary>
        Friend MustOverride ReadOnly Property DxfName As String

        ''' <summary>The geometry as the LIST command prints it.</summary>
        Friend MustOverride Function Describe() As String

        ''' <summary>The current layer of the active drawing, colour ByLayer.</summary>
        Public Sub SetDatabaseDefaults()
            ' Only the layer and the colour are set here. The real SetDatabaseDefaults also
            ' applies the drawing's other entity defaults, such as linetype, linetype scale and
            ' lineweight.
            LayerId = Bricscad.ApplicationServices.Application.DocumentManager.MdiActiveDocument.Database.Clayer
            ColorIndex = 256
        End Sub

        Public Overridable Sub TransformBy(Xfm As Matrix3d)
            ' In this stub every entity except a Face throws here. In the real classes, lines,
            ' points, polylines and regions can also be transformed.
            Throw New NotSupportedException(DxfName & " cannot be transformed in this stand-in.")
        End Sub
    End Class

    Public Class Face
        Inherits Entity
        Private Vtx As Point3d()
        Private Vis() As Boolean

        Public Sub New(P0 As Point3d, P1 As Point3d, P2 As Point3d, P3 As Point3d,
                       E0 As Boolean, E1 As Boolean, E2 As Boolean, E3 As Boolean)
            Vtx = {P0, P1, P2, P3}
            Vis = {E0, E1, E2, E3}
        End Sub

        Public Function GetVertexAt(Idx As Short) As Point3d
            Return Vtx(Idx)
        End Function

        Public Sub SetVertexAt(Idx As Short, Pnt As Point3d)
            Vtx(Idx) = Pnt
        End Sub

        Public Function IsEdgeVisibleAt(Idx As Short) As Boolean
            Return Vis(Idx)
        End Function

        Public Sub MakeEdgeVisibleAt(Idx As Short)
            Vis(Idx) = True
        End Sub

        Public Sub MakeEdgeInvisibleAt(Idx As Short)
            Vis(Idx) = False
        End Sub

        Public Overrides Sub TransformBy(Xfm As Matrix3d)
            Vtx = Vtx.Select(Function(Pnt) Pnt.TransformBy(Xfm)).ToArray
        End Sub

        Friend Overrides Function Copy() As DBObject
            Dim Cpy As Face = MyBase.Copy
            Cpy.Vtx = Vtx.Clone
            Cpy.Vis = Vis.Clone
            Return Cpy
        End Function

        Friend Overrides ReadOnly Property DxfName As String = "3DFACE"

        Friend Overrides Function Describe() As String
            Return String.Join(" ", Enumerable.Range(0, 4).Select(Function(Idx) Vtx(Idx).ToString & If(Vis(Idx), "", "i")))
        End Function
    End Class

    Public Class Polyline
        Inherits Entity
        Private Vtx As List(Of Point2d)

        Public Sub New(Vertices As Integer)
            Vtx = New List(Of Point2d)(Vertices)
        End Sub

        Public Property Closed As Boolean

        ''' <summary>Adds a straight segment's vertex: this stand-in keeps no arcs or widths.</summary>
        Public Sub AddVertexAt(Idx As Integer, Pnt As Point2d, Bulge As Double, StartWidth As Double, EndWidth As Double)
            Vtx.Insert(Idx, Pnt)
        End Sub

        Public ReadOnly Property NumberOfVertices As Integer
            Get
                Return Vtx.Count
            End Get
        End Property

        Public Function GetPoint2dAt(Idx As Integer) As Point2d
            Return Vtx(Idx)
        End Function

        ''' <summary>The enclosed area, as if closed (shoelace formula).</summary>
        Public ReadOnly Property Area As Double
            Get
                Dim Sum As Double = 0
                For Idx As Integer = 0 To Vtx.Count - 1
                    Dim Nxt As Point2d = Vtx((Idx + 1) Mod Vtx.Count)
                    Sum += Vtx(Idx).X * Nxt.Y - Nxt.X * Vtx(Idx).Y
                Next
                Return Math.Abs(Sum) / 2
            End Get
        End Property

        Friend Overrides Function Copy() As DBObject
            Dim Cpy As Polyline = MyBase.Copy
            Cpy.Vtx = New List(Of Point2d)(Vtx)
            Return Cpy
        End Function

        Friend Overrides ReadOnly Property DxfName As String = "LWPOLYLINE"

        Friend Overrides Function Describe() As String
            Return String.Join(" ", Vtx.Select(Function(Pnt) New Point3d(Pnt.X, Pnt.Y, 0).ToString)) &
                If(Closed, " closed", " open") & " area " & Point3d.Fmt(Area)
        End Function
    End Class

    Public Class Line
        Inherits Entity
        Public Property StartPoint As Point3d
        Public Property EndPoint As Point3d

        Public Sub New()
        End Sub

        Public Sub New(StartPoint As Point3d, EndPoint As Point3d)
            Me.StartPoint = StartPoint : Me.EndPoint = EndPoint
        End Sub

        Friend Overrides ReadOnly Property DxfName As String = "LINE"

        Friend Overrides Function Describe() As String
            Return StartPoint.ToString & " " & EndPoint.ToString
        End Function
    End Class

    Public Class DBPoint
        Inherits Entity
        Public Property Position As Point3d

        Public Sub New(Position As Point3d)
            Me.Position = Position
        End Sub

        Friend Overrides ReadOnly Property DxfName As String = "POINT"

        Friend Overrides Function Describe() As String
            Return Position.ToString
        End Function
    End Class

    ''' <summary>A planar area in the XY plane, held as its boundary loops; the boolean work is
    ''' handed to the Clipper2 library.</summary>
    Public Class Region
        Inherits Entity
        Private Loops As PathsD

        Private Sub New(Loops As PathsD)
            Me.Loops = Loops
        End Sub

        ''' <summary>A region for each closed polyline.</summary>
        Public Shared Function CreateFromCurves(Curves As DBObjectCollection) As DBObjectCollection
            Dim Rcol As New DBObjectCollection
            ' Every curve must be a polyline here, and each one becomes a region whether it is
            ' closed or not. The real CreateFromCurves also takes other curve types, such as
            ' lines, arcs and circles, and builds regions only from closed loops.
            For Each Plin As Polyline In Curves
                Dim Pth As New PathD(Enumerable.Range(0, Plin.NumberOfVertices).Select(
                    Function(Idx) New PointD(Plin.GetPoint2dAt(Idx).X, Plin.GetPoint2dAt(Idx).Y)))
                Rcol.Add(New Region(New PathsD From {Pth}))
            Next
            Return Rcol
        End Function

        ''' <summary>Unites the other region into this one; the other is left empty.</summary>
        Public Sub BooleanOperation(Operation As BooleanOperationType, Other As Region)
            Loops = Clipper.Union(Loops, Other.Loops, FillRule.NonZero, 8)
            Other.Loops = New PathsD
        End Sub

        ''' <summary>Adds a line for every edge of every loop.</summary>
        Public Sub Explode(EntitySet As DBObjectCollection)
            For Each Pth As PathD In Loops
                For Idx As Integer = 0 To Pth.Count - 1
                    Dim Nxt As PointD = Pth((Idx + 1) Mod Pth.Count)
                    EntitySet.Add(New Line(New Point3d(Pth(Idx).x, Pth(Idx).y, 0), New Point3d(Nxt.x, Nxt.y, 0)))
                Next
            Next
        End Sub

        Friend Overrides ReadOnly Property DxfName As String = "REGION"

        Friend Overrides Function Describe() As String
            Return Loops.Count & " loops"
        End Function
    End Class

End Namespace
