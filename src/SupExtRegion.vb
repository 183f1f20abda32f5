Imports Teigha.DatabaseServices
Imports Teigha.Geometry

Public Module SupExtRegion

    ''' <summary>
    ''' The region's loops as closed polylines: its edges, exploded, chained end to end.
    ''' </summary>
    Public Function ToPolylines(Rgn As Region) As DBObjectCollection
        Dim Ecol As New DBObjectCollection
        Call Rgn.Explode(Ecol)
        Dim Edg As List(Of Line) = Ecol.Cast(Of Line).ToList

        Dim Pcol As New DBObjectCollection
        While Edg.Count > 0
            Dim Plin As New Polyline(Edg.Count)
            Dim Nxt As Point3d = Edg(0).StartPoint
            Dim Lne As Line = Edg(0)
            ' Each edge adds the point it is joined at, then leads on from its other end, until no
            ' edge is left at that end: the loop is closed.
            While Lne IsNot Nothing
                Call Plin.AddVertexAt(Plin.NumberOfVertices, SupExtPoint3d.To2D(Nxt), 0, 0, 0)
                Nxt = IIf(Near(Lne.StartPoint, Nxt), Lne.EndPoint, Lne.StartPoint)
                Call Edg.Remove(Lne)
                Lne = Edg.FirstOrDefault(Function(Cur) Near(Cur.StartPoint, Nxt) OrElse Near(Cur.EndPoint, Nxt))
            End While
            Plin.Closed = True
            Call Pcol.Add(Plin)
        End While
        Return Pcol
    End Function

    Private Function Near(Pt1 As Point3d, Pt2 As Point3d) As Boolean
        Return SupGenMath.Distance(Pt1, Pt2, False) < 0.00000001
    End Function

End Module
