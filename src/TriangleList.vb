''' <summary>
''' Figures of a list of triangles.
''' </summary>
Public Module TriangleList

    ''' <summary>
    ''' The triangles' count, plan and surface areas, and lowest and highest elevations, as text.
    ''' </summary>
    Public Function Statistics(Tris As List(Of Triangle)) As Dictionary(Of String, String)
        Dim Elvs As List(Of Double) = Tris.SelectMany(Function(Tri) {Tri.P1.Z, Tri.P2.Z, Tri.P3.Z}).ToList
        Dim Dic As New Dictionary(Of String, String)
        Dic.Add("Triangles", Tris.Count.ToString)
        Dic.Add("Plan Area", Tris.Sum(Function(Tri) Tri.PlanArea).ToString("0.000"))
        Dic.Add("Surface Area", Tris.Sum(Function(Tri) Tri.SurfaceArea).ToString("0.000"))
        Dic.Add("Lowest Elevation", Elvs.Min.ToString("0.000"))
        Dic.Add("Highest Elevation", Elvs.Max.ToString("0.000"))
        Return Dic
    End Function

End Module
