' A hinge-cup insertion dialog for the active AutoCAD drawing. When OK is clicked, the form reads
' the distance and hides itself, then loops. Each pass takes the block file and layer from the
' manufacturer choice, and the rotation, offset angle and prompt from the direction choice. It
' asks for an edge point, shifts it by the distance and inserts the block into model space. Only
' an exception thrown inside the loop ends it, and that exception is swallowed.
Imports Autodesk.AutoCAD.ApplicationServices

Public Class F_Topfband

    Public ReadOnly Property ThisDrawing As Autodesk.AutoCAD.Interop.AcadDocument
        Get
            ThisDrawing = Autodesk.AutoCAD.ApplicationServices.Application.DocumentManager.MdiActiveDocument.GetAcadDocument
        End Get
    End Property


    ''' <summary>
    ''' Activated fires each time the form regains focus, so the tooltip setting is reapplied on
    ''' every showing, not just once.
    ''' </summary>
    Private Sub UserForm_Initialize(sender As System.Object, e As System.EventArgs) Handles Me.Activated
        Me.ToolTip_Topfband.Active = My.Settings.Hilfeverwenden

    End Sub

    Private Sub OK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK.Click

        Dim ZielPunkt As String
        Dim Blockdatei, Layername As Object
        Dim Einfügepunkt, ActiveAngle As Object
        Dim Winkel, Abstand As Double
        Dim Rückgabe As Autodesk.AutoCAD.Interop.Common.AcadBlockReference

        ZielPunkt = ""
        Layername = ""
        Blockdatei = ""
        ActiveAngle = ""
        ' Read before Hide and outside the Try; an entry without a number counts as 0.
        Abstand = Zahl(Me.Abstand.Text)
        Hide()

        Try
            Do
                ' The radio buttons are re-read on every pass, but the form is hidden, so each
                ' pass gets the same values. With neither checked, the values from before the loop
                ' remain.
                If Blum.Checked = True Then

                    Layername = "CNC_Blum"
                    Blockdatei = "Inserta.dwg"
                ElseIf Grass.Checked = True Then
                    Layername = "CNC_Grass"
                    Blockdatei = "Grass.dwg"
                End If

                ' For example, Richtung_Y2 gives rotation 0 and an offset angle of
                ' Z_Sonstiges.dtr(90). The picked point on the lower edge is moved Abstand units
                ' along that angle.
                If Richtung_X1.Checked = True Then

                    Winkel = Math.PI / 2
                    ActiveAngle = Z_Sonstiges.dtr(180)
                    ZielPunkt = vbNewLine & "Punkt auf rechter Kante wählen:"

                ElseIf Richtung_X2.Checked = True Then


                    Winkel = 3 * Math.PI / 2
                    ActiveAngle = Z_Sonstiges.dtr(0)
                    ZielPunkt = vbNewLine & "Punkt auf linker Kante wählen:"

                ElseIf Richtung_Y1.Checked = True Then


                    Winkel = Math.PI
                    ActiveAngle = Z_Sonstiges.dtr(270)
                    ZielPunkt = vbNewLine & "Punkt auf obere Kante wählen:"

                ElseIf Richtung_Y2.Checked = True Then


                    Winkel = 0
                    ActiveAngle = Z_Sonstiges.dtr(90)
                    ZielPunkt = vbNewLine & "Punkt auf untere Kante wählen:"

                End If
                ' The loop has no exit, so cancelling this prompt with an exception is the usual
                ' way out.
                Einfügepunkt = ThisDrawing.Utility.GetPoint(, ZielPunkt)
                Einfügepunkt = ThisDrawing.Utility.PolarPoint(Einfügepunkt, ActiveAngle, Abstand)

                Layeranlegen(Layername, "Gelb")

                ' The file name is appended directly to Cad_Cam, so that setting must end with a
                ' path separator. The scale is 1 on all axes.
                Rückgabe = ThisDrawing.ModelSpace.InsertBlock(Einfügepunkt, My.Settings.Cad_Cam & Blockdatei, 1, 1, 1, Winkel)
                Rückgabe.Layer = Layername
            Loop
        Catch ex As Exception
        End Try

    End Sub

    Private Sub Abbrechen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Abbrechen.Click
        ' Hide keeps the form instance and its entries for the next showing.
        Hide()
    End Sub

    ''' <summary>
    ''' CheckedChanged fires on unchecking as well as checking, and each handler sets both pictures.
    ''' </summary>
    Private Sub Blum_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Blum.CheckedChanged
        Inserta.Visible = True
        GrassBild.Visible = False
    End Sub

    Private Sub Grass_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Grass.CheckedChanged
        Inserta.Visible = False
        GrassBild.Visible = True
    End Sub

    ''' <summary>
    ''' A comma becomes a period typed at the caret. Digits, period and backspace pass,
    ''' and all other keys are blocked.
    ''' </summary>
    Private Sub Abstand_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Abstand.KeyPress

        With Me.Abstand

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
