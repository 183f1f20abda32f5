Imports Teigha.Geometry

Public Module SupGenMath

    ''' <summary>
    ''' The distance between two points; in plan (X and Y only) when Pln is True.
    ''' </summary>
    Public Function Distance(Pt1 As Point3d, Pt2 As Point3d, Pln As Boolean) As Double
        Dim DifZ As Double = IIf(Pln, 0, Pt2.Z - Pt1.Z)
        Return Math.Sqrt((Pt2.X - Pt1.X) ^ 2 + (Pt2.Y - Pt1.Y) ^ 2 + DifZ ^ 2)
    End Function

End Module
