' Collects milling-contour settings in a dialog and encodes them in a layer name, then creates or
' updates that layer in the active drawing and makes it current. Ändern and OK build the same
' name: a prefix chosen by shape, the Z value, tool, feed, optional flag and value parts, the
' approach/exit code and a side letter. Ändern then passes the name to LayerAendern and
' regenerates. OK instead starts the drawing command for the chosen shape, so the new object is
' drawn on that layer. Key filters limit what each text box accepts, and the Stufen and side
' controls enable or disable their dependent fields.
Imports Autodesk.AutoCAD.Interop
Imports Autodesk.AutoCAD.Interop.Common
Imports Autodesk.AutoCAD.Runtime
Imports Autodesk.AutoCAD.Interop.Common.AcColor
Imports Autodesk.AutoCAD.Geometry
Imports System.Management
Imports Microsoft.VisualBasic.ControlChars
Imports Autodesk.AutoCAD.ApplicationServices
Imports Autodesk.AutoCAD.DatabaseServices


Public Class F_Kontur
   ''' <summary>
   ''' The getter runs on every read, so each use returns the COM document of whichever drawing is
   ''' active at that moment, not one captured when the form opened.
   ''' </summary>
   Public ReadOnly Property ThisDrawing As Autodesk.AutoCAD.Interop.AcadDocument
      Get
         Return Autodesk.AutoCAD.ApplicationServices.Core.Application.DocumentManager.MdiActiveDocument.GetAcadDocument()
      End Get
   End Property

   ''' <summary>
   ''' Bound to Activated, not Load, so it runs every time the form gets focus. The tooltips follow
   ''' the help setting, and the tool box is reset to WerkzeugKontur1 each time, replacing a tool
   ''' number typed earlier.
   ''' </summary>
   Private Sub UserForm_Initialize(sender As Object, e As System.EventArgs) Handles Me.Activated
      Me.ToolTip_Kontur.Active = My.Settings.Hilfeverwenden

      WerkzeugKontur.Text = WerkzeugKontur1
   End Sub

   ''' <summary>
   ''' Rebuilds the layer name from the current control state, applies colour and linetype, and
   ''' makes the layer current. It then hides the form and hands the name to LayerAendern. Unlike
   ''' OK, it starts no drawing command.
   ''' </summary>
   Private Sub Ändern_Click(sender As System.Object, e As System.EventArgs) Handles Ändern.Click

      Dim abstand, vorschub As Object
      Dim Aktuell_Layer_Radio As String = ""
      Dim Anfahren As Object
      Dim eingefahrenfliegend, stufenweise As Object
      Dim AktuellLayer As Object
      Dim Farbe As Double
      Dim zachse As Object

      AktuellLayer = ""
      Anfahren = ""

      ' The side letter is the last part of the name. If no side button is checked, it stays empty
      ' and nothing is appended.
      If Links.Checked = True Then
         Aktuell_Layer_Radio = "L"
      ElseIf Mitte.Checked = True Then
         Aktuell_Layer_Radio = "N"
      ElseIf Rechts.Checked = True Then
         Aktuell_Layer_Radio = "R"
      End If

      ' Stored as 1 or 0, so the name gets "Fl1" or "St1" only when the box is checked and no part
      ' at all otherwise.
      If CNCFliegend.Checked Then
         eingefahrenfliegend = 1
      Else
         eingefahrenfliegend = 0
      End If

      If CNCStufen.Checked Then
         stufenweise = 1
      Else
         stufenweise = 0
      End If

      ' Each approach/exit pair maps to a code from 1 to 9, and the layer colour Farbe is code ×
      ' 10 + 1. For example, side approach with top exit gives 6 and colour 61.
      ' With the default checks (top/top) the result is 9 and 91.
      If TanAnfahren.Checked = True And TanAbfahren.Checked = True Then
         Anfahren = 1
         Farbe = 11
      ElseIf TanAnfahren.Checked = True And SeiAbfahren.Checked = True Then
         Anfahren = 2
         Farbe = 21
      ElseIf TanAnfahren.Checked = True And ObenAbfahren.Checked = True Then
         Anfahren = 3
         Farbe = 31
      ElseIf SeiAnfahren.Checked = True And TanAbfahren.Checked = True Then
         Anfahren = 4
         Farbe = 41
      ElseIf SeiAnfahren.Checked = True And SeiAbfahren.Checked = True Then
         Anfahren = 5
         Farbe = 51
      ElseIf SeiAnfahren.Checked = True And ObenAbfahren.Checked = True Then
         Anfahren = 6
         Farbe = 61
      ElseIf ObenAnfahren.Checked = True And TanAbfahren.Checked = True Then
         Anfahren = 7
         Farbe = 71
      ElseIf ObenAnfahren.Checked = True And SeiAbfahren.Checked = True Then
         Anfahren = 8
         Farbe = 81
      ElseIf ObenAnfahren.Checked = True And ObenAbfahren.Checked = True Then
         Anfahren = 9
         Farbe = 91
      End If

      ' The original field texts, not these converted values, are used for the Zustellungen,
      ' ZStart and Abstand tests below.
      zachse = Unterstrich(CNCZAchse.Text)
      abstand = Unterstrich(CNCAbstand.Text)
      vorschub = Unterstrich(CNCVorschub.Text)

      ' Example tail: Fliegend checked, Stufen unchecked with empty boxes, Mitte and top/top give
      ' "Fl1" + "AA9" + "N" = "Fl1AA9N".
      If eingefahrenfliegend <> 0 Then
         AktuellLayer = "Fl" & eingefahrenfliegend
      End If

      If stufenweise <> 0 Then
         AktuellLayer = AktuellLayer & "St" & stufenweise
      End If

      ' Only the text is tested, not whether Stufen is checked, so values left in the disabled
      ' boxes still enter the name.
      If CNCZustellungen.Text <> "" Then
         AktuellLayer = AktuellLayer & "Zu" & (CNCZustellungen.Text)
      End If

      If CNCZStart.Text <> "" Then
         AktuellLayer = AktuellLayer & "ZSt" & (CNCZStart.Text)
      End If

      ' The text is converted to a number for this comparison. "0", which Mitte forces, or an
      ' empty field leaves the Ab part out.
      If (Zahl(CNCAbstand.Text) <> 0) Then
         AktuellLayer = AktuellLayer & "Ab" & abstand
      End If

      ' "AA" is always appended. If no approach/exit pair matched, Anfahren is still the empty
      ' string and Farbe is still 0.
      AktuellLayer = AktuellLayer & "AA" & Anfahren

      'Layerparameterfestlegung
      Dim LayerCNC As AcadLayer
      Dim layercontcnc As AcadLayers
      Dim layername As Object

      ' A 3D polyline gets the "CNC_FZ@" prefix and every other shape gets "CNC_FK". In this
      ' handler the shape is used only for that choice.
      If dpolylinie1.Checked = True Then
         layername = "CNC_FZ@" & zachse & "We" & (WerkzeugKontur.Text) & "Vo" & vorschub & AktuellLayer & Aktuell_Layer_Radio
      Else
         layername = "CNC_FK" & zachse & "We" & (WerkzeugKontur.Text) & "Vo" & vorschub & AktuellLayer & Aktuell_Layer_Radio
      End If
      layercontcnc = ThisDrawing.Layers


      Try
         ' This bare lookup is the existence probe. Item throws for an unknown name, which sends
         ' control to the Catch that adds the layer. An existing layer instead has its colour and
         ' linetype overwritten.
         layercontcnc.Item(layername)
         LayerCNC = layercontcnc.Item(layername)
         ' Farbe is a Double, converted to Integer and then to an AutoCAD colour index. For
         ' example, 61 becomes colour index 61.
         LayerCNC.color = CType(CInt(Farbe), AcColor)
         ' Only one side button can apply. The GoTo skips the CONTINUOUS fallback after a milling
         ' linetype is set. With the setting off, the layer always gets CONTINUOUS.
         If My.Settings.Fraeslinieverwenden = True And Links.Checked = True Then LayerCNC.Linetype = "CNCFraesen_L" : GoTo LinieOK
         If My.Settings.Fraeslinieverwenden = True And Mitte.Checked = True Then LayerCNC.Linetype = "CNCFraesen" : GoTo LinieOK
         If My.Settings.Fraeslinieverwenden = True And Rechts.Checked = True Then LayerCNC.Linetype = "CNCFraesen_R" : GoTo LinieOK
         LayerCNC.Linetype = "CONTINUOUS"
      Catch exp As System.Exception
         LayerCNC = layercontcnc.Add(layername)
         LayerCNC.color = CType(CInt(Farbe), AcColor)
         ' Assigning a linetype name that the drawing cannot provide throws. This inner Catch then
         ' falls back to CONTINUOUS, so the new layer still gets a linetype.
         Try
            If My.Settings.Fraeslinieverwenden = True And Links.Checked = True Then LayerCNC.Linetype = "CNCFraesen_L" : GoTo LinieOK
            If My.Settings.Fraeslinieverwenden = True And Mitte.Checked = True Then LayerCNC.Linetype = "CNCFraesen" : GoTo LinieOK
            If My.Settings.Fraeslinieverwenden = True And Rechts.Checked = True Then LayerCNC.Linetype = "CNCFraesen_R" : GoTo LinieOK
            LayerCNC.Linetype = "CONTINUOUS"
         Catch
            LayerCNC.Linetype = "CONTINUOUS"
         End Try
      End Try
