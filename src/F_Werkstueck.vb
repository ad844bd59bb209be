' Drives a WinForms dialog for an AutoCAD workpiece: key filters keep the numeric text fields to
' digits and dots, and the fields are combined into a layer name that starts with CNC_S_ and
' encodes thickness, allowances, finished-part values and, optionally, raw-part values. Ändern
' only selects that layer, creating it in green if it is absent, and hands the name to
' LayerAendern. OK builds the same name and hides the form. It then either draws a closed
' rectangle polyline on that layer from picked points and the length and width fields, or makes
' the layer current and starts the plbox command. Both handlers quit silently on any exception.
Imports Autodesk.AutoCAD.Interop
Imports Autodesk.AutoCAD.Interop.Common
Imports Autodesk.AutoCAD.ApplicationServices


Public Class F_Werkstueck
    ''' <summary>
    ''' Resolves the active document on every access and returns its COM AcadDocument, so the code
    ''' works on whichever drawing is current at the moment it runs, not the one open when the form
    ''' was created.
    ''' </summary>
    Public ReadOnly Property ThisDrawing() As AcadDocument
        Get
            Return Core.Application.DocumentManager.MdiActiveDocument.GetAcadDocument()
        End Get
    End Property

    ''' <summary>
    ''' Despite its name this runs on each Activated event, so a changed Hilfeverwenden setting
    ''' takes effect for the tooltips the next time the form is shown or regains focus.
    ''' </summary>
    Private Sub UserForm_Initialize(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Activated 'Start oder Me.Show
        ToolTip_Werkstueck.Active = My.Settings.Hilfeverwenden
    End Sub

    Private Sub Ändern_Click(sender As Object, e As EventArgs) Handles Ändern.Click

        Dim Punkte(14) As Double
        Dim Name As Object
        Name = ""
        Dim x As Double
        Dim y As Double
        ' These conversions run before the Try; text without a number counts as 0.
        x = Zahl(Me.Laenge.Text)
        y = Zahl(Me.Breite.Text)
        Dim d As Double
        d = Zahl(Me.Dicke.Text)
        ' Declared outside the Try so the name assembly after it can still read it; if the Try
        ' fails, the Sub exits before that use.
        Dim Dicke As Object

        Try
            ' Layer erstellen
            Dicke = Unterstrich(Me.Dicke.Text)
            Dim AX As Object
            Dim AY As Object
            Dim FX As Object
            Dim FY As Object
            Dim RX As Object
            Dim RY As Object
            Dim RZ As Object

            AX = Unterstrich(Me.AufmassX.Text)
            AY = Unterstrich(Me.AufmassY.Text)
            FX = Unterstrich(Me.FertigteilX.Text)
            FY = Unterstrich(Me.FertigteilY.Text)
            RX = Unterstrich(Me.RohteilX.Text)
            RY = Unterstrich(Me.RohteilY.Text)
            RZ = Unterstrich(Me.RohteilZ.Text)

            ' Each part is a fixed tag followed by converted text, in the order AX, AY, FX, FY.
            ' For example, if Unterstrich returned 19 for Dicke, 2, 2, 0, 0 for these four fields,
            ' and "0" for all raw-part values, the finished name would be CNC_S_19AX2AY2FX0FY0.
            Name &= ("AX" & AX)
            Name &= ("AY" & AY)
            Name &= ("FX" & FX)
            Name &= ("FY" & FY)

            ' The three branches append the same text, so the RX/RY/RZ part is added once if any
            ' of the three differs from zero, and omitted when all are zero. Compared with the
            ' string "0" as in OK: a decimal value such as "2_5" is no number.
            If RX <> "0" Then 'Neuer Layer
                Name &= ("RX" & RX & "RY" & RY & "RZ" & RZ)
            ElseIf RY <> "0" Then 'Neuer Layer
                Name &= ("RX" & RX & "RY" & RY & "RZ" & RZ)
            ElseIf RZ <> "0" Then 'Neuer Layer
                Name &= ("RX" & RX & "RY" & RY & "RZ" & RZ)
            End If

        Catch ex As Exception
            Exit Sub
        End Try

        ' The prefix and thickness go in front only here, after the Try, so from this point on
        ' Name holds the complete layer name.
        Name = "CNC_S_" & Dicke & Name

        Dim Mylayer As AcadLayer
        Dim mylayers As AcadLayers
        mylayers = ThisDrawing.Layers

        'Layer Überprfen wenn es ihn gibt diesen wehlen wenn nicht anlegen
        Try
            ' Item throws when no layer of that name exists, and the Catch turns that into
            ' creating one. Only a newly created layer is set to green, so an existing layer keeps
            ' its color.
            mylayers.Item(Name)
            Mylayer = mylayers.Item(Name)
        Catch
            Mylayer = mylayers.Add(Name)
            Mylayer.color = AcColor.acGreen 'Grün
        End Try
        ' The form is hidden before LayerAendern runs, and LayerAendern receives the full prefixed
        ' layer name.
        Me.Hide()
        LayerAendern(Name)
    End Sub


    ''' <summary>
    ''' Builds the same name as Ändern but keeps Name without the CNC_S_ and thickness prefix,
    ''' prepending them at each use, so those three expressions must stay identical.
    ''' </summary>
    Private Sub OK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles OK.Click


        Dim Punkte(14) As Double
        Dim Name As Object
        Name = ""
        Dim x As Double
        Dim y As Double
        x = Zahl(Me.Laenge.Text)
        y = Zahl(Me.Breite.Text)
        Dim d As Double
        d = Zahl(Me.Dicke.Text)

        Try

            ' Layer erstellen
            Dim Dicke As Object
            Dicke = Unterstrich(Me.Dicke.Text)
            Dim AX As Object
            Dim AY As Object
            Dim FX As Object
            Dim FY As Object
            Dim RX As Object
            Dim RY As Object
            Dim RZ As Object

            AX = Unterstrich(Me.AufmassX.Text)
            AY = Unterstrich(Me.AufmassY.Text)
            FX = Unterstrich(Me.FertigteilX.Text)
            FY = Unterstrich(Me.FertigteilY.Text)
            RX = Unterstrich(Me.RohteilX.Text)
            RY = Unterstrich(Me.RohteilY.Text)
            RZ = Unterstrich(Me.RohteilZ.Text)

            Name &= ("AX" & AX)
            Name &= ("AY" & AY)
            Name &= ("FX" & FX)
            Name &= ("FY" & FY)

            ' As in Ändern, the values are compared with the string "0".
            If RX <> "0" Then 'Neuer Layer
                Name &= ("RX" & RX & "RY" & RY & "RZ" & RZ)
            ElseIf RY <> "0" Then 'Neuer Layer
                Name &= ("RX" & RX & "RY" & RY & "RZ" & RZ)
            ElseIf RZ <> "0" Then 'Neuer Layer
                Name &= ("RX" & RX & "RY" & RY & "RZ" & RZ)
            End If

            ' Hidden before the point prompts so the user can pick in the drawing; if anything
            ' below throws, the Catch exits and the form stays hidden.
            Me.Hide()

            ' When PLBox is unchecked, the rectangle is drawn here; when it is checked, drawing is
            ' left to the plbox command.
            If Me.PLBox.Checked = False Then

                Dim LinksUnten As Object
                Dim RechtsOben As Object

                'Rechteckskoordinaten
                Dim prmptTxt As String
                prmptTxt = vbCrLf & "Linke untere Ecke:"
                ' No base point is passed, so this first pick has no rubber-band line; the picked
                ' point's Z is dropped below.
                LinksUnten = ThisDrawing.Utility.GetPoint(, prmptTxt)

                'Layer Rechteck erzeugen
                If x = 0 Or y = 0 Then
                    Dim prmptTxt2 As String
                    prmptTxt2 = vbCrLf & "Rechte obere Ecke:"
                    RechtsOben = ThisDrawing.Utility.GetCorner(LinksUnten, prmptTxt2)

                    ' Punkte holds five x,y,z vertices; the fifth repeats the first so the
                    ' outline closes. Z is forced to 0 whatever the picked points' Z is.
                    Punkte(0) = LinksUnten(0)
                    Punkte(1) = LinksUnten(1)
                    Punkte(2) = 0.0
                    ' Worked example: picks at (10,20) and (110,70) give the vertices (10,20),
                    ' (110,20), (110,70), (10,70) and back to (10,20). A second pick below or left
                    ' of the first still gives a closed rectangle.
                    Punkte(3) = RechtsOben(0)
                    Punkte(4) = LinksUnten(1)
                    Punkte(5) = 0.0
                    Punkte(6) = RechtsOben(0)
                    Punkte(7) = RechtsOben(1)
                    Punkte(8) = 0.0
                    Punkte(9) = LinksUnten(0)
                    Punkte(10) = RechtsOben(1)
                    Punkte(11) = 0.0
                    Punkte(12) = LinksUnten(0)
                    Punkte(13) = LinksUnten(1)
                    Punkte(14) = 0.0
                Else
                    Dim Rechts_Unten As Object
                    Dim Rechts_Oben As Object
                    Dim Links_Oben As Object

                    ' Each corner is offset from the previous one by x or y along the angle passed
                    ' through dtr, starting at the picked lower-left point. PolarPoint keeps that
                    ' point's Z, but the vertex array below replaces it with 0.
                    Rechts_Unten = ThisDrawing.Utility.PolarPoint(LinksUnten, dtr(0), x)
                    Rechts_Oben = ThisDrawing.Utility.PolarPoint(Rechts_Unten, dtr(90), y)
                    Links_Oben = ThisDrawing.Utility.PolarPoint(Rechts_Oben, dtr(180), x)

                    Punkte(0) = LinksUnten(0)
                    Punkte(1) = LinksUnten(1)
                    Punkte(2) = 0.0
                    Punkte(3) = Rechts_Unten(0)
                    Punkte(4) = Rechts_Unten(1)
                    Punkte(5) = 0.0
                    Punkte(6) = Rechts_Oben(0)
                    Punkte(7) = Rechts_Oben(1)
                    Punkte(8) = 0.0
                    Punkte(9) = Links_Oben(0)
                    Punkte(10) = Links_Oben(1)
                    Punkte(11) = 0.0
                    Punkte(12) = LinksUnten(0)
                    Punkte(13) = LinksUnten(1)
                    Punkte(14) = 0.0
                End If
                ' Called before the polyline exists; the entity is then put on the layer by the
                ' same name string built here.
                Layeranlegen("CNC_S_" & Dicke & Name, "Grün")

                'Layer Rechteck erzeugen
                Dim rechteck As AcadPolyline
                ' The fifteen doubles are read as five 3D vertices; because the fifth equals the
                ' first, the outline is drawn closed without setting the Closed property.
                rechteck = ThisDrawing.ModelSpace.AddPolyline(Punkte)
                rechteck.Layer = "CNC_S_" & Dicke & Name

                ' Zoom extents is sent through the command line so the whole drawing, including
                ' the new rectangle, is in view.
                ThisDrawing.SendCommand("_zoom" & vbCr & "_e" & vbCr)

            Else
                Layeranlegen("CNC_S_" & Dicke & Name, "Grün")
                Dim mylayers As AcadLayers
                Dim Mylayer As AcadLayer
                mylayers = ThisDrawing.Layers
                ' If the layer is absent, Item throws and the Catch ends the handler. Making the
                ' layer active means whatever plbox draws lands on it.
                Mylayer = mylayers.Item("CNC_S_" & Dicke & Name)
                ThisDrawing.ActiveLayer = Mylayer
                ' The trailing carriage return submits plbox as a command; nothing after it in
                ' this handler depends on its result.
                ThisDrawing.SendCommand("plbox" & vbCr)
            End If

        Catch ex As Exception
            ' Any failure, for example from a point prompt or a missing layer, ends the handler
            ' with no message and leaves the form hidden.
            Exit Sub
        End Try

    End Sub

    Private Sub Abbrechen_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Abbrechen.Click
        ' Hide, not Close, keeps the form and its field texts for the next Show.
        Me.Hide()
    End Sub

#Region "Textboxen"
    Private Sub Laenge_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Laenge.KeyPress
        With Laenge
            ' 44 is the comma: it is replaced by a dot typed at the caret. Digits 48–57, the dot 46
            ' and backspace 8 pass; every other key, including Ctrl+C and Ctrl+V, is discarded.
            Select Case Asc(e.KeyChar)
                Case 44
                    .SelectedText = "."
                    e.Handled = True
                Case 48 To 57, 46, 8
                Case Else
                    e.Handled = True
            End Select
        End With
    End Sub

    ''' <summary>
    ''' Same rule as Laenge, written as nested Selects: digits pass, a comma becomes a dot at the
    ''' caret, dot and backspace pass in the inner Select, and everything else is dropped.
    ''' </summary>
    Private Sub Breite_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Breite.KeyPress
        With Breite
            Select Case Asc(e.KeyChar)
                Case 44
                    .SelectedText = "."
                    e.Handled = True
                Case 48 To 57
                Case Else
                    Select Case Asc(e.KeyChar)
                        Case 46, 8
                        Case Else
                            e.Handled = True
                    End Select
            End Select
        End With
    End Sub

    ''' <summary>
    ''' The thickness text passed here feeds both Zahl for d and Unterstrich for the layer name, so
    ''' whatever this filter lets through ends up in the name.
    ''' </summary>
    Private Sub Dicke_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Dicke.KeyPress
        With Dicke
            Select Case Asc(e.KeyChar)
                Case 44
                    .SelectedText = "."
                    e.Handled = True
                Case 48 To 57
                Case Else
                    Select Case Asc(e.KeyChar)
                        Case 46, 8
                        Case Else
                            e.Handled = True
                    End Select
            End Select
        End With
    End Sub

    ''' <summary>
    ''' The allowance, finished-part and raw-part handlers below repeat the Breite filter; the text
    ''' of each of these fields is used only in the layer name.
    ''' </summary>
    Private Sub AufmassX_KeyPress(sender As Object, e As KeyPressEventArgs) Handles AufmassX.KeyPress
        With AufmassX
            Select Case Asc(e.KeyChar)
                Case 44
                    .SelectedText = "."
                    e.Handled = True
                Case 48 To 57
                Case Else
                    Select Case Asc(e.KeyChar)
                        Case 46, 8
                        Case Else
                            e.Handled = True
                    End Select
            End Select
        End With
    End Sub

    Private Sub AufmassY_KeyPress(sender As Object, e As KeyPressEventArgs) Handles AufmassY.KeyPress
        With AufmassY
            Select Case Asc(e.KeyChar)
                Case 44
                    .SelectedText = "."
                    e.Handled = True
                Case 48 To 57
                Case Else
                    Select Case Asc(e.KeyChar)
                        Case 46, 8
                        Case Else
                            e.Handled = True
                    End Select
            End Select
        End With
    End Sub

    Private Sub FertigteilX_KeyPress(sender As Object, e As KeyPressEventArgs) Handles FertigteilX.KeyPress
        With FertigteilX
            Select Case Asc(e.KeyChar)
                Case 44
                    .SelectedText = "."
                    e.Handled = True
                Case 48 To 57
                Case Else
                    Select Case Asc(e.KeyChar)
                        Case 46, 8
                        Case Else
                            e.Handled = True
                    End Select
            End Select
        End With
    End Sub

    Private Sub FertigteilY_KeyPress(sender As Object, e As KeyPressEventArgs) Handles FertigteilY.KeyPress
        With FertigteilY
            Select Case Asc(e.KeyChar)
                Case 44
                    .SelectedText = "."
                    e.Handled = True
                Case 48 To 57
                Case Else
                    Select Case Asc(e.KeyChar)
                        Case 46, 8
                        Case Else
                            e.Handled = True
                    End Select
            End Select
        End With
    End Sub

    Private Sub RohteilX_KeyPress(sender As Object, e As KeyPressEventArgs) Handles RohteilX.KeyPress
        With RohteilX
            Select Case Asc(e.KeyChar)
                Case 44
                    .SelectedText = "."
                    e.Handled = True
                Case 48 To 57
                Case Else
                    Select Case Asc(e.KeyChar)
                        Case 46, 8
                        Case Else
                            e.Handled = True
                    End Select
            End Select
        End With
    End Sub

    Private Sub RohteilY_KeyPress(sender As Object, e As KeyPressEventArgs) Handles RohteilY.KeyPress
        With RohteilY
            Select Case Asc(e.KeyChar)
                Case 44
                    .SelectedText = "."
                    e.Handled = True
                Case 48 To 57
                Case Else
                    Select Case Asc(e.KeyChar)
                        Case 46, 8
                        Case Else
                            e.Handled = True
                    End Select
            End Select
        End With
    End Sub

    Private Sub RohteilZ_KeyPress(sender As Object, e As KeyPressEventArgs) Handles RohteilZ.KeyPress
        With RohteilZ
            Select Case Asc(e.KeyChar)
                Case 44
                    .SelectedText = "."
                    e.Handled = True
                ' Backspace appears in both Selects here; the outer one already accepts it, so
                ' this filter behaves like the others.
                Case 48 To 57, 8
                Case Else
                    Select Case Asc(e.KeyChar)
                        Case 46, 8
                        Case Else
                            e.Handled = True
                    End Select
            End Select
        End With
    End Sub
#End Region

End Class
