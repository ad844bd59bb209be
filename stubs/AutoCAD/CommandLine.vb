' Stand-in for AutoCAD: its command line. Each prompt is written to Console.Out and each answer is
' one line read from Console.In: a point "x,y" or "x,y,z", a number, or objects by their handles.
' An empty line or the end of input cancels: the call throws, as AutoCAD's does.
Imports System.Globalization
Imports System.Runtime.InteropServices
Imports Autodesk.AutoCAD.Interop.Common

Friend Module CommandLine

    Function AskOptional(prompt As Object) As String
        Console.Out.WriteLine(If(IsGiven(prompt), CStr(prompt), "").Trim())
        Dim line = Console.In.ReadLine()
        If line Is Nothing OrElse line.Trim() = "" Then Return Nothing
        Return line.Trim()
    End Function

    Function Ask(prompt As Object) As String
        Dim line = AskOptional(prompt)
        If line Is Nothing Then Throw New COMException("Eingabe abgebrochen")
        Return line
    End Function

    Function IsGiven(argument As Object) As Boolean
        Return argument IsNot Nothing AndAlso Not TypeOf argument Is Reflection.Missing
    End Function

    Function Number(text As String) As Double
        Dim value As Double
        If Not Double.TryParse(text, NumberStyles.Float, CultureInfo.InvariantCulture, value) Then Throw New COMException("Zahl erwartet: " & text)
        Return value
    End Function

    Function Number(value As Double) As String
        Return Math.Round(value, 6).ToString(CultureInfo.InvariantCulture)
    End Function

    Function ParsePoint(text As String) As Double()
        Dim parts = text.Split(","c)
        If parts.Length < 2 OrElse parts.Length > 3 Then Throw New COMException("Punkt erwartet: " & text)
        Return {Number(parts(0)), Number(parts(1)), If(parts.Length = 3, Number(parts(2)), 0)}
    End Function

    ''' <summary>A point given as an array of two or three numbers, or Nothing when left out.</summary>
    Function ToPoint(point As Object) As Double()
        If Not IsGiven(point) Then Return Nothing
        Dim values = CType(point, Array)
        Return {CDbl(values(0)), CDbl(values(1)), If(values.Length > 2, CDbl(values(2)), 0)}
    End Function

    ''' <summary>The entities of the active drawing whose handles the line names.</summary>
    Function PickHandles(line As String) As List(Of AcadEntity)
        Dim items = Autodesk.AutoCAD.ApplicationServices.Core.Application.DocumentManager.MdiActiveDocument.Database.ModelSpace.Items
        If line Is Nothing Then Return New List(Of AcadEntity)
        Return line.Split({" "c, ","c, ";"c}, StringSplitOptions.RemoveEmptyEntries).
            Select(Function(h) items.FirstOrDefault(Function(e) e.Handle.Equals(h, StringComparison.OrdinalIgnoreCase))).
            Where(Function(e) e IsNot Nothing).Distinct().ToList()
    End Function

    ''' <summary>DXF group 0 is the type, 8 the layer, 2 the block name; values are wildcard patterns.</summary>
    Function Matches(entity As AcadEntity, code As Integer, value As Object) As Boolean
        If value Is Nothing Then Return True
        Dim actual As String
        Select Case code
            Case 0 : actual = entity.DxfName
            Case 8 : actual = entity.Layer
            Case 2
                If Not TypeOf entity Is AcadBlockReference Then Return False
                actual = DirectCast(entity, AcadBlockReference).Name
            Case Else : Return True
        End Select
        Return CompilerServices.LikeOperator.LikeString(actual, CStr(value), CompareMethod.Text)
    End Function

End Module
