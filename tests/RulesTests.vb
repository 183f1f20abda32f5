Imports Teigha.DatabaseServices
Imports Teigha.Geometry

''' <summary>The rules that FaceCmds' options rest on.</summary>
Public Class RulesTests

    Private Shared Function P(X As Double, Y As Double, Optional Z As Double = 0) As Point3d
        Return New Point3d(X, Y, Z)
    End Function

    ''' <summary>
    ''' Yields the visibility of edges 0 to 3 in order.
    ''' </summary>
    Private Shared Function Edges(Fac As Face) As IEnumerable(Of Boolean)
        Return Enumerable.Range(0, 4).Select(Function(Idx) Fac.IsEdgeVisibleAt(Idx))
    End Function

    <Fact>
    Public Sub TriangleGivesThePlaneElevationAndMinValueWhenVertical()
        ' The plane is z = 1 + x.
        Dim Tri As New Triangle(P(0, 0, 1), P(4, 0, 5), P(0, 4, 1))
        ' The indexer gives the plane's z at the point's x and y and ignores the point's own z: 1
        ' + 1.5 = 2.5.
        Assert.Equal(2.5, Tri(P(1.5, 1, 99)), 9)
        ' (2,2) lies on the edge x + y = 4 and gives 1 + 2 = 3; both checks use 9 decimal places.
        Assert.Equal(3, Tri(P(2, 2)), 9)
        ' A vertical triangle covers no area in plan.
        Dim Vert As New Triangle(P(0, 0), P(1, 1, 5), P(2, 2))
        ' All three vertices lie on the line y = x in plan, so the triangle has no plan area to
        ' take an elevation from.
        Assert.Equal(Double.MinValue, Vert(P(1, 1)))
    End Sub

    <Fact>
    Public Sub EnclosesTellsInsideFromOutsideInPlan()
        ' The L leaves out the square from (2,2) to (4,4): (1,3) is in the upright arm, and its z
        ' of 50 is ignored; (3,1) is in the foot; (3,3) is in the cut-out square; (5,1) is beyond
        ' the L.
        Dim LShape As New List(Of Point3d) From {P(0, 0), P(4, 0), P(4, 2), P(2, 2), P(2, 4), P(0, 4)}
        Assert.True(SupExtPoint3d.Encloses(LShape, P(1, 3, 50)))
        Assert.True(SupExtPoint3d.Encloses(LShape, P(3, 1)))
        Assert.False(SupExtPoint3d.Encloses(LShape, P(3, 3)))
        Assert.False(SupExtPoint3d.Encloses(LShape, P(5, 1)))
    End Sub

    <Fact>
    Public Sub ReverseFlipsTheWindingAndEachEdgeKeepsItsVisibility()
        ' Only the edge from vertex 0 to vertex 1 is hidden.
        Dim Fac As New Face(P(0, 0), P(2, 0), P(2, 2), P(0, 2), False, True, True, True)
        Assert.False(SupExtFace.IsClockwise(Fac))
        SupExtFace.Reverse(Fac)
        Assert.True(SupExtFace.IsClockwise(Fac))
        Assert.Equal({P(0, 2), P(2, 2), P(2, 0), P(0, 0)}, SupExtFace.Points(Fac))
        ' The hidden edge from (0,0) to (2,0) now runs from vertex 2 to vertex 3.
        Assert.Equal({True, True, False, True}, Edges(Fac))
    End Sub

    <Fact>
    Public Sub SubDivideTilesTheFaceWithSmallerFacesOfTheSameWinding()
        ' The fourth vertex repeats the third, so the face is a triangle of area 4.5; split by 3,
        ' it gives 9 triangles of 4.5 / 9 = 0.5 each.
        Dim Tris As List(Of Face) = SupExtFace.SubDivide(New Face(P(0, 0), P(3, 0), P(0, 3), P(0, 3), True, True, True, True), 3)
        Assert.Equal(9, Tris.Count)
        Assert.True(Tris.All(Function(Fac) SupExtFace.IsTriangle(Fac) AndAlso Not SupExtFace.IsClockwise(Fac)))
        Assert.True(Tris.All(Function(Fac) Math.Abs(New Triangle(SupExtFace.UniquePoints(Fac)).PlanArea - 0.5) < 0.000000001))

        ' A 4 by 2 rectangle split by 2 gives four 2 by 1 rectangles; the first holds the corner
        ' (0,0) and the last the corner (4,2).
        Dim Quads As List(Of Face) = SupExtFace.SubDivide(New Face(P(0, 0), P(4, 0), P(4, 2), P(0, 2), True, True, True, True), 2)
        Assert.Equal(4, Quads.Count)
        Assert.Equal({P(0, 0), P(2, 0), P(2, 1), P(0, 1)}, SupExtFace.Points(Quads(0)))
        Assert.Equal({P(2, 1), P(4, 1), P(4, 2), P(2, 2)}, SupExtFace.Points(Quads(3)))
    End Sub

    <Fact>
    Public Sub ToPolylinesChainsEachLoopOfTheRegionIntoAClosedPolyline()
        ' A frame of four bars: an outer loop with a hole in it.
        Dim Bars As New DBObjectCollection
        ' Each bar is given as x1, y1, x2, y2 and is 1 wide: bottom, right, top and left. Their
        ' union is a 4 by 4 outline, area 16, around a hole from (1,1) to (3,3), area 4.
        For Each Bar As Integer() In {({0, 0, 4, 1}), ({3, 0, 4, 4}), ({0, 3, 4, 4}), ({0, 0, 1, 4})}
            Dim Plin As New Polyline(4)
            For Each Crn As Point2d In {New Point2d(Bar(0), Bar(1)), New Point2d(Bar(2), Bar(1)), New Point2d(Bar(2), Bar(3)), New Point2d(Bar(0), Bar(3))}
                Plin.AddVertexAt(Plin.NumberOfVertices, Crn, 0, 0, 0)
            Next
            Bars.Add(Plin)
        Next
        Dim Rcol As DBObjectCollection = Region.CreateFromCurves(Bars)
        For Idx As Integer = 1 To 3
            ' Each of the other three regions is united into the first one, so only Rcol(0) is
            ' passed on.
            CType(Rcol(0), Region).BooleanOperation(BooleanOperationType.BoolUnite, Rcol(Idx))
        Next
        Dim Plins As List(Of Polyline) = SupExtRegion.ToPolylines(Rcol(0)).Cast(Of Polyline).ToList
        Assert.Equal({4.0, 16.0}, Plins.Select(Function(Plin) Plin.Area).OrderBy(Function(Area) Area))
        Assert.True(Plins.All(Function(Plin) Plin.Closed))
    End Sub

    <Fact>
    Public Sub StatisticsCountsTheTrianglesAndGivesTheirAreasAndElevations()
        ' The first triangle has legs 3 and 4, area 6 in plan and in space. The second covers 0.5
        ' in plan; it is tilted, and the cross product of (1,0,0) and (0,1,1) is (0,-1,1), so its
        ' surface area is √2 / 2.
        Dim Dic As Dictionary(Of String, String) = TriangleList.Statistics(New List(Of Triangle) From {
            New Triangle(P(0, 0), P(3, 0), P(0, 4)), New Triangle(P(0, 0, 1), P(1, 0, 1), P(0, 1, 2))})
        Assert.Equal("2", Dic("Triangles"))
        ' The expected texts are formatted with "0.000" in the current culture, as the figures
        ' themselves are.
        Assert.Equal(6.5.ToString("0.000"), Dic("Plan Area"))
        Assert.Equal((6 + Math.Sqrt(2) / 2).ToString("0.000"), Dic("Surface Area"))
        Assert.Equal(0.ToString("0.000"), Dic("Lowest Elevation"))
        Assert.Equal(2.ToString("0.000"), Dic("Highest Elevation"))
    End Sub
End Class
