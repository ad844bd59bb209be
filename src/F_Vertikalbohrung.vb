' A dialog that hides itself on OK and then keeps prompting in the active AutoCAD drawing, adding
' circles of the entered diameter. When the grid value is below 2, each pick adds one circle on a
' "CNC_Z_" layer. Otherwise two picks set a row's start and length, and holes are spaced along the
' direction chosen by the radio buttons on a "CNC_Lo" layer. The prompt loop has no exit of its
' own and ends only when an exception, such as a cancelled prompt, reaches the empty Catch. The
' KeyPress handlers limit the four text fields to numeric input.
Imports Autodesk.AutoCAD.Interop
Imports Autodesk.AutoCAD.Interop.Common
Imports Autodesk.AutoCAD.DatabaseServices
Imports Autodesk.AutoCAD.Geometry
Imports Autodesk.AutoCAD.EditorInput
Imports Autodesk.AutoCAD.Runtime
Imports Autodesk.AutoCAD.ApplicationServices
Imports System.Math
Public Class F_Vertikalbohrung
    ''' <summary>
    ''' Fetches the COM document of whichever drawing is active at each access, so picks and circles
    ''' go to the current drawing.
    ''' </summary>
    Public ReadOnly Property ThisDrawing() As Autodesk.AutoCAD.Interop.AcadDocument
        Get
            Return Autodesk.AutoCAD.ApplicationServices.Core.Application.DocumentManager.MdiActiveDocument.GetAcadDocument()
        End Get
    End Property

    Private Sub OK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK.Click
        Dim AnfangD, DurchD, Abstand, Winkel As Double
        Dim Meldung As String = ""
        AnfangD = Zahl(Me.AnfangD.Text)
        DurchD = Zahl(Me.DurchD.Text)
        ' The depth field's text, passed through Unterstrich, becomes the suffix of both layer
        ' names.
        Dim Layer As Object = Z_Sonstiges.Unterstrich(TiefeD.Text)
        Dim Raster As Double = Zahl(RasterD.Text)

        Dim ZP2, varPunkt As String
        Dim i, Reihenlaenge As Double
        Dim PunktObj As AcadCircle
        Dim PbohrungX As Object
        Dim Pbohrung As Object
        Dim Kreis As AcadCircle
        Dim Laenge, Anzahl As Double

        Me.Hide()
        Try
            ZP2 = vbCrLf & "zweiten Punkt wählen:"
            ' The picked edge sets the direction the row runs, away from that edge. If no button
            ' is checked, Winkel stays 0 and the prompt text is empty.
            If Richtung_X1.Checked = True Then
                Winkel = dtr(180)
                Meldung = vbCrLf & "Punkt auf rechter Kante wählen:"
            ElseIf Richtung_X2.Checked = True Then
                Winkel = dtr(0)
                Meldung = vbCrLf & "Punkt auf linker Kante wählen:"
            ElseIf Richtung_Y1.Checked = True Then
                Winkel = dtr(270)
                Meldung = vbCrLf & "Punkt auf obere Kante wählen:"
            ElseIf Richtung_Y2.Checked = True Then
                Winkel = dtr(90)
                Meldung = vbCrLf & "Punkt auf untere Kante wählen:"
            End If
            Do
                ' A grid below 2 selects single-hole mode instead of rows.
                If Raster < 2 Then
                    varPunkt = vbCrLf & "Punkt für Einzelbohrung wählen:"
                    Layeranlegen("CNC_Z_" & Layer, "Rot")
                    PbohrungX = ThisDrawing.Utility.GetPoint(, varPunkt)
                    ' AddCircle takes a radius, so the diameter field is halved.
                    PunktObj = ThisDrawing.ModelSpace.AddCircle(PbohrungX, DurchD / 2)
                    PunktObj.Layer = "CNC_Z_" & Layer
                Else
                    Layeranlegen("CNC_Lo" & Layer, "Rot")
                    PbohrungX = ThisDrawing.Utility.GetPoint(, Meldung)
                    ' Measures from the first pick, so Laenge is the length of the row.
                    Laenge = ThisDrawing.Utility.GetDistance(PbohrungX, ZP2)
                    ' Each row starts from the field's offset again, as centring a row changes AnfangD.
                    AnfangD = Zahl(Me.AnfangD.Text)
                    ' Example: Laenge 100, offset 10, grid 32 gives Int(80 / 32) = 2, so holes sit
                    ' at 10, 42 and 74. If the row is shorter than twice the offset, Anzahl is
                    ' negative and no hole is drawn.
                    Anzahl = Int((Laenge - AnfangD * 2) / Raster)
                    ' Centring spreads the spare length evenly over both ends. In the example, 64
                    ' of 100 is used, so the offset becomes 18 and the holes sit at 18, 50 and 82.
                    If Mitte.Checked = True Then Reihenlaenge = Anzahl * Raster : AnfangD = (Laenge - Reihenlaenge) / 2

                    i = 0
                    ' Runs i from 0 to Anzahl inclusive, so a row has Anzahl + 1 holes.
                    Do Until Not i <= Anzahl
                        Abstand = i * Raster
                        ' Each hole lies on the chosen direction, at the offset plus i grid steps
                        ' from the first pick.
                        Pbohrung = ThisDrawing.Utility.PolarPoint(PbohrungX, Winkel, AnfangD + Abstand)
                        Kreis = ThisDrawing.ModelSpace.AddCircle(Pbohrung, DurchD / 2)
                        Kreis.Layer = "CNC_Lo" & Layer
                        i = i + 1
                    Loop
                End If
            Loop
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Only hides the form, so the field values stay for the next time it is shown.
    ''' </summary>
    Private Sub Abbrechen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Abbrechen.Click
        Me.Hide()
    End Sub
    Private Sub DurchD_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) _
        Handles DurchD.KeyPress
        With DurchD
            Select Case Asc(e.KeyChar)
                ' A comma becomes a period typed at the caret.
                ' Otherwise only digits, period and backspace pass.
                Case 44
                    .SelectedText = "."
                    e.Handled = True
                Case 48 To 57
                Case 46, 8
                Case Else
                    e.Handled = True
            End Select
        End With
    End Sub
    Private Sub TiefeD_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) _
        Handles TiefeD.KeyPress
        With TiefeD
            ' Uses the same filter as DurchD: code 44 is a comma, 48 to 57 are digits, 46 is a
            ' period and 8 is backspace.
            Select Case Asc(e.KeyChar)
                Case 44
                    .SelectedText = "."
                    e.Handled = True
                Case 48 To 57
                Case 46, 8
                Case Else
                    e.Handled = True
            End Select
        End With
    End Sub
    Private Sub AnfangD_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) _
        Handles AnfangD.KeyPress
        With AnfangD
            ' Uses the same filter. Setting SelectedText replaces any selected text with the
            ' period.
            Select Case Asc(e.KeyChar)
                Case 44
                    .SelectedText = "."
                    e.Handled = True
                Case 48 To 57
                Case 46, 8
                Case Else
                    e.Handled = True
            End Select
        End With
    End Sub
    Private Sub RasterD_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) _
        Handles RasterD.KeyPress
        With RasterD
            ' Uses the same filter for the grid field, whose value decides between single holes
            ' and rows.
            Select Case Asc(e.KeyChar)
                Case 44
                    .SelectedText = "."
                    e.Handled = True
                Case 48 To 57
                Case 46, 8
                Case Else
                    e.Handled = True
            End Select
        End With
    End Sub
End Class
