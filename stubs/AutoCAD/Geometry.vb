' Stand-in for AutoCAD: the geometry types that NorraRix calls.
Namespace Autodesk.AutoCAD.Geometry

    Public Structure Point3d
        Public ReadOnly X, Y, Z As Double
        Public Sub New(x As Double, y As Double, z As Double)
            Me.X = x : Me.Y = y : Me.Z = z
        End Sub
    End Structure

    Public Structure Vector3d
        Public ReadOnly X, Y, Z As Double
        Public Sub New(x As Double, y As Double, z As Double)
            Me.X = x : Me.Y = y : Me.Z = z
        End Sub
    End Structure

    ''' <summary>Only displacements are made, so the matrix keeps just its offset.</summary>
    Public Structure Matrix3d
        Friend Offset As Vector3d
        Public Shared Function Displacement(vector As Vector3d) As Matrix3d
            Return New Matrix3d With {.Offset = vector}
        End Function
    End Structure

End Namespace
