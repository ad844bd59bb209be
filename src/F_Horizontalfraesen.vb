' Collects horizontal milling settings from the form, copies them into shared values (RK, EM, MDA,
' MDE, AB, ZM, WE, VO, Ebene) through Horizontalbearbeitung, and then calls
' Z_Horizontalfräsen.Horizontalfräsen. Both action buttons then make sure the layer CNC_KONTUR
' exists, give it color 133 and a linetype picked from the side radio buttons, and make it the
' active layer. Ändern then hands the layer name to Z_Sonstiges.LayerAendern and regenerates the
' view. OK instead starts the drawing command chosen on the form, so the user draws the contour on
' that layer. The KeyPress handlers limit what can be typed into the numeric fields.
Imports Autodesk.AutoCAD.Interop
Imports Autodesk.AutoCAD.Interop.Common
Imports Autodesk.AutoCAD.ApplicationServices
Public Class F_Horizontalfraesen

    ''' <summary>
    ''' Looked up on every read, so it always returns the COM document of whichever drawing is
    ''' active at the moment of the call.
    ''' </summary>
    ReadOnly Property ThisDrawing As AcadDocument
        Get
            Return Autodesk.AutoCAD.ApplicationServices.Core.Application.DocumentManager.MdiActiveDocument.GetAcadDocument()
        End Get
    End Property
    ''' <summary>
    ''' Bound to Activated, so it runs each time the form gets focus; a changed Hilfeverwenden
    ''' setting takes effect the next time the form is activated.
    ''' </summary>
    Private Sub UserForm_Initialize(sender As Object, e As System.EventArgs) Handles Me.Activated
        '+++++falls keine Steuerung auf dem Formular existiert+++++++++++++++++++++++
        ToolTip_Horizontalfraesen.Active = My.Settings.Hilfeverwenden
        '---------------------------------------------------------------------------
    End Sub

    Private Sub Ändern_Click(sender As System.Object, e As System.EventArgs) Handles Ändern.Click
        '++++++++++++++++++++++++++++ Layerdaten ++++++++++++++++++++++++++++++++++++++++
        Dim Layername
        Dim Layer As AcadLayer, ZeichenLayer As AcadLayers
        Dim Farbe As Double
        Farbe = 133
        Layername = "CNC_KONTUR"
        '--------------------------------------------------------------------------------- 
        Call Horizontalbearbeitung()
        ' The shared values are assigned by Horizontalbearbeitung just before this call.
        Call Z_Horizontalfräsen.Horizontalfräsen()
        '++++++++++++++++++++++++++ Layer anlegen  +++++++++++++++++++++++++++++++++++++++     
        ZeichenLayer = ThisDrawing.Layers
        Try
            ' Item throws when no layer has this name, which sends control to the Catch that
            ' creates it; this first call serves only as that existence test.
            ZeichenLayer.Item(Layername)
            Layer = ZeichenLayer.Item(Layername)
            Layer.Color = Farbe

            ' Linetype follows the checked side: Links gives CNCFraesen_L, Mitte gives CNCFraesen,
            ' Rechts gives CNCFraesen_R, and each GoTo skips the CONTINUOUS fallback below.
            If My.Settings.Fraeslinieverwenden = True Then
                If Links.Checked = True Then
                    Layer.Linetype = "CNCFraesen_L"
                    GoTo 102
                End If
                If Mitte.Checked = True Then
                    Layer.Linetype = "CNCFraesen"
                    GoTo 102
                End If
                If Rechts.Checked = True Then
                    Layer.Linetype = "CNCFraesen_R"
                    GoTo 102
                End If

            End If
            ' Reached when Fraeslinieverwenden is off or none of the three side buttons is
            ' checked.
            Layer.Linetype = "CONTINUOUS"
        Catch
            Layer = ZeichenLayer.Add(Layername)
            Layer.Color = Farbe
            ' If assigning one of the milling linetypes throws, the new layer falls back to
            ' CONTINUOUS.
            Try
                If My.Settings.Fraeslinieverwenden = True Then
                    If Links.Checked = True Then
                        Layer.Linetype = "CNCFraesen_L"
                        GoTo 101
                    End If
                    If Mitte.Checked = True Then
                        Layer.Linetype = "CNCFraesen"
                        GoTo 101
                    End If
                    If Rechts.Checked = True Then
                        Layer.Linetype = "CNCFraesen_R"
                        GoTo 101
                    End If
                End If
                Layer.Linetype = "CONTINUOUS"
            Catch
                Layer.Linetype = "CONTINUOUS"
            End Try
        End Try
