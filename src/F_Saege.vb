' Dialog that encodes its settings into one layer name starting with CNC_NC. The settings are the
' side (Mitte, Links, Rechts), a Mod stage, a Vor/Nuten Gleichlauf-Gegenlauf pair and several
' numeric fields. OK makes that layer current and starts a line or polyline command, while Ändern
' passes the name to Z_Sonstiges.LayerAendern. Both buttons build the name with the same steps and
' create the layer with a colour from the direction pair if it is missing. The KeyPress handlers
' limit what each text box accepts, and the side buttons lock Abstand to 0 for Mitte.
Imports Autodesk.AutoCAD.Interop.Common
Imports Autodesk.AutoCAD.Interop
Imports Autodesk.AutoCAD.ApplicationServices
Imports Autodesk.AutoCAD.Runtime

Public Class F_Saege
    ''' <summary>
    ''' Looked up on each access, so it returns the COM document of whichever drawing is active at
    ''' that moment, not the one open when the form was created.
    ''' </summary>
    Public ReadOnly Property ThisDrawing() As AcadDocument
        Get
            Return Autodesk.AutoCAD.ApplicationServices.Core.Application.DocumentManager.MdiActiveDocument.GetAcadDocument()
        End Get
    End Property
    ''' <summary>
    ''' Handles Activated rather than Load, so the Hilfeverwenden setting is applied to the tooltips
    ''' again each time the form becomes active, including after it was hidden and shown again.
    ''' </summary>
    Private Sub UserForm_Initialize(sender As Object, e As System.EventArgs) Handles Me.Activated
        ToolTip_Saege.Active = My.Settings.Hilfeverwenden
    End Sub


    ''' <summary>
    ''' Builds the same layer name as OK_Click with identical steps, but then hands the name to
    ''' Z_Sonstiges.LayerAendern instead of starting a drawing command. A change to the naming must
    ''' be made in both handlers, or the two buttons will produce different names.
    ''' </summary>
    Private Sub Ändern_Click(sender As Object, e As System.EventArgs) Handles Ändern.Click

        Dim layobj As AcadLayer
        Dim layers As AcadLayers
        Dim Abstand, Nutbreite, Nuttiefe, Vorritztiefe
        Dim Art As String = ""
        Dim Farbe As Object = "", Laufrichtung As Object = "", Verfahren As Object = "", Layername As Object = "", Vorschub As Object
        Dim Radstufe As Object = ""


        ' The converted values go into the name, but the zero tests further down read the raw text
        ' boxes again through Z_Sonstiges.Zahl.
        Vorschub = Z_Sonstiges.Unterstrich(Me.Vorschub.Text)
        Nutbreite = Z_Sonstiges.Unterstrich(Me.Nutbreite.Text)
        Vorritztiefe = Z_Sonstiges.Unterstrich(Me.Vorritztiefe.Text)
        Nuttiefe = Z_Sonstiges.Unterstrich(Me.Nuttiefe.Text)
        Abstand = Z_Sonstiges.Unterstrich(Me.Abstand.Text)

        ' If no side button is checked, Art stays empty and the name ends right after the GL
        ' digit.
        If Me.Mitte.Checked = True Then
            Art = "N"
        ElseIf Me.Links.Checked = True Then
            Art = "L"
        ElseIf Me.Rechts.Checked = True Then
            Art = "R"
        End If
        ' If no Mod button is checked, Radstufe stays "", so "Mo" is followed directly by "GL" in
        ' the name.
        If Me.Mod0.Checked = True Then
            Radstufe = 0
        ElseIf Me.Mod1.Checked = True Then
            Radstufe = 1
        ElseIf Me.Mod2.Checked = True Then
            Radstufe = 2
        End If

        ' Each box has one button checked by default, so one branch matches. Farbe is the colour
        ' for a new layer and Laufrichtung the GL code; the pair goes 30/1, 40/2, 50/3, 60/4.
        If Me.VorGleichlauf.Checked = True And Me.NutenGleichlauf.Checked = True Then
            Farbe = 30
            Laufrichtung = 1
        ElseIf Me.VorGleichlauf.Checked = True And Me.NutenGegenlauf.Checked = True Then
            Farbe = 40
            Laufrichtung = 2
        ElseIf Me.VorGegenlauf.Checked = True And Me.NutenGleichlauf.Checked = True Then
            Farbe = 50
            Laufrichtung = 3
        ElseIf Me.VorGegenlauf.Checked = True And Me.NutenGegenlauf.Checked = True Then
            Farbe = 60
            Laufrichtung = 4
        End If
        If Z_Sonstiges.Zahl(Me.Vorschub.Text) <> 0 Then Verfahren = Verfahren & "Vo" & Vorschub
        If Z_Sonstiges.Zahl(Me.Nutbreite.Text) <> 0 Then Verfahren = Verfahren & "Nb" & Nutbreite
        If Z_Sonstiges.Zahl(Me.Vorritztiefe.Text) <> 0 Then Verfahren = Verfahren & "VTi" & Vorritztiefe
        ' Zustellung goes into the name as typed, without Z_Sonstiges.Unterstrich, and its
        ' KeyPress filter allows only digits.
        If Z_Sonstiges.Zahl(Me.Zustellung.Text) <> 0 Then Verfahren = Verfahren & "Zu" & Me.Zustellung.Text
        If Z_Sonstiges.Zahl(Me.Abstand.Text) <> 0 Then Verfahren = Verfahren & "Ab" & Abstand

        ' Nuttiefe is always included, even when it is 0. Example: say Unterstrich yields 5 for
        ' Nuttiefe and 3 for Vorschub, Aggregat is 2 and all other fields are 0, with Mod1,
        ' VorGleichlauf with NutenGegenlauf, and Links checked. The name is then
        ' CNC_NC5AG2Vo3Mo1GL2L.
        Layername = "CNC_NC" & Nuttiefe & "AG" & Me.Aggregat.Text & Verfahren & "Mo" & Radstufe & "GL" & Laufrichtung & Art

        layers = ThisDrawing.Layers
        ' Item raises an error when no layer of that name exists, and the Catch then creates the
        ' layer and colours it. An existing layer keeps its current colour, so Farbe only matters
        ' the first time a name is used.
        Try
            layers.Item(Layername)
            layobj = layers.Item(Layername)
        Catch
            layobj = layers.Add(Layername)
            layobj.color = Farbe
        End Try
        ' Hide keeps the form and its field values for the next time it is shown.
        Me.Hide()
        Z_Sonstiges.LayerAendern(Layername)

    End Sub
    ''' <summary>
    ''' Hides the form at once, then builds the layer name exactly as Ändern_Click does, makes that
    ''' layer current and starts drawing on it.
    ''' </summary>
    Private Sub OK_Click(sender As Object, e As System.EventArgs) Handles OK.Click
        Dim layobj As AcadLayer
        Dim layers As AcadLayers
        Dim Abstand, Nutbreite, Nuttiefe, Vorritztiefe
        Dim Art As String = ""
        Dim Farbe As Object = "", Laufrichtung As Object = "", Verfahren As Object = "", Layername As Object, Vorschub As Object
        Dim Radstufe As Object = ""

        Me.Hide()

        Vorschub = Z_Sonstiges.Unterstrich(Me.Vorschub.Text)
        Nutbreite = Z_Sonstiges.Unterstrich(Me.Nutbreite.Text)
        Vorritztiefe = Z_Sonstiges.Unterstrich(Me.Vorritztiefe.Text)
        Nuttiefe = Z_Sonstiges.Unterstrich(Me.Nuttiefe.Text)
        Abstand = Z_Sonstiges.Unterstrich(Me.Abstand.Text)

        If Me.Mitte.Checked = True Then
            Art = "N"
        ElseIf Me.Links.Checked = True Then
            Art = "L"
        ElseIf Me.Rechts.Checked = True Then
            Art = "R"
        End If
        If Me.Mod0.Checked = True Then
            Radstufe = 0
        ElseIf Me.Mod1.Checked = True Then
            Radstufe = 1
        ElseIf Me.Mod2.Checked = True Then
            Radstufe = 2
        End If

        If Me.VorGleichlauf.Checked = True And Me.NutenGleichlauf.Checked = True Then
            Farbe = 30
            Laufrichtung = 1
        ElseIf Me.VorGleichlauf.Checked = True And Me.NutenGegenlauf.Checked = True Then
            Farbe = 40
            Laufrichtung = 2
        ElseIf Me.VorGegenlauf.Checked = True And Me.NutenGleichlauf.Checked = True Then
            Farbe = 50
            Laufrichtung = 3
        ElseIf Me.VorGegenlauf.Checked = True And Me.NutenGegenlauf.Checked = True Then
            Farbe = 60
            Laufrichtung = 4
        End If

        ' Each tag is added only when its field is not 0, in the fixed order Vo, Nb, VTi, Zu, Ab.
        ' An empty field counts as 0.
        If Z_Sonstiges.Zahl(Me.Vorschub.Text) <> 0 Then Verfahren = Verfahren & "Vo" & Vorschub
        If Z_Sonstiges.Zahl(Me.Nutbreite.Text) <> 0 Then Verfahren = Verfahren & "Nb" & Nutbreite
        If Z_Sonstiges.Zahl(Me.Vorritztiefe.Text) <> 0 Then Verfahren = Verfahren & "VTi" & Vorritztiefe
        If Z_Sonstiges.Zahl(Me.Zustellung.Text) <> 0 Then Verfahren = Verfahren & "Zu" & Me.Zustellung.Text
        If Z_Sonstiges.Zahl(Me.Abstand.Text) <> 0 Then Verfahren = Verfahren & "Ab" & Abstand
        ' With Mitte checked, Abstand is forced to 0, so no Ab tag appears and the name ends in N,
        ' for example ...Mo0GL1N.
        Layername = "CNC_NC" & Nuttiefe & "AG" & Me.Aggregat.Text & Verfahren & "Mo" & Radstufe & "GL" & Laufrichtung & Art

        layers = ThisDrawing.Layers
        Try
            layers.Item(Layername)
            layobj = layers.Item(Layername)
        Catch
            layobj = layers.Add(Layername)
            layobj.color = Farbe
        End Try
        ' ActiveLayer is set before SendCommand, so the line or polyline the user then draws lands
        ' on this layer.
        ThisDrawing.ActiveLayer = layobj
        ' SendCommand queues the command with vbCr acting as Enter, and the leading underscore
        ' selects the English command name. If neither Polylinie1 nor Linie1 is checked, the layer
        ' is only made current and no command starts.
        If Me.Polylinie1.Checked = True Then
            ThisDrawing.SendCommand("_pline" & vbCr)
        Else
            If Me.Linie1.Checked = True Then
                ThisDrawing.SendCommand("_line" & vbCr)
            End If
        End If

    End Sub

    ''' <summary>
    ''' Only hides the form; no layer is created or changed.
    ''' </summary>
    Private Sub Abbrechen_Click(sender As Object, e As System.EventArgs) Handles Abbrechen.Click
        Me.Hide()
    End Sub
    ''' <summary>
    ''' Mitte has no offset, so Abstand is locked and set to 0, and the Ab tag is then left out of
    ''' the name. The Integer 0 is converted to the text "0".
    ''' </summary>
    Private Sub Mitte_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles Mitte.CheckedChanged
        If Me.Mitte.Checked = True Then
            Me.Abstand.Enabled = False
            Me.LabelAbstand.Enabled = False
            Me.Abstand.Text = 0
        Else
            Me.Abstand.Enabled = True
            Me.LabelAbstand.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' This tests Mitte, not Links, so all three side handlers apply the same rule. Whichever of
    ''' them fires as the selection moves, Abstand ends up enabled exactly when Mitte is not
    ''' checked.
    ''' </summary>
    Private Sub Links_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles Links.CheckedChanged
        If Me.Mitte.Checked = True Then
            Me.Abstand.Enabled = False
            Me.LabelAbstand.Enabled = False
            Me.Abstand.Text = 0
        Else
            Me.Abstand.Enabled = True
            Me.LabelAbstand.Enabled = True
        End If

    End Sub

    Private Sub Rechts_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles Rechts.CheckedChanged
        If Me.Mitte.Checked = True Then
            Me.Abstand.Enabled = False
            Me.LabelAbstand.Enabled = False
            Me.Abstand.Text = 0
        Else
            Me.Abstand.Enabled = True
            Me.LabelAbstand.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' Only digits, point and backspace get through; any other key is dropped by setting Handled.
    ''' </summary>
    Private Sub Nutbreite_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles Nutbreite.KeyPress
        With Nutbreite
            ' A comma is turned into a point typed at the caret.
            Select Case Asc(e.KeyChar)
                Case 44 'Komma
                    ' SelectedText replaces any selected text with the point, and Handled keeps
                    ' the comma itself out of the box.
                    .SelectedText = "."
                    e.Handled = True
                    '48 - 57 Ziffern 0 bis 9
                Case 48 To 57
                Case 46, 8 'Punkt und Rücktaste
                Case Else : e.Handled = True 'Nur Ziffern eingeben
            End Select
        End With

    End Sub

    ''' <summary>
    ''' Same filter as Nutbreite plus minus (45), so Abstand is the only field that can hold a
    ''' negative value.
    ''' </summary>
    Private Sub Abstand_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles Abstand.KeyPress
        With Abstand
            Select Case Asc(e.KeyChar)
                Case 44 'Komma
                    .SelectedText = "."
                    e.Handled = True
                    '48 - 57 Ziffern 0 bis 9
                Case 48 To 57
                Case 45, 46, 8 'Minus, Punkt und Rücktaste
                Case Else : e.Handled = True 'Nur Ziffern eingeben
            End Select
        End With

    End Sub

    Private Sub Vorritztiefe_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles Vorritztiefe.KeyPress
        With Vorritztiefe
            Select Case Asc(e.KeyChar)
                Case 44 'Komma
                    .SelectedText = "."
                    e.Handled = True
                    '48 - 57 Ziffern 0 bis 9
                Case 48 To 57
                Case 46, 8 'Punkt und Rücktaste
                Case Else : e.Handled = True 'Nur Ziffern eingeben
            End Select
        End With

    End Sub

    Private Sub Nuttiefe_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles Nuttiefe.KeyPress
        With Nuttiefe
            Select Case Asc(e.KeyChar)
                Case 44 'Komma
                    .SelectedText = "."
                    e.Handled = True
                    '48 - 57 Ziffern 0 bis 9
                Case 48 To 57
                Case 46, 8 'Punkt und Rücktaste
                Case Else : e.Handled = True 'Nur Ziffern eingeben
            End Select
        End With

    End Sub

    ''' <summary>
    ''' Digits and backspace only, with no decimal point; this text is put into the layer name
    ''' unconverted.
    ''' </summary>
    Private Sub Zustellung_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles Zustellung.KeyPress

        Select Case Asc(e.KeyChar)

            '48 - 57 Ziffern 0 bis 9
            Case 48 To 57
            Case 8 'Rücktaste
            Case Else : e.Handled = True 'Nur Ziffern eingeben
        End Select
    End Sub

    ''' <summary>
    ''' Aggregat follows AG in the name and accepts whole digits only.
    ''' </summary>
    Private Sub Aggregat_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles Aggregat.KeyPress
        Select Case Asc(e.KeyChar)
            '48 - 57 Ziffern 0 bis 9
            Case 48 To 57
            Case 8 'Rücktaste
            Case Else : e.Handled = True 'Nur Ziffern eingeben
        End Select
    End Sub

    ''' <summary>
    ''' Same filter as Nutbreite; Vorschub becomes the Vo tag, which is added only when its value is
    ''' not 0.
    ''' </summary>
    Private Sub Vorschub_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles Vorschub.KeyPress
        With Vorschub
            Select Case Asc(e.KeyChar)
                Case 44 'Komma
                    .SelectedText = "."
                    e.Handled = True
                    '48 - 57 Ziffern 0 bis 9
                Case 48 To 57
                Case 46, 8 'Punkt und Rücktaste
                Case Else : e.Handled = True 'Nur Ziffern eingeben
            End Select
        End With

    End Sub

End Class
