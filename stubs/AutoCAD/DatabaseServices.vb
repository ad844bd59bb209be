' Stand-in for AutoCAD: the database of the one in-memory drawing (layers, blocks, entities).
Imports Autodesk.AutoCAD.Geometry
Imports Autodesk.AutoCAD.Interop.Common

Namespace Autodesk.AutoCAD.DatabaseServices

    Public Enum OpenMode
        ForRead = 0
        ForWrite = 1
    End Enum

    Public Structure ObjectId
        Friend Target As DBObject
    End Structure

    Public Structure TypedValue
        Public ReadOnly Property TypeCode As Short
        Public ReadOnly Property Value As Object
        Public Sub New(typeCode As Integer, value As Object)
            Me.TypeCode = CShort(typeCode)
            Me.Value = value
        End Sub
    End Structure

    Public MustInherit Class DBObject
        Friend ReadOnly Property Id As ObjectId
            Get
                Return New ObjectId With {.Target = Me}
            End Get
        End Property
    End Class

    Public MustInherit Class Entity
        Inherits DBObject
        Public Sub TransformBy(transform As Matrix3d)
            Displace(transform.Offset)
        End Sub
        Friend MustOverride Sub Displace(offset As Vector3d)
    End Class

    Public Class LayerTable
        Inherits DBObject
        Private ReadOnly Db As Database
        Friend Sub New(db As Database)
            Me.Db = db
        End Sub
        Public Function Has(name As String) As Boolean
            Return Db.Layers.Find(name) IsNot Nothing
        End Function
    End Class

    Public Class BlockTable
        Inherits DBObject
        Private ReadOnly Db As Database
        Friend Sub New(db As Database)
            Me.Db = db
        End Sub
        Public Function Has(name As String) As Boolean
            Return Db.Blocks.Contains(name)
        End Function
    End Class

    Public Class Transaction
        Implements IDisposable
        Public Function GetObject(id As ObjectId, mode As OpenMode) As DBObject
            ' The mode is ignored here, so an object opened ForRead can still be changed. AutoCAD
            ' throws when an object opened only for read is modified.
            Return id.Target
        End Function
        Public Sub Commit()
        End Sub
        ''' <summary>
        ''' Disposing does nothing here, so changes stay even without Commit. AutoCAD aborts and
        ''' undoes an uncommitted transaction when it is disposed.
        ''' </summary>
        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub
    End Class

    Public Class TransactionManager
        Public Function StartTransaction() As Transaction
            Return New Transaction
        End Function
    End Class

    ''' <summary>The drawing: its layers with the current one, its block definitions and its entities.</summary>
    Public Class Database
        Friend ReadOnly Layers As New AcadLayers
        Friend ReadOnly Blocks As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase)
        Friend ReadOnly ModelSpace As New AcadModelSpace(Me)
        Friend ActiveLayer As AcadLayer
        Private LastHandle As Integer = &H20

        Public ReadOnly Property TransactionManager As New TransactionManager

        Public Sub New()
            ActiveLayer = Layers.Add("0")
        End Sub

        Public ReadOnly Property LayerTableId As ObjectId
            Get
                Return New LayerTable(Me).Id
            End Get
        End Property

        Public ReadOnly Property BlockTableId As ObjectId
            Get
                Return New BlockTable(Me).Id
            End Get
        End Property

        Friend Function NextHandle() As String
            LastHandle += 1
            Return LastHandle.ToString("X")
        End Function

        Friend Shared Sub Echo(text As String)
            Console.Out.WriteLine(text)
        End Sub
    End Class

End Namespace
