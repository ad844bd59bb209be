' Places blocks from V_Tasche.dwg or V_Tasche_rund.dwg into the active drawing's model space. The
' size comes either from a rectangle (Laenge, Breite, Winkel, Eckenradius) or, when
' RechteckQuadrat is unchecked, from the corner radius alone. The measure buttons hide the dialog,
' read a distance or angle from the drawing and write it into the field. OK builds a layer name
' from the machining fields, creates that layer, and then inserts the block at each picked point
' until a call fails. KeyPress handlers limit what can be typed into each field.
Imports acAPPm = Autodesk.AutoCAD.ApplicationServices.Application
Imports Autodesk.AutoCAD.ApplicationServices
Partial Public Class F_VTasche

    ''' <summary>
    ''' This handles Activated, not Load, so it runs every time the form is activated, including
    ''' after the measure buttons call Show. Each run reapplies the tooltip setting and resets the
    ''' tool field to WerkzeugTasche1.
    ''' </summary>
    Private Sub UserForm_Initialize(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Activated
        Me.ToolTip_VTasche.Active = My.Settings.Hilfeverwenden

        WerkzeugTasche.Text = WerkzeugTasche1

    End Sub
    ''' <summary>
    ''' Each access fetches the COM document of whichever drawing is active at that moment, so every
    ''' call below acts on the current drawing rather than a stored one.
    ''' </summary>
    Public ReadOnly Property ThisDrawing As Autodesk.AutoCAD.Interop.AcadDocument
        Get
            Return acAPPm.DocumentManager.MdiActiveDocument.GetAcadDocument()
        End Get
    End Property

    Private Sub OK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK.Click
        ' The dialog is hidden first so the user can pick points in the drawing, and it is not
        ' shown again when the insert loop ends.
        Me.Hide()
        Try
            Dim Laenge1 As Double
            Dim Breite1 As Double
            Dim WinkelRad As Object
            Dim Blockdatei As String
            If RechteckQuadrat.Checked = True Then
                ' Text without a number counts as 0.
                Laenge1 = Zahl(Laenge.Text)
                Breite1 = Zahl(Breite.Text)
                Dim Winkel1 As Double = Zahl(Winkel.Text)
                ' Subtracts 180 degrees from the entered angle and converts the result to radians.
                ' For 90 the rotation is (90-180)*π/180 = -π/2.
                WinkelRad = (Winkel1 - 180) * Math.PI / 180
                Blockdatei = "V_Tasche.dwg"
                ' Clamps the radius to half the length, then to half the width, and writes the
                ' value back so the layer name uses it. With length 40, width 20 and radius 15,
                ' the first test passes and the second sets 10.
                If Zahl(Eckenradius.Text) > Laenge1 / 2 Then Eckenradius.Text = Laenge1 / 2
                If Zahl(Eckenradius.Text) > Breite1 / 2 Then Eckenradius.Text = Breite1 / 2
            Else
                ' In round mode the radius field alone sets the size: both scales are the diameter
                ' and no rotation is applied, so Laenge, Breite and Winkel are ignored.
                Laenge1 = Zahl(Eckenradius.Text) * 2
                Breite1 = Zahl(Eckenradius.Text) * 2
                WinkelRad = 0
                Blockdatei = "V_Tasche_rund.dwg"
            End If

            ' These four values pass through Unterstrich before entering the layer name, while
            ' Zustellung and WerkzeugTasche are used exactly as typed.
            Dim Tiefe1 As Object = Unterstrich(Me.Tiefe.Text)
            Dim Eckenradius1 As Object = Unterstrich(Eckenradius.Text)
            Dim CNCVorschub1 As Object = Unterstrich(CNCVorschub.Text)
            Dim Zustelltiefe1 As Object = Unterstrich(Zustelltiefe.Text)
            ' This name must stay identical, character for character, to the one assigned to each
            ' inserted block below.
            Layeranlegen("CNC_V_Tasche" & Tiefe1 & "Ra" & Eckenradius1 & "ZTi" & Zustelltiefe1 & "Zu" & Zustellung.Text & "We" & WerkzeugTasche.Text & "Vo" & CNCVorschub1, "Blau")

ErsterPunkt:
            ' Each pass asks for a new insertion point. The loop has no exit of its own and ends
            ' only when a call inside the Try throws, such as a cancelled point prompt.
            Dim Einfuege As Object = ThisDrawing.Utility.GetPoint(, "Einfügepunkt")
            ' The X and Y scales are the length and width (or the diameter twice), and Z is 1. The
            ' path joins the Cad_Cam setting directly to the file name, so the setting must end
            ' with a path separator.
            Dim objBlockRef As Autodesk.AutoCAD.Interop.Common.AcadBlockReference = ThisDrawing.ModelSpace.InsertBlock(Einfuege, My.Settings.Cad_Cam & Blockdatei, Laenge1, Breite1, 1, WinkelRad)
            objBlockRef.Layer = "CNC_V_Tasche" & Tiefe1 & "Ra" & Eckenradius1 & "ZTi" & Zustelltiefe1 & "Zu" & Zustellung.Text & "We" & WerkzeugTasche.Text & "Vo" & CNCVorschub1
            GoTo ErsterPunkt

        Catch ex As Exception
            ' Every exception ends here, whether from a cancel or a failed insert. The viewport is
            ' regenerated and the error is not reported.
            Me.ThisDrawing.Regen(Autodesk.AutoCAD.Interop.Common.AcRegenType.acActiveViewport)   'AutoCAD Neuberechnung
        End Try
    End Sub
    Private Sub Abbrechen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Abbrechen.Click
        ' Hiding instead of closing keeps the instance and its field contents for the next Show.
        Me.Hide()
    End Sub

    Private Sub LaengeMessen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LaengeMessen.Click
        ' If the pick is cancelled, the text stays as it was and the dialog is shown again.
        On Error Resume Next
        Me.Hide()
        ' The "#0.0" format keeps one decimal place and a leading zero for values below 1.
        Me.Laenge.Text = (Format(ThisDrawing.Utility.GetDistance(, "ersten Punkt angeben: "), "#0.0"))
        Me.Show()
    End Sub
    Private Sub BreiteMessen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BreiteMessen.Click
        On Error Resume Next
        Me.Hide()
        Me.Breite.Text = (Format(ThisDrawing.Utility.GetDistance(, "ersten Punkt angeben: "), "#0.0"))
        Me.Show()
    End Sub
    Private Sub RadiusMessen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadiusMessen.Click
        On Error Resume Next
        Me.Hide()
        Me.Eckenradius.Text = (Format(ThisDrawing.Utility.GetDistance(, "ersten Punkt angeben: "), "#0.0"))
        Me.Show()
    End Sub
    Private Sub WinkelMessen1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WinkelMessen1.Click
        On Error Resume Next
        Me.Hide()
        ' The result of GetAngle, in radians, is passed through Grad before it is formatted to one
        ' decimal.
        Me.Winkel.Text = (Format(Grad(ThisDrawing.Utility.GetAngle(, vbNewLine & "erster Punkt")), "#0.0"))
        Me.Show()
    End Sub
    Private Sub RechteckQuadrat_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RechteckQuadrat.CheckedChanged
        ' Only the rectangle inputs and their measure buttons are toggled. Eckenradius stays
        ' visible because round mode needs it for the diameter.
        If RechteckQuadrat.Checked = True Then
            Laenge.Visible = True
            Breite.Visible = True
            Winkel.Visible = True
            LaengeMessen.Visible = True
            BreiteMessen.Visible = True
            WinkelMessen1.Visible = True
        Else
            Laenge.Visible = False
            Breite.Visible = False
            Winkel.Visible = False
            LaengeMessen.Visible = False
            BreiteMessen.Visible = False
            WinkelMessen1.Visible = False
        End If
    End Sub
    '------------------------------------'Nur Ziffern in Laenge
    Private Sub Laenge_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Laenge.KeyPress
        With Me.Laenge
            ' Accepts digits (48–57), the dot (46) and backspace (8) and swallows every other key.
            ' The Breite, Eckenradius, Tiefe, Zustelltiefe and CNCVorschub handlers follow the
            ' same rule.
            Select Case Asc(e.KeyChar)
                ' A comma is turned into a dot typed at the caret.
                Case 44
                    .SelectedText = "."
                    e.Handled = True
                Case 48 To 57, 46, 8
                Case Else
                    e.Handled = True
            End Select
        End With
    End Sub
    '------------------------------------'Nur Ziffern in Breite
    Private Sub Breite_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Breite.KeyPress
        With Me.Breite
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
    '------------------------------------'Nur Ziffern in Radius
    Private Sub Eckenradius_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Eckenradius.KeyPress
        With Me.Eckenradius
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
    '-----------------------------------'Nur Ziffern in Winkel
    Private Sub Winkel_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Winkel.KeyPress
        With Me.Winkel
            Select Case Asc(e.KeyChar)
                Case 44
                    .SelectedText = "."
                    e.Handled = True
                ' Unlike the other decimal fields, the angle also accepts the minus sign (45), so
                ' negative rotations can be typed.
                Case 45, 46, 8, 48 To 57
                Case Else
                    e.Handled = True
            End Select
        End With
    End Sub
    '-------------------------------
    Private Sub Tiefe_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Tiefe.KeyPress
        With Me.Tiefe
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
    '--------------------------------
    Private Sub Zustelltiefe_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Zustelltiefe.KeyPress

        With Me.Zustelltiefe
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
    Private Sub Zustellung_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Zustellung.KeyPress

        ' Only digits and backspace pass, so this field holds a whole number, and its text goes
        ' into the layer name unchanged.
        Select Case Asc(e.KeyChar)
            Case 48 To 57
            Case Else
                Select Case Asc(e.KeyChar)
                    Case 8
                    Case Else
                        e.Handled = True
                End Select
        End Select
    End Sub
    Private Sub CNCWerkzeug_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles WerkzeugTasche.KeyPress
        ' The tool field gets the same whole-number filter, and its text is also copied unchanged
        ' into the layer name.
        Select Case Asc(e.KeyChar)
            Case 48 To 57
            Case Else
                Select Case Asc(e.KeyChar)
                    Case 8
                    Case Else
                        e.Handled = True
                End Select
        End Select
    End Sub
    Private Sub CNCVorschub_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles CNCVorschub.KeyPress
        With Me.CNCVorschub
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

    Private Sub WZAuswahl_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WZAuswahl.Click
        ' Stores the calling form's name and the current tool text in shared variables before
        ' calling Werkzeugansicht, so these assignments must come first.
        Formularwahl = "F_VTasche"
        Werkzeugwahlansicht = WerkzeugTasche.Text
        Werkzeugansicht()
    End Sub

    Private Sub Label7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label7.Click

        ' Sets the same caller marker before WerkzeugWahl but does not pass the current tool text.
        Formularwahl = "F_VTasche"
        WerkzeugWahl()

    End Sub
End Class
