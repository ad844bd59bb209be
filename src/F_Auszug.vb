Imports Autodesk.AutoCAD.ApplicationServices

Public Class F_Auszug

    ''' <summary>
    ''' Each read fetches the COM document of the drawing that is active at that moment, so the form
    ''' follows a switch to another document.
    ''' </summary>
    Public ReadOnly Property ThisDrawing As Autodesk.AutoCAD.Interop.AcadDocument
        Get
            ThisDrawing = Autodesk.AutoCAD.ApplicationServices.Application.DocumentManager.MdiActiveDocument.GetAcadDocument
        End Get
    End Property


    ''' <summary>
    ''' Runs on every activation, so the tooltip setting is reread each time.
    ''' </summary>
    Private Sub UserForm_Initialize(sender As System.Object, e As System.EventArgs) Handles Me.Activated
        Me.ToolTip_Auszug.Active = My.Settings.Hilfeverwenden

    End Sub

    ''' <summary>
    ''' Hides the dialog and inserts one block per picked point until a call throws. The exception
    ''' is caught here, so the handler then returns with no message.
    ''' </summary>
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
        ' This is read once, before the loop, so every block of this run uses the same offset.
        Abstand = Zahl(Me.Abstand.Text)
        Hide()

        Try
            ' As in F_Topfband, the loop ends only when a call inside throws, such as cancelling
            ' the point pick.
            Do
                ' With neither maker button checked, the layer and file names keep their earlier
                ' values, which are the empty strings above on the first pass.
                If Blum.Checked = True Then
                    Layername = "CNC_Tandem"
                    Blockdatei = "Tandem.dwg"
                ElseIf Grass.Checked = True Then
                    Layername = "CNC_Dynapro"
                    Blockdatei = "Dynapro.dwg"
                End If

                ' The number given to Z_Sonstiges.dtr is always the block rotation in degrees plus
                ' 90, wrapped at 360. For example, Richtung_Y1 gives a rotation of π (180) and the
                ' number 270. With no direction checked, Winkel stays 0 and ActiveAngle and
                ' ZielPunkt stay empty strings.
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
                Einfügepunkt = ThisDrawing.Utility.GetPoint(, ZielPunkt)
                ' The inserted point lies Abstand away from the picked one in the direction
                ' ActiveAngle; with Abstand 0 it is the picked point itself.
                Einfügepunkt = ThisDrawing.Utility.PolarPoint(Einfügepunkt, ActiveAngle, Abstand)

                ' This must run before Layer is set below, since an entity's Layer can only name a
                ' layer that already exists.
                Layeranlegen(Layername, "Gelb")

                ' The Cad_Cam setting is joined to the file name with no separator added, so it
                ' has to end with one. The scale is 1 on all axes, and Winkel is in radians.
                Rückgabe = ThisDrawing.ModelSpace.InsertBlock(Einfügepunkt, My.Settings.Cad_Cam & Blockdatei, 1, 1, 1, Winkel)
                Rückgabe.Layer = Layername
            Loop
        Catch ex As Exception
        End Try

    End Sub

    Private Sub Abbrechen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Abbrechen.Click
        Hide()
    End Sub

    ''' <summary>
    ''' Shows the picture of the chosen runner; both buttons raise it, so it reads the state.
    ''' </summary>
    Private Sub Auswahl_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Blum.CheckedChanged, Grass.CheckedChanged
        MoventoBild.Visible = Blum.Checked
        DynaproBild.Visible = Not Blum.Checked
    End Sub

    ''' <summary>
    ''' As in F_Topfband: a comma becomes a period, digits, period and backspace pass.
    ''' </summary>
    Private Sub Abstand_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Abstand.KeyPress
        With Me.Abstand
            Select Case Asc(e.KeyChar)
                Case 44
                    ' Writing SelectedText puts the period at the caret, replacing any selection,
                    ' and Handled keeps the comma itself out.
                    .SelectedText = "."
                    e.Handled = True
                ' Empty cases leave Handled False, so the text box inserts the key itself.
                Case 48 To 57
                Case 46, 8
                Case Else
                    e.Handled = True
            End Select
        End With
    End Sub

End Class
