' Collects milling settings for a polyline or spline path: depth, tool, feed, name and radius
' correction. From them it builds a layer name starting "CNC_Fp" and creates that layer in red if
' the drawing lacks it. OK makes the layer active and starts the AutoCAD pline or spline command.
' Ändern instead hides the form and passes the name to Z_Sonstiges.LayerAendern. KeyPress handlers
' limit the text boxes to digits, and the two tool buttons set shared variables before calling the
' tool selection routines.
#Region "Imports"

Imports System.Math
Imports Microsoft.VisualBasic.Strings

Imports Autodesk.AutoCAD.ApplicationServices
Imports Autodesk.AutoCAD.DatabaseServices
Imports Autodesk.AutoCAD.Runtime
Imports Autodesk.AutoCAD.Geometry
Imports Autodesk.AutoCAD.Interop
Imports Autodesk.AutoCAD.Interop.Common
Imports Autodesk.AutoCAD.EditorInput

#End Region

Public Class F_Polygonzug

#Region "Deklaration"

    ''' <summary>
    ''' Resolved anew on each read, so every call acts on whichever drawing is active at that
    ''' moment, through its COM document.
    ''' </summary>
    Public ReadOnly Property ThisDrawing() As AcadDocument
        Get
            ThisDrawing = Core.Application.DocumentManager.MdiActiveDocument.GetAcadDocument()
        End Get
    End Property

