' A dialog collects the dimensions and machining values for a pocket, then places copies of a
' pocket block into model space of the active drawing. OK builds a layer name from the parameter
' fields and creates that layer. It then prompts for insertion points over and over, inserting one
' scaled, rotated block per pick on that layer, until a failing call ends the loop through the
' empty Catch. The KeyPress handlers limit what can be typed into each field, so the later number
' conversions mostly see digits and dots.
Imports Autodesk.AutoCAD.Interop
Imports Autodesk.AutoCAD.Interop.Common

Public Class F_HTasche

    Public ReadOnly Property ThisDrawing As AcadDocument
        Get
            ' The active document is looked up again on every access, so each prompt and insertion
            ' goes to whichever drawing is active at that moment.
            Return Autodesk.AutoCAD.ApplicationServices.DocumentExtension.GetAcadDocument(Autodesk.AutoCAD.ApplicationServices.Core.Application.DocumentManager.MdiActiveDocument)
        End Get
    End Property

    ''' <summary>
    ''' Despite the name, this handles Activated, so the tooltip switch is re-read from the settings
    ''' every time the form regains focus, not just once.
    ''' </summary>
    Private Sub UserForm_Initialize(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated

        ToolTipHTasche.Active = My.Settings.Hilfeverwenden

    End Sub

    Private Sub OK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK.Click

        ' The form is hidden before any prompt, so the drawing is in view for picking points.
        Me.Hide()

        ' These conversions run outside the Try; an empty field or a lone dot counts as 0.
        Dim Laenge As Double = Zahl(Me.Laenge.Text)
        Dim HTaschenhoehe, Eckenradius, RadHTasche, Vorschub, Anfahrabstand
        Dim Zustellungen
        Dim Tiefe As Double
        Dim Winkel As Double
        Dim Layername, ZHoehe
        Dim Einfuegepunkt
        Dim HTaschenblock As AcadBlockReference

        Tiefe = Zahl(Me.Tiefe.Text)

        Winkel = Zahl(Me.Winkel.Text)

        Try

            ' The angle is shifted by 180 degrees before conversion, e.g. Winkel 90 gives (90 -
            ' 180) * π / 180 = -π/2, and Winkel 0 gives -π.
            RadHTasche = (Winkel - 180) * Math.PI / 180  ' Bogenmaß

            ' Werte der Textbox übergeben
            ZHoehe = Unterstrich(ZAchse.Text)
            HTaschenhoehe = Unterstrich(Hoehe.Text)
            Eckenradius = Unterstrich(Me.Eckenradius.Text)
            Vorschub = Unterstrich(Me.Vorschub.Text)
            Zustellungen = Unterstrich(Me.Zustelltiefe.Text)
            Anfahrabstand = Unterstrich(Me.Anfahrabstand.Text)

            ' Each parameter is appended behind a fixed tag, so equal parameter sets share one
            ' layer. Werkzeug is taken raw, and length, depth and angle are not part of the name,
            ' so blocks of different size can land on the same layer.
            Layername = "CNC_H_Tasche" & ZHoehe & "H" & HTaschenhoehe & "ZTi" & Zustellungen & "ER" & Eckenradius & "We" & Me.Werkzeug.Text & "Vo" & Vorschub & "AA" & Anfahrabstand

            ' Layer anlegen
            Layeranlegen(Layername, "6")

' Jump target of the insertion loop; every pass reuses the same layer name and scale values.
NeuanfangHTasche:

            ' GetPoint raises an exception when the user cancels the prompt, and that is the only
            ' way out of this loop.
            Einfuegepunkt = ThisDrawing.Utility.GetPoint(, "Einfügepunkt")

            ' X scale is the depth, Y scale the length, Z stays 1 and the rotation is in radians.
            ' The file path is plain concatenation, so the Cad_Cam setting has to end with a path
            ' separator.
            HTaschenblock = ThisDrawing.ModelSpace.InsertBlock(Einfuegepunkt, My.Settings.Cad_Cam & "H_Tasche.dwg", Tiefe, Laenge, 1, RadHTasche)

            ' Layer zuweisen
            HTaschenblock.Layer = Layername

            ' Unconditional jump back for the next pick; the form remains hidden when the loop
            ' finally ends.
            GoTo NeuanfangHTasche

        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Hide keeps the form instance, so the typed values are still there the next time it is shown.
    ''' </summary>
    Private Sub Abbrechen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Abbrechen.Click
        Me.Hide()
    End Sub


    Private Sub ZAchse_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ZAchse.KeyPress
        With ZAchse
            Select Case Asc(e.KeyChar)
                ' A typed comma is swallowed and a dot is typed at the caret instead.
                Case 44
                    .SelectedText = "."
                    e.Handled = True
                ' Keys listed here fall through with Handled left False and are typed normally:
                ' digits, minus, dot and backspace. Neither the number of dots nor the position of
                ' a minus is checked.
                Case 48 To 57, 45, 46, 8
                Case Else
                    e.Handled = True
            End Select
        End With
    End Sub

    ''' <summary>
    ''' Same filter as the Z field, but without the minus, so only non-negative values can be typed.
    ''' </summary>
    Private Sub Laenge_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Laenge.KeyPress
        With Laenge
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

    Private Sub Hoehe_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Hoehe.KeyPress
        With Hoehe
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

    ''' <summary>
    ''' Like the Z field, the angle accepts a minus, so negative angles reach the radian conversion
    ''' in OK.
    ''' </summary>
    Private Sub Winkel_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Winkel.KeyPress
        With Winkel
            Select Case Asc(e.KeyChar)
                Case 44
                    .SelectedText = "."
                    e.Handled = True
                Case 48 To 57, 45, 46, 8
                Case Else
                    e.Handled = True
            End Select
        End With
    End Sub

    Private Sub Anfahrabstand_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Anfahrabstand.KeyPress
        With Anfahrabstand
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

    Private Sub Tiefe_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Tiefe.KeyPress
        With Tiefe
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

    Private Sub Zustelltiefe_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Zustelltiefe.KeyPress
        With Zustelltiefe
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

    Private Sub Eckenradius_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Eckenradius.KeyPress
        With Eckenradius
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

    ''' <summary>
    ''' Only digits and backspace are accepted; there is no comma-to-dot swap, because the tool
    ''' number is used as typed in the layer name.
    ''' </summary>
    Private Sub Werkzeug_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Werkzeug.KeyPress
        Select Case Asc(e.KeyChar)
            Case 48 To 57, 8
            Case Else
                e.Handled = True
        End Select
    End Sub

    ''' <summary>
    ''' Feed uses the same non-negative filter as the length field.
    ''' </summary>
    Private Sub Vorschub_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Vorschub.KeyPress
        With Vorschub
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
