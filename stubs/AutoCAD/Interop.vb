' Stand-in for AutoCAD: the COM members that NorraRix calls (AcadDocument and its collections),
' working on the in-memory drawing of the active document. User input comes from the command line
' (see CommandLine.vb); every change to the drawing is echoed there in one line.
Imports System.Runtime.InteropServices
Imports Autodesk.AutoCAD.ApplicationServices
Imports Autodesk.AutoCAD.DatabaseServices
Imports Autodesk.AutoCAD.Interop.Common

Namespace Autodesk.AutoCAD.Interop

    Public Class AcadDocument
        Private ReadOnly Db As Database
        Public ReadOnly Property Utility As New AcadUtility
        Public ReadOnly Property SelectionSets As AcadSelectionSets

        Friend Sub New(db As Database)
            Me.Db = db
            SelectionSets = New AcadSelectionSets(db)
        End Sub

        Public ReadOnly Property ModelSpace As AcadModelSpace
            Get
                Return Db.ModelSpace
            End Get
        End Property

        Public ReadOnly Property Layers As AcadLayers
            Get
                Return Db.Layers
            End Get
        End Property

        Public Property ActiveLayer As AcadLayer
            Get
                Return Db.ActiveLayer
            End Get
            Set(value As AcadLayer)
                Db.ActiveLayer = value
                Database.Echo("LAYER " & value.Name & " current")
            End Set
        End Property

        ''' <summary>
        ''' Runs the command before the first Enter: a command of a loaded plug-in, or _pline, which
        ''' takes vertices until an empty line and draws a lightweight polyline on the current layer.
        ''' Any other command is only echoed.
        ''' </summary>
        Public Sub SendCommand(Command As String)
            ' Only the text before the first carriage return is used, and it runs at once; AutoCAD
            ' takes the whole string as typed input, so any later commands or answers in it are
            ' dropped here.
            Dim name = Command.Split(ChrW(13))(0).Trim()
            If Runtime.CommandTable.Run(name) Then Return
            If String.Equals(name, "_pline", StringComparison.OrdinalIgnoreCase) Then
                Dim coordinates As New List(Of Double)
                Do
                    Dim text = CommandLine.AskOptional("Nächster Punkt (leer beendet):")
                    If text Is Nothing Then Exit Do
                    Dim p = CommandLine.ParsePoint(text)
                    coordinates.Add(p(0)) : coordinates.Add(p(1))
                Loop
                If coordinates.Count >= 4 Then Db.ModelSpace.AddLightWeightPolyline(coordinates.ToArray())
            Else
                Database.Echo("Befehl: " & Command.Replace(ChrW(13), " ").Trim())
            End If
        End Sub

        ''' <summary>
        ''' An empty body in this stub, while AutoCAD regenerates the drawing's display here.
        ''' </summary>
        Public Sub Regen(WhichViewports As AcRegenType)
        End Sub

        ''' <summary>Writes the drawing as a plain ASCII DXF: its layers and its entities.</summary>
        Public Sub SaveAs(FullFileName As String, Optional SaveAsType As AcSaveAsType = AcSaveAsType.ac2013_dxf)
            ' SaveAsType is ignored: this stub always writes an ASCII DXF, whereas AutoCAD saves
            ' in the format that SaveAsType names.
            Dim codes As New List(Of String)
            Dim pair = Sub(code As Integer, value As Object) codes.AddRange({code.ToString(), If(TypeOf value Is Double, CommandLine.Number(CDbl(value)), CStr(value))})
            pair(0, "SECTION") : pair(2, "TABLES") : pair(0, "TABLE") : pair(2, "LAYER")
            For Each layer In Db.Layers
                pair(0, "LAYER") : pair(2, layer.Name) : pair(62, CInt(layer.color)) : pair(6, layer.Linetype)
            Next
            pair(0, "ENDTAB") : pair(0, "ENDSEC") : pair(0, "SECTION") : pair(2, "ENTITIES")
            For Each entity In Db.ModelSpace
                pair(0, entity.DxfName) : pair(8, entity.Layer)
                Select Case True
                    Case TypeOf entity Is AcadCircle
                        Dim circle = DirectCast(entity, AcadCircle)
                        pair(10, circle.Center(0)) : pair(20, circle.Center(1)) : pair(40, circle.Radius)
                    Case TypeOf entity Is AcadLWPolyline
                        Dim points = DirectCast(entity, AcadLWPolyline).Coordinates
                        pair(90, points.Length \ 2)
                        For i = 0 To points.Length - 2 Step 2
                            pair(10, points(i)) : pair(20, points(i + 1))
                        Next
                    Case TypeOf entity Is AcadPolyline
                        Dim points = DirectCast(entity, AcadPolyline).Coordinates
                        pair(66, 1)
                        For i = 0 To points.Length - 3 Step 3
                            pair(0, "VERTEX") : pair(8, entity.Layer) : pair(10, points(i)) : pair(20, points(i + 1))
                        Next
                        pair(0, "SEQEND")
                    Case TypeOf entity Is AcadBlockReference
                        Dim block = DirectCast(entity, AcadBlockReference)
                        pair(2, block.Name) : pair(10, block.InsertionPoint(0)) : pair(20, block.InsertionPoint(1))
                        pair(41, block.XScaleFactor) : pair(42, block.YScaleFactor) : pair(50, block.Rotation * 180 / Math.PI)
                End Select
            Next
            pair(0, "ENDSEC") : pair(0, "EOF")
            IO.File.WriteAllLines(FullFileName, codes)
            Database.Echo("saved " & FullFileName)
        End Sub
    End Class

    Public Class AcadUtility
        Public Function GetPoint(Optional Point As Object = Nothing, Optional Prompt As Object = Nothing) As Object
            Return CommandLine.ParsePoint(CommandLine.Ask(Prompt))
        End Function

        Public Function GetCorner(Point As Object, Optional Prompt As Object = Nothing) As Object
            ' Same as GetPoint in this stub, so Point is ignored; AutoCAD's GetCorner draws a
            ' rectangle from Point while the user picks the other corner.
            Return GetPoint(Point, Prompt)
        End Function

        ''' <summary>A number, or a point: its distance from Point, or from a second point when Point is left out.</summary>
        Public Function GetDistance(Optional Point As Object = Nothing, Optional Prompt As Object = Nothing) As Double
            Dim text = CommandLine.Ask(Prompt)
            If Not text.Contains(",") Then Return CommandLine.Number(text)
            Dim a = CommandLine.ToPoint(Point), b = CommandLine.ParsePoint(text)
            If a Is Nothing Then a = b : b = CommandLine.ParsePoint(CommandLine.Ask("Zweiter Punkt:"))
            Return Math.Sqrt((b(0) - a(0)) ^ 2 + (b(1) - a(1)) ^ 2 + (b(2) - a(2)) ^ 2)
        End Function

        ''' <summary>Radians, from a number in degrees or from the direction between two points.</summary>
        Public Function GetAngle(Optional Point As Object = Nothing, Optional Prompt As Object = Nothing) As Double
            Dim text = CommandLine.Ask(Prompt)
            If Not text.Contains(",") Then Return CommandLine.Number(text) * Math.PI / 180
            Dim a = CommandLine.ToPoint(Point), b = CommandLine.ParsePoint(text)
            If a Is Nothing Then a = b : b = CommandLine.ParsePoint(CommandLine.Ask("Zweiter Punkt:"))
            Dim angle = Math.Atan2(b(1) - a(1), b(0) - a(0))
            Return If(angle < 0, angle + 2 * Math.PI, angle)
        End Function

        Public Function PolarPoint(Point As Object, Angle As Double, Distance As Double) As Object
            Dim p = CommandLine.ToPoint(Point)
            Return New Double() {p(0) + Distance * Math.Cos(Angle), p(1) + Distance * Math.Sin(Angle), p(2)}
        End Function

        ''' <summary>The object is picked by its handle.</summary>
        Public Sub GetEntity(ByRef [Object] As Object, ByRef PickedPoint As Object, Optional Prompt As Object = Nothing)
            Dim picked = CommandLine.PickHandles(CommandLine.Ask(Prompt))
            If picked.Count = 0 Then Throw New COMException("Kein Objekt gefunden")
            [Object] = picked(0)
            ' The picked point is always the origin in this stub; AutoCAD returns the point at
            ' which the object was picked.
            PickedPoint = New Double(2) {}
        End Sub

        ''' <summary>
        ''' Does nothing in this stub, while AutoCAD applies these bits and keywords to the next Get
        ''' call, for example to refuse an empty answer.
        ''' </summary>
        Public Sub InitializeUserInput(Bits As Integer, Optional KeyWordList As Object = Nothing)
        End Sub

        Public Sub Prompt(Message As String)
            Console.Out.WriteLine(Message.Trim())
        End Sub
    End Class

    Public Class AcadSelectionSets
        Private ReadOnly Db As Database
        Friend ReadOnly Sets As New List(Of AcadSelectionSet)
        Friend Sub New(db As Database)
            Me.Db = db
        End Sub

        Public Function Add(Name As String) As AcadSelectionSet
            If Sets.Any(Function(s) s.Name.Equals(Name, StringComparison.OrdinalIgnoreCase)) Then Throw New COMException("Auswahlsatz " & Name & " gibt es schon")
            Dim made As New AcadSelectionSet(Me, Name)
            Sets.Add(made)
            Return made
        End Function

        Public Function Item(Index As Object) As AcadSelectionSet
            Dim found = Sets.FirstOrDefault(Function(s) s.Name.Equals(CStr(Index), StringComparison.OrdinalIgnoreCase))
            If found Is Nothing Then Throw New COMException("Auswahlsatz " & CStr(Index) & " nicht gefunden")
            Return found
        End Function
    End Class

    Public Class AcadSelectionSet
        Private ReadOnly Owner As AcadSelectionSets
        Private ReadOnly Items As New List(Of AcadEntity)
        Public ReadOnly Property Name As String

        Friend Sub New(owner As AcadSelectionSets, name As String)
            Me.Owner = owner
            Me.Name = name
        End Sub

        ''' <summary>Adds the objects whose handles are typed.</summary>
        Public Sub SelectOnScreen()
            For Each e In CommandLine.PickHandles(CommandLine.AskOptional("Objekte wählen (Referenzen):"))
                If Not Items.Contains(e) Then Items.Add(e)
            Next
        End Sub

        Public ReadOnly Property Count As Integer
            Get
                Return Items.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(Index As Object) As AcadEntity
            Get
                Return Items(CInt(Index))
            End Get
        End Property

        Public Sub Clear()
            Items.Clear()
        End Sub

        Public Sub Delete()
            Owner.Sets.Remove(Me)
        End Sub
    End Class

End Namespace
