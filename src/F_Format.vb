' Gathers the values typed into the form's fields and passes them, as text, to Formatieren, with
' the Gegenlauf checkbox turned into a numeric flag. OK first creates the CNC_Formatieren layer
' and stores the values. It then gives that layer the Formatieren linetype, makes it active and
' runs CopyFormat on it. Ändern only stores the values again. The KeyPress handlers limit each
' field to the characters its value may hold, and the tool button passes the current tool number
' on through shared variables.
Imports Autodesk.AutoCAD.Interop
Imports Autodesk.AutoCAD.Interop.Common
Imports Autodesk.AutoCAD.ApplicationServices
Public Class F_Format

    ''' <summary>
    ''' The document is looked up on every access, so it always refers to whichever drawing is
    ''' active at that moment.
    ''' </summary>
    Public ReadOnly Property ThisDrawing() As AcadDocument
        Get
            Return Core.Application.DocumentManager.MdiActiveDocument.GetAcadDocument()
        End Get
    End Property
    ''' <summary>
    ''' This handles Activated rather than Load, so it runs each time the form regains focus, and
    ''' each run resets the tool field to WerkzeugFormat1, overwriting whatever was typed there.
    ''' </summary>
    Private Sub UserForm_Initialize(sender As Object, e As System.EventArgs) Handles Me.Activated

        ToolTip_Format.Active = My.Settings.Hilfeverwenden
        WerkzeugFormat.Text = WerkzeugFormat1

    End Sub


    Private Sub OK_Click(ByVal sender As Object, ByVal e As EventArgs) Handles OK.Click
        Try

            Dim FR As Double

            ' The layer has to exist before the Item lookup below, which would otherwise fail and
            ' end in the Catch.
            Layeranlegen("CNC_Formatieren", "134")
            If Gegenlauf.Checked Then FR = 1.0 Else FR = 0.0

            Formatieren(Radius.Text, ZMass.Text, Abstand.Text, WerkzeugFormat.Text, Vorschub.Text, Vorsch_T.Text, FR)

            ' The form is hidden before the layer work and CopyFormat, so it no longer covers the
            ' drawing while they run.
            Me.Hide()
            Dim oLayer1 As AcadLayer
            Dim oLayers As AcadLayers
            oLayers = ThisDrawing.Layers
            oLayer1 = oLayers.Item("CNC_Formatieren")
            oLayer1.Linetype = "Formatieren"
            ' Making the layer active means new objects go onto CNC_Formatieren with its
            ' Formatieren linetype.
            ThisDrawing.ActiveLayer = oLayer1
            CopyFormat("CNC_Formatieren")

        Catch ex As Exception
            ' CopyFormat ends a cancelled pick itself, so only a real error comes here.
            MsgBox("Fehler aufgetreten: " & vbCrLf & ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    ''' <summary>
    ''' Stores the values through Formatieren just like OK, but creates no layer, changes no active
    ''' layer and runs no CopyFormat.
    ''' </summary>
    Private Sub Ändern_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Ändern.Click
        Dim FR As Double

        If Gegenlauf.Checked Then FR = 1.0 Else FR = 0.0

        Formatieren(Radius.Text, ZMass.Text, Abstand.Text, WerkzeugFormat.Text, Vorschub.Text, Vorsch_T.Text, FR)

        Me.Hide()
        MsgBox("Die Komponente" & vbLf & ">>> Formatieren <<<" & vbLf & "wurde erfolgreich geändert!")

    End Sub

    Private Sub Abbrechen_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Abbrechen.Click
        Me.Hide()
    End Sub
    '##################################
    '# Textboxen passend Füllen
    '##################################
    Private Sub Radius_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles Radius.KeyPress
        With Radius
            ' Keys.D0 to Keys.D9 are 48 to 57, the codes of the characters 0 to 9, and Keys.Back
            ' is 8, the backspace character, so Asc compares directly. Leaving Handled false lets
            ' a key through, and any other key is swallowed.
            Select Case Asc(e.KeyChar)
                ' A typed comma becomes a dot, typed at the caret.
                Case Asc(",")
                    ' Assigning SelectedText also replaces a selection, and Handled stops the
                    ' comma itself, so typing 12,5 leaves 12.5.
                    .SelectedText = "."
                    e.Handled = True
                Case Keys.D0 To Keys.D9, Asc("."), Keys.Back
                Case Else
                    e.Handled = True
            End Select
        End With
    End Sub

    Private Sub ZMass_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles ZMass.KeyPress
        With ZMass
            Select Case Asc(e.KeyChar)
                Case Asc(",")
                    .SelectedText = "."
                    e.Handled = True

                ' Unlike Radius, this field and Abstand accept a minus sign, so they can hold
                ' negative values.
                Case Keys.D0 To Keys.D9, Asc("-"), Asc("."), Keys.Back
                Case Else
                    e.Handled = True
            End Select
        End With
    End Sub

    Private Sub Abstand_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles Abstand.KeyPress
        With Abstand
            Select Case Asc(e.KeyChar)
                Case Asc(",")
                    .SelectedText = "."
                    e.Handled = True

                Case Keys.D0 To Keys.D9, Asc("-"), Asc("."), Keys.Back
                Case Else
                    e.Handled = True
            End Select
        End With
    End Sub

    Private Sub Werkzeug_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles WerkzeugFormat.KeyPress
        Select Case Asc(e.KeyChar)
            ' The tool number takes only digits and backspace, with no comma, dot or minus.
            Case Keys.D0 To Keys.D9, Keys.Back
            Case Else
                e.Handled = True
        End Select
    End Sub

    ''' <summary>
    ''' This field follows the same rules as Radius: digits, dot and backspace, with a comma turned
    ''' into a dot and no minus.
    ''' </summary>
    Private Sub Vorschub_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles Vorschub.KeyPress
        With Vorschub
            Select Case Asc(e.KeyChar)
                Case Asc(",")
                    .SelectedText = "."
                    e.Handled = True

                Case Keys.D0 To Keys.D9, Asc("."), Keys.Back
                Case Else
                    e.Handled = True
            End Select
        End With
    End Sub

    Private Sub Vorsch_T_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles Vorsch_T.KeyPress
        With Vorsch_T
            Select Case Asc(e.KeyChar)
                Case Asc(",")
                    .SelectedText = "."
                    e.Handled = True

                Case Keys.D0 To Keys.D9, Asc("."), Keys.Back
                Case Else
                    e.Handled = True
            End Select
        End With
    End Sub

    Private Sub WZAuswahl_Click(sender As Object, e As EventArgs) Handles WZAuswahl.Click
        ' Both shared values are set before the call, which takes no arguments, so they are
        ' already in place when Werkzeugansicht runs.
        Werkzeugwahlansicht = WerkzeugFormat.Text
        Formularwahl = "F_Format"

        Werkzeugansicht()

    End Sub
End Class
