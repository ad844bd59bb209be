' Places mounting-plate blocks in the active AutoCAD drawing from a small dialog. Choosing a plate
' type fills in its default distance and shows the matching preview; the direction choice decides
' the prompt, the offset angle and the block rotation. After OK the form hides and keeps asking
' for points, inserting one block per point on a yellow layer named after the plate. It stops only
' when a call throws, for example when the point prompt is cancelled.
Imports Autodesk.AutoCAD.ApplicationServices
Imports Autodesk.AutoCAD.Interop
Imports Autodesk.AutoCAD.Interop.Common

Public Class F_Montageplatte

    ''' <summary>
    ''' Read anew on each access, so every call in the insert loop uses whatever document is active
    ''' at that moment.
    ''' </summary>
    ReadOnly Property ThisDrawing As AcadDocument
        Get
            Return Application.DocumentManager.MdiActiveDocument.GetAcadDocument()
        End Get
    End Property

    ''' <summary>
    ''' Handles Activated rather than Load, so the tooltip setting is applied again each time the
    ''' form regains focus.
    ''' </summary>
    Private Sub UserForm_Initialize(sender As Object, e As EventArgs) Handles MyBase.Activated

        ToolTip_Montageplatten.Active = My.Settings.Hilfeverwenden

    End Sub
    Private Sub OK_Click(ByVal sender As Object, ByVal e As EventArgs) Handles OK.Click

        Dim Richtung As Double
        Dim Einfügepunkt As Object
        Dim punkt As Object
        Dim ausgabetext As String = ""
        Dim Winkel As Object = ""
        Dim Platte As Object = ""
        Dim Montageplatte_Layer As String = ""

        ' This conversion runs outside the Try and before Hide; text without a number counts as 0.
        Dim AbstandsMass As Double = Zahl(Abstand.Text)
        Me.Hide()

        Try
            ' Has no exit condition: only an exception thrown inside the loop leaves it, and the
            ' empty Catch then ends the handler quietly.
            Do
                If Richtung_X1.Checked = True Then
                    Richtung = pi / 2
                    Winkel = dtr(180)
                    ausgabetext = vbCrLf & "Punkt auf rechter Kante wählen:"
                ElseIf Richtung_X2.Checked = True Then
                    Richtung = 3 * pi / 2
                    Winkel = dtr(0)
                    ausgabetext = vbCrLf & "Punkt auf linker Kante wählen:"
                ElseIf Richtung_Y1.Checked = True Then
                    Richtung = pi
                    Winkel = dtr(270)
                    ausgabetext = vbCrLf & "Punkt auf obere Kante wählen:"
                ElseIf Richtung_Y2.Checked = True Then
                    Richtung = 0
                    Winkel = dtr(90)
                    ausgabetext = vbCrLf & "Punkt auf untere Kante wählen:"
                End If

                If Kreuzmontageplatte.Checked = True Then
                    Platte = "Kreuzmontageplatte.dwg"
                    Montageplatte_Layer = "CNC_Kreuzmontageplatte"
                ElseIf Montageplatte_gerade_10.Checked = True Then
                    Platte = "Montageplatte_G_10.dwg"
                    Montageplatte_Layer = "CNC_Montageplatte_G10"
                ElseIf Montageplatte_gerade_5.Checked = True Then
                    Platte = "Montageplatte_G_5.dwg"
                    Montageplatte_Layer = "CNC_Montageplatte_G5"
                ElseIf Montageplatte_gerade_3.Checked = True Then
                    Platte = "Montageplatte_G_3.dwg"
                    Montageplatte_Layer = "CNC_Montageplatte_G3"
                End If

                ' The point is picked on the chosen edge. PolarPoint then moves it AbstandsMass
                ' units along Winkel. With Richtung_X1 and a distance of 20, the angle comes from
                ' dtr(180), so the block lands 20 units from the right-edge point toward the left.
                punkt = ThisDrawing.Utility.GetPoint(, ausgabetext)
                Einfügepunkt = ThisDrawing.Utility.PolarPoint(punkt, Winkel, AbstandsMass)
                ' Creates the layer before InsertBlock so that the new block reference can be
                ' assigned to it right away.
                Layeranlegen(Montageplatte_Layer, "Gelb")
                ' The drawing file is found by appending the plate file name directly to the
                ' Cad_Cam setting, so that setting must end with a path separator.
                With ThisDrawing.ModelSpace.InsertBlock(Einfügepunkt, My.Settings.Cad_Cam & Platte, 1, 1, 1, Richtung)
                    .Layer = Montageplatte_Layer
                End With
            Loop
        Catch ex As Exception
        End Try

    End Sub

    Private Sub Abbrechen_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Abbrechen.Click

        Me.Hide()

    End Sub

    ''' <summary>
    ''' Each of these handlers overwrites any distance the user typed. CheckedChanged also fires on
    ''' the radio button being unchecked, but the newly checked one fires last, so its values win.
    ''' </summary>
    Private Sub Kreuzmontageplatte_CheckedChanged(sender As Object, e As EventArgs) Handles Kreuzmontageplatte.CheckedChanged

        Abstand.Text = 38
        KMontageplatte.Visible = True
        MGerade10.Visible = False
        MGerade5.Visible = False
        MGerade3.Visible = False

    End Sub

    Private Sub Montageplatte_gerade_10_CheckedChanged(sender As Object, e As EventArgs) Handles Montageplatte_gerade_10.CheckedChanged

        Abstand.Text = 20
        KMontageplatte.Visible = False
        MGerade10.Visible = True
        MGerade5.Visible = False
        MGerade3.Visible = False

    End Sub

    Private Sub Montageplatte_gerade_5_CheckedChanged(sender As Object, e As EventArgs) Handles Montageplatte_gerade_5.CheckedChanged

        Abstand.Text = 22
        KMontageplatte.Visible = False
        MGerade10.Visible = False
        MGerade5.Visible = True
        MGerade3.Visible = False

    End Sub

    Private Sub Montageplatte_gerade_3_CheckedChanged(sender As Object, e As EventArgs) Handles Montageplatte_gerade_3.CheckedChanged

        Abstand.Text = 22
        KMontageplatte.Visible = False
        MGerade10.Visible = False
        MGerade5.Visible = False
        MGerade3.Visible = True

    End Sub

    Private Sub Abstand_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Abstand.KeyPress

        With Me.Abstand
            ' A comma is entered as a period, so decimals always use a period. Digits, period and
            ' backspace pass through, and every other key is swallowed.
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
