Imports Teigha.Geometry

Public Module SupExtPoint3d

    ''' <summary>
    ''' The point's X and Y.
    ''' </summary>
    Public Function To2D(Pnt As Point3d) As Point2d
        Return New Point2d(Pnt.X, Pnt.Y)
    End Function

    ''' <summary>
    ''' Whether the point lies inside the polygon of the points, in plan. A ray from the point crosses
    ''' the edges an odd number of times where it does.
    ''' </summary>
    Public Function Encloses(Pts As List(Of Point3d), Pnt As Point3d) As Boolean
        Dim Ins As Boolean = False
        Dim Prv As Point3d = Pts(Pts.Count - 1)
        For Each Cur As Point3d In Pts
            If (Cur.Y > Pnt.Y) <> (Prv.Y > Pnt.Y) AndAlso
                Pnt.X < Cur.X + (Prv.X - Cur.X) * (Pnt.Y - Cur.Y) / (Prv.Y - Cur.Y) Then Ins = Not Ins
            Prv = Cur
        Next
        Return Ins
    End Function

End Module
