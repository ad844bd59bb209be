' Turns the values typed into this form into a layer name that encodes the pocket's depth, tool,
' feed rate and optional extras, then makes sure that layer exists in the active drawing. OK_Click
' makes the layer current and starts the drawing command chosen by the radio buttons. Ändern_Click
' instead passes the name to Z_Sonstiges.LayerAendern. The KeyPress handlers limit what can be
' typed into each box. The tool buttons record this form's name in the shared
' Z_Konstante.Formularwahl before calling into Z_Werkzeuge.
Imports System.ComponentModel

Public Class F_FTasche

    ''' <summary>
    ''' The document is looked up again from MdiActiveDocument on every access, so each use follows
    ''' whichever drawing is active at that moment.
    ''' </summary>
    Public ReadOnly Property ThisDrawing() As Autodesk.AutoCAD.Interop.AcadDocument
        Get
            Return Autodesk.AutoCAD.ApplicationServices.DocumentExtension.GetAcadDocument(Autodesk.AutoCAD.ApplicationServices.Core.Application.DocumentManager.MdiActiveDocument)
        End Get
    End Property

    ''' <summary>
    ''' Because this handles Activated rather than Load, it runs every time the form regains focus,
    ''' so any edit to the tool box is replaced by Z_Werkzeuge.WerkzeugFreiform1 each time.
    ''' </summary>
    Private Sub UserForm_Initialize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated

        ToolTip_FTasche.Active = My.Settings.Hilfeverwenden
        WerkzeugFreiform.Text = Z_Werkzeuge.WerkzeugFreiform1

    End Sub

    ''' <summary>
    ''' Builds the same layer name as OK_Click but does not set it as the active layer or start a
    ''' command; the name goes to Z_Sonstiges.LayerAendern after the form is hidden.
    ''' </summary>
    Private Sub Ändern_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ändern.Click

        Dim Tiefe1 As Object
        Dim Zustelltiefe1 As Object
        Dim Vorschub1 As Object
        Dim VorschubZustellung1 As Object
        Dim Abstand1 As Object
        Dim Anfahrabstand1 As Object
        Dim Layername As Object
        Dim Neu As Autodesk.AutoCAD.Interop.Common.AcadLayer
        ' Hilf starts empty, so if Abstand is zero the first segment appended below begins the
        ' suffix directly.
        Dim Hilf As Object = ""
        Dim ZStart1 As Object

        Abstand1 = Z_Sonstiges.Unterstrich(Abstand.Text)
        Anfahrabstand1 = Z_Sonstiges.Unterstrich(Anfahrabstand.Text)

        Dim acLayers As Autodesk.AutoCAD.Interop.Common.AcadLayers
        Tiefe1 = Z_Sonstiges.Unterstrich(Tiefe.Text)
        Zustelltiefe1 = Z_Sonstiges.Unterstrich(Zustelltiefe.Text)

        'Werte ändern
        Vorschub1 = Z_Sonstiges.Unterstrich(Vorschub.Text)
        VorschubZustellung1 = Z_Sonstiges.Unterstrich(VorschubZustellung.Text)
        ZStart1 = Z_Sonstiges.Unterstrich(ZStart.Text)

        ' Each field is converted to a number for this comparison; an empty entry counts as 0.
        If Z_Sonstiges.Zahl(Abstand.Text) <> 0 Then
            Hilf = "Ab" & Abstand1
        End If
        If Z_Sonstiges.Zahl(Anfahrabstand.Text) <> 0 Then
            Hilf = Hilf & "An" & Anfahrabstand1
        End If


        ' Unlike Abstand and Anfahrabstand, the Zu and XYZu segments are always present, with "0"
        ' written when the value is zero.
        If Z_Sonstiges.Zahl(Zustelltiefe.Text) <> 0 Then
            Hilf = Hilf & "Zu" & Zustelltiefe1
        Else
            Hilf = Hilf & "Zu" & "0"
        End If

        If Z_Sonstiges.Zahl(XYZustellung.Text) <> 0 Then
            ' XYZustellung is appended as typed, without going through Unterstrich; its key filter
            ' admits only digits.
            Hilf = Hilf & "XYZu" & XYZustellung.Text
        Else
            Hilf = Hilf & "XYZu" & "0"
        End If


        If Z_Sonstiges.Zahl(VorschubZustellung.Text) <> 0 Then
            Hilf = Hilf & "VoZu" & VorschubZustellung1

        End If

        If Z_Sonstiges.Zahl(ZStart.Text) <> 0 Then
            Hilf = Hilf & "ZSt" & ZStart1
        End If

        ' Example: with Abstand, Anfahrabstand, Zustelltiefe, XYZustellung, VorschubZustellung and
        ' ZStart all zero, Hilf is "Zu0XYZu0", giving "CNC_F_Tasche_" + Tiefe + "We" + tool + "Vo"
        ' + Vorschub + "Zu0XYZu0".
        Layername = "CNC_F_Tasche_" & Tiefe1 & "We" & WerkzeugFreiform.Text & "Vo" & Vorschub1 & Hilf

        acLayers = ThisDrawing.Layers
        ' Any exception from the Item lookup is treated as the layer being absent; a new layer is
        ' then added and given color index 133. An existing layer keeps its color.
        Try
            acLayers.Item(Layername)
            Neu = acLayers.Item(Layername)
        Catch ex As Exception
            Neu = acLayers.Add(Layername)
            Neu.color = 133
        End Try

        Me.Hide()
        Z_Sonstiges.LayerAendern(Layername)

    End Sub

    ''' <summary>
    ''' The form is hidden first, so the command sent at the end runs with the drawing in front.
    ''' </summary>
    Private Sub OK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK.Click
        Dim Tiefe1 As Object
        Dim Zustelltiefe1 As Object
        Dim Vorschub1 As Object
        Dim VorschubZustellung1 As Object
        Dim Abstand1 As Object
        Dim Anfahrabstand1 As Object
        Dim Layername As Object
        Dim Neu As Autodesk.AutoCAD.Interop.Common.AcadLayer
        Dim Hilf As Object = ""
        Dim ZStart1 As Object

        Me.Hide()

        Abstand1 = Z_Sonstiges.Unterstrich(Abstand.Text)
        Anfahrabstand1 = Z_Sonstiges.Unterstrich(Anfahrabstand.Text)

        Dim acLayers As Autodesk.AutoCAD.Interop.Common.AcadLayers
        Tiefe1 = Z_Sonstiges.Unterstrich(Tiefe.Text)
        Zustelltiefe1 = Z_Sonstiges.Unterstrich(Zustelltiefe.Text)

        'Werte in neuen Layernamen übertragen
        Vorschub1 = Z_Sonstiges.Unterstrich(Vorschub.Text)
        VorschubZustellung1 = Z_Sonstiges.Unterstrich(VorschubZustellung.Text)
        ZStart1 = Z_Sonstiges.Unterstrich(ZStart.Text)

        If Z_Sonstiges.Zahl(Abstand.Text) <> 0 Then
            Hilf = "Ab" & Abstand1
        End If
        If Z_Sonstiges.Zahl(Anfahrabstand.Text) <> 0 Then
            Hilf = Hilf & "An" & Anfahrabstand1
        End If


        If Z_Sonstiges.Zahl(Zustelltiefe.Text) <> 0 Then
            Hilf = Hilf & "Zu" & Zustelltiefe1
        Else
            Hilf = Hilf & "Zu" & "0"
        End If

        If Z_Sonstiges.Zahl(XYZustellung.Text) <> 0 Then
            Hilf = Hilf & "XYZu" & XYZustellung.Text
        Else
            Hilf = Hilf & "XYZu" & "0"
        End If


        If Z_Sonstiges.Zahl(VorschubZustellung.Text) <> 0 Then
            Hilf = Hilf & "VoZu" & VorschubZustellung1

        End If

        If Z_Sonstiges.Zahl(ZStart.Text) <> 0 Then
            Hilf = Hilf & "ZSt" & ZStart1
        End If


        Layername = "CNC_F_Tasche_" & Tiefe1 & "We" & WerkzeugFreiform.Text & "Vo" & Vorschub1 & Hilf

        acLayers = ThisDrawing.Layers
        Try
            acLayers.Item(Layername)
            Neu = acLayers.Item(Layername)
        Catch ex As Exception
            Neu = acLayers.Add(Layername)
            Neu.color = 133
        End Try
        ' Setting ActiveLayer here means the outline drawn by the command below lands on the layer
        ' that carries the parameters.
        ThisDrawing.ActiveLayer = Neu

        ' The vbCr acts as Enter to start the command. If none of the four options is checked, the
        ' layer is still made current but no command is sent.
        If Polylinie1.Checked = True Then
            ThisDrawing.SendCommand("_pline" & vbCr)
        ElseIf Spline1.Checked = True Then
            ThisDrawing.SendCommand("_spline" & vbCr)
        ElseIf Umgrenzung.Checked = True Then
            ThisDrawing.SendCommand("-Umgrenzung" & vbCr)
        ElseIf Ellipse.Checked = True Then
            ThisDrawing.SendCommand("_Ellipse" & vbCr)
        End If

    End Sub

    Private Sub Abbrechen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Abbrechen.Click
        Me.Hide()
    End Sub

    ''' <summary>
    ''' A comma is turned into a point typed at the caret. Only
    ''' Abstand also accepts the minus sign. Digits, point and backspace pass through; other keys
    ''' are swallowed. Pasted text does not go through this filter.
    ''' </summary>
    Private Sub Abstand_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Abstand.KeyPress
        With Abstand
            ' Codes: 44 is comma, 48 to 57 are digits, 45 is minus, 46 is period and 8 is
            ' backspace. Cases with an empty body leave Handled false, so the key is typed
            ' normally.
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

    Private Sub Anfahrabstand_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Anfahrabstand.KeyPress
        With Anfahrabstand
            Select Case Asc(e.KeyChar)
                Case 44
                    .SelectedText = "."
                    e.Handled = True
                ' Same filter as Abstand except the minus sign, so a negative value cannot be
                ' typed here.
                Case 48 To 57, 46, 8

                Case Else
                    e.Handled = True
            End Select
        End With
    End Sub

    Private Sub ZStart_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ZStart.KeyPress
        With ZStart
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

    Private Sub XYZustellung_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles XYZustellung.KeyPress
        ' Only digits and backspace are allowed; the comma is swallowed rather than converted, so
        ' no fractional value can be typed.
        Select Case Asc(e.KeyChar)
            Case 48 To 57, 8

            Case Else
                e.Handled = True
        End Select

    End Sub
    ''' <summary>
    ''' Like XYZustellung, the tool box accepts whole numbers only.
    ''' </summary>
    Private Sub Werkzeug_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles WerkzeugFreiform.KeyPress
        Select Case Asc(e.KeyChar)
            Case 48 To 57, 8

            Case Else
                e.Handled = True
        End Select
    End Sub

    Private Sub Vorschub_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Vorschub.KeyPress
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

    Private Sub VorschubZustellung_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles VorschubZustellung.KeyPress
        With VorschubZustellung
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
    ''' Unchecking disables ZStart and resets it to 0, which converts to the text "0"; Zahl then
    ''' yields 0 and the ZSt segment is left out of the layer name.
    ''' </summary>
    Private Sub CheckBox_Z_Start_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_Z_Start.CheckedChanged
        If CheckBox_Z_Start.Checked Then
            ZStart.Enabled = True
        Else
            ZStart.Enabled = False
            ZStart.Text = 0
        End If
    End Sub

    ''' <summary>
    ''' Both shared Z_Konstante fields are filled in before Werkzeugansicht is called: the form name
    ''' and the tool number currently shown.
    ''' </summary>
    Private Sub WZAuswahl_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WZAuswahl.Click
        Z_Konstante.Formularwahl = "F_FTasche"
        Z_Konstante.Werkzeugwahlansicht = WerkzeugFreiform.Text
        Z_Werkzeuge.Werkzeugansicht()
    End Sub

    ''' <summary>
    ''' Clicking this label records only the form name before calling WerkzeugWahl; the current tool
    ''' number is not passed, unlike WZAuswahl.
    ''' </summary>
    Private Sub Label7_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label7.Click
        Z_Konstante.Formularwahl = "F_FTasche"
        Z_Werkzeuge.WerkzeugWahl()
    End Sub
End Class