LinieOK:

      ' Making the layer current is what places later drawing, or the work LayerAendern does, on
      ' it.
      ThisDrawing.ActiveLayer = LayerCNC

      ' The form is hidden before LayerAendern runs. The regen runs after it, so the active
      ' viewport redraws with the resulting layer properties.
      Me.Hide()
      LayerAendern(layername)
      ThisDrawing.Regen(AcRegenType.acActiveViewport)

   End Sub

   ''' <summary>
   ''' Same name, colour and linetype logic as Ändern, but the form is hidden first. At the end it
   ''' sends the command for the chosen shape instead of calling LayerAendern.
   ''' </summary>
   Private Sub OK_Click(sender As Object, e As System.EventArgs) Handles OK.Click
      Dim abstand, vorschub As Object
      Dim Aktuell_Layer_Radio As String = ""
      Dim Anfahren As Object
      Dim eingefahrenfliegend, stufenweise As Object
      Dim AktuellLayer As Object
      Dim Farbe As Double
      Dim zachse As Object

      Me.Hide()
      AktuellLayer = ""
      Anfahren = ""

      If Links.Checked = True Then
         Aktuell_Layer_Radio = "L"
      ElseIf Mitte.Checked = True Then
         Aktuell_Layer_Radio = "N"
      ElseIf Rechts.Checked = True Then
         Aktuell_Layer_Radio = "R"
      End If

      If CNCFliegend.Checked Then
         eingefahrenfliegend = 1
      Else
         eingefahrenfliegend = 0
      End If

      If CNCStufen.Checked Then
         stufenweise = 1
      Else
         stufenweise = 0
      End If


      If TanAnfahren.Checked = True And TanAbfahren.Checked = True Then
         Anfahren = 1
         Farbe = 11
      ElseIf TanAnfahren.Checked = True And SeiAbfahren.Checked = True Then
         Anfahren = 2
         Farbe = 21
      ElseIf TanAnfahren.Checked = True And ObenAbfahren.Checked = True Then
         Anfahren = 3
         Farbe = 31
      ElseIf SeiAnfahren.Checked = True And TanAbfahren.Checked = True Then
         Anfahren = 4
         Farbe = 41
      ElseIf SeiAnfahren.Checked = True And SeiAbfahren.Checked = True Then
         Anfahren = 5
         Farbe = 51
      ElseIf SeiAnfahren.Checked = True And ObenAbfahren.Checked = True Then
         Anfahren = 6
         Farbe = 61
      ElseIf ObenAnfahren.Checked = True And TanAbfahren.Checked = True Then
         Anfahren = 7
         Farbe = 71
      ElseIf ObenAnfahren.Checked = True And SeiAbfahren.Checked = True Then
         Anfahren = 8
         Farbe = 81
      ElseIf ObenAnfahren.Checked = True And ObenAbfahren.Checked = True Then
         Anfahren = 9
         Farbe = 91
      End If

      zachse = Unterstrich(CNCZAchse.Text)
      abstand = Unterstrich(CNCAbstand.Text)
      vorschub = Unterstrich(CNCVorschub.Text)

      If eingefahrenfliegend <> 0 Then
         AktuellLayer = "Fl" & eingefahrenfliegend
      End If

      If stufenweise <> 0 Then
         AktuellLayer = AktuellLayer & "St" & stufenweise
      End If

      If CNCZustellungen.Text <> "" Then
         AktuellLayer = AktuellLayer & "Zu" & (CNCZustellungen.Text)
      End If

      If CNCZStart.Text <> "" Then
         AktuellLayer = AktuellLayer & "ZSt" & (CNCZStart.Text)
      End If

      If (Zahl(CNCAbstand.Text) <> 0) Then
         AktuellLayer = AktuellLayer & "Ab" & abstand
      End If

      AktuellLayer = AktuellLayer & "AA" & Anfahren

      'Layerparameterfestlegung
      Dim LayerCNC As AcadLayer
      Dim layercontcnc As AcadLayers
      Dim layername As Object

      If dpolylinie1.Checked = True Then
         layername = "CNC_FZ@" & zachse & "We" & (WerkzeugKontur.Text) & "Vo" & vorschub & AktuellLayer & Aktuell_Layer_Radio
      Else
         layername = "CNC_FK" & zachse & "We" & (WerkzeugKontur.Text) & "Vo" & vorschub & AktuellLayer & Aktuell_Layer_Radio
      End If
      layercontcnc = ThisDrawing.Layers


      Try
         layercontcnc.Item(layername)
         LayerCNC = layercontcnc.Item(layername)
         LayerCNC.color = CType(CInt(Farbe), AcColor)
         If My.Settings.Fraeslinieverwenden = True And Links.Checked = True Then LayerCNC.Linetype = "CNCFraesen_L" : GoTo LinieOK
         If My.Settings.Fraeslinieverwenden = True And Mitte.Checked = True Then LayerCNC.Linetype = "CNCFraesen" : GoTo LinieOK
         If My.Settings.Fraeslinieverwenden = True And Rechts.Checked = True Then LayerCNC.Linetype = "CNCFraesen_R" : GoTo LinieOK
         LayerCNC.Linetype = "CONTINUOUS"
      Catch exp As System.Exception
         LayerCNC = layercontcnc.Add(layername)
         LayerCNC.color = CType(CInt(Farbe), AcColor)
         Try
            If My.Settings.Fraeslinieverwenden = True And Links.Checked = True Then LayerCNC.Linetype = "CNCFraesen_L" : GoTo LinieOK
            If My.Settings.Fraeslinieverwenden = True And Mitte.Checked = True Then LayerCNC.Linetype = "CNCFraesen" : GoTo LinieOK
            If My.Settings.Fraeslinieverwenden = True And Rechts.Checked = True Then LayerCNC.Linetype = "CNCFraesen_R" : GoTo LinieOK
            LayerCNC.Linetype = "CONTINUOUS"
         Catch
            LayerCNC.Linetype = "CONTINUOUS"
         End Try
      End Try
