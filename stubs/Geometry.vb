' Stand-in for the CAD system's geometry API (Teigha.Geometry): only the members that ToolPac calls.
Namespace Teigha.Geometry

    Public Structure Point2d
        Public ReadOnly X As Double, Y As Double

        Public Sub New(X As Double, Y As Double)
            Me.X = X : Me.Y = Y
        End Sub
    End Structure

    Public Structure Point3d
        Public ReadOnly X As Double, Y As Double, Z As Double

        Public Sub New(X As Double, Y As Double, Z As Double)
            Me.X = X : Me.Y = Y : Me.Z = Z
        End Sub

        Public Function Add(Vtr As Vector3d) As Point3d
            Return New Point3d(X + Vtr.X, Y + Vtr.Y, Z + Vtr.Z)
        End Function

        Public Function GetVectorTo(Pnt As Point3d) As Vector3d
            Return New Vector3d(Pnt.X - X, Pnt.Y - Y, Pnt.Z - Z)
        End Function

        Public Function TransformBy(Xfm As Matrix3d) As Point3d
            Dim M As Double() = Xfm.Elements
            Return New Point3d(M(0) * X + M(1) * Y + M(2) * Z + M(3),
                               M(4) * X + M(5) * Y + M(6) * Z + M(7),
                               M(8) * X + M(9) * Y + M(10) * Z + M(11))
        End Function

        Public Overrides Function ToString() As String
            Return "(" & Fmt(X) & "," & Fmt(Y) & "," & Fmt(Z) & ")"
        End Function

        Friend Shared Function Fmt(Val As Double) As String
            Return Val.ToString("0.####", Globalization.CultureInfo.InvariantCulture)
        End Function
    End Structure

    Public Structure Vector3d
        Public ReadOnly X As Double, Y As Double, Z As Double

        Public Sub New(X As Double, Y As Double, Z As Double)
            Me.X = X : Me.Y = Y : Me.Z = Z
        End Sub

        Public ReadOnly Property Length As Double
            Get
                Return Math.Sqrt(X * X + Y * Y + Z * Z)
            End Get
        End Property

        Public Function MultiplyBy(Fac As Double) As Vector3d
            Return New Vector3d(X * Fac, Y * Fac, Z * Fac)
        End Function

        Public Function CrossProduct(Vtr As Vector3d) As Vector3d
            Return New Vector3d(Y * Vtr.Z - Z * Vtr.Y, Z * Vtr.X - X * Vtr.Z, X * Vtr.Y - Y * Vtr.X)
        End Function

        Public Function GetNormal() As Vector3d
            Return MultiplyBy(1 / Length)
        End Function
    End Structure

    ''' <summary>An affine transformation: the first three rows of a 4x4 matrix, row by row.</summary>
    Public Structure Matrix3d
        Friend ReadOnly Elements As Double()

        Private Sub New(Elm As Double())
            Elements = Elm
        End Sub

        Public Shared Function Displacement(Vtr As Vector3d) As Matrix3d
            Return New Matrix3d({1, 0, 0, Vtr.X, 0, 1, 0, Vtr.Y, 0, 0, 1, Vtr.Z})
        End Function
    End Structure

End Namespace
