' Stand-in for the CAD library's geometry types (WW.Math), which no registry serves.
Namespace WW.Math

    Public Structure Point3D
        Public X As Double
        Public Y As Double
        Public Z As Double

        Public Sub New(x As Double, y As Double, z As Double)
            Me.X = x
            Me.Y = y
            Me.Z = z
        End Sub
    End Structure

    Public Structure Vector3D
        Public X As Double
        Public Y As Double
        Public Z As Double

        Public Sub New(x As Double, y As Double, z As Double)
            Me.X = x
            Me.Y = y
            Me.Z = z
        End Sub
    End Structure

    ''' <summary>The box spanned by the points added to it; empty until the first one.</summary>
    Public Class Bounds3D
        Public Property Min As Point3D
        Public Property Max As Point3D
        Friend Property Initialized As Boolean

        Public Sub Update(p As Point3D)
            If Not Initialized Then
                Min = p
                Max = p
                Initialized = True
            Else
                Min = New Point3D(System.Math.Min(Min.X, p.X), System.Math.Min(Min.Y, p.Y), System.Math.Min(Min.Z, p.Z))
                Max = New Point3D(System.Math.Max(Max.X, p.X), System.Math.Max(Max.Y, p.Y), System.Math.Max(Max.Z, p.Z))
            End If
        End Sub

        Public ReadOnly Property DiagonalLength As Double
            Get
                If Not Initialized Then Return 0
                Return System.Math.Sqrt((Max.X - Min.X) ^ 2 + (Max.Y - Min.Y) ^ 2 + (Max.Z - Min.Z) ^ 2)
            End Get
        End Property
    End Class

    ''' <summary>A 4 x 4 transformation of homogeneous points, row by row.</summary>
    Public Class Matrix4D
        Private ReadOnly m(3, 3) As Double

        Public Sub New(values(,) As Double)
            Array.Copy(values, m, 16)
        End Sub

        Public Function Transform(p As Point3D) As Point3D
            Dim v() As Double = {p.X, p.Y, p.Z, 1}
            Dim r(3) As Double
            For i = 0 To 3
                For j = 0 To 3
                    r(i) += m(i, j) * v(j)
                Next
            Next
            Return New Point3D(r(0) / r(3), r(1) / r(3), r(2) / r(3))
        End Function

        ''' <summary>The inverse, by Gauss-Jordan elimination with partial pivoting.</summary>
        Public Function GetInverse() As Matrix4D
            Dim a(3, 7) As Double
            For i = 0 To 3
                For j = 0 To 3
                    a(i, j) = m(i, j)
                Next
                a(i, i + 4) = 1
            Next
            For c = 0 To 3
                Dim pivot As Integer = c
                For r = c + 1 To 3
                    If System.Math.Abs(a(r, c)) > System.Math.Abs(a(pivot, c)) Then pivot = r
                Next
                If a(pivot, c) = 0 Then Throw New InvalidOperationException("The matrix is singular.")
                For j = 0 To 7
                    Dim t As Double = a(c, j) : a(c, j) = a(pivot, j) : a(pivot, j) = t
                Next
                Dim d As Double = a(c, c)
                For j = 0 To 7
                    a(c, j) /= d
                Next
                For r = 0 To 3
                    If r <> c AndAlso a(r, c) <> 0 Then
                        Dim f As Double = a(r, c)
                        For j = 0 To 7
                            a(r, j) -= f * a(c, j)
                        Next
                    End If
                Next
            Next
            Dim inv(3, 3) As Double
            For i = 0 To 3
                For j = 0 To 3
                    inv(i, j) = a(i, j + 4)
                Next
            Next
            Return New Matrix4D(inv)
        End Function
    End Class

End Namespace
