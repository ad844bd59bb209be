' Places cabinet-connector blocks in the active drawing from a small input form. On OK the form
' hides, reads four numeric fields, and then repeatedly prompts for a point and inserts a
' connector block there. The block is rotated by the checked direction option and placed on a
' layer whose name carries the four values. The loop has no exit of its own: any exception, such
' as cancelling the point prompt, ends it and the empty Catch swallows it. The KeyPress handlers
' limit the four fields to digits, period and backspace, and turn a comma into a period.
Imports Autodesk.AutoCAD.ApplicationServices
Imports Autodesk.AutoCAD.DatabaseServices
Imports Autodesk.AutoCAD.Geometry
Imports Autodesk.AutoCAD.EditorInput


Public Class F_Schrankverbinder

    ''' <summary>
    ''' Looked up afresh on each access, so it always refers to whichever drawing is active at that
    ''' moment, as its COM document.
    ''' </summary>
    ReadOnly Property ThisDrawing As Autodesk.AutoCAD.Interop.AcadDocument
        Get
            Return Autodesk.AutoCAD.ApplicationServices.Core.Application.DocumentManager.MdiActiveDocument.GetAcadDocument()
        End Get
    End Property

    Private Sub OK_Click(sender As Object, e As EventArgs) Handles OK.Click
        ' If no direction option is checked, Winkel stays 0 and the prompt stays empty on the
        ' first pass, and later passes keep the previous values.
        Dim Winkel As Double
        Dim Meldung As String = ""
        Hide()

        ' The four converted values are used only to build the layer name.
        Dim Abstand As Object = Unterstrich(Me.Abstand.Text)
        Dim Durchmesser As Object = Unterstrich(Me.Durchmesser.Text)
        Dim Tiefe As Object = Unterstrich(Me.Tiefe.Text)
        Dim ZAchse As Object = Unterstrich(Me.ZAchse.Text)
        Dim Layername As String

        Try
            Do
                If Richtung_X1.Checked = True Then
                    ' Rotation in radians: option X1 gives a half turn, Y1 three quarters of a
                    ' turn, Y2 a quarter turn and X2 none.
                    Winkel = pi
                    Meldung = vbCrLf & "Punkt auf rechter Kante wählen:"
                ElseIf Richtung_X2.Checked = True Then
                    Winkel = 0
                    Meldung = vbCrLf & "Punkt auf linker Kante wählen:"
                ElseIf Richtung_Y1.Checked = True Then
                    Winkel = 3 * pi / 2
                    Meldung = vbCrLf & "Punkt auf obere Kante wählen:"
                ElseIf Richtung_Y2.Checked = True Then
                    Winkel = pi / 2
                    Meldung = vbCrLf & "Punkt auf untere Kante wählen:"
                End If

                Dim Punkt1 As Object = ThisDrawing.Utility.GetPoint(System.Reflection.Missing.Value, Meldung)
                ' If the values come back as 12, 32, 5 and 0 for Tiefe, Abstand, Durchmesser and
                ' ZAchse, the name becomes CNC_Schrankverbinder12Ab32Du5Za0.
                Layername = "CNC_Schrankverbinder" & Tiefe & "Ab" & Abstand & "Du" & Durchmesser & "Za" & ZAchse
                ' Called with the name before the block is assigned to it.
                Layeranlegen(Layername, "Rot")
                Dim Verbinderblock As Autodesk.AutoCAD.Interop.Common.AcadBlockReference
                ' The path is the Cad_Cam setting joined directly to the file name, so the setting
                ' must end with a path separator. Scale is 1 on all axes.
                Verbinderblock = ThisDrawing.ModelSpace.InsertBlock(Punkt1, My.Settings.Cad_Cam + "Schrankverbinder.dwg", 1, 1, 1, Winkel)
                Verbinderblock.Layer = Layername
            Loop

        Catch

        End Try
    End Sub

    Private Sub Abbrechen_Click(sender As Object, e As EventArgs) Handles Abbrechen.Click
        Hide()
    End Sub

    Private Sub Abstand_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Abstand.KeyPress
        With Abstand
            ' A comma becomes a period typed at the caret. Digits,
            ' period and backspace pass, everything else is blocked.
            Select Case Asc(e.KeyChar)
                Case 44
                    .SelectedText = "."
                    e.Handled = True
                Case 48 To 57
                Case 46
                Case 8
                Case Else
                    e.Handled = True
            End Select
        End With
    End Sub

    ''' <summary>
    ''' Same key filter as the Abstand field.
    ''' </summary>
    Private Sub Durchmesser_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Durchmesser.KeyPress
        With Durchmesser
            Select Case Asc(e.KeyChar)
                Case 44
                    .SelectedText = "."
                    e.Handled = True
                Case 48 To 57
                Case 46
                Case 8
                Case Else
                    e.Handled = True
            End Select
        End With
    End Sub

    Private Sub Tiefe_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Tiefe.KeyPress
        With Tiefe
            Select Case Asc(e.KeyChar)
                Case 44
                    .SelectedText = "."
                    e.Handled = True
                Case 48 To 57
                Case 46
                Case 8
                Case Else
                    e.Handled = True
            End Select
        End With
    End Sub

    ''' <summary>
    ''' Same key filter as the Abstand field.
    ''' </summary>
    Private Sub ZAchse_KeyPress(sender As Object, e As KeyPressEventArgs) Handles ZAchse.KeyPress
        With ZAchse
            Select Case Asc(e.KeyChar)
                Case 44
                    .SelectedText = "."
                    e.Handled = True
                Case 48 To 57
                Case 46
                Case 8
                Case Else
                    e.Handled = True
            End Select
        End With
    End Sub
End Class
