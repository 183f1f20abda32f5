Imports Teigha.DatabaseServices
Imports Teigha.Geometry

Public Module SupExtFace

    ''' <summary>
    ''' The face's four vertices in order.
    ''' </summary>
    Public Function Points(Fac As Face) As List(Of Point3d)
        Dim Pts As New List(Of Point3d)
        For Idx As Short = 0 To 3
            Pts.Add(Fac.GetVertexAt(Idx))
        Next
        Return Pts
    End Function

    ''' <summary>
    ''' The vertices in order without repeats: three for a triangle.
    ''' </summary>
    Public Function UniquePoints(Fac As Face) As List(Of Point3d)
        Return Points(Fac).Distinct.ToList
    End Function

    Public Function IsTriangle(Fac As Face) As Boolean
        Return UniquePoints(Fac).Count = 3
    End Function

    ''' <summary>
    ''' Whether the vertices run clockwise in plan: their signed (shoelace) area is negative.
    ''' </summary>
    Public Function IsClockwise(Fac As Face) As Boolean
        Dim Pts As List(Of Point3d) = Points(Fac)
        Dim Sum As Double = 0
        For Idx As Integer = 0 To 3
            Dim Nxt As Point3d = Pts((Idx + 1) Mod 4)
            Sum += Pts(Idx).X * Nxt.Y - Nxt.X * Pts(Idx).Y
        Next
        Return Sum < 0
    End Function

    ''' <summary>
    ''' Reverses the order of the vertices; every edge keeps its visibility.
    ''' </summary>
    Public Sub Reverse(Fac As Face)
        Dim Pts As List(Of Point3d) = Points(Fac)
        Dim Vis As New List(Of Boolean)
        For Idx As Short = 0 To 3
            Vis.Add(Fac.IsEdgeVisibleAt(Idx))
        Next
        For Idx As Short = 0 To 3
            Call Fac.SetVertexAt(Idx, Pts(3 - Idx))
            ' The edge from the new vertex Idx is the old edge that ends at the old vertex 3 - Idx.
            If Vis((6 - Idx) Mod 4) Then Fac.MakeEdgeVisibleAt(Idx) Else Fac.MakeEdgeInvisibleAt(Idx)
        Next
    End Sub

    ''' <summary>
    ''' Puts every vertex at the elevation.
    ''' </summary>
    Public Sub Flatten(Fac As Face, Elev As Double)
        For Idx As Short = 0 To 3
            Dim Pnt As Point3d = Fac.GetVertexAt(Idx)
            Call Fac.SetVertexAt(Idx, New Point3d(Pnt.X, Pnt.Y, Elev))
        Next
    End Sub

    ''' <summary>
    ''' The unit normal of the plane of the first three unique vertices, by the right-hand rule.
    ''' </summary>
    Public Function Normal(Fac As Face) As Vector3d
        Dim Pts As List(Of Point3d) = UniquePoints(Fac)
        Return Pts(0).GetVectorTo(Pts(1)).CrossProduct(Pts(0).GetVectorTo(Pts(2))).GetNormal
    End Function

    ''' <summary>
    ''' The mean of the unique vertices: a triangle's centroid.
    ''' </summary>
    Public Function Centroid(Fac As Face) As Point3d
        Dim Pts As List(Of Point3d) = UniquePoints(Fac)
        Return New Point3d(Pts.Average(Function(Pnt) Pnt.X), Pts.Average(Function(Pnt) Pnt.Y), Pts.Average(Function(Pnt) Pnt.Z))
    End Function

    ''' <summary>
    ''' The point the fraction Frc of the way from Pt1 to Pt2.
    ''' </summary>
    Private Function Between(Pt1 As Point3d, Pt2 As Point3d, Frc As Double) As Point3d
        Return Pt1.Add(Pt1.GetVectorTo(Pt2).MultiplyBy(Frc))
    End Function

    ''' <summary>
    ''' The face split into Num times Num smaller faces of the same winding: a triangle into
    ''' triangles, any other face into quadrilaterals along its edges.
    ''' </summary>
    Public Function SubDivide(Fac As Face, Num As Integer) As List(Of Face)
        Dim Pts As List(Of Point3d) = UniquePoints(Fac)
        Dim FaceColl As New List(Of Face)
        If Pts.Count = 3 Then
            ' Grid point (I, J) lies I/Num of the way along edge 0-1 and J/Num along edge 0-2.
            Dim Grd = Function(I As Integer, J As Integer) Between(Pts(0), Pts(1), I / Num).Add(Pts(0).GetVectorTo(Pts(2)).MultiplyBy(J / Num))
            For I As Integer = 0 To Num - 1
                For J As Integer = 0 To Num - 1 - I
                    FaceColl.Add(New Face(Grd(I, J), Grd(I + 1, J), Grd(I, J + 1), Grd(I, J + 1), True, True, True, True))
                    If I + J < Num - 1 Then
                        FaceColl.Add(New Face(Grd(I + 1, J), Grd(I + 1, J + 1), Grd(I, J + 1), Grd(I, J + 1), True, True, True, True))
                    End If
                Next
            Next
        Else
            ' Grid point (I, J) lies J/Num of the way between the points I/Num along edges 0-1 and 3-2.
            Pts = Points(Fac)
            Dim Grd = Function(I As Integer, J As Integer) Between(Between(Pts(0), Pts(1), I / Num), Between(Pts(3), Pts(2), I / Num), J / Num)
            For I As Integer = 0 To Num - 1
                For J As Integer = 0 To Num - 1
                    FaceColl.Add(New Face(Grd(I, J), Grd(I + 1, J), Grd(I + 1, J + 1), Grd(I, J + 1), True, True, True, True))
                Next
            Next
        End If
        Return FaceColl
    End Function

End Module
