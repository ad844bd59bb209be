' A dialog that inserts horizontal bore symbols into the active AutoCAD drawing through the COM
' interop API. The OK handler reads the boxes, hides the form, and asks the user for points at the
' command line. It then inserts "Horiz.dwg" block references. The diameter becomes the X scale,
' the depth the Y scale, and the chosen edge sets the rotation. Each block goes on a layer named
' "CNC_HO" plus a suffix taken from the Z-axis box.
Imports Autodesk.AutoCAD.Interop
Imports Autodesk.AutoCAD.Interop.Common
Imports Autodesk.AutoCAD.ApplicationServices
Imports Autodesk.AutoCAD.DatabaseServices
Imports Autodesk.AutoCAD.Geometry
Imports System.Math
Public Class F_Horizontalbohrung
    Public ReadOnly Property ThisDrawing() As AcadDocument
        Get
            ' Each access looks up the document that is active at that moment, so commands always
            ' go to whichever drawing has focus.
            Return Autodesk.AutoCAD.ApplicationServices.Core.Application.DocumentManager.MdiActiveDocument.GetAcadDocument()
        End Get
    End Property

    Private Sub OK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK.Click
        Dim acadBlockRef1 As AcadBlockReference
        Dim Anfang, Ende, Anzahl As Double
        Dim Reihenrichtung, Winkel, Tiefe, Durchmesser, Reihenlaenge, ZAchseWert, Raster As Double
        Dim Temp_Text As String = ""
        Dim Temp_TextE As String = ""
        Dim Temp_Text1 As String = ""
        Dim ZHoehe As Object
        Dim Lochpunkt As Object
        Dim i, j As Double
        Dim Punkt As Object
        Anfang = Z_Sonstiges.Zahl(AnfangD.Text)
        Durchmesser = Z_Sonstiges.Zahl(DurchD.Text)
        Tiefe = Z_Sonstiges.Zahl(TiefeD.Text)
        ZAchseWert = Z_Sonstiges.Zahl(ZAchse.Text)
        Raster = Z_Sonstiges.Zahl(RasterD.Text)
        ZHoehe = Z_Sonstiges.Unterstrich(ZAchse.Text)
        ' The form is hidden rather than closed, which frees the drawing for point picking and
        ' keeps the typed values for the next showing.
        Me.Hide()
        Try
            ' A grid spacing below 2 never leaves this loop on its own and keeps asking for single
            ' points until a prompt throws, as when the user cancels; the empty Catch then ends
            ' the command quietly.
            Do
                If Richtung_X1.Checked Then
                    ' The insert angle is in radians: 3π/2, π/2, 0 or π, one per edge.
                    ' Reihenrichtung is the direction the row runs from the first point: 270° along
                    ' the X edges, 180° along the Y edges.
                    Winkel = 3 * pi / 2
                    Reihenrichtung = Z_Sonstiges.dtr(270)
                    Temp_Text = vbCrLf & "Punkt rechts oben wählen:"
                    Temp_TextE = vbCrLf & "Punkt rechts unten wählen:"
                    Temp_Text1 = vbCrLf & "Punkt auf rechter Kante wählen:"
                ElseIf Richtung_X2.Checked Then
                    Winkel = pi / 2
                    Reihenrichtung = Z_Sonstiges.dtr(270)
                    Temp_Text = vbCrLf & "Punkt links oben wählen:"
                    Temp_TextE = vbCrLf & "Punkt links unten wählen:"
                    Temp_Text1 = vbCrLf & "Punkt auf linker Kante wählen:"
                ElseIf Richtung_Y1.Checked Then
                    Winkel = 0
                    Reihenrichtung = Z_Sonstiges.dtr(180)
                    Temp_Text = vbCrLf & "Punkt rechts oben wählen:"
                    Temp_TextE = vbCrLf & "Punkt links oben wählen:"
                    Temp_Text1 = vbCrLf & "Punkt auf obere Kante wählen:"
                ElseIf Richtung_Y2.Checked Then
                    Winkel = pi
                    Reihenrichtung = Z_Sonstiges.dtr(180)
                    Temp_Text = vbCrLf & "Punkt rechts unten wählen:"
                    Temp_TextE = vbCrLf & "Punkt links unten wählen:"
                    Temp_Text1 = vbCrLf & "Punkt auf untere Kante wählen:"
                End If
                Z_Sonstiges.Layeranlegen("CNC_HO" & ZHoehe, "Rot")

                ' A spacing below 2, such as 0, means one hole per picked point instead of a row.
                If Raster < 2 Then
                    Punkt = ThisDrawing.Utility.GetPoint(, Temp_Text1)
                    ' The block file name is appended directly to the Cad_Cam setting with no
                    ' separator added, so that setting has to carry the full folder prefix.
                    acadBlockRef1 = ThisDrawing.ModelSpace.InsertBlock(Punkt, My.Settings.Cad_Cam + "Horiz.dwg", Durchmesser, Tiefe, 1, Winkel)
                    acadBlockRef1.Layer = "CNC_HO" & ZHoehe
                Else
                    Punkt = ThisDrawing.Utility.GetPoint(, Temp_Text)
                    ' Only the distance to the second point is used: the row always runs in
                    ' Reihenrichtung from the first point, wherever the second one lies.
                    Ende = ThisDrawing.Utility.GetDistance(Punkt, Temp_TextE)
                    ' Example: with Ende 500, Anfang 37 and Raster 32, (500 − 74) / 32 = 13.3
                    ' floors to 13, giving 14 holes from 37 to 453. If Ende is less than twice
                    ' Anfang, the count is negative and the loop places nothing.
                    Anzahl = Int((Ende - Anfang * 2) / Raster)
                    If Mitte.Checked Then
                        Reihenlaenge = Anzahl * Raster
                        ' Centring replaces the typed start. For the numbers above, (500 − 416) /
                        ' 2 = 42, so the row spans 42 to 458 and leaves 42 at each end.
                        Anfang = (Ende - Reihenlaenge) / 2
                    End If
                    ' Runs from 0 to Anzahl inclusive, so it places Anzahl + 1 holes.
                    For i = 0 To Anzahl
                        j = i * Raster
                        ' Each hole sits at distance Anfang + i·Raster from the first point,
                        ' measured along the row direction.
                        Lochpunkt = ThisDrawing.Utility.PolarPoint(Punkt, Reihenrichtung, Anfang + j)
                        acadBlockRef1 = ThisDrawing.ModelSpace.InsertBlock(Lochpunkt, My.Settings.Cad_Cam + "Horiz.dwg", Durchmesser, Tiefe, 1, Winkel)
                        acadBlockRef1.Layer = "CNC_HO" & ZHoehe
                    Next
                    Exit Do
                End If
            Loop
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Closes the dialog without inserting anything, and the typed values stay in the hidden form.
    ''' </summary>
    Private Sub Abbrechen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Abbrechen.Click
        Me.Hide()
    End Sub

    ''' <summary>
    ''' A comma is turned into a dot typed at the caret. Digits, the dot and Backspace
    ''' pass through, and every other key is blocked. The other four boxes use the same filter.
    ''' </summary>
    Private Sub DurchD_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles DurchD.KeyPress
        With DurchD
            Select Case Asc(e.KeyChar)
                Case 44
                    ' Setting SelectedText replaces any selection at the caret, and Handled then
                    ' drops the original comma keystroke.
                    .SelectedText = "."
                    e.Handled = True
                ' No minus key passes, so typing alone cannot make a value negative.
                Case 48 To 57, 46, 8
                Case Else
                    e.Handled = True
            End Select
        End With
    End Sub

    ''' <summary>
    ''' The depth typed here becomes the block's Y scale.
    ''' </summary>
    Private Sub TiefeD_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TiefeD.KeyPress
        With TiefeD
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
    ''' The text of this box becomes the layer name suffix.
    ''' </summary>
    Private Sub ZAchse_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ZAchse.KeyPress
        With ZAchse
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
    ''' This value is the offset of the first hole from the picked point, unless centring
    ''' recalculates it.
    ''' </summary>
    Private Sub AnfangD_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles AnfangD.KeyPress
        With AnfangD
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
    ''' This spacing both chooses between single-hole and row mode and sets the hole pitch.
    ''' </summary>
    Private Sub RasterD_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles RasterD.KeyPress
        With RasterD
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
End Class
