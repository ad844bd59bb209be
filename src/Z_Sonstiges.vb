''' <summary>
''' Shared helpers for the AutoCAD drawing commands. ThisDrawing exposes the active document as a
''' COM AcadDocument, and the layer, selection, point-input and copy helpers all act on that
''' document through it. The rest are pure conversions between angles, direction codes, number texts
''' and coordinates, used when building machining geometry.
''' </summary>
Module Z_Sonstiges
    Public ReadOnly Property ThisDrawing() As Autodesk.AutoCAD.Interop.AcadDocument
        Get
            Return Autodesk.AutoCAD.ApplicationServices.DocumentExtension.GetAcadDocument(Autodesk.AutoCAD.ApplicationServices.Core.Application.DocumentManager.MdiActiveDocument)
        End Get
    End Property
#Region "Winkelumrechnungen"
    ''' <summary>
    ''' Degrees to radians, so 90 gives PI/2.
    ''' </summary>
    Function dtr(ByVal a As Double) As Double
        Return a / 180# * PI
    End Function
    Function Grad(ByVal a As Double) As Double
        Return a * 180 / PI
    End Function
#End Region
#Region "Layer anlegen"
    ''' <summary>
    ''' Fetches the layer by name; Item throws when it is absent, so the Catch creates it and sets
    ''' its colour, while an existing layer keeps its colour.
    ''' </summary>
    Function Layeranlegen(ByVal LayerName As Object, ByVal Farbe As String)
        'Layer anlegen
        '*************
        Dim LayersItem As Autodesk.AutoCAD.Interop.Common.AcadLayer
        Dim LayerObj As Autodesk.AutoCAD.Interop.Common.AcadLayers
        LayerObj = ThisDrawing.Layers
        Try
            LayerObj.Item(LayerName)
            LayersItem = LayerObj.Item(LayerName)
        Catch
            LayersItem = LayerObj.Add(LayerName)
            If Farbe = "Grün" Then
                LayersItem.Color = Autodesk.AutoCAD.Interop.Common.AcColor.acGreen
            ElseIf Farbe = "Rot" Then
                LayersItem.Color = Autodesk.AutoCAD.Interop.Common.AcColor.acRed
            ElseIf Farbe = "Blau" Then
                LayersItem.Color = Autodesk.AutoCAD.Interop.Common.AcColor.acBlue
            ElseIf Farbe = "Gelb" Then
                LayersItem.Color = Autodesk.AutoCAD.Interop.Common.AcColor.acYellow
            ElseIf Farbe = "6" Then
                LayersItem.Color = Autodesk.AutoCAD.Interop.Common.AcColor.acMagenta
            Else
                ' Any other text is converted to a colour number, so "8" gives colour index 8.
                LayersItem.Color = Farbe
            End If
        End Try
        Return ""
    End Function
#End Region
#Region "Bohrrichtung"
    ''' <summary>
    ''' Maps a direction code to radians, for example "X+" to 270 degrees; an unknown code leaves 0,
    ''' the same as "Y+".
    ''' </summary>
    Function Bohrrichtung(ByVal Richtung As String)
        Dim RichtungWinkel As Double
        If Richtung = "X+" Then
            RichtungWinkel = dtr(270)
        ElseIf Richtung = "X-" Then
            RichtungWinkel = dtr(90)
        ElseIf Richtung = "Y+" Then
            RichtungWinkel = dtr(0)
        ElseIf Richtung = "Y-" Then
            RichtungWinkel = dtr(180)
        End If

        Return RichtungWinkel
    End Function

    ''' <summary>
    ''' Replaces each comma and point with an underscore, so "12,5" becomes "12_5".
    ''' </summary>
    Function Unterstrich(ByVal Text)
        On Error Resume Next
        'Punkt und Komma ersetzen
        '************************
        Dim AlleZeichen As Double
        Dim Punkt As String
        Punkt = Trim(Text)
        AlleZeichen = Len(Text)
        For AnzahlZeichen = 1 To AlleZeichen
            'Punkt
            If Mid(Punkt, AnzahlZeichen, 1) = "," Or Mid(Punkt, AnzahlZeichen, 1) = "." Then
                Mid(Text, AnzahlZeichen, 1) = "_"
            End If
        Next AnzahlZeichen
        Return Text
    End Function

    ''' <summary>
    ''' Val stops at the first character it can't read and skips blanks, so "1,5 mm" gives 1.5.
    ''' </summary>
    Function Zahl(ByVal Text) As Double
        'Text in Zahl umwandeln: Punkt oder Komma ist das Dezimalzeichen, ohne Ziffern ist es 0
        '*************************************************************************************
        Return Val(Replace(Text, ",", "."))
    End Function

    Function LayerAendern(ByVal Layer)
        'Selection anlegen
        '*****************
        Dim Selection As Autodesk.AutoCAD.Interop.AcadSelectionSet
        On Error Resume Next
        ' Add is followed by Item under the same name so the loop below works on the named set,
        ' and Delete at the end frees that name for the next call.
        Selection = ThisDrawing.SelectionSets.Add("Auswahl")

        Selection.SelectOnScreen()
        Selection = ThisDrawing.SelectionSets.Item("Auswahl")
        Dim zeile
        Dim objekt
        For zeile = 0 To Selection.Count - 1
            objekt = Selection.Item(zeile)
            objekt.Layer = Layer
        Next
        Selection.Delete()
    End Function

#End Region
#Region "Punkteingabe"
    Function Punkteingabe(ByVal Punkt)
        'Startpunkt festlegen
        On Error Resume Next
        Dim Ptstart
        Dim util As Autodesk.AutoCAD.Interop.AcadUtility
        util = ThisDrawing.Utility
        With util
            ' Flag 1 refuses an empty answer, so only a picked point or a cancel ends GetPoint.
            .InitializeUserInput(1)
            Ptstart = .GetPoint(, vbCr & Punkt)
            ' On cancel the error is caught here and the function returns Nothing instead of a
            ' point.
            If Err.Number Then
                .Prompt(vbCr & "Benutzerabbruch. ")
            Else
                Punkteingabe = Ptstart
            End If
        End With

    End Function
#End Region
#Region "Polar eingabe"
    ''' <summary>
    ''' Angle is in radians, so base (0,0,0), angle PI/2 and distance 10 give about (0,10,0),
    ''' keeping the base Z.
    ''' </summary>
    Function PolarPoint(ByVal BasePoint As Autodesk.AutoCAD.Geometry.Point3d, ByVal Angle As Double, ByVal Distance As Double) As Autodesk.AutoCAD.Geometry.Point3d
        Dim rX, rY As Double
        rX = Distance * Math.Cos(Angle)
        rY = Distance * Math.Sin(Angle)
        Return New Autodesk.AutoCAD.Geometry.Point3d(BasePoint.X + rX, BasePoint.Y + rY, BasePoint.Z)
    End Function
#End Region
#Region "Nesting"
    ''' <summary>
    ''' Returns the X or Y position text for the angle 0, 90, 180 or 270; angle 180 with "XAchse"
    ''' gives "_BSX-20". Other angles give an empty string.
    ''' </summary>
    Function G_Kommentar(ByVal Achse, ByVal GK_Winkel)
        Dim XAchse
        Dim YAchse
        XAchse = ""
        YAchse = ""
        If GK_Winkel = 0 Then
            XAchse = "20"
            YAchse = "_BSY/2"
        ElseIf GK_Winkel = 90 Then
            XAchse = "_BSX/2"
            YAchse = "20"
        ElseIf GK_Winkel = 180 Then
            XAchse = "_BSX-20"
            YAchse = "_BSY/2"
        ElseIf GK_Winkel = 270 Then
            XAchse = "_BSX/2"
            YAchse = "_BSY-20"
        End If
        If Achse = "XAchse" Then
            G_Kommentar = XAchse
        ElseIf Achse = "YAchse" Then
            G_Kommentar = YAchse
        End If

    End Function

    Function CopyFormat(ByVal Layer)
        Dim Copy
        Dim Format
        Dim Winkel
        Dim PtXS
        Dim u As Autodesk.AutoCAD.Interop.AcadUtility
        u = ThisDrawing.Utility
        On Error Resume Next
        ' A cancelled pick raises an error, so the function prompts and returns before copying.
        u.GetEntity(Copy, PtXS, vbCrLf & "bitte Werkstück wählen:")
        If Err.Number Then
            u.Prompt(vbCr & "Benutzerabbruch. ")
            Return ""
        End If
        ' Error trapping is switched off again so failures in the copy reach the caller.
        On Error GoTo 0
        Format = Copy.copy
        Format.Layer = Layer
        u = Nothing
        MsgBox("Die Komponente" & vbLf & ">>> Formatieren <<<" & vbLf & "wurde erfolgreich hinzugefügt!")
        Return ""
    End Function
#End Region

End Module
