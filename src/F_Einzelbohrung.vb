' A dialog for placing drill-hole circles in the active AutoCAD drawing. The user sets a diameter
' with radio buttons or by typing, and enters a depth. OK turns the depth into a layer name and
' creates that layer. It then hides the form and keeps asking for centre points, drawing one
' circle of half the diameter at each point on that layer. Key filters limit both text boxes to
' digits, period and backspace, and a typed comma becomes a period.
Imports Autodesk.AutoCAD.ApplicationServices
Imports Autodesk.AutoCAD.DatabaseServices
Imports Autodesk.AutoCAD.Geometry
Imports Autodesk.AutoCAD.Runtime
Imports Autodesk.AutoCAD.Colors
Imports Microsoft.Office.Interop
Public Class F_Einzelbohrung
    ''' <summary>
    ''' Looks up the COM document for whichever drawing is active at the moment of each access.
    ''' </summary>
    Public ReadOnly Property ThisDrawing() As Autodesk.AutoCAD.Interop.AcadDocument
        Get
            Return Autodesk.AutoCAD.ApplicationServices.DocumentExtension.GetAcadDocument(Autodesk.AutoCAD.ApplicationServices.Core.Application.DocumentManager.MdiActiveDocument)
        End Get
    End Property

    ''' <summary>
    ''' CheckedChanged fires when the button becomes checked and when it becomes unchecked, so each
    ''' change rewrites the diameter box.
    ''' </summary>
    Private Sub Bo35_CheckedChanged(sender As Object, e As EventArgs) Handles Bo35.CheckedChanged
        Bohrdurchmesser.Text = 3.5
    End Sub

    Private Sub Bo40_CheckedChanged(sender As Object, e As EventArgs) Handles Bo40.CheckedChanged
        Bohrdurchmesser.Text = 4
    End Sub

    Private Sub Bo50_CheckedChanged(sender As Object, e As EventArgs) Handles Bo50.CheckedChanged
        Bohrdurchmesser.Text = 5
    End Sub

    Private Sub Bo52_CheckedChanged(sender As Object, e As EventArgs) Handles Bo52.CheckedChanged
        Bohrdurchmesser.Text = 5.2
    End Sub

    Private Sub Bo60_CheckedChanged(sender As Object, e As EventArgs) Handles Bo60.CheckedChanged
        Bohrdurchmesser.Text = 6
    End Sub

    Private Sub Bo80_CheckedChanged(sender As Object, e As EventArgs) Handles Bo80.CheckedChanged
        Bohrdurchmesser.Text = 8
    End Sub

    Private Sub Bo100_CheckedChanged(sender As Object, e As EventArgs) Handles Bo100.CheckedChanged
        Bohrdurchmesser.Text = 10
    End Sub

    Private Sub Bo120_CheckedChanged(sender As Object, e As EventArgs) Handles Bo120.CheckedChanged
        Bohrdurchmesser.Text = 12
    End Sub

    Private Sub Bo150_CheckedChanged(sender As Object, e As EventArgs) Handles Bo150.CheckedChanged
        Bohrdurchmesser.Text = 15
    End Sub

    Private Sub Bo350_CheckedChanged(sender As Object, e As EventArgs) Handles Bo350.CheckedChanged
        Bohrdurchmesser.Text = 35
    End Sub

    Private Sub OK_Click(sender As Object, e As EventArgs) Handles OK.Click
        Try
            Dim bohrZ
            ' The depth text goes through Unterstrich before it becomes part of the layer name.
            bohrZ = Z_Sonstiges.Unterstrich(Bohrtiefe.Text)
            Dim bohrD As Double
            ' The circle takes a radius, so the diameter is halved: 5.2 becomes 2.6.
            bohrD = Z_Sonstiges.Zahl(Bohrdurchmesser.Text) / 2
            Dim LayerString
            LayerString = "CNC_Z_" & bohrZ
            ' The layer is created with "Grün" before any circle is drawn, so the later Layer
            ' assignment names an existing layer.
            Z_Sonstiges.Layeranlegen(LayerString, "Grün")
            Dim P1 As Object
            Dim Circle As Autodesk.AutoCAD.Interop.Common.AcadCircle
            ' Hiding the form lets the user pick points in the drawing.
            Me.Hide()
            ' The loop has no exit test. It ends only when a call inside it throws, such as
            ' GetPoint when the user cancels, and the empty Catch then ends the handler quietly.
            Do
                P1 = ThisDrawing.Utility.GetPoint(, "Mittelpunkt: ")
                Circle = ThisDrawing.ModelSpace.AddCircle(P1, (bohrD))
                Circle.Update()
                Circle.Layer = LayerString
            Loop
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Only hides the form, so the entered values remain for the next time it is shown.
    ''' </summary>
    Private Sub Abbrechen_Click(sender As Object, e As EventArgs) Handles Abbrechen.Click
        Me.Hide()
    End Sub

    Private Sub Bohrtiefe_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Bohrtiefe.KeyPress
        With Bohrtiefe
            ' Character codes 44 and 46 are comma and period.
            Select Case Asc(e.KeyChar)
                ' A comma key is suppressed and a period is typed at the caret instead.
                Case 44
                    .SelectedText = "."
                    e.Handled = True
                Case 48 To 57    '0-Tasten
                Case 46  'Punkt
                Case 8  'Backspace
                Case Else
                    e.Handled = True
            End Select
        End With
    End Sub

    Private Sub Bohrdurchmesser_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Bohrdurchmesser.KeyPress
        With Bohrdurchmesser
            Select Case Asc(e.KeyChar)
                ' Same filtering as for the depth box: a comma is replaced by a period at the
                ' caret.
                Case 44
                    .SelectedText = "."
                    e.Handled = True
                Case 48 To 57    '0-Tasten
                Case 46  'Punkt
                Case 8  'Backspace
                Case Else
                    e.Handled = True
            End Select
        End With
    End Sub
End Class
