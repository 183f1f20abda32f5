Imports Teigha.Geometry

''' <summary>
''' A triangle of three points, that gives the elevation of its plane under a point in plan.
''' </summary>
Public Class Triangle
    Public ReadOnly P1 As Point3d, P2 As Point3d, P3 As Point3d

    ''' <summary>
    ''' The triangle of the first three points.
    ''' </summary>
    Public Sub New(Pts As List(Of Point3d))
        Me.New(Pts(0), Pts(1), Pts(2))
    End Sub

    Public Sub New(P1 As Point3d, P2 As Point3d, P3 As Point3d)
        Me.P1 = P1 : Me.P2 = P2 : Me.P3 = P3
    End Sub

    ''' <summary>
    ''' Twice the signed area of A, B, C in plan: positive when they run counterclockwise.
    ''' </summary>
    Private Shared Function Cross(A As Point3d, B As Point3d, C As Point3d) As Double
        Return (B.X - A.X) * (C.Y - A.Y) - (C.X - A.X) * (B.Y - A.Y)
    End Function

    Public ReadOnly Property PlanArea As Double
        Get
            Return Math.Abs(Cross(P1, P2, P3)) / 2
        End Get
    End Property

    Public ReadOnly Property SurfaceArea As Double
        Get
            Return P1.GetVectorTo(P2).CrossProduct(P1.GetVectorTo(P3)).Length / 2
        End Get
    End Property

    ''' <summary>
    ''' The elevation of the triangle's plane at the point's X and Y, inside the triangle or not;
    ''' Double.MinValue where the triangle has no area in plan, as a vertical plane gives no elevation.
    ''' </summary>
    Default Public ReadOnly Property Item(Pnt As Point3d) As Double
        Get
            Dim Tot As Double = Cross(P1, P2, P3)
            If Tot = 0 Then Return Double.MinValue
            ' The point's weights of the three vertices, which also hold outside the triangle.
            Dim W1 As Double = Cross(Pnt, P2, P3) / Tot
            Dim W2 As Double = Cross(P1, Pnt, P3) / Tot
            Dim W3 As Double = 1 - W1 - W2
            Return W1 * P1.Z + W2 * P2.Z + W3 * P3.Z
        End Get
    End Property

End Class
