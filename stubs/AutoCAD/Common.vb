' Stand-in for AutoCAD: the COM layers, model space and entities that NorraRix calls, held in the
' in-memory drawing. Each change is echoed on the command line.
Imports System.Runtime.InteropServices
Imports Autodesk.AutoCAD.DatabaseServices
Imports Autodesk.AutoCAD.Geometry

Namespace Autodesk.AutoCAD.Interop.Common

    Public Enum AcColor
        acByBlock = 0
        acRed = 1
        acYellow = 2
        acGreen = 3
        acCyan = 4
        acBlue = 5
        acMagenta = 6
        acWhite = 7
        acByLayer = 256
    End Enum

    Public Enum AcSaveAsType
        ac2013_dxf = 61
    End Enum

    Public Enum AcRegenType
        acActiveViewport = 0
    End Enum

    Public Class AcadLayer
        Private ReadOnly LayerName As String
        Private LayerColor As AcColor = AcColor.acWhite
        Private LayerLinetype As String = "Continuous"

        Friend Sub New(name As String)
            LayerName = name
        End Sub

        Public ReadOnly Property Name As String
            Get
                Return LayerName
            End Get
        End Property

        Public Property color As AcColor
            Get
                Return LayerColor
            End Get
            Set(value As AcColor)
                LayerColor = value
                Database.Echo("LAYER " & LayerName & " color " & CInt(value))
            End Set
        End Property

        Public Property Linetype As String
            Get
                Return LayerLinetype
            End Get
            Set(value As String)
                LayerLinetype = value
                Database.Echo("LAYER " & LayerName & " linetype " & value)
            End Set
        End Property
    End Class

    ''' <summary>Layer names compare without case, as in AutoCAD.</summary>
    Public Class AcadLayers
        Implements IEnumerable(Of AcadLayer)
        Private ReadOnly Items As New List(Of AcadLayer)

        Friend Function Find(name As String) As AcadLayer
            Return Items.FirstOrDefault(Function(l) l.Name.Equals(name, StringComparison.OrdinalIgnoreCase))
        End Function

        Public Function Item(Index As Object) As AcadLayer
            Dim found = Find(CStr(Index))
            If found Is Nothing Then Throw New COMException("Layer " & CStr(Index) & " nicht gefunden")
            Return found
        End Function

        Public Function Add(Name As String) As AcadLayer
            Dim found = Find(Name)
            If found IsNot Nothing Then Return found
            found = New AcadLayer(Name)
            Items.Add(found)
            Database.Echo("LAYER " & Name & " added")
            Return found
        End Function

        Public Function GetEnumerator() As IEnumerator(Of AcadLayer) Implements IEnumerable(Of AcadLayer).GetEnumerator
            Return Items.GetEnumerator()
        End Function

        Private Function GetEnumerator1() As IEnumerator Implements IEnumerable.GetEnumerator
            Return GetEnumerator()
        End Function
    End Class

    Public MustInherit Class AcadEntity
        Inherits Entity
        Friend Db As Database
        Friend EntityHandle As String
        Private LayerName As String

        Public ReadOnly Property Handle As String
            Get
                Return EntityHandle
            End Get
        End Property

        ''' <summary>The DXF type name (group 0).</summary>
        Friend MustOverride ReadOnly Property DxfName As String
        Friend MustOverride Function Place() As String
        Friend MustOverride Sub Shift(dx As Double, dy As Double, dz As Double)

        ''' <summary>The layer must exist, as in AutoCAD.</summary>
        Public Property Layer As String
            Get
                Return LayerName
            End Get
            Set(value As String)
                LayerName = Db.Layers.Item(value).Name
                Database.Echo("changed " & Describe())
            End Set
        End Property

        ''' <summary>Adds the entity to model space, on the current layer unless a layer is given.</summary>
        Friend Sub Attach(db As Database, Optional layer As String = Nothing)
            Me.Db = db
            EntityHandle = db.NextHandle()
            LayerName = If(layer, db.ActiveLayer.Name)
            db.ModelSpace.Items.Add(Me)
            Database.Echo("added " & Describe())
        End Sub

        Friend Function Describe() As String
            Return DxfName & " " & EntityHandle & " on " & LayerName & " " & Place()
        End Function

        ''' <summary>
        ''' This is empty in this stub, whereas AutoCAD's Update redraws the entity on screen.
        ''' </summary>
        Public Sub Update()
        End Sub

        ''' <summary>A copy on the same layer, added to model space.</summary>
        Public Function Copy() As Object
            Dim twin = DirectCast(MemberwiseClone(), AcadEntity)
            twin.Attach(Db, LayerName)
            Return twin
        End Function

        Friend Overrides Sub Displace(offset As Vector3d)
            Shift(offset.X, offset.Y, offset.Z)
            Database.Echo("moved " & Describe())
        End Sub

        Friend Shared Function Moved(values As Double(), stride As Integer, dx As Double, dy As Double, dz As Double) As Double()
            Dim result = DirectCast(values.Clone(), Double())
            For i = 0 To result.Length - 1
                result(i) += {dx, dy, dz}(i Mod stride)
            Next
            Return result
        End Function

        Friend Shared Function Text(values As Double()) As String
            Return String.Join(",", values.Select(Function(v) CommandLine.Number(v)))
        End Function
    End Class

    Public Class AcadCircle
        Inherits AcadEntity
        Public Property Center As Double()
        Public Property Radius As Double
        Friend Overrides ReadOnly Property DxfName As String = "CIRCLE"
        Friend Overrides Function Place() As String
            Return "at " & Text(Center) & " radius " & CommandLine.Number(Radius)
        End Function
        Friend Overrides Sub Shift(dx As Double, dy As Double, dz As Double)
            Center = Moved(Center, 3, dx, dy, dz)
        End Sub
    End Class

    ''' <summary>A polyline with x, y, z per vertex, as AddPolyline makes it.</summary>
    Public Class AcadPolyline
        Inherits AcadEntity
        Public Property Coordinates As Double()
        Friend Overrides ReadOnly Property DxfName As String = "POLYLINE"
        Friend Overrides Function Place() As String
            Return "through " & Text(Coordinates)
        End Function
        Friend Overrides Sub Shift(dx As Double, dy As Double, dz As Double)
            Coordinates = Moved(Coordinates, 3, dx, dy, dz)
        End Sub
    End Class

    ''' <summary>A lightweight polyline with x, y per vertex.</summary>
    Public Class AcadLWPolyline
        Inherits AcadEntity
        Public Property Coordinates As Double()
        Friend Overrides ReadOnly Property DxfName As String = "LWPOLYLINE"
        Friend Overrides Function Place() As String
            Return "through " & Text(Coordinates)
        End Function
        Friend Overrides Sub Shift(dx As Double, dy As Double, dz As Double)
            Coordinates = Moved(Coordinates, 2, dx, dy, dz)
        End Sub
    End Class

    Public Class AcadBlockReference
        Inherits AcadEntity
        Public Property Name As String
        Public Property InsertionPoint As Double()
        Public Property XScaleFactor As Double
        Public Property YScaleFactor As Double
        ''' <summary>Radians.</summary>
        Public Property Rotation As Double
        Friend Overrides ReadOnly Property DxfName As String = "INSERT"
        Friend Overrides Function Place() As String
            Return Name & " at " & Text(InsertionPoint) & " rotation " & CommandLine.Number(Rotation * 180 / Math.PI)
        End Function
        Friend Overrides Sub Shift(dx As Double, dy As Double, dz As Double)
            InsertionPoint = Moved(InsertionPoint, 3, dx, dy, dz)
        End Sub
    End Class

    Public Class AcadModelSpace
        Implements IEnumerable(Of AcadEntity)
        Private ReadOnly Db As Database
        Friend ReadOnly Items As New List(Of AcadEntity)

        Friend Sub New(db As Database)
            Me.Db = db
        End Sub

        Public Function AddCircle(Center As Object, Radius As Double) As AcadCircle
            Dim made As New AcadCircle With {.Center = CommandLine.ToPoint(Center), .Radius = Radius}
            made.Attach(Db)
            Return made
        End Function

        Public Function AddPolyline(VerticesList As Object) As AcadPolyline
            Dim made As New AcadPolyline With {.Coordinates = CType(VerticesList, Double()).Clone()}
            made.Attach(Db)
            Return made
        End Function

        Public Function AddLightWeightPolyline(VerticesList As Object) As AcadLWPolyline
            Dim made As New AcadLWPolyline With {.Coordinates = CType(VerticesList, Double()).Clone()}
            made.Attach(Db)
            Return made
        End Function

        ''' <summary>The block is named after the file's base name ("…\Unten.dwg" gives Unten).</summary>
        Public Function InsertBlock(InsertionPoint As Object, Name As String, Xscale As Double, Yscale As Double, Zscale As Double, Rotation As Double, Optional Password As Object = Nothing) As AcadBlockReference
            ' Only the name is taken from the path in this stub. The file is never opened, so a
            ' missing file raises no error, and Zscale and Password are ignored. AutoCAD, by
            ' contrast, loads the definition from the file and fails when it cannot be found.
            Dim blockName = Name.Substring(Name.LastIndexOfAny({"\"c, "/"c}) + 1)
            If blockName.EndsWith(".dwg", StringComparison.OrdinalIgnoreCase) Then blockName = blockName.Substring(0, blockName.Length - 4)
            Db.Blocks.Add(blockName)
            Dim made As New AcadBlockReference With {.Name = blockName, .InsertionPoint = CommandLine.ToPoint(InsertionPoint),
                .XScaleFactor = Xscale, .YScaleFactor = Yscale, .Rotation = Rotation}
            made.Attach(Db)
            Return made
        End Function

        Public Function GetEnumerator() As IEnumerator(Of AcadEntity) Implements IEnumerable(Of AcadEntity).GetEnumerator
            Return Items.GetEnumerator()
        End Function

        Private Function GetEnumerator1() As IEnumerator Implements IEnumerable.GetEnumerator
            Return GetEnumerator()
        End Function
    End Class

End Namespace
