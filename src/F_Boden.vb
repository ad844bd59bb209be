''' <summary>
''' Dialog that draws a rectangular board outline in the active AutoCAD drawing and places two rows
''' of horizontal drill blocks along its left and right edges. OK_Click reads the size and drilling
''' values from the text boxes and hides the form. It then asks for the lower left corner, draws a
''' closed polyline on a layer named from the thickness, and inserts the Horiz.dwg block at each
''' raster position on the right edge (rotation from "X+") and on the left edge ("X-"). Hinten or
''' Vorne decides whether the rows start at the upper or the lower corners. The two Messen buttons
''' hide the form to measure Laenge or Breite in the drawing, and the KeyPress handlers limit every
''' numeric box to digits, period and backspace.
''' </summary>
Public Class F_Boden

    ''' <summary>
    ''' Resolved on each call, so every drawing step works in whichever document is active when the
    ''' user presses OK or a Messen button.
    ''' </summary>
    Public ReadOnly Property ThisDrawing() As Autodesk.AutoCAD.Interop.AcadDocument
        Get
            Return Autodesk.AutoCAD.ApplicationServices.DocumentExtension.GetAcadDocument(Autodesk.AutoCAD.ApplicationServices.Core.Application.DocumentManager.MdiActiveDocument)
        End Get
    End Property

    Private Sub UserForm_Initialize(ByVal Sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated

    End Sub

    Private Sub OK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles OK.Click
        Dim Reihenrichtung As Double
        Dim AnfangLinks As Object
        Dim Bohrrichtung As Double
        Dim AnfangRechts As Object
        Dim punkt() As Double
        Dim Layer As Object
        Dim Z As Double
        Dim H As Object
        Dim dLaenge As Double
        Dim dBreite As Double
        Dim dDicke As Double

        Dim dDurchD As Double
        Dim dTiefeD As Double
        Dim dAnfangD As Double
        Dim dRasterD As Double

        Dim count As Double
        Dim i As Double
        Dim Meldung As String
        Dim LinksUnten As Object
        Dim RechtsUnten As Object
        Dim RechtsOben As Object
        Dim LinksOben As Object
        Dim PolyObj As Autodesk.AutoCAD.Interop.Common.AcadPolyline

        ReDim punkt(14)

        AnfangRechts = ""
        AnfangLinks = ""

        ' Each field is read as a number, before the Try; a field without one counts as 0.
        dLaenge = Zahl(Laenge.Text)
        dBreite = Zahl(Breite.Text)
        dDicke = Zahl(Dicke.Text)
        ' The hole layer name is built from half the thickness and the outline layer name from the
        ' thickness text as typed; both go through Unterstrich before being joined into a name.
        Layer = Unterstrich(dDicke / 2)
        H = Unterstrich(Dicke.Text)
        dDurchD = Zahl(DurchD.Text)
        dTiefeD = Zahl(TiefeD.Text)
        dAnfangD = Zahl(AnfangD.Text)
        dRasterD = Zahl(RasterD.Text)


        ' Holes per row are count + 1. Breite 500, Anfang 20, Raster 96: Int(460 / 96) = 4, so
        ' holes at 20, 116, 212, 308 and 404. If Breite is below twice Anfang, count is negative
        ' and no holes are placed. Raster 0 gives one hole per row, not an endless row.
        count = Int((dBreite - dAnfangD * 2) / dRasterD)
        ' Dividing a Double by a zero Raster gives infinity rather than an error, so Int leaves a
        ' positive count that has to be reset here.
        If dRasterD = 0 And count > 0 Then count = 0

        ' Hidden so the user can pick in the drawing; nothing in OK_Click shows the form again.
        Me.Hide()

        Meldung = "" & Chr(13) & Chr(10) & "Linke untere Ecke:"

        ' The empty Catch ends the run silently on any failure, such as a cancelled pick. Anything
        ' already added to the drawing before the failure stays there.
        Try
            LinksUnten = Me.ThisDrawing.Utility.GetPoint(, Meldung)

            ' Counter-clockwise from the picked corner: lower right, upper right, upper left.
            RechtsUnten = Me.ThisDrawing.Utility.PolarPoint(LinksUnten, dtr(0), dLaenge)
            RechtsOben = Me.ThisDrawing.Utility.PolarPoint(RechtsUnten, dtr(90), dBreite)
            LinksOben = Me.ThisDrawing.Utility.PolarPoint(RechtsOben, dtr(180), dLaenge)


            ' The fifteen values are five x, y, z vertices at elevation 0. The fifth vertex
            ' repeats the picked corner so the outline is closed.
            punkt(0) = LinksUnten(0)
            punkt(1) = LinksUnten(1)
            punkt(2) = 0
            punkt(3) = RechtsUnten(0)
            punkt(4) = RechtsUnten(1)
            punkt(5) = 0
            punkt(6) = RechtsOben(0)
            punkt(7) = RechtsOben(1)
            punkt(8) = 0
            punkt(9) = LinksOben(0)
            punkt(10) = LinksOben(1)
            punkt(11) = 0
            punkt(12) = LinksUnten(0)
            punkt(13) = LinksUnten(1)
            punkt(14) = 0

            ' Layeranlegen is called with each layer name before any entity is put on that layer.
            Layeranlegen("CNC_S_" & H & "AX0AY0FX0FY0", "Grün")
            PolyObj = Me.ThisDrawing.ModelSpace.AddPolyline(punkt)
            PolyObj.Layer = "CNC_S_" & H & "AX0AY0FX0FY0"


            Layeranlegen("CNC_HO" & Layer, "Rot")


            'PLattenX

            If Hinten.Checked = True Then

                ' Hinten makes both rows start at the upper corners and run downward. Vorne makes
                ' them start at the lower corners and run upward. If neither is checked, both
                ' start values stay the empty strings set above, which are not points, so placing
                ' the first hole fails and the Catch ends the run.
                Reihenrichtung = dtr(270)
                AnfangRechts = RechtsOben
                AnfangLinks = LinksOben


            ElseIf Vorne.Checked = True Then

                Reihenrichtung = dtr(90)
                AnfangRechts = RechtsUnten
                AnfangLinks = LinksUnten

            End If

            Bohrrichtung = Z_Sonstiges.Bohrrichtung("X+")


            ' Example with Hinten, Anfang 20 and Raster 96: i = 2 puts a hole 20 + 192 = 212 below
            ' RechtsOben. InsertBlock scales the block by DurchD in X, TiefeD in Y and 1 in Z, and
            ' rotates it by Bohrrichtung.
            For i = 0 To count
                Z = i * dRasterD
                Dim Einf As Object
                Dim acadBlockRef As Autodesk.AutoCAD.Interop.Common.AcadBlockReference
                Einf = Me.ThisDrawing.Utility.PolarPoint(AnfangRechts, Reihenrichtung, dAnfangD + Z)
                acadBlockRef = Me.ThisDrawing.ModelSpace.InsertBlock(Einf, My.Settings.Cad_Cam + "Horiz.dwg", dDurchD, dTiefeD, 1, Bohrrichtung)

                acadBlockRef.Layer = "CNC_HO" & Layer

            Next

            '2. Teil
            Bohrrichtung = Z_Sonstiges.Bohrrichtung("X-")

            ' Uses the same distances measured from the left corner, so each right hole has a
            ' partner at the same height, inserted with the "X-" rotation.
            For i = 0 To count
                Z = i * dRasterD
                Dim Einf As Object
                Dim acadBlockRef As Autodesk.AutoCAD.Interop.Common.AcadBlockReference
                Einf = Me.ThisDrawing.Utility.PolarPoint(AnfangLinks, Reihenrichtung, dAnfangD + Z)
                acadBlockRef = Me.ThisDrawing.ModelSpace.InsertBlock(Einf, My.Settings.Cad_Cam + "Horiz.dwg", dDurchD, dTiefeD, 1, Bohrrichtung)

                acadBlockRef.Layer = "CNC_HO" & Layer

            Next

            ' Zooms to extents after all inserts so the whole board is in view.
            Me.ThisDrawing.SendCommand("_zoom" & Chr(13) & "_e" & Chr(13))

        Catch

        End Try

    End Sub


    ''' <summary>
    ''' Hides the form without reading any field or drawing anything.
    ''' </summary>
    Private Sub Abbrechen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Abbrechen.Click
        Me.Hide()
    End Sub

    Private Sub LaengeMessen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LaengeMessen.Click

        Try
            Me.Hide()

            ' One decimal place. If the pick is cancelled, the Catch shows the form again.
            Laenge.Text = Format(Me.ThisDrawing.Utility.GetDistance(, "ersten Punkt angeben: "), "#0.0")

            Me.Show()

        Catch
            Me.Show()
        End Try
    End Sub

    ''' <summary>
    ''' Works the same as LaengeMessen_Click, but fills Breite. GetDistance with no base point asks
    ''' for two points, and the result is formatted to one decimal place.
    ''' </summary>
    Private Sub BreiteMessen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BreiteMessen.Click
        Try
            Me.Hide()


            Breite.Text = Format(Me.ThisDrawing.Utility.GetDistance(, "ersten Punkt angeben: "), "#0.0")

            Me.Show()

        Catch
            Me.Show()
        End Try
    End Sub

    ''' <summary>
    ''' A comma is turned into "." typed at the caret. Keys.Delete is 46, the
    ''' code of ".", so a typed period passes too. A minus sign is blocked.
    ''' </summary>
    Private Sub Laenge_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Laenge.KeyPress
        With Laenge
            Select Case Asc(e.KeyChar)
                Case 44
                    .SelectedText = "."
                    e.Handled = True
                ' Keys.D0 and Keys.D9 are 48 and 57, the codes of "0" and "9". Keys.Back is 8, the
                ' backspace character, so backspace still deletes.
                Case Is < CInt(Keys.D0), Is > CInt(Keys.D9)
                    Select Case Asc(e.KeyChar)
                        Case CInt(Keys.Delete), CInt(Keys.Back)
                        Case Else
                            e.Handled = True
                    End Select
            End Select
        End With
    End Sub

    ''' <summary>
    ''' Uses the same key filter as Laenge_KeyPress, here for Breite.
    ''' </summary>
    Private Sub Breite_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Breite.KeyPress
        With Breite
            Select Case Asc(e.KeyChar)
                Case 44
                    .SelectedText = "."
                    e.Handled = True
                Case Is < CInt(Keys.D0), Is > CInt(Keys.D9)
                    Select Case Asc(e.KeyChar)
                        Case CInt(Keys.Delete), CInt(Keys.Back)
                        Case Else
                            e.Handled = True
                    End Select
            End Select
        End With
    End Sub


    ''' <summary>
    ''' Uses the same key filter as Laenge_KeyPress, here for Dicke.
    ''' </summary>
    Private Sub Dicke_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Dicke.KeyPress
        With Dicke
            Select Case Asc(e.KeyChar)
                Case 44
                    .SelectedText = "."
                    e.Handled = True
                Case Is < CInt(Keys.D0), Is > CInt(Keys.D9)
                    Select Case Asc(e.KeyChar)
                        Case CInt(Keys.Delete), CInt(Keys.Back)
                        Case Else
                            e.Handled = True
                    End Select
            End Select
        End With
    End Sub

    ''' <summary>
    ''' Uses the same key filter as Laenge_KeyPress, here for DurchD.
    ''' </summary>
    Private Sub DurchD_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles DurchD.KeyPress
        With DurchD
            Select Case Asc(e.KeyChar)
                Case 44
                    .SelectedText = "."
                    e.Handled = True
                Case Is < CInt(Keys.D0), Is > CInt(Keys.D9)
                    Select Case Asc(e.KeyChar)
                        Case CInt(Keys.Delete), CInt(Keys.Back)
                        Case Else
                            e.Handled = True
                    End Select
            End Select
        End With
    End Sub

    ''' <summary>
    ''' Uses the same key filter as Laenge_KeyPress, here for TiefeD.
    ''' </summary>
    Private Sub TiefeD_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TiefeD.KeyPress
        With TiefeD
            Select Case Asc(e.KeyChar)
                Case 44
                    .SelectedText = "."
                    e.Handled = True
                Case Is < CInt(Keys.D0), Is > CInt(Keys.D9)
                    Select Case Asc(e.KeyChar)
                        Case CInt(Keys.Delete), CInt(Keys.Back)
                        Case Else
                            e.Handled = True
                    End Select
            End Select
        End With
    End Sub

    ''' <summary>
    ''' Uses the same key filter as Laenge_KeyPress, here for AnfangD.
    ''' </summary>
    Private Sub AnfangD_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles AnfangD.KeyPress
        With AnfangD
            Select Case Asc(e.KeyChar)
                Case 44
                    .SelectedText = "."
                    e.Handled = True
                Case Is < CInt(Keys.D0), Is > CInt(Keys.D9)
                    Select Case Asc(e.KeyChar)
                        Case CInt(Keys.Delete), CInt(Keys.Back)
                        Case Else
                            e.Handled = True
                    End Select
            End Select
        End With
    End Sub

    ''' <summary>
    ''' Uses the same key filter as Laenge_KeyPress. The Handles clause, not the method name,
    ''' attaches it to RasterD.
    ''' </summary>
    Private Sub RasterD_TKeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles RasterD.KeyPress
        With RasterD
            Select Case Asc(e.KeyChar)
                Case 44
                    .SelectedText = "."
                    e.Handled = True
                Case Is < CInt(Keys.D0), Is > CInt(Keys.D9)
                    Select Case Asc(e.KeyChar)
                        Case CInt(Keys.Delete), CInt(Keys.Back)
                        Case Else
                            e.Handled = True
                    End Select
            End Select
        End With
    End Sub
End Class
