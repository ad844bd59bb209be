' Places a graphical comment block in the active drawing: the dialog's radio buttons pick a
' direction and a side, then the user picks an edge point. The direction sets the block rotation
' and the angle of an offset from the picked point. The side chooses which block file is inserted
' and which GK_ value receives the direction angle. The inserted block is put on a layer created
' by Layeranlegen.
Imports Autodesk.AutoCAD.Interop
Public Class F_Grafischer_Kommentar


    ''' <summary>
    ''' The property is read again on each use, so every call in OK_Click acts on whichever drawing
    ''' is active at that moment.
    ''' </summary>
    Public ReadOnly Property ThisDrawing As AcadDocument
        Get
            Return Autodesk.AutoCAD.ApplicationServices.DocumentExtension.GetAcadDocument(Autodesk.AutoCAD.ApplicationServices.Core.Application.DocumentManager.MdiActiveDocument)
        End Get
    End Property

    Private Sub OK_Click(sender As System.Object, e As System.EventArgs) Handles OK.Click
        Dim AbstandzurKante As Double
        Dim Einfügepunkt As Object
        Dim Winkel As Object = ""
        Dim Angle As Double
        Dim AngleRad As Double
        Dim GK_Datei As Object = ""
        Dim Layername As Object = ""
        Dim ActionMessage As String = ""


        ' The form is hidden first so the user can pick a point in the drawing while the prompt is
        ' shown.
        Me.Hide()

        Try

            ' Each direction sets the rotation in degrees and radians, and sets Winkel to the
            ' opposite way; for X1 the rotation is 0 and Winkel comes from 180, pointing back from
            ' the right edge.
            If Richtung_X1.Checked = True Then
                Angle = 0
                AngleRad = 0
                Winkel = dtr(180)
                ActionMessage = vbCrLf & "Punkt auf rechter Kante wählen:"
            ElseIf Richtung_X2.Checked = True Then
                Angle = 180
                AngleRad = pi
                Winkel = dtr(0)
                ActionMessage = vbCrLf & "Punkt auf linker Kante wählen:"
            ElseIf Richtung_Y1.Checked = True Then
                Angle = 90
                AngleRad = pi / 2
                Winkel = dtr(270)
                ActionMessage = vbCrLf & "Punkt auf obere Kante wählen:"
            ElseIf Richtung_Y2.Checked = True Then
                Angle = 270
                AngleRad = 3 * pi / 2
                Winkel = dtr(90)
                ActionMessage = vbCrLf & "Punkt auf untere Kante wählen:"
            End If

            ' The chosen side picks the block file and stores the direction angle in the matching
            ' GK_ value.
            If Unten.Checked = True Then
                Layername = "CNC_Grafischer_Kommentar"
                GK_Datei = "Unten.dwg"
                GK_Unten = Angle
            ElseIf Oben.Checked = True Then
                Layername = "CNC_Grafischer_Kommentar"
                GK_Datei = "Oben.dwg"
                GK_Oben = Angle
            ElseIf Vorne.Checked = True Then
                Layername = "CNC_Grafischer_Kommentar"
                GK_Datei = "Vorne.dwg"
                GK_Vorne = Angle
            ElseIf Hinten.Checked = True Then
                Layername = "CNC_Grafischer_kommentar"
                GK_Datei = "Hinten.dwg"
                GK_Hinten = Angle
            End If
            Einfügepunkt = ThisDrawing.Utility.GetPoint(System.Reflection.Missing.Value, ActionMessage)


            Dim verschiebevektor As Object
            verschiebevektor = ThisDrawing.Utility.PolarPoint(Einfügepunkt, Winkel, AbstandzurKante)

            Layeranlegen(Layername, "Gelb")
            Dim Kommentarblock As Autodesk.AutoCAD.Interop.Common.AcadBlockReference
            ' The file name is joined directly to the Cad_Cam setting, so that setting must end
            ' with a path separator; the scale is 1 on all three axes.
            Kommentarblock = ThisDrawing.ModelSpace.InsertBlock(verschiebevektor, My.Settings.Cad_Cam & GK_Datei, 1.0#, 1.0#, 1.0#, AngleRad)
            Kommentarblock.Layer = Layername

        Catch
        End Try
    End Sub

    Private Sub Abbrechen_Click(sender As System.Object, e As System.EventArgs) Handles Abbrechen.Click
        Me.Hide()
    End Sub

End Class