101:
102:
        ' Both jump labels end here, so the layer is made active whichever branch set its
        ' linetype.
        ThisDrawing.ActiveLayer = Layer
        '---------Horizontalbearbeitung, der Layer für das Fraesen muss aktiv sein------ 
        Me.Hide()
        Call Z_Sonstiges.LayerAendern(Layername)
        ' Only the active viewport is regenerated, so the layer changes show there.
        ThisDrawing.Regen(AcRegenType.acActiveViewport)
    End Sub

    Private Sub OK_Click(sender As System.Object, e As System.EventArgs) Handles OK.Click
        ' Hidden first so the drawing command started at the end can take input in the drawing
        ' window.
        Me.Hide()
        Dim Layername
        Dim Layer As AcadLayer, ZeichenLayer As AcadLayers
        Dim Farbe As Double
        Farbe = 133
        Layername = "CNC_KONTUR"
        '--------------------------------------------------------------------------------- 
        Call Horizontalbearbeitung()
        Call Z_Horizontalfräsen.Horizontalfräsen()

        '>>>>>>>>>>>>>>>>>>>>>>>>> Layer anlegen <<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<<
        ZeichenLayer = ThisDrawing.Layers
        Try
            ZeichenLayer.Item(Layername)
            Layer = ZeichenLayer.Item(Layername)
            Layer.Color = Farbe

            If My.Settings.Fraeslinieverwenden = True Then
                If Links.Checked = True Then
                    Layer.Linetype = "CNCFraesen_L"
                    GoTo 102
                End If
                If Mitte.Checked = True Then
                    Layer.Linetype = "CNCFraesen"
                    GoTo 102
                End If
                If Rechts.Checked = True Then
                    Layer.Linetype = "CNCFraesen_R"
                    GoTo 102
                End If

            End If
            Layer.Linetype = "CONTINUOUS"
        Catch
            Layer = ZeichenLayer.Add(Layername)
            Layer.Color = Farbe
            Try
                If My.Settings.Fraeslinieverwenden = True Then
                    If Links.Checked = True Then
                        Layer.Linetype = "CNCFraesen_L"
                        GoTo 101
                    End If
                    If Mitte.Checked = True Then
                        Layer.Linetype = "CNCFraesen"
                        GoTo 101
                    End If
                    If Rechts.Checked = True Then
                        Layer.Linetype = "CNCFraesen_R"
                        GoTo 101
                    End If
                End If
                Layer.Linetype = "CONTINUOUS"
            Catch
                Layer.Linetype = "CONTINUOUS"
            End Try
        End Try
101:
102:
        ThisDrawing.ActiveLayer = Layer

        ' The first checked option wins and GoTo 10 skips the rest; if none is checked, no command
        ' is sent. The trailing vbCr submits the command name as if typed at the command line.
        If Polylinie1.Checked = True Then
            ThisDrawing.SendCommand("_pline" & vbCr)
            GoTo 10
        End If

        If Spline1.Checked = True Then
            ThisDrawing.SendCommand("_spline" & vbCr)
            GoTo 10
        End If

        If Umgrenzung.Checked = True Then
            ' The leading hyphen runs the command-line form of the command instead of its dialog.
            ThisDrawing.SendCommand("-Umgrenzung" & vbCr)
            GoTo 10
        End If

        If Ellipse.Checked = True Then
            ThisDrawing.SendCommand("_Ellipse" & vbCr)
            GoTo 10
        End If

        If Kreis.Checked = True Then
            ThisDrawing.SendCommand("_Circle" & vbCr)
            GoTo 10
        End If
