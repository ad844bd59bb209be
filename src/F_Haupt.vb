' Collects panel dimensions and hole settings, then draws them into the active AutoCAD drawing.
' OK_Click asks for the lower-left corner and draws a closed outline on a layer named from the
' thickness. It then adds circles for dowel holes near both ends, an optional middle dowel row,
' and two rows of line holes. The measure buttons hide the form while a distance is picked and
' write the result back into a text box. The KeyPress handlers limit typing to numbers. The
' drawing steps of OK_Click sit in a Try with an empty Catch, so any failure stops the rest
' silently, keeps whatever was already drawn, and leaves the form hidden.
Imports Autodesk.AutoCAD.ApplicationServices
Imports Autodesk.AutoCAD.Interop
Imports Autodesk.AutoCAD.Interop.Common
Public Class F_Haupt
    Inherits System.Windows.Forms.Form
#Region "AutoCAD objects and Variables"
    ''' <summary>
    ''' Looks up the active document on every access, so each call in OK_Click goes to whichever
    ''' drawing is active at that moment; the result is the COM wrapper used for all Utility and
    ''' ModelSpace calls.
    ''' </summary>
    Public ReadOnly Property ThisDrawing() As AcadDocument
        Get
            Return Autodesk.AutoCAD.ApplicationServices.Core.Application.DocumentManager.MdiActiveDocument.GetAcadDocument()
        End Get
    End Property

#End Region
    Private Sub UserForm_Initialize(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Activated
    End Sub
    ''' <summary>
    ''' Order matters: read all fields, derive counts and spacings, pick the corner, draw the
    ''' outline, then the dowel holes, then the line-hole rows. Every coordinate is measured from
    ''' the picked corner.
    ''' </summary>
    Private Sub OK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK.Click
        Dim AnfangDuebel, Anfang As Double
        Dim Vorderkante As Object = ""
        Dim Rueckkante As Object = ""
        Dim AnzahlReihe, BreiteWst, BreiteMitte As Double
        Dim oCircle As AcadCircle
        Dim DickeWst As Double
        Dim MaxTiefe, WZPoint, LaengeP As Object
        Dim DurchmesserD, Durchmesser As Double
        Dim x, p1 As Object
        Dim LaengeWst, LaengeReihe, Lichte As Double
        Dim AnzahlD As Object
        Dim AnzahlM, LaengeR2 As Double
        Dim objPoly As AcadPolyline
        Dim Meldung As String
        Dim p2, p3, p4 As Object
        Dim Punkte(14) As Double
        ' Read before the Try below; text without a number counts as 0.
        LaengeWst = Zahl(Laenge.Text)
        BreiteWst = Zahl(Breite.Text)
        DickeWst = Zahl(Dicke.Text)
        Lichte = Zahl(LichteM.Text)
        BreiteMitte = Zahl(BreiteM.Text)
        Dim WX As Object
        Dim RasterDuebel As Double
        Dim RasterMitte As Double = Zahl(RasterM.Text)
        DurchmesserD = Zahl(DurchD.Text)
        AnfangDuebel = Zahl(AnfangD.Text)
        RasterDuebel = Zahl(RasterD.Text)
        Durchmesser = Zahl(DurchR.Text)
        Dim Abstand As Double = Zahl(RasterR.Text)
        ' MaxTiefe and MinTiefe go only into layer names; for a thickness of 19 the outline layer
        ' uses Unterstrich of the thickness text and the dowel layer uses Unterstrich(14).
        MaxTiefe = Unterstrich(Dicke.Text)
        Dim W0 As Double
        Dim MinTiefe As Object = Unterstrich(Zahl(Dicke.Text) - 5)
        Dim Kantenabstand As Double
        Try
            If AnzahlR.Checked = False Then
                ' In length mode the row length is cut down to whole steps: LaengeR 200 and
                ' Abstand 32 give Int(6.25) = 6, so LaengeReihe = 192 and AnzahlReihe = 7 holes.
                LaengeReihe = Int(Zahl(LaengeR.Text) / Abstand) * Abstand
                AnzahlReihe = Int(Zahl(LaengeR.Text) / Abstand) + 1
                ' Raster 0 gives a single hole, not an endless row.
                If Abstand = 0 And AnzahlReihe > 1 Then LaengeReihe = 0 : AnzahlReihe = 1
            Else
                ' In count mode LaengeR holds the number of holes: 5 holes at 32 give LaengeReihe
                ' = 128.
                AnzahlReihe = Zahl(LaengeR.Text)
                LaengeReihe = (AnzahlReihe - 1) * Abstand
            End If
            Anfang = Zahl(AnfangR.Text)
            Kantenabstand = Zahl(vonKanteR.Text)
            ' The loops below run from 0 to AnzahlD inclusive, so there is one hole more than this
            ' value. Width 600, AnfangDuebel 32 and RasterDuebel 64 give Int(536 / 64) = 8, which
            ' means 9 holes. A raster of 0 divides to infinity, and the next line resets that to
            ' 0, giving a single hole.
            AnzahlD = Int((BreiteWst - AnfangDuebel * 2) / RasterDuebel)
            If RasterDuebel = 0 And AnzahlD > 0 Then AnzahlD = 0
            ' The middle row uses its own width and raster but the same start offset AnfangDuebel
            ' as the end rows.
            AnzahlM = Int((BreiteMitte - AnfangDuebel * 2) / RasterMitte)
            If RasterMitte = 0 And AnzahlM > 0 Then AnzahlM = 0
            ' LaengeR2 is the spacing between the back and front line-hole rows, kept to a
            ' multiple of 32. Width 580 with edge distance 37 gives Int(506 / 32) * 32 = 480.
            ' Above 350 the spacing loses one more step: width 600 gives 16 * 32 - 32 = 480.
            If BreiteWst <= 350 Then
                LaengeR2 = Int((BreiteWst - Kantenabstand * 2) / 32) * 32
            Else
                LaengeR2 = Int((BreiteWst - Kantenabstand * 2) / 32) * 32 - 32
            End If

            '*******Koordinaten bestimmen*******
            Hide()
            Meldung = vbCrLf & "Linke untere Ecke:"
            ' GetPoint returns a three-value point array. If the pick is cancelled, the Catch ends
            ' the handler with nothing drawn. This handler never shows the form again.
            p1 = ThisDrawing.Utility.GetPoint(, Meldung)
            ' The corners run counter-clockwise: p2 lies the panel length along X, p3 the width
            ' above p2, and p4 back above p1.
            p2 = ThisDrawing.Utility.PolarPoint(p1, dtr(0), LaengeWst)
            p3 = ThisDrawing.Utility.PolarPoint(p2, dtr(90), BreiteWst)
            p4 = ThisDrawing.Utility.PolarPoint(p3, dtr(180), LaengeWst)

            ' The array holds five vertices of x, y, z, with the last repeating p1 so the outline
            ' closes. Every z is forced to 0 whatever the picked height.
            Punkte(0) = p1(0)
            Punkte(1) = p1(1)
            Punkte(2) = 0
            Punkte(3) = p2(0)
            Punkte(4) = p2(1)
            Punkte(5) = 0
            Punkte(6) = p3(0)
            Punkte(7) = p3(1)
            Punkte(8) = 0
            Punkte(9) = p4(0)
            Punkte(10) = p4(1)
            Punkte(11) = 0
            Punkte(12) = p1(0)
            Punkte(13) = p1(1)
            Punkte(14) = 0

            ' The layer is created before the polyline is assigned to it, so the name built here
            ' and on the next assignment must stay identical.
            Layeranlegen("CNC_S_" & MaxTiefe & "AX0AY0FX0FY0", "Grün")
            objPoly = ThisDrawing.ModelSpace.AddPolyline(Punkte)
            objPoly.Layer = "CNC_S_" & MaxTiefe & "AX0AY0FX0FY0"

            'Bestimmung Vorder- oder Rückseite
            If Hinten.Checked = True Then
                ' The chosen long edge sets the stepping direction. With Hinten, the holes start
                ' on the top edge (p3 right, p4 left) and step down at 270. With Vorne, they start
                ' on the bottom edge (p2 right, p1 left) and step up at 90. If neither is checked,
                ' both corners stay empty strings and the first PolarPoint below fails into the
                ' Catch, leaving only the outline.
                W0 = dtr(270)
                Rueckkante = p3
                Vorderkante = p4
            ElseIf Vorne.Checked = True Then
                W0 = dtr(90)
                Rueckkante = p2
                Vorderkante = p1
            End If

            'Bestimmung Dübellochbohrung
            Layeranlegen("CNC_Lo" & MinTiefe, "Rot")
            ' First dowel row: half the thickness in from the right-hand end (toward 180), so 9.5
            ' for a thickness of 19. Each centre lies AnfangDuebel + x * RasterDuebel from the
            ' edge along W0.
            LaengeP = ThisDrawing.Utility.PolarPoint(Rueckkante, dtr(180), DickeWst / 2)
            For x = 0 To AnzahlD
                WX = x * RasterDuebel
                WZPoint = ThisDrawing.Utility.PolarPoint(LaengeP, W0, AnfangDuebel + WX)
                oCircle = ThisDrawing.ModelSpace.AddCircle(WZPoint, DurchmesserD / 2)
                oCircle.Layer = "CNC_Lo" & MinTiefe
            Next x

            ' Second dowel row: the same spacing, half the thickness in from the left-hand end
            ' (toward 0).
            LaengeP = ThisDrawing.Utility.PolarPoint(Vorderkante, dtr(0), DickeWst / 2)
            For x = 0 To AnzahlD
                WX = x * RasterDuebel
                WZPoint = ThisDrawing.Utility.PolarPoint(LaengeP, W0, AnfangDuebel + WX)
                oCircle = ThisDrawing.ModelSpace.AddCircle(WZPoint, DurchmesserD / 2)
                oCircle.Layer = "CNC_Lo" & MinTiefe
            Next x

            ' The middle row appears only for a clearance above 19, matching the threshold of 20
            ' in MitteR_CheckedChanged. Its offset from the left end is half the thickness plus
            ' the clearance plus a full thickness: 9.5 + 500 + 19 = 528.5.
            If Lichte > 19 Then
                LaengeP = ThisDrawing.Utility.PolarPoint(Vorderkante, dtr(0), DickeWst / 2 + Lichte + DickeWst)
                For x = 0 To AnzahlM
                    WX = x * RasterMitte
                    WZPoint = ThisDrawing.Utility.PolarPoint(LaengeP, W0, AnfangDuebel + WX)
                    oCircle = ThisDrawing.ModelSpace.AddCircle(WZPoint, DurchmesserD / 2)
                    oCircle.Layer = "CNC_Lo" & MinTiefe
                Next x
            End If

            'Bestimmung Reihenloch bohrung
            Layeranlegen("CNC_Lo" & 12, "Rot")

            'MITTE bestimmen
            If MitteR.Checked = True Then
                ' In centre mode Anfang arrives as the row's midpoint and is moved back by half
                ' the row length. Anfang 300 with LaengeReihe 192 gives 204, so the row spans 204
                ' to 396.
                Anfang = (Anfang - LaengeReihe / 2)
            End If

            ' Both modes lay out the rows the same way; only AnzahlReihe and LaengeReihe, set at
            ' the top, differ between them.
            If AnzahlR.Checked = True Then

                'hinten
                LaengeP = ThisDrawing.Utility.PolarPoint(Rueckkante, W0, Kantenabstand)
                ' Back row: Kantenabstand in from the chosen edge along W0. The holes run from the
                ' right-hand end toward the left at Anfang + x * Abstand, for AnzahlReihe holes
                ' counting x from 0.
                For x = 0 To AnzahlReihe - 1
                    WX = x * Abstand
                    WZPoint = ThisDrawing.Utility.PolarPoint(LaengeP, dtr(180), Anfang + WX)
                    oCircle = ThisDrawing.ModelSpace.AddCircle(WZPoint, Durchmesser / 2)
                    oCircle.Layer = "CNC_Lo" & 12
                Next x

                'vorne
                LaengeP = ThisDrawing.Utility.PolarPoint(Rueckkante, W0, Kantenabstand + LaengeR2)
                ' Front row: LaengeR2 further along W0 than the back row, for example 37 + 480 =
                ' 517 from the edge.
                For x = 0 To AnzahlReihe - 1
                    WX = x * Abstand
                    WZPoint = ThisDrawing.Utility.PolarPoint(LaengeP, dtr(180), Anfang + WX)
                    oCircle = ThisDrawing.ModelSpace.AddCircle(WZPoint, Durchmesser / 2)
                    oCircle.Layer = "CNC_Lo" & 12
                Next x

            Else
                'hinten
                LaengeP = ThisDrawing.Utility.PolarPoint(Rueckkante, W0, Kantenabstand)
                For x = 0 To AnzahlReihe - 1
                    WX = x * Abstand
                    WZPoint = ThisDrawing.Utility.PolarPoint(LaengeP, dtr(180), Anfang + WX)
                    oCircle = ThisDrawing.ModelSpace.AddCircle(WZPoint, Durchmesser / 2)
                    oCircle.Layer = "CNC_Lo" & 12
                Next x

                'vorne
                LaengeP = ThisDrawing.Utility.PolarPoint(Rueckkante, W0, Kantenabstand + LaengeR2)
                For x = 0 To AnzahlReihe - 1
                    WX = x * Abstand
                    WZPoint = ThisDrawing.Utility.PolarPoint(LaengeP, dtr(180), Anfang + WX)
                    oCircle = ThisDrawing.ModelSpace.AddCircle(WZPoint, Durchmesser / 2)
                    oCircle.Layer = "CNC_Lo" & 12
                Next x
            End If

            ' Sends a zoom to extents so the new geometry is in view; the underscore prefixes keep
            ' the command and option names independent of the AutoCAD language.
            ThisDrawing.SendCommand("_zoom" & vbCr & "_e" & vbCr)
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Hides rather than closes, so the form instance is not disposed.
    ''' </summary>
    Private Sub Abbrechen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Abbrechen.Click
        Me.Hide()
    End Sub

    ''' <summary>
    ''' The label only reflects how OK_Click will read LaengeR: as a hole count when checked, as a
    ''' row length otherwise.
    ''' </summary>
    Private Sub AnzahlR_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AnzahlR.CheckedChanged
        If AnzahlR.Checked = True Then
            LängeAnzahl.Text = "Anzahl:"
        Else
            LängeAnzahl.Text = "Länge:"
        End If
    End Sub

    ''' <summary>
    ''' Prefills AnfangR with a centre position. Length 1000 with clearance under 20 gives 500.
    ''' Length 1000, clearance 500 and thickness 19 give (1000 - 500 - 19) / 2 = 240.5. Unchecking
    ''' only restores the label and keeps the number.
    ''' </summary>
    Private Sub MitteR_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MitteR.CheckedChanged
        If MitteR.Checked = True Then
            AnfangReihenloch.Text = "Mitte:"
            If Zahl(LichteM.Text) < 20 Then
                AnfangR.Text = (Zahl(Laenge.Text)) / 2
            Else
                AnfangR.Text = (Zahl(Laenge.Text) - Zahl(LichteM.Text) - Zahl(Dicke.Text)) / 2
            End If
        Else
            AnfangReihenloch.Text = "Anfang:"
        End If

    End Sub

    Private Sub LaengeMessen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LaengeMessen.Click
        Try
            Hide()
            ' GetDistance asks for two points, and "#0.0" keeps one decimal, so 523.46 becomes
            ' 523.5. If the pick is cancelled, the Catch shows the form again.
            Laenge.Text = Format(ThisDrawing.Utility.GetDistance(, "ersten Punkt angeben: "), "#0.0")
            Show()
        Catch
            Show()
        End Try
    End Sub

    ''' <summary>
    ''' Works the same way as the length measurement but fills Breite.
    ''' </summary>
    Private Sub BreiteMessen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BreiteMessen.Click
        Try
            Hide()
            Breite.Text = Format(ThisDrawing.Utility.GetDistance(, "ersten Punkt angeben: "), "#0.0")
            Show()
        Catch
            Show()
        End Try
    End Sub
    ''' <summary>
    ''' Lets through digits, point and backspace only. A comma becomes a point typed at the caret.
    ''' Pasted text and repeated points are not filtered.
    ''' </summary>
    Private Sub Laenge_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Laenge.KeyPress
        Dim tb As TextBox = sender
        Dim keyascii As Integer = Asc(e.KeyChar)
        If keyascii = 44 Then
            tb.SelectedText = "."
            e.Handled = True
        ElseIf keyascii < 48 OrElse keyascii > 57 Then
            If keyascii <> 46 AndAlso keyascii <> 8 Then
                e.Handled = True
            End If
        End If
    End Sub
    ''' <summary>
    ''' Uses the same filter as Laenge_KeyPress: 44 is the comma, 46 the point, 8 backspace, and 48
    ''' to 57 the digits.
    ''' </summary>
    Private Sub Breite_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Breite.KeyPress
        Dim tb As TextBox = sender
        Dim keyascii As Integer = Asc(e.KeyChar)
        If keyascii = 44 Then
            tb.SelectedText = "."
            e.Handled = True
        ElseIf keyascii < 48 OrElse keyascii > 57 Then
            If keyascii <> 46 AndAlso keyascii <> 8 Then
                e.Handled = True
            End If
        End If
    End Sub
    ''' <summary>
    ''' Uses the same character filter for the thickness, which also feeds both layer names in
    ''' OK_Click.
    ''' </summary>
    Private Sub Dicke_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Dicke.KeyPress
        Dim tb As TextBox = sender
        Dim keyascii As Integer = Asc(e.KeyChar)
        If keyascii = 44 Then
            tb.SelectedText = "."
            e.Handled = True
        ElseIf keyascii < 48 OrElse keyascii > 57 Then
            If keyascii <> 46 AndAlso keyascii <> 8 Then
                e.Handled = True
            End If
        End If
    End Sub
    ''' <summary>
    ''' The Select Case form accepts the same characters: an empty Case for 8, 46 and 48 to 57
    ''' leaves Handled false so the key goes through.
    ''' </summary>
    Private Sub DurchD_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles DurchD.KeyPress
        Dim tb As TextBox = sender
        Dim keyascii As Integer = Asc(e.KeyChar)
        Select Case keyascii
            Case 44
                tb.SelectedText = "."
                e.Handled = True
            Case 8, 46, 48 To 57
            Case Else
                e.Handled = True
        End Select
    End Sub
    ''' <summary>
    ''' Uses the same filter; AnfangD sets the start offset for both the end and middle dowel rows.
    ''' </summary>
    Private Sub AnfangD_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles AnfangD.KeyPress
        Dim tb As TextBox = sender
        Dim keyascii As Integer = Asc(e.KeyChar)
        If keyascii = 44 Then
            tb.SelectedText = "."
            e.Handled = True
        ElseIf keyascii < 48 OrElse keyascii > 57 Then
            If keyascii <> 46 AndAlso keyascii <> 8 Then
                e.Handled = True
            End If
        End If
    End Sub
    Private Sub RasterD_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles RasterD.KeyPress
        Dim tb As TextBox = sender
        Dim keyascii As Integer = Asc(e.KeyChar)
        If keyascii = 44 Then
            tb.SelectedText = "."
            e.Handled = True
        ElseIf keyascii < 48 OrElse keyascii > 57 Then
            If keyascii <> 46 AndAlso keyascii <> 8 Then
                e.Handled = True
            End If
        End If
    End Sub
    ''' <summary>
    ''' Uses the same filter; a clearance above 19 entered here enables the middle dowel row.
    ''' </summary>
    Private Sub LichteM_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles LichteM.KeyPress
        Dim tb As TextBox = sender
        Dim keyascii As Integer = Asc(e.KeyChar)
        If keyascii = 44 Then
            tb.SelectedText = "."
            e.Handled = True
        ElseIf keyascii < 48 OrElse keyascii > 57 Then
            If keyascii <> 46 AndAlso keyascii <> 8 Then
                e.Handled = True
            End If
        End If
    End Sub
    Private Sub BreiteM_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles BreiteM.KeyPress
        Dim tb As TextBox = sender
        Dim keyascii As Integer = Asc(e.KeyChar)
        If keyascii = 44 Then
            tb.SelectedText = "."
            e.Handled = True
        ElseIf keyascii < 48 OrElse keyascii > 57 Then
            If keyascii <> 46 AndAlso keyascii <> 8 Then
                e.Handled = True
            End If
        End If
    End Sub
    Private Sub RasterM_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles RasterM.KeyPress
        Dim tb As TextBox = sender
        Dim keyascii As Integer = Asc(e.KeyChar)
        If keyascii = 44 Then
            tb.SelectedText = "."
            e.Handled = True
        ElseIf keyascii < 48 OrElse keyascii > 57 Then
            If keyascii <> 46 AndAlso keyascii <> 8 Then
                e.Handled = True
            End If
        End If
    End Sub
    Private Sub DurchR_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles DurchR.KeyPress
        Dim tb As TextBox = sender
        Dim keyascii As Integer = Asc(e.KeyChar)
        If keyascii = 44 Then
            tb.SelectedText = "."
            e.Handled = True
        ElseIf keyascii < 48 OrElse keyascii > 57 Then
            If keyascii <> 46 AndAlso keyascii <> 8 Then
                e.Handled = True
            End If
        End If
    End Sub
    ''' <summary>
    ''' Uses the same filter; the value here is read as a length or as a count depending on AnzahlR.
    ''' </summary>
    Private Sub LaengeR_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles LaengeR.KeyPress
        Dim tb As TextBox = sender
        Dim keyascii As Integer = Asc(e.KeyChar)
        If keyascii = 44 Then
            tb.SelectedText = "."
            e.Handled = True
        ElseIf keyascii < 48 OrElse keyascii > 57 Then
            If keyascii <> 46 AndAlso keyascii <> 8 Then
                e.Handled = True
            End If
        End If
    End Sub
    ''' <summary>
    ''' Uses the same filter; in centre mode MitteR_CheckedChanged overwrites this box with a
    ''' computed value.
    ''' </summary>
    Private Sub AnfangR_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles AnfangR.KeyPress
        Dim tb As TextBox = sender
        Dim keyascii As Integer = Asc(e.KeyChar)
        If keyascii = 44 Then
            tb.SelectedText = "."
            e.Handled = True
        ElseIf keyascii < 48 OrElse keyascii > 57 Then
            If keyascii <> 46 AndAlso keyascii <> 8 Then
                e.Handled = True
            End If
        End If
    End Sub
    ''' <summary>
    ''' Uses the same Select Case filter as DurchD_KeyPress, for the edge distance of the line-hole
    ''' rows.
    ''' </summary>
    Private Sub vonKanteR_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles vonKanteR.KeyPress
        Dim tb As TextBox = sender
        Dim keyascii As Integer = Asc(e.KeyChar)
        Select Case keyascii
            Case 44
                tb.SelectedText = "."
                e.Handled = True
            Case 8, 46, 48 To 57
            Case Else
                e.Handled = True
        End Select
    End Sub
    ''' <summary>
    ''' Uses the same filter; a raster of 0 here collapses the row to one hole in length mode.
    ''' </summary>
    Private Sub RasterR_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles RasterR.KeyPress
        Dim tb As TextBox = sender
        Dim keyascii As Integer = Asc(e.KeyChar)
        If keyascii = 44 Then
            tb.SelectedText = "."
            e.Handled = True
        ElseIf keyascii < 48 OrElse keyascii > 57 Then
            If keyascii <> 46 AndAlso keyascii <> 8 Then
                e.Handled = True
            End If
        End If
    End Sub
End Class
