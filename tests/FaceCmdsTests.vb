Imports System.Text.RegularExpressions
Imports Teigha.DatabaseServices
Imports Teigha.Geometry

''' <summary>Each option of FaceCmds, run from the command line as a user runs it.</summary>
Public Class FaceCmdsTests
    ' Face 4 is a square, face 5 a triangle that shares its right edge; both run counterclockwise.
    Private Shared ReadOnly Square As String() = Session.Face("0,0", "2,0", "2,2", "0,2")
    Private Shared ReadOnly Tri As String() = Session.Face("2,0", "4,0", "2,2")

    ''' <summary>
    ''' All the faces' input lines go in as one Enter call, so the faces are drawn in the order
    ''' given.
    ''' </summary>
    Private Shared Function Drawn(ParamArray Faces()() As String) As Session
        Dim Ses As New Session
        Ses.Enter(Faces.SelectMany(Function(Lines) Lines).ToArray)
        Return Ses
    End Function

    Friend Shared Sub AssertNear(Expected As Point3d, Actual As Point3d)
        ' The tolerance absorbs rounding in computed points such as 8/3.
        Assert.True(SupGenMath.Distance(Expected, Actual, False) < 0.000001, $"expected {Expected}, got {Actual}")
    End Sub

    Private Shared Function AllEdges(Ses As Session, Visible As Boolean) As Boolean
        ' All four edge flags, index 0 to 3, are checked on every face, the triangle's fourth edge
        ' included.
        Return Ses.Ents(Of Face).All(Function(Fac) Enumerable.Range(0, 4).All(Function(Idx) Fac.IsEdgeVisibleAt(Idx) = Visible))
    End Function

    <Fact>
    Public Sub BoundariesOutlineTheUnionOfTheFaces()
        ' The square (area 4) and Tri (area 2) share the edge at x = 2, so they make one outline
        ' of area 6; the small triangle (area 0.5) lies apart and gets its own outline.
        Dim Ses As Session = Drawn(Square, Tri, Session.Face("5,0", "6,0", "5,1"))
        Ses.Enter("FaceCmds", "ALL", "Boundaries")
        Dim Plins As List(Of Polyline) = Ses.Ents(Of Polyline)()
        Assert.Equal({0.5, 6.0}, Plins.Select(Function(Plin) Plin.Area).OrderBy(Function(Area) Area))
        Assert.True(Plins.All(Function(Plin) Plin.Closed))
        ' A face with no area in plan leaves nothing to outline, and the option still ends.
        Dim Out As String = Drawn(Session.Face("0,0,0", "2,0,0", "2,0,3")).Enter("FaceCmds", "ALL", "Boundaries")
        Assert.Matches("Forming Polylines \.\.\. [0-9.]+ Seconds", Out)
    End Sub

    <Fact>
    Public Sub DirectionReversesOnlyTheFacesThatDiffer()
        ' By the shoelace sum, (2,0), (2,2), (4,0) has signed area -2, so it already runs
        ' clockwise; asking for clockwise with "w" reverses only the square.
        Dim Ses As Session = Drawn(Square, Session.Face("2,0", "2,2", "4,0"))
        Dim Before As List(Of List(Of Point3d)) = Ses.Ents(Of Face).Select(AddressOf SupExtFace.Points).ToList
        Ses.Enter("FaceCmds", "ALL", "Direction", "w")
        Dim After As List(Of Face) = Ses.Ents(Of Face)()
        Assert.True(After.All(AddressOf SupExtFace.IsClockwise))
        ' Enumerable.Reverse is called because List's own Reverse reverses in place and returns
        ' nothing.
        Assert.Equal(Enumerable.Reverse(Before(0)), SupExtFace.Points(After(0)))
        Assert.Equal(Before(1), SupExtFace.Points(After(1)))
    End Sub

    <Fact>
    Public Sub EdgesDisplayDrawsFourVectorsForEveryFace()
        ' Only face 4 is selected, yet eight vectors are expected, four for each of the two faces,
        ' so Display shows the edges of every face in the drawing.
        Dim Out As String = Drawn(Square, Tri).Enter("FaceCmds", "4", "edGes", "Display")
        Assert.Equal(8, Regex.Matches(Out, "Vector .* colour 7").Count)
    End Sub

    <Fact>
    Public Sub EdgesOffAndOnChangeEveryFaceInTheDrawing()
        Dim Ses As Session = Drawn(Square, Tri)
        ' KeywordCollection.Match accepts a single letter only as a keyword's capital letters, in
        ' any case, so "g", "G" and "n" depend on how FaceCmds spells its keywords.
        Ses.Enter("FaceCmds", "4", "g", "Off")
        Assert.True(AllEdges(Ses, False))
        ' Only the triangle is selected this time, yet every face must end up with visible edges.
        Ses.Enter("FaceCmds", "5", "G", "n")
        Assert.True(AllEdges(Ses, True))
    End Sub

    <Fact>
    Public Sub ElevationFlattenPutsEveryVertexAtTheElevation()
        Dim Ses As Session = Drawn(Session.Face("0,0,1", "2,0,3", "2,2,5"), Tri)
        Ses.Enter("FaceCmds", "ALL", "Elevation", "Flatten", "7.5")
        Assert.True(Ses.Ents(Of Face).SelectMany(AddressOf SupExtFace.Points).All(Function(Pnt) Pnt.Z = 7.5))
    End Sub

    <Fact>
    Public Sub ElevationElevateMovesTheFacesByTheDifference()
        Dim Ses As Session = Drawn(Session.Face("0,0,1", "2,0,3", "2,2,5"))
        ' The first "e" picks Elevation and the second picks Elevate; adding -1.5 takes the z
        ' values 1, 3 and 5 to -0.5, 1.5 and 3.5, and the fourth vertex repeats the third.
        Ses.Enter("FaceCmds", "ALL", "e", "e", "-1.5")
        Assert.Equal({New Point3d(0, 0, -0.5), New Point3d(2, 0, 1.5), New Point3d(2, 2, 3.5), New Point3d(2, 2, 3.5)},
                     SupExtFace.Points(Ses.Ents(Of Face).Single))
    End Sub

    <Fact>
    Public Sub LocationAddsAPointAtTheFaceElevationUnderEachPickInsideAFace()
        ' A four-sided face on the plane z = y; one pick in each half of it, and one outside.
        Dim Ses As Session = Drawn(Session.Face("0,0,0", "4,0,0", "4,4,4", "0,4,4"))
        ' On this face z equals y, so the pick (3,1) lands at z 1 and (1,3) at z 3; (5,5) is
        ' outside the face and adds no point, and the empty answer ends the picking.
        Ses.Enter("FaceCmds", "ALL", "Location", "3,1", "1,3", "5,5", "")
        Assert.Equal({New Point3d(3, 1, 1), New Point3d(1, 3, 3)}, Ses.Ents(Of DBPoint).Select(Function(Pnt) Pnt.Position))
    End Sub

    <Fact>
    Public Sub NormalsDrawTheScaledNormalOfEachTriangleFromItsCentroid()
        ' Only one line is expected: the square gets no normal line, and the triangle's line
        ' starts at its centroid ((2+4+2)/3, (0+0+2)/3) = (8/3, 2/3).
        Dim Ses As Session = Drawn(Square, Tri)
        Ses.Enter("FaceCmds", "ALL", "Normals", "2")
        Dim Lne As Line = Ses.Ents(Of Line).Single
        AssertNear(New Point3d(8 / 3, 2 / 3, 0), Lne.StartPoint)
        ' The triangle runs counterclockwise, so its unit normal is +Z, and the scale of 2 puts
        ' the end 2 above the start.
        AssertNear(New Point3d(8 / 3, 2 / 3, 2), Lne.EndPoint)
    End Sub

    <Fact>
    Public Sub OffsetsCopyEachTriangleAlongItsNormalOnTheCurrentLayerByLayer()
        Dim Ses As Session = Drawn(Square, Tri)
        Dim Dbs As Database = Ses.Cli.Document.Database
        Dim TriId As ObjectId = Ses.Ents(Of Face)(1).ObjectId
        Using Tx As Transaction = Dbs.TransactionManager.StartTransaction
            ' The triangle is given colour 1 so that the copy's ByLayer colour, 256, shows that
            ' the copy does not take its source's colour.
            CType(Tx.GetObject(TriId, OpenMode.ForWrite), Face).ColorIndex = 1
            Tx.Commit()
        End Using
        ' Only the triangle is copied, giving three faces; the offset of -2 along its +Z normal
        ' puts the copy at z = -2.
        Ses.Enter("FaceCmds", "ALL", "Offsets", "-2")
        Dim Fcs As List(Of Face) = Ses.Ents(Of Face)()
        Assert.Equal(3, Fcs.Count)
        Assert.Equal(1, Fcs(1).ColorIndex)
        Assert.Equal(256, Fcs(2).ColorIndex)
        Assert.Equal(Dbs.Clayer, Fcs(2).LayerId)
        Assert.Equal({New Point3d(2, 0, -2), New Point3d(4, 0, -2), New Point3d(2, 2, -2), New Point3d(2, 2, -2)}, SupExtFace.Points(Fcs(2)))
    End Sub

    <Fact>
    Public Sub PointMovesTheVerticesWithinTheRadiusOntoThePick()
        ' The third face is at z = 5, and its vertex (2,0,5) lies within 0.5 of the pick in plan
        ' but 5 away in space.
        Dim Ses As Session = Drawn(Square, Tri, Session.Face("2,0,5", "3,3,5", "1,3,5"))
        Ses.Enter("FaceCmds", "ALL", "Point", "2.1,0.1", "0.5")
        Dim Fcs As List(Of Face) = Ses.Ents(Of Face)()
        Dim Pick As New Point3d(2.1, 0.1, 0)
        ' The square's vertex (2,0) is about 0.141 from the pick (2.1,0.1), so it moves onto the
        ' pick at z 0; its other vertices are farther away and stay put.
        Assert.Equal({New Point3d(0, 0, 0), Pick, New Point3d(2, 2, 0), New Point3d(0, 2, 0)}, SupExtFace.Points(Fcs(0)))
        Assert.Equal(Pick, Fcs(1).GetVertexAt(0))
        ' Within the radius in plan, but not in space.
        Assert.Equal(New Point3d(2, 0, 5), Fcs(2).GetVertexAt(0))
    End Sub

    <Fact>
    Public Sub StatsPrintsTheTrianglesFiguresAsATable()
        Dim Out As String = Drawn(Square, Tri).Enter("FaceCmds", "ALL", "Stats")
        ' The square counts as two triangles and Tri as one, and the plan area is 4 + 2 = 6; the
        ' decimal separator may be either mark.
        Assert.Matches("Item +Value\nTriangles +3\nPlan Area +6[.,]000\n", Out)
    End Sub

    <Fact>
    Public Sub SubdivideSplitsEachFaceIntoNTimesNFacesAfterRefusingZeroAndNegative()
        Dim Ses As Session = Drawn(Square, Tri)
        ' The answers 0 and -2 are each refused with a message before 2 is taken; the ten faces
        ' expected are the two drawn faces plus 2 × 2 pieces for each of them.
        Dim Out As String = Ses.Enter("FaceCmds", "ALL", "V", "0", "-2", "2")
        Assert.Equal(2, Regex.Matches(Out, "Requires positive nonzero integer").Count)
        Assert.Equal(2 + 4 + 4, Ses.Ents(Of Face).Count)
    End Sub

    <Fact>
    Public Sub TheLastOptionUsedIsTheNextDefault()
        Dim Ses As Session = Drawn(Square)
        Ses.Enter("FaceCmds", "ALL", "Normals", "1")
        ' The first empty answer takes the remembered default Normals, and the output shows that
        ' prompt followed by the scale prompt.
        Dim Out As String = Ses.Enter("FaceCmds", "ALL", "", "")
        Assert.Contains("<Normals>: " & vbLf & "DS> Vector Scale", Out)
    End Sub
End Class