LinieOK:

      ThisDrawing.ActiveLayer = LayerCNC

      ' Each command string ends in a carriage return, so AutoCAD receives it as a typed command
      ' followed by Enter. If no shape button is checked, nothing is sent, but the layer stays
      ' current.
      If (Polylinie1.Checked = True) Then
         ThisDrawing.SendCommand("_pline" & vbCr)
      ElseIf (Spline1.Checked = True) Then
         ThisDrawing.SendCommand("_spline" & vbCr)
      ElseIf dpolylinie1.Checked = True Then
         ThisDrawing.SendCommand("_3dpoly" & vbCr)
      ElseIf (Umgrenzung.Checked = True) Then
         ThisDrawing.SendCommand("-Umgrenzung" & vbCr)
      ElseIf (Ellipse.Checked = True) Then
         ThisDrawing.SendCommand("_Ellipse" & vbCr)
      ElseIf (Kreis.Checked = True) Then
         ThisDrawing.SendCommand("_Circle" & vbCr)
      End If

   End Sub

   ''' <summary>
   ''' Hide keeps the form instance, so every control keeps its value for the next time it is shown.
   ''' </summary>
   Private Sub Abbrechen_Click(sender As Object, e As System.EventArgs) Handles Abbrechen.Click
      Me.Hide()
   End Sub

   ''' <summary>
   ''' The Z start and Zustellungen boxes and their labels are usable only while Stufen is checked.
   ''' </summary>
   Private Sub CNCStufen_CheckedChanged(sender As Object, e As System.EventArgs) Handles CNCStufen.CheckedChanged
      If CNCStufen.Checked Then
         CNCZStart.Enabled = True
         CNCZustellungen.Enabled = True
         Label2.Enabled = True
         Label6.Enabled = True
      Else
         CNCZStart.Enabled = False
         CNCZustellungen.Enabled = False
         Label2.Enabled = False
         Label6.Enabled = False
      End If
   End Sub


   ''' <summary>
   ''' Assigning the integer 0 to Text stores "0", which is what makes the Abstand test drop the Ab
   ''' part for the centre side.
   ''' </summary>
   Private Sub Mitte_CheckedChanged(sender As Object, e As System.EventArgs) Handles Mitte.CheckedChanged
      If Mitte.Checked = True Then
         CNCAbstand.Enabled = False
         LabelAbstand.Enabled = False
         CNCAbstand.Text = 0
      Else
         CNCAbstand.Enabled = True
         LabelAbstand.Enabled = True
      End If

   End Sub

   ''' <summary>
   ''' Tests Mitte rather than its own state. Whenever Links is checked Mitte is off, so Abstand is
   ''' re-enabled. Its text stays "0" until edited. The Rechts handler below works the same way.
   ''' </summary>
   Private Sub Links_CheckedChanged(sender As Object, e As System.EventArgs) Handles Links.CheckedChanged
      If Mitte.Checked = True Then
         CNCAbstand.Enabled = False
         LabelAbstand.Enabled = False
         CNCAbstand.Text = 0
      Else
         CNCAbstand.Enabled = True
         LabelAbstand.Enabled = True
      End If
   End Sub

   Private Sub Rechts_CheckedChanged(sender As Object, e As System.EventArgs) Handles Rechts.CheckedChanged
      If Mitte.Checked = True Then
         CNCAbstand.Enabled = False
         LabelAbstand.Enabled = False
         CNCAbstand.Text = 0
      Else
         CNCAbstand.Enabled = True
         LabelAbstand.Enabled = True
      End If
   End Sub

   ''' <summary>
   ''' Only digits (48 to 57) and backspace (8) pass. Setting Handled discards any other key, so the
   ''' count is a whole number without sign.
   ''' </summary>
   Private Sub CNCZustellungen_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles CNCZustellungen.KeyPress
      With CNCZustellungen

         Select Case Asc(e.KeyChar)
            Case 48 To 57
            Case 8
            Case Else
               e.Handled = True
         End Select

      End With
   End Sub

   Private Sub CNCZStart_TKeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles CNCZStart.KeyPress

      With CNCZStart

         Select Case Asc(e.KeyChar)
            ' A typed comma is turned into a dot, so the decimal separator in the layer name is
            ' always ".". It is typed at the caret.
            Case 44
               .SelectedText = "."
               e.Handled = True
            Case 48 To 57
            Case 46
            Case 8
            Case Else
               e.Handled = True
         End Select

      End With
   End Sub

   ''' <summary>
   ''' Allows digits, minus (45), dot (46) and backspace. A comma is swapped for a dot as in Z
   ''' start, so a negative decimal Abstand can be entered.
   ''' </summary>
   Private Sub CNCAbstand_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles CNCAbstand.KeyPress

      With CNCAbstand

         Select Case Asc(e.KeyChar)
            Case 44
               .SelectedText = "."
               e.Handled = True
            Case 48 To 57
            Case 45
            Case 46
            Case 8
            Case Else
               e.Handled = True
         End Select

      End With
   End Sub

   ''' <summary>
   ''' Same character set as Abstand, so the Z value may be negative and decimal.
   ''' </summary>
   Private Sub CNCZAchse_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles CNCZAchse.KeyPress

      With CNCZAchse

         Select Case Asc(e.KeyChar)
            Case 44
               .SelectedText = "."
               e.Handled = True
            Case 48 To 57
            Case 45
            Case 46
            Case 8
            Case Else
               e.Handled = True
         End Select

      End With
   End Sub

   ''' <summary>
   ''' No minus sign is accepted here, so the feed can be decimal but not negative.
   ''' </summary>
   Private Sub CNCVorschub_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles CNCVorschub.KeyPress

      With CNCVorschub

         Select Case Asc(e.KeyChar)
            Case 44
               .SelectedText = "."
               e.Handled = True
            Case 48 To 57
            Case 46
            Case 8
            Case Else
               e.Handled = True
         End Select

      End With
   End Sub

   ''' <summary>
   ''' The tool number accepts digits and backspace only, so it enters the name as an unsigned
   ''' integer.
   ''' </summary>
   Private Sub CNCWerkzeug_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles WerkzeugKontur.KeyPress

      Select Case Asc(e.KeyChar)
         Case 48 To 57
         Case 8
         Case Else
            e.Handled = True
      End Select

   End Sub
   ''' <summary>
   ''' Records this form's name in the shared Formularwahl before calling WerkzeugWahl.
   ''' </summary>
   Private Sub Werkzeug_Variable_Click(sender As System.Object, e As System.EventArgs) Handles Werkzeug_Variable.Click
      Formularwahl = "F_Kontur"
      WerkzeugWahl()
   End Sub


   ''' <summary>
   ''' Besides the form name, passes the current tool text through Werkzeugwahlansicht before
   ''' calling Werkzeugansicht.
   ''' </summary>
   Private Sub WZAuswahl_Click(sender As System.Object, e As System.EventArgs) Handles WZAuswahl.Click
      Formularwahl = "F_Kontur"
      Werkzeugwahlansicht = WerkzeugKontur.Text
      Werkzeugansicht()
   End Sub
End Class