#End Region

    ''' <summary>
    ''' Handles Activated, not Load, so the tooltip setting and the tool number from
    ''' WerkzeugPolygon1 are reapplied each time the form comes to the front, replacing any tool
    ''' typed before it was hidden.
    ''' </summary>
    Private Sub UserForm_Initialize(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated

        ToolTip_Polygonzug.Active = My.Settings.Hilfeverwenden
        WerkzeugPolygon.Text = WerkzeugPolygon1

    End Sub

    Private Sub Ändern_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ändern.Click

#Region "Deklaration"

        Dim Tiefe As Object
        Dim Radiuskorrektur As String = ""

        Dim NeueGruppeFräsen As Object

#End Region

        ' Only the first checked button in the order Links, Mitte, Rechts sets the letter.
        If Links.Checked = True Then
            Radiuskorrektur = "L"
        ElseIf Mitte.Checked = True Then
            Radiuskorrektur = "N"
        ElseIf Rechts.Checked = True Then
            Radiuskorrektur = "R"
        End If

        ' The depth text goes through Z_Sonstiges.Unterstrich before it becomes part of the layer
        ' name.
        Tiefe = Z_Sonstiges.Unterstrich(CNCTiefe.Text)

        ' The layer name encodes all inputs. For example, tool 3, feed 5, name 12 and Mitte give
        ' "CNC_Fp" & Tiefe & "We3Vo5Na12N". Radiuskorrektur stays empty if no radio button
        ' is checked.
        NeueGruppeFräsen = "CNC_Fp" & Tiefe & "We" & WerkzeugPolygon.Text & "Vo" & CNCVorschub.Text & "Na" & CNCName.Text & Radiuskorrektur

        Dim curAcadLayers As Autodesk.AutoCAD.Interop.Common.AcadLayers
        Dim curActLayer As Autodesk.AutoCAD.Interop.Common.AcadLayer
        '    Neue Gruppe anlegen
        '    Neues Layer anlegen
        Dim curActDoc As AcadDocument
        curActDoc = ThisDrawing

        '    Alle Layer
        curAcadLayers = curActDoc.Layers
        '    Neue Layer anfügen

        Try
            ' Item raises an error when no layer has this name, and the Catch then adds it. Only
            ' newly made layers are set to red; an existing layer keeps its colour. Any other
            ' failure of the lookup also ends in the Catch.
            curAcadLayers.Item(NeueGruppeFräsen)
            curActLayer = curAcadLayers.Item(NeueGruppeFräsen)
        Catch
            curActLayer = curAcadLayers.Add(NeueGruppeFräsen)
            curActLayer.color = AcColor.acRed
        End Try


        ' Unlike OK, this path does not set ActiveLayer here; the finished name goes to
        ' LayerAendern after the form is hidden.
        Hide()
        Z_Sonstiges.LayerAendern(NeueGruppeFräsen)
    End Sub

    Private Sub OK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK.Click

#Region "Deklaration"

        Dim Tiefe As Object
        Dim Radiuskorrektur As String
        Dim NeueGruppeFräsen As Object

#End Region

        ' The form is hidden before any layer work, so it is already out of view when the drawing
        ' command is sent below.
        Hide()

        Radiuskorrektur = ""
        If Links.Checked = True Then
            Radiuskorrektur = "L"
        ElseIf Mitte.Checked = True Then
            Radiuskorrektur = "N"
        ElseIf Rechts.Checked = True Then
            Radiuskorrektur = "R"
        End If

        Tiefe = Z_Sonstiges.Unterstrich(CNCTiefe.Text)

        NeueGruppeFräsen = "CNC_Fp" & Tiefe & "We" & WerkzeugPolygon.Text & "Vo" & CNCVorschub.Text & "Na" & CNCName.Text & Radiuskorrektur

        Dim curAcadLayers As Autodesk.AutoCAD.Interop.Common.AcadLayers
        Dim curActLayer As Autodesk.AutoCAD.Interop.Common.AcadLayer

        'Neue Gruppe anlegen
        'Neues Layer anlegen
        Dim curActDoc As AcadDocument
        curActDoc = ThisDrawing
        'Alle Layer
        curAcadLayers = curActDoc.Layers
        'Neue Layer anfügen

        Try
            curAcadLayers.Item(NeueGruppeFräsen)
            curActLayer = curAcadLayers.Item(NeueGruppeFräsen)
        Catch
            curActLayer = curAcadLayers.Add(NeueGruppeFräsen)
            curActLayer.color = AcColor.acRed
        End Try
        ' New entities are drawn on the active layer, so the path drawn next lands on the layer
        ' whose name holds the settings.
        ThisDrawing.ActiveLayer = curActLayer

        ' Chr(13) acts as Enter to run the command. If neither option is checked, only the layer
        ' switch happens.
        If Polylinie1.Checked = True Then

            ThisDrawing.SendCommand("_pline" & Chr(13))
            Hide()

        ElseIf Spline1.Checked = True Then
            ThisDrawing.SendCommand("_spline" & Chr(13))

        End If

    End Sub

    Private Sub Abbrechen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Abbrechen.Click

        Hide()

    End Sub

    ''' <summary>
    ''' A comma becomes a period typed at the caret. Digits, period and backspace (8) pass; every
    ''' other key is dropped.
    ''' </summary>
    Private Sub CNCTiefe_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles CNCTiefe.KeyPress

        With CNCTiefe

            Select Case Asc(e.KeyChar)

                Case Asc(",")
                    .SelectedText = "."

                    e.Handled = True

                Case Asc("0") To Asc("9"), Asc("."), 8

                Case Else
                    e.Handled = True

            End Select

        End With

    End Sub

    ''' <summary>
    ''' Tool numbers allow only digits and backspace, with no comma or period conversion.
    ''' </summary>
    Private Sub CNCWerkzeug_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles WerkzeugPolygon.KeyPress

        Select Case Asc(e.KeyChar)

            Case Asc("0") To Asc("9"), 8

            Case Else
                e.Handled = True

        End Select

    End Sub

    ''' <summary>
    ''' Feed follows the same rule as depth: a comma is typed as a period, and only digits, period
    ''' and backspace pass.
    ''' </summary>
    Private Sub CNCVorschub_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles CNCVorschub.KeyPress

        With CNCVorschub

            Select Case Asc(e.KeyChar)

                Case Asc(",")
                    .SelectedText = "."

                    e.Handled = True

                Case Asc("0") To Asc("9"), Asc("."), 8

                Case Else
                    e.Handled = True

            End Select

        End With

    End Sub

    ''' <summary>
    ''' The name part of the layer name allows only digits and backspace.
    ''' </summary>
    Private Sub CNCName_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles CNCName.KeyPress

        Select Case Asc(e.KeyChar)

            Case Asc("0") To Asc("9"), 8

            Case Else
                e.Handled = True

        End Select

    End Sub

    ''' <summary>
    ''' Formularwahl is set before the call, since WerkzeugWahl takes no arguments naming this form.
    ''' </summary>
    Private Sub Werkzeug_Variable_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Werkzeug_Variable.Click
        Formularwahl = "F_Polygonzug"
        WerkzeugWahl()
    End Sub

    Private Sub WZAuswahl_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WZAuswahl.Click
        Formularwahl = "F_Polygonzug"
        ' The current tool text is copied into the shared Werkzeugwahlansicht before
        ' Werkzeugansicht runs.
        Werkzeugwahlansicht = WerkzeugPolygon.Text
        Werkzeugansicht()
    End Sub

End Class
