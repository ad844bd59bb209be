' Stand-in for Bpp5, the CAM system's DXF converter (a program of another vendor): not a rebuild,
' only a plain stand-in so that NorraRix's Post runs here. Started (through the launcher Bpp5.exe) as
'     Bpp5.exe <dxf> -Profile=<ini> -context=<name> -convert=1
' it reads the ASCII DXF and writes tmp.mpr into the folder that the profile's key Ausgabeordner
' names. It writes a header, the workpiece record <100 (extents of the outline on the CNC_S_ layer,
' thickness from that layer's name), one <102 per circle on a CNC_Lo/CNC_Z_ layer, one <103 per Horiz
' block, one <139 per fitting block, and the closing "!" line; nothing else of the drawing.
' Record lines are written bare ("<102"), as NorraRix's Schreiben matches them exactly.
Imports System.Globalization

Module Bpp5
    ''' <summary>The fitting blocks that become a &lt;139 record with IN="Beschlag\&lt;block&gt;.mpr".</summary>
    ReadOnly Fittings As String() = {"Kreuzmontageplatte", "Montageplatte_G_3", "Montageplatte_G_5", "Montageplatte_G_10",
        "Schrankverbinder", "Inserta", "Grass", "Tandem", "Dynapro"}

    Class Entity
        Public Kind, Layer, Name As String
        Public X As New List(Of Double), Y As New List(Of Double)
        Public Radius, XScale, YScale, Rotation As Double
    End Class

    Function Main(args As String()) As Integer
        Dim dxf = args.FirstOrDefault(Function(a) Not a.StartsWith("-"))
        Dim profile = args.Where(Function(a) a.StartsWith("-Profile=", StringComparison.OrdinalIgnoreCase)).Select(Function(a) a.Substring(9)).FirstOrDefault()
        If dxf Is Nothing OrElse profile Is Nothing Then
            Console.Error.WriteLine("Bpp5: usage: Bpp5.exe <dxf> -Profile=<ini> [-context=<name>] [-convert=1]")
            Return 2
        End If
        Try
            Dim folder = IO.File.ReadAllLines(profile).Select(Function(l) l.Split({"="c}, 2)).
                Where(Function(p) p.Length = 2 AndAlso p(0).Trim().Equals("Ausgabeordner", StringComparison.OrdinalIgnoreCase)).
                Select(Function(p) p(1).Trim()).FirstOrDefault()
            If String.IsNullOrEmpty(folder) Then Throw New InvalidOperationException("no Ausgabeordner in " & profile)
            If Not folder.EndsWith("/") AndAlso Not folder.EndsWith("\") Then folder &= IO.Path.DirectorySeparatorChar
            IO.File.WriteAllLines(folder & "tmp.mpr", Convert(ReadEntities(dxf), IO.Path.GetFileName(dxf)))
            Console.WriteLine("Bpp5: " & dxf & " -> " & folder & "tmp.mpr")
            Return 0
        Catch ex As Exception
            Console.Error.WriteLine("Bpp5: " & ex.Message)
            Return 1
        End Try
    End Function

    ''' <summary>The entities of the DXF's ENTITIES section; a POLYLINE takes the points of its VERTEXes.</summary>
    Function ReadEntities(dxf As String) As List(Of Entity)
        Dim lines = IO.File.ReadAllLines(dxf)
        Dim entities As New List(Of Entity)
        Dim current As Entity = Nothing, polyline As Entity = Nothing, section = ""
        For i = 0 To lines.Length - 2 Step 2
            Dim code = CInt(lines(i).Trim()), value = lines(i + 1).Trim()
            If code = 0 Then
                current = Nothing
                If value = "SECTION" OrElse value = "ENDSEC" Then
                    section = value
                ElseIf value = "VERTEX" Then
                    current = polyline
                ElseIf section = "ENTITIES" AndAlso value <> "SEQEND" Then
                    current = New Entity With {.Kind = value, .Layer = "", .Name = ""}
                    entities.Add(current)
                    polyline = If(value = "POLYLINE", current, Nothing)
                End If
            ElseIf code = 2 AndAlso section = "SECTION" Then
                section = value
            ElseIf current IsNot Nothing Then
                Select Case code
                    Case 8 : If current.Layer = "" Then current.Layer = value
                    Case 2 : current.Name = value
                    Case 10 : current.X.Add(Number(value))
                    Case 20 : current.Y.Add(Number(value))
                    Case 40 : current.Radius = Number(value)
                    Case 41 : current.XScale = Number(value)
                    Case 42 : current.YScale = Number(value)
                    Case 50 : current.Rotation = Number(value)
                End Select
            End If
        Next
        Return entities
    End Function

    Function Convert(entities As List(Of Entity), source As String) As List(Of String)
        Dim mpr As New List(Of String) From {"[H", "VERSION=""4.0""", "KM=""" & source & """", ""}
        Dim outline = entities.Where(Function(e) OnLayer(e, "CNC_S_") AndAlso e.X.Count > 0).ToList()
        Dim xs = outline.SelectMany(Function(e) e.X).DefaultIfEmpty(0), ys = outline.SelectMany(Function(e) e.Y).DefaultIfEmpty(0)
        Dim x0 = xs.Min(), y0 = ys.Min()
        ' The positions below are measured from the outline's lower left corner, the workpiece's origin.
        mpr.AddRange({"<100", Field("LA", xs.Max() - x0), Field("BR", ys.Max() - y0),
                      Field("DI", If(outline.Count > 0, LayerNumber(outline(0).Layer, "CNC_S_"), 0)), ""})
        For Each hole In entities.Where(Function(e) e.Kind = "CIRCLE" AndAlso (OnLayer(e, "CNC_Lo") OrElse OnLayer(e, "CNC_Z_")))
            mpr.AddRange({"<102", Field("XA", hole.X(0) - x0), Field("YA", hole.Y(0) - y0), Field("DU", 2 * hole.Radius),
                          Field("TI", LayerNumber(hole.Layer, If(OnLayer(hole, "CNC_Lo"), "CNC_Lo", "CNC_Z_"))), ""})
        Next
        Dim blocks = entities.Where(Function(e) e.Kind = "INSERT").ToList()
        For Each block In blocks.Where(Function(e) e.Name.Equals("Horiz", StringComparison.OrdinalIgnoreCase))
            ' Horiz is inserted scaled by the diameter (X) and the depth (Y) on the layer CNC_HO<height>.
            mpr.AddRange({"<103", Field("XA", block.X(0) - x0), Field("YA", block.Y(0) - y0), Field("ZA", LayerNumber(block.Layer, "CNC_HO")),
                          Field("DU", block.XScale), Field("TI", block.YScale), Field("WI", block.Rotation), ""})
        Next
        For Each block In blocks.Where(Function(e) Fittings.Contains(e.Name, StringComparer.OrdinalIgnoreCase))
            mpr.AddRange({"<139", "IN=""Beschlag\" & block.Name & ".mpr""", Field("XA", block.X(0) - x0), Field("YA", block.Y(0) - y0),
                          Field("WI", block.Rotation), ""})
        Next
        mpr.Add("!")
        Return mpr
    End Function

    Function OnLayer(e As Entity, prefix As String) As Boolean
        Return e.Layer.StartsWith(prefix, StringComparison.OrdinalIgnoreCase)
    End Function

    ''' <summary>The number that follows the prefix in a layer name; "_" is its decimal point (CNC_HO9_5 gives 9.5).</summary>
    Function LayerNumber(layer As String, prefix As String) As Double
        Dim digits = New String(layer.Substring(prefix.Length).TakeWhile(Function(c) Char.IsDigit(c) OrElse c = "_"c OrElse c = "."c).ToArray())
        digits = digits.Replace("_", ".").TrimEnd("."c)
        Return If(digits = "", 0, Number(digits))
    End Function

    Function Number(text As String) As Double
        Return Double.Parse(text, NumberStyles.Float, CultureInfo.InvariantCulture)
    End Function

    Function Field(key As String, value As Double) As String
        Return key & "=""" & value.ToString("0.000", CultureInfo.InvariantCulture) & """"
    End Function
End Module
