' Draws a rectangular blank outline with optional tenon blocks into the active drawing from the
' numbers typed into this form, then hands the tenon values to Zapfenfräsen. OK_Click reads the
' fields, builds a layer name from the thickness and raw-part sizes, and hides the form so the
' user can pick the lower left corner. It then draws the closed outline and inserts a tenon block
' at the middle of each checked side. The Messen buttons fill single fields with a distance picked
' in the drawing. The KeyPress handlers limit what the fields accept, so the later parsing sees
' only digits, a period and, for pa1, a minus.
Imports Autodesk.AutoCAD.ApplicationServices
Imports Autodesk.AutoCAD.DatabaseServices
Imports Autodesk.AutoCAD.Geometry
Imports Autodesk.AutoCAD.EditorInput
Imports Autodesk.AutoCAD.Interop
Imports Autodesk.AutoCAD.Interop.Common
Imports System.Math
Public Class F_Zargen
    ''' <summary>
    ''' Looks up the active document again on each access, so after the user switches drawings the
    ''' next call works on the new one.
    ''' </summary>
    Public ReadOnly Property ThisDrawing As Autodesk.AutoCAD.Interop.AcadDocument
        Get
            Return Autodesk.AutoCAD.ApplicationServices.Core.Application.DocumentManager.MdiActiveDocument.GetAcadDocument()
        End Get
    End Property
    ''' <summary>
    ''' Activated fires every time the form gets focus, not only the first time, so a change to the
    ''' Hilfeverwenden setting takes effect the next time the form is shown.
    ''' </summary>
    Private Sub UserForm_Initialize(sender As Object, e As EventArgs) Handles MyBase.Activated
        ToolTip_Zarge.Active = My.Settings.Hilfeverwenden
    End Sub
    Private Sub OK_Click(sender As Object, e As EventArgs) Handles OK.Click
        Dim varBasisPunkt, RechtsUnten As Object
        Dim BreiteWert, LaengeWert, DickeWert As Double
        Dim RechtsOben, LinksOben As Object
        Dim MitteSeite, MitteHinten, MitteVorne As Object
        Dim P(0 To 14) As Double
        Dim ho As Object
        Dim objPolyline As AcadPolyline
        Dim oblR As AcadBlockReference
        Dim stufen As Double
        ' Laenge, Breite and Dicke are converted to Double here, before the Try. A text without a
        ' number counts as 0.
        ho = "" : LaengeWert = Zahl(Laenge.Text) : BreiteWert = Zahl(Breite.Text) : DickeWert = Zahl(Dicke.Text)
        Try
            Dim rx As Object
            rx = Unterstrich(RohteilX.Text) : Dim ry As Object
            ry = Unterstrich(RohteilY.Text)
            Dim rz As Object
            rz = Unterstrich(RohteilZ.Text)
            Dim dp As Object
            dp = Unterstrich(Dicke.Text)
            ' The layer suffix always begins with this fixed part. The RX/RY/RZ part is added only
            ' when at least one raw-part size is non-zero; with all three empty or 0 it stays
            ' "AX0AY0FX0FY0".
            ho = "AX0AY0FX0FY0"
            ' All three branches append the same text, so the chain amounts to "any of X, Y or Z
            ' non-zero". For example, X "0", Y "5", Z "" appends all three values, including the
            ' zero and empty ones.
            If Zahl(RohteilX.Text) <> 0 Then
                ho = ho & "RX" & rx & "RY" & ry & "RZ" & rz
            ElseIf Zahl(RohteilY.Text) <> 0 Then
                ho = ho & "RX" & rx & "RY" & ry & "RZ" & rz
            ElseIf Zahl(RohteilZ.Text) <> 0 Then
                ho = ho & "RX" & rx & "RY" & ry & "RZ" & rz
            End If
            ' Hiding the form lets the user pick in the drawing. This path never shows the form
            ' again, so OK ends the dialog.
            Me.Hide()
            Dim BASIS As String
            BASIS = vbCrLf & "Linke untere Ecke:"
            varBasisPunkt = ThisDrawing.Utility.GetPoint(, BASIS)
            ' The corners are walked anticlockwise from the picked point. With a base of (10,20),
            ' Laenge 100 and Breite 50 they come out as (110,20), (110,70) and (10,70).
            RechtsUnten = ThisDrawing.Utility.PolarPoint(varBasisPunkt, dtr(0), LaengeWert)
            RechtsOben = ThisDrawing.Utility.PolarPoint(RechtsUnten, dtr(90), BreiteWert)
            LinksOben = ThisDrawing.Utility.PolarPoint(RechtsOben, dtr(180), LaengeWert)
            ' AddPolyline takes a flat list of x,y,z triples. The fifth vertex repeats the base
            ' point so the outline closes, and every z is set to 0, so the outline lies at zero
            ' height whatever height the pick had.
            P(0) = varBasisPunkt(0) : P(1) = varBasisPunkt(1) : P(2) = 0
            P(3) = RechtsUnten(0) : P(4) = RechtsUnten(1)
            P(5) = 0 : P(6) = RechtsOben(0) : P(7) = RechtsOben(1) : P(8) = 0
            P(9) = LinksOben(0) : P(10) = LinksOben(1)
            P(11) = 0 : P(12) = varBasisPunkt(0) : P(13) = varBasisPunkt(1) : P(14) = 0
            ' Layeranlegen runs before the Layer property is set, because that layer name has to
            ' exist in the drawing when it is assigned.
            Layeranlegen("CNC_S_" & dp & ho, "Grün") : objPolyline = ThisDrawing.ModelSpace.AddPolyline(P) : objPolyline.Layer = "CNC_S_" & dp & ho
            ' Tenon blocks all go on one shared layer, separate from the outline's encoded layer.
            Layeranlegen("CNC_Zapfen", "44")
            If X_Plus.Checked = True Then
                ' Half the width up from the lower right corner gives the middle of the right
                ' edge, (110,45) in the example above. The block is scaled by zl1 in X and zb1 in
                ' Y, with Z scale 1 and no rotation.
                MitteSeite = ThisDrawing.Utility.PolarPoint(RechtsUnten, dtr(90), BreiteWert / 2)
                oblR = ThisDrawing.ModelSpace.InsertBlock(MitteSeite, My.Settings.Cad_Cam & "Zapfen_R.dwg", Zahl(zl1.Text), Zahl(zb1.Text), 1, 0)
                ' Ko1 and Ko2 are written again by the Y checks below, so after this method they
                ' hold what Y_Plus and Y_Minus set.
                oblR.Layer = "CNC_Zapfen" : Ko1 = "00"
            Else : Ko1 = ""
            End If
            If X_Minus.Checked = True Then
                MitteSeite = ThisDrawing.Utility.PolarPoint(varBasisPunkt, dtr(90), BreiteWert / 2)
                oblR = ThisDrawing.ModelSpace.InsertBlock(MitteSeite, My.Settings.Cad_Cam & "Zapfen_L.dwg", Zahl(zl1.Text), Zahl(zb1.Text), 1, 0)
                oblR.Layer = "CNC_Zapfen" : Ko2 = "00"
            Else : Ko2 = ""
            End If
            If Y_Plus.Checked = True Then
                MitteHinten = ThisDrawing.Utility.PolarPoint(RechtsOben, dtr(180), LaengeWert / 2)
                ' On the back and front edges the X and Y scales are swapped, with zb1 in X and
                ' zl1 in Y, so the tenon's length still points away from the edge.
                oblR = ThisDrawing.ModelSpace.InsertBlock(MitteHinten, My.Settings.Cad_Cam & "Zapfen_H.dwg", Zahl(zb1.Text), Zahl(zl1.Text), 1, 0)
                oblR.Layer = "CNC_Zapfen" : Ko1 = "00"
            Else : Ko1 = ""
            End If
            If Y_Minus.Checked = True Then
                MitteVorne = ThisDrawing.Utility.PolarPoint(varBasisPunkt, dtr(0), LaengeWert / 2)
                oblR = ThisDrawing.ModelSpace.InsertBlock(MitteVorne, My.Settings.Cad_Cam & "Zapfen_V.dwg", Zahl(zb1.Text), Zahl(zl1.Text), 1, 0)
                oblR.Layer = "CNC_Zapfen" : Ko2 = "00"
            Else : Ko2 = ""
            End If
            ' The stepped option is passed on as a number, 1 when st1 is checked and 0 otherwise.
            If st1.Checked = True Then stufen = 1 Else stufen = 0
            ' Str always writes a period as the decimal sign and puts a leading space before
            ' non-negative numbers, so Zapfenfräsen gets strings like " 12.5". The tool entry wz1
            ' is passed as it was typed.
            Zapfenfräsen(Str(Zahl(zb1.Text)), Str(Zahl(zd1.Text)), Str(Zahl(zl1.Text)), Str(Zahl(zr1.Text)), wz1.Text, Str(Zahl(pa1.Text)), stufen, Str(Zahl(Anfahrradius.Text)))
            ' The vbCr characters act as Enter for the ZOOM command and its Extents option, so the
            ' new outline is brought into view.
            ThisDrawing.SendCommand("_zoom" & vbCr & "_e" & vbCr)
        Catch ex As Exception
            ' A cancelled pick (a COM error) ends quietly; any other error is shown.
            If Not TypeOf ex Is System.Runtime.InteropServices.COMException Then MsgBox("Fehler aufgetreten: " & vbCrLf & ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub
    Private Sub Abbrechen_Click(sender As Object, e As EventArgs) Handles Abbrechen.Click
        Me.Hide()
    End Sub
    Private Sub LaengeMessen_Click(sender As Object, e As EventArgs) Handles LaengeMessen.Click
        Try
            Dim punkt As Object
            ' With no base point, GetDistance asks for two points. If the pick is cancelled, the
            ' Catch shows the form again.
            Me.Hide() : punkt = ThisDrawing.Utility.GetDistance(, "ersten Punkt angeben: ")
            ' Formats the distance with one decimal and at least one digit before it, for example
            ' 12.34 becomes "12.3". The form is shown again only after the field is filled.
            Laenge.Text = Format(punkt, "#0.0") : Me.Show()
        Catch
            Me.Show()
        End Try
    End Sub
    Private Sub BreiteMessen_Click(sender As Object, e As EventArgs) Handles BreiteMessen.Click
        Try
            Dim punkt As Object
            Me.Hide() : punkt = ThisDrawing.Utility.GetDistance(, "ersten Punkt angeben: ")
            Breite.Text = Format(punkt, "#0.0") : Me.Show()
        Catch
            Me.Show()
        End Try
    End Sub
    Private Sub DickeMessen_Click(sender As Object, e As EventArgs) Handles DickeMessen.Click
        Try
            Dim punkt As Object
            Me.Hide() : punkt = ThisDrawing.Utility.GetDistance(, "ersten Punkt angeben: ")
            Dicke.Text = Format(punkt, "#0.0") : Me.Show()
        Catch
            Me.Show()
        End Try
    End Sub
    Private Sub ZapfenBreiteMessen_Click(sender As Object, e As EventArgs) Handles ZapfenBreiteMessen.Click
        Try
            Dim punkt As Object
            Me.Hide() : punkt = ThisDrawing.Utility.GetDistance(, "ersten Punkt angeben: ")
            zb1.Text = Format(punkt, "#0.0") : Me.Show()
        Catch
            Me.Show()
        End Try
    End Sub
    Private Sub ZapfenDickeMessen_Click(sender As Object, e As EventArgs) Handles ZapfenDickeMessen.Click
        Try
            Dim punkt As Object
            Me.Hide() : punkt = ThisDrawing.Utility.GetDistance(, "ersten Punkt angeben: ")
            zd1.Text = Format(punkt, "#0.0") : Me.Show()
        Catch
            Me.Show()
        End Try
    End Sub
    Private Sub ZapfenLaengeMessen_Click(sender As Object, e As EventArgs) Handles ZapfenLaengeMessen.Click
        Try
            Dim punkt As Object
            Me.Hide() : punkt = ThisDrawing.Utility.GetDistance(, "ersten Punkt angeben: ")
            zl1.Text = Format(punkt, "#0.0") : Me.Show()
        Catch
            Me.Show()
        End Try
    End Sub
    Private Sub Laenge_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Laenge.KeyPress
        With Laenge
            Select Case Asc(e.KeyChar)
                ' A comma is turned into a period typed at the caret. Digits, period and backspace
                ' pass through; every other key is swallowed.
                Case 44 : .SelectedText = "." : e.Handled = True
                ' The colons put several empty Case arms on one line. An empty arm leaves
                ' e.Handled False, so only Case Else blocks the key.
                Case 48 To 57 : Case 46 : Case 8 : Case Else : e.Handled = True
            End Select
        End With
    End Sub
    Private Sub Breite_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Breite.KeyPress
        With Breite
            Select Case Asc(e.KeyChar)
                Case 44 : .SelectedText = "." : e.Handled = True
                Case 48 To 57 : Case 46 : Case 8 : Case Else : e.Handled = True
            End Select
        End With
    End Sub
    Private Sub Dicke_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Dicke.KeyPress
        With Dicke
            Select Case Asc(e.KeyChar)
                Case 44 : .SelectedText = "." : e.Handled = True
                Case 48 To 57 : Case 46 : Case 8 : Case Else : e.Handled = True
            End Select
        End With
    End Sub
    Private Sub RohteilX_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles RohteilX.KeyPress
        With RohteilX
            Select Case Asc(e.KeyChar)
                Case 44 : .SelectedText = "." : e.Handled = True
                Case 48 To 57 : Case 46 : Case 8 : Case Else : e.Handled = True
            End Select
        End With
    End Sub
    Private Sub RohteilY_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles RohteilY.KeyPress
        With RohteilY
            Select Case Asc(e.KeyChar)
                Case 44 : .SelectedText = "." : e.Handled = True
                Case 48 To 57 : Case 46 : Case 8 : Case Else : e.Handled = True
            End Select
        End With
    End Sub
    Private Sub RohteilZ_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles RohteilZ.KeyPress
        With RohteilZ
            Select Case Asc(e.KeyChar)
                Case 44 : .SelectedText = "." : e.Handled = True
                Case 48 To 57 : Case 46 : Case 8 : Case Else : e.Handled = True
            End Select
        End With
    End Sub
    Private Sub zb1_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles zb1.KeyPress
        With zb1
            Select Case Asc(e.KeyChar)
                Case 44 : .SelectedText = "." : e.Handled = True
                Case 48 To 57 : Case 46 : Case 8 : Case Else : e.Handled = True
            End Select
        End With
    End Sub
    Private Sub zd1_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles zd1.KeyPress
        With zd1
            Select Case Asc(e.KeyChar)
                Case 44 : .SelectedText = "." : e.Handled = True
                Case 48 To 57 : Case 46 : Case 8 : Case Else : e.Handled = True
            End Select
        End With
    End Sub
    Private Sub zl1_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles zl1.KeyPress
        With zl1
            Select Case Asc(e.KeyChar)
                Case 44 : .SelectedText = "." : e.Handled = True
                Case 48 To 57 : Case 46 : Case 8 : Case Else : e.Handled = True
            End Select
        End With
    End Sub
    Private Sub zr1_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles zr1.KeyPress
        With zr1
            Select Case Asc(e.KeyChar)
                Case 44 : .SelectedText = "." : e.Handled = True
                Case 48 To 57 : Case 46 : Case 8 : Case Else : e.Handled = True
            End Select
        End With
    End Sub
    Private Sub wz1_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles wz1.KeyPress
        Select Case Asc(e.KeyChar)
            ' The tool field accepts only digits and backspace, with no comma or period, so only
            ' whole numbers can be typed.
            Case 48 To 57 : Case 8 : Case Else : e.Handled = True
        End Select
    End Sub
    Private Sub pa1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles pa1.KeyPress
        With pa1
            Select Case Asc(e.KeyChar)
                Case 44 : .SelectedText = "." : e.Handled = True
                ' Unlike the other fields, a minus sign is also let through here, wherever the
                ' caret is, so negative values can be entered.
                Case 48 To 57 : Case 45 : Case 46 : Case 8 : Case Else : e.Handled = True
            End Select
        End With
    End Sub
    Private Sub Anfahrradius_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles Anfahrradius.KeyPress
        Select Case Asc(e.KeyChar)
            ' Like the tool field, this takes digits and backspace only, so the radius cannot be
            ' entered with decimals.
            Case 48 To 57 : Case 8 : Case Else : e.Handled = True
        End Select
    End Sub
End Class