10:
    End Sub

    Private Sub Abbrechen_Click(sender As System.Object, e As System.EventArgs) Handles Abbrechen.Click

        ' Only hides the form, so the values entered stay for the next time it is shown.
        Me.Hide()
    End Sub

    ''' <summary>
    ''' With Mitte checked, the offset field is locked and set to "0", the integer being converted
    ''' to text.
    ''' </summary>
    Private Sub Mitte_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles Mitte.CheckedChanged
        If Mitte.Checked = True Then
            Me.CNCAbstand.Enabled = False
            Me.LabelAbstand.Enabled = False
            Me.CNCAbstand.Text = 0
        Else
            Me.CNCAbstand.Enabled = True
            Me.LabelAbstand.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Decides only by whether Mitte is checked, so the offset field is enabled whenever Links or
    ''' Rechts is the selection.
    ''' </summary>
    Private Sub Links_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles Links.CheckedChanged
        If Mitte.Checked = True Then
            Me.CNCAbstand.Enabled = False
            Me.LabelAbstand.Enabled = False
            Me.CNCAbstand.Text = 0
        Else
            Me.CNCAbstand.Enabled = True
            Me.LabelAbstand.Enabled = True
        End If
    End Sub
    Private Sub Rechts_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles Rechts.CheckedChanged
        If Mitte.Checked = True Then
            Me.CNCAbstand.Enabled = False
            Me.LabelAbstand.Enabled = False
            Me.CNCAbstand.Text = 0
        Else
            Me.CNCAbstand.Enabled = True
            Me.LabelAbstand.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Maps each radio group to a code, for example Rechts gives RK = "WRKR" and Y_Minus gives
    ''' Ebene = "C2". If no button in a group is checked, that value keeps whatever it held before.
    ''' </summary>
    Private Function Horizontalbearbeitung()
        '++++++++++++++++++++++++Horizontalbearbeitung+++++++++++++++++++++++++++++++++
        If Links.Checked = True Then
            RK = "WRKL"
        ElseIf Mitte.Checked = True Then
            RK = "NOWRK"
        ElseIf Rechts.Checked = True Then
            RK = "WRKR"
        End If
        'Fliegend-Eintauchen
        If CNCFliegend.Checked = True Then
            ' Only 0 or 1 is set here, although the comment below also lists 2.
            EM = 1
        Else
            EM = 0
        End If
        '        EM Text1 = Online-Eintauchen: 0 (default)
        'Fliegend eintauchen: 1
        'Helix eintauchen: 2

        ' Anfahren
        If TanAnfahren.Checked = True Then
            MDA = "TAN"
        ElseIf SeiAnfahren.Checked = True Then
            MDA = "SEI"
        ElseIf ObenAnfahren.Checked = True Then
            MDA = "SEN"
        End If
        ' Abfahren
        If TanAbfahren.Checked = True Then
            MDE = "TAN_AB"
        ElseIf SeiAbfahren.Checked = True Then
            MDE = "SEI_AB"
        ElseIf ObenAbfahren.Checked = True Then
            MDE = "SEN_AB"
        End If

        ' Field texts are copied as they stand; only typed characters are filtered, so the fields
        ' may still be empty or hold pasted text.
        AB = CNCAbstand.Text
        ZM = CNCZAchse.Text
        WE = CNCWerkzeug.Text
        VO = CNCVorschub.Text
        '----------------------Bearbeitungsebene stimmt bei X ok --------------------------
        If X_Plus.Checked = True Then
            Ebene = "D2"
        ElseIf X_Minus.Checked = True Then
            Ebene = "B2"
        ElseIf Y_Plus.Checked = True Then
            Ebene = "A2"
        ElseIf Y_Minus.Checked = True Then
            Ebene = "C2"
        End If
        ' Always returns an empty string, and both callers discard it.
        Return ""
    End Function

    Private Sub CNCAbstand_KeyPress(sender As Object, e As KeyPressEventArgs) Handles CNCAbstand.KeyPress
        With CNCAbstand
            ' Comma is rewritten as a point, so decimals are entered with a point whatever the
            ' keyboard layout; it is typed at the caret.
            ' Digits, minus, point and backspace pass unchanged; text pasted in is not filtered.
            Select Case Asc(e.KeyChar)
                Case 44
                    .SelectedText = "."
                    e.Handled = True
                Case 48 To 57
                Case 45, 46, 8
                Case Else
                    e.Handled = True
            End Select
        End With
    End Sub

    Private Sub CNCZAchse_KeyPress(sender As Object, e As KeyPressEventArgs) Handles CNCZAchse.KeyPress
        With CNCZAchse
            ' Same filter as CNCAbstand: comma becomes a point, and digits, minus, point and
            ' backspace pass.
            Select Case Asc(e.KeyChar)
                Case 44
                    .SelectedText = "."
                    e.Handled = True
                Case 48 To 57
                Case 45, 46, 8
                Case Else
                    e.Handled = True
            End Select
        End With
    End Sub

    Private Sub CNCVorschub_KeyPress(sender As Object, e As KeyPressEventArgs) Handles CNCVorschub.KeyPress
        With CNCVorschub
            ' Minus (45) is not in the allowed list here, so a negative feed cannot be typed.
            Select Case Asc(e.KeyChar)
                Case 44
                    .SelectedText = "."
                    e.Handled = True
                Case 48 To 57
                Case 46, 8
                Case Else
                    e.Handled = True
            End Select
        End With
    End Sub

    Private Sub CNCWerkzeug_KeyPress(sender As Object, e As KeyPressEventArgs) Handles CNCWerkzeug.KeyPress
        ' Only digits and backspace pass, so no sign or decimal point can be typed for the tool
        ' number.
        Select Case Asc(e.KeyChar)
            Case 48 To 57
            Case 8
            Case Else
                e.Handled = True
        End Select

    End Sub


End Class
