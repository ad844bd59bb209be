Imports Autodesk.AutoCAD.Interop
Imports Autodesk.AutoCAD.Interop.Common
Imports Autodesk.AutoCAD.ApplicationServices

Public Class F_Falz


    ''' <summary>
    ''' Looked up on every access, so the prompts, layers and polyline always go to the document
    ''' active at that moment.
    ''' </summary>
    Public ReadOnly Property ThisDrawing() As Autodesk.AutoCAD.Interop.AcadDocument
        Get
            Return Autodesk.AutoCAD.ApplicationServices.DocumentExtension.GetAcadDocument(Autodesk.AutoCAD.ApplicationServices.Core.Application.DocumentManager.MdiActiveDocument)
        End Get
    End Property

    ''' <summary>
    ''' Handles Activated rather than Load, so this runs each time the form gets focus again. Any
    ''' tool number typed into WerkzeugFalz is overwritten from WerkzeugFalz1 each time.
    ''' </summary>
    Private Sub UserForm_Initialize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated

        ToolTip_Falz.Active = My.Settings.Hilfeverwenden

        WerkzeugFalz.Text = WerkzeugFalz1

    End Sub

    '###################################################################################################################
    '###################################################################################################################


    Private Sub OK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles OK.Click
        'enthält eventprozedur für Button "OK" und hängt gezeigtes Formular aus

        Dim EMass1da As Double
        Dim EMass2da As Double
        Dim FalzBreitede As Double
        Dim Endpunkt
        Dim Startpunkt

        Dim Lay As AcadLayer
        Dim Lays As AcadLayers
        Dim pollinie As AcadPolyline

        ' Definiere einen Layernamen
        Dim LayerName = ""

        Dim Startpunktbez = ""
        Dim Endpunktbez = ""


        ' Four points of x, y, z in one flat array, as AddPolyline expects. All four z values are
        ' set to 0.
        Dim RueckwandFalzXRechts(11) As Double
        Dim Name As String
        Name = ""

        Dim Bearbeitung As Double

        Dim farbe As Double
        ' Used only as the color of a layer created below.
        farbe = 11

        'übernimmt eingegebene Maße zur Berechnung weiter
        EMass1da = Zahl(EMass1.Text)
        EMass2da = Zahl(EMass2.Text)
        FalzBreitede = Zahl(FBreite.Text)

        Dim FalzZAchse As Double
        FalzZAchse = Zahl(CNCZAchse.Text)

        Dim FalzVorschub As Double
        FalzVorschub = Zahl(CNCVorschub.Text)
        Dim FalzWerkzeug As String
        FalzWerkzeug = WerkzeugFalz.Text


        ' Only the side prompts are chosen here. The same radio buttons are tested again after
        ' picking, and nothing can change them while the form is hidden.
        If Richtung_X1.Checked = True Then

            '1 Anlegen
            Startpunktbez = vbCrLf & "Startpunkt rechts oben:"
            Endpunktbez = vbCrLf & "Endpunkt links oben:"

        ElseIf Richtung_X2.Checked = True Then

            '2 Anlegen
            Startpunktbez = vbCrLf & "Startpunkt links unten:"
            Endpunktbez = vbCrLf & "Endpunkt rechts unten:"


        ElseIf Richtung_Y1.Checked = True Then

            '3 Anlegen
            Startpunktbez = vbCrLf & "Startpunkt rechts unten:"
            Endpunktbez = vbCrLf & "Endpunkt rechts oben:"

        ElseIf Richtung_Y2.Checked = True Then

            '4 Anlegen
            Startpunktbez = vbCrLf & "Startpunkt links oben:"
            Endpunktbez = vbCrLf & "Endpunkt links unten:"


        End If


        ' The form is TopMost and would cover the drawing, so it must be hidden before the point
        ' prompts. OK_Click never shows it again.
        Me.Hide()

        ' The first pick is the start corner and the second the end corner, as named in the
        ' prompts above. Each result is indexed (0) for X and (1) for Y further down.
        Startpunkt = ThisDrawing.Utility.GetPoint(, Startpunktbez)
        Endpunkt = ThisDrawing.Utility.GetPoint(, Endpunktbez)

        ' *******************************************************************************************************
        '   X Rechts  ( In Draw Falz )
        ' *******************************************************************************************************

        ' Ecke Punkt Rechts Oben ändert sich die Koordinate bei Y
        ' Ecke Punkt Links Oben ändert sich die Koordinate bei X


        If Richtung_X1.Checked = True Then

            ' X= Rückwand X Kante Rechts - EMass1
            RueckwandFalzXRechts(0) = Startpunkt(0) - EMass1da
            ' Y= Rückwand Y Kante Unten + 20 = Start der Findung des Falztiefe
            RueckwandFalzXRechts(1) = Startpunkt(1) + 20

            ' Z=
            RueckwandFalzXRechts(2) = 0

            '  Pfeil 2 ( Punktübertragen)

            ' X= Rückwand X Kante Rechts - EMass1
            RueckwandFalzXRechts(3) = Startpunkt(0) - EMass1da
            ' Y= Rückwand Y Kante Unten - Falz Breite = Start Punkt für Falz Tiefe
            RueckwandFalzXRechts(4) = Startpunkt(1) - FalzBreitede

            ' Z=
            RueckwandFalzXRechts(5) = 0


            '  Pfeil 3 ( Von Falzfindung umgekehrt) 

            ' X= Rückwand Oben Y Achse Links und nach rechts immer weiter bis man die Distance findet
            RueckwandFalzXRechts(6) = Endpunkt(0) + EMass2da
            ' Y= Rückwand Y Kante - Falz Breite = Start Punkt für Falz Tiefe = Eingabe
            RueckwandFalzXRechts(7) = Startpunkt(1) - FalzBreitede

            ' Z=
            RueckwandFalzXRechts(8) = 0


            '  Pfeil 4 ( Von Falzfindung umgekehrt)

            ' X= Rückwand Oben Y Achse Links und nach rechts immer weiter bis man die Distance findet
            RueckwandFalzXRechts(9) = Endpunkt(0) + EMass2da
            ' Y= Rückwand Y Kante Oben + 20 = Start der Findung des Falztiefe 
            RueckwandFalzXRechts(10) = Endpunkt(1) + 20

            ' Z=
            RueckwandFalzXRechts(11) = 0


            'erzeugt neue Layer
            LayerName = "CNC_RW_Falz_X+"
            Name = "RWfalz_X_plus.txt"

        ElseIf Richtung_X2.Checked = True Then

            '  Pfeil 1 Oberkannte Y Links Oben

            ' X= Rückwand Oben aus Eingabe entnommen
            RueckwandFalzXRechts(0) = Startpunkt(0) + EMass1da
            ' Y= Rückwand Y Kante - 20 = Start der Findung des Falztiefe
            RueckwandFalzXRechts(1) = Startpunkt(1) - 20

            ' Z=
            RueckwandFalzXRechts(2) = 0

            '  Pfeil 2 ( Punktübertragen)

            ' X= Rückwand X Kante + EMass1
            RueckwandFalzXRechts(3) = Startpunkt(0) + EMass1da
            ' Y= Rückwand Y Kante + Falz Breite = Start Punkt für Falz Tiefe
            RueckwandFalzXRechts(4) = Startpunkt(1) + FalzBreitede

            ' Z=
            RueckwandFalzXRechts(5) = 0

            '  Pfeil 3 ( Von Falzfindung umgekehrt) 

            ' X= Rückwand Oben Y Achse Links und nach rechts immer weiter bis man die Distance findet
            RueckwandFalzXRechts(6) = Endpunkt(0) - EMass2da
            ' Y= Rückwand Y Kante + Falz Breite = Start Punkt für Falz Tiefe = Eingabe
            RueckwandFalzXRechts(7) = Startpunkt(1) + FalzBreitede

            ' Z=
            RueckwandFalzXRechts(8) = 0


            '  Pfeil 4 ( Von Falzfindung umgekehrt)

            ' X= Rückwand Oben Y Achse Links und nach rechts immer weiter bis man die Distance findet
            RueckwandFalzXRechts(9) = Endpunkt(0) - EMass2da
            ' Y= Rückwand Y Kante - 20 = Start der Findung des Falztiefe 
            RueckwandFalzXRechts(10) = Endpunkt(1) - 20

            ' Z=
            RueckwandFalzXRechts(11) = 0


            'erzeugt neue Layer
            LayerName = "CNC_RW_Falz_X-"
            Name = "RWfalz_X_minus.txt"


        ElseIf Richtung_Y1.Checked = True Then

            ' X= Rückwand Rechts Unten links nach rechts immer weiter bis man die Distance findet
            RueckwandFalzXRechts(0) = Startpunkt(0) + 20
            ' Y= Rückwand Y Kante Unten + EMass1 = Start der Findung des Falztiefe
            RueckwandFalzXRechts(1) = Startpunkt(1) + EMass1da

            ' Z=
            RueckwandFalzXRechts(2) = 0

            '  Pfeil 2 ( Punktübertragen)

            ' X= Rückwand Y Kante Rechts - Falz Breite = Start Punkt für Falz Tiefe
            RueckwandFalzXRechts(3) = Startpunkt(0) - FalzBreitede
            ' Y= Rückwand X Kante Unten + EMass1 = Start Punkt für Falz Tiefe = Eingabe
            RueckwandFalzXRechts(4) = Startpunkt(1) + EMass1da

            ' Z=
            RueckwandFalzXRechts(5) = 0


            '  Pfeil 3 ( Von Falzfindung umgekehrt)

            ' X= Rückwand Y Kante Rechts - Falz Breite = Start Punkt für Falz Tiefe
            RueckwandFalzXRechts(6) = Endpunkt(0) - FalzBreitede
            ' Y= Rückwand Rechts Oben + EMass 2 links nach rechts immer weiter bis man die Distance findet 
            RueckwandFalzXRechts(7) = Endpunkt(1) - EMass2da

            ' Z=
            RueckwandFalzXRechts(8) = 0


            '  Pfeil 4 ( Von Falzfindung umgekehrt)

            ' X= Rückwand Rechts Oben links nach rechts immer weiter bis man die Distance findet 
            RueckwandFalzXRechts(9) = Endpunkt(0) + 20
            ' Y= Rückwand Rechts Oben + EMass 2 links nach rechts immer weiter bis man die Distance findet
            RueckwandFalzXRechts(10) = Endpunkt(1) - EMass2da

            ' Z=
            RueckwandFalzXRechts(11) = 0


            'erzeugt neue Layer
            LayerName = "CNC_RW_Falz_Y+"
            Name = "RWfalz_Y_plus.txt"


        ElseIf Richtung_Y2.Checked = True Then


            ' X= Rückwand Links Unten links nach rechts immer weiter bis man die Distance findet
            RueckwandFalzXRechts(0) = Startpunkt(0) - 20
            ' Y= Rückwand Y Kante Unten + EMass1 = Start der Findung des Falztiefe
            RueckwandFalzXRechts(1) = Startpunkt(1) - EMass1da

            ' Z=
            RueckwandFalzXRechts(2) = 0

            '  Pfeil 2 ( Punktübertragen)

            ' X= Rückwand Y Kante Links + Falz Breite = Start Punkt für Falz Tiefe
            RueckwandFalzXRechts(3) = Startpunkt(0) + FalzBreitede
            ' Y= Rückwand X Kante Unten + EMass1 = Start Punkt für Falz Tiefe = Eingabe
            RueckwandFalzXRechts(4) = Startpunkt(1) - EMass1da

            ' Z=
            RueckwandFalzXRechts(5) = 0


            '  Pfeil 3 ( Von Falzfindung umgekehrt)

            ' X= Rückwand Y Kante Links + Falz Breite = Start Punkt für Falz Tiefe
            RueckwandFalzXRechts(6) = Endpunkt(0) + FalzBreitede
            ' Y= Rückwand Links Oben + EMass 2 links nach rechts immer weiter bis man die Distance findet 
            RueckwandFalzXRechts(7) = Endpunkt(1) + EMass2da

            ' Z=
            RueckwandFalzXRechts(8) = 0


            '  Pfeil 4 ( Von Falzfindung umgekehrt)

            ' X= Rückwand Links Oben links nach rechts immer weiter bis man die Distance findet 
            RueckwandFalzXRechts(9) = Endpunkt(0) - 20
            ' Y= Rückwand Links Oben + EMass 2 links nach rechts immer weiter bis man die Distance findet
            RueckwandFalzXRechts(10) = Endpunkt(1) + EMass2da

            ' Z=
            RueckwandFalzXRechts(11) = 0


            'erzeugt neue Layer
            LayerName = "CNC_RW_Falz_Y-"
            Name = "RWfalz_Y_minus.txt"

        End If

        ' Gegenlauf maps to 1 and Gleichlauf to 0. Exactly one of them is always checked, because
        ' they share GroupBox1.
        If Gegenlauf.Checked = True Then
            Bearbeitung = 1
        Else
            Bearbeitung = 0
        End If

        ' The CNC data is written before the layer and polyline are made, so it exists even if
        ' drawing fails afterwards. Name selects one output file per rebate side.
        Call Falzfräsen(Str(FalzBreitede), Str(FalzZAchse), Str(EMass1da), Str(EMass2da), WerkzeugFalz.Text, Str(FalzVorschub), Bearbeitung, Name)


        ' erstelle Layer um die Linie drauf zu legen
        Lays = ThisDrawing.Layers
        'Falls Layer vorhanden ansprechen
        Try
            ' Item raises an error for a layer name that does not exist. Any error here leads to
            ' Add instead.
            Lays.Item(LayerName)
            Lay = Lays.Item(LayerName)
        Catch ex As Exception

            'erstelle Layer
            Lay = Lays.Add(LayerName)
            ' The color is set only on a newly created layer. An existing CNC_RW_Falz layer keeps
            ' whatever color it already has.
            Lay.color = farbe

        End Try

        'LayerName aktivieren
        ThisDrawing.ActiveLayer = Lay

        'Linie erstellen
        pollinie = ThisDrawing.ModelSpace.AddPolyline(RueckwandFalzXRechts)

    End Sub


    ''' <summary>
    ''' Hide keeps the instance and its entered values for the next time it is shown.
    ''' </summary>
    Private Sub Abbrechen_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Abbrechen.Click
        'versteckt Formular
        Me.Hide()
    End Sub

    '####################################################################################################

    Private Sub FBreite_KeyPress(ByVal sender As Object, _
                       ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles FBreite.KeyPress
        'diese Eventprozedur ermöglicht nur Eingabe von Zahlenwerten
        With FBreite
            Select Case Asc(e.KeyChar)
                ' A comma is replaced by a period typed at the caret. Code 8 is backspace.
                Case Asc(",")
                    .SelectedText = "."
                    e.Handled = True
                Case 48 To 57, Asc("."), 8
                    ' Zahlen 0 bis 9 und Dezimalpunkt zulassen
                Case Else
                    ' akzeptiere andere Tasten als Zahlen und Punkt nicht
                    e.Handled = True
            End Select
        End With
    End Sub

    Private Sub CNCZAchse_KeyPress(ByVal sender As Object, _
                       ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles CNCZAchse.KeyPress
        'diese Eventprozedur ermöglicht nur Eingabe von Zahlenwerten
        With CNCZAchse
            Select Case Asc(e.KeyChar)
                Case Asc(",")
                    .SelectedText = "."
                    e.Handled = True
                ' Unlike the width and feed fields, the Z value also accepts a minus sign (45).
                Case 48 To 57, 45, Asc("."), 8
                    ' Zahlen 0 bis 9, Minus und Dezimalpunkt zulassen
                Case Else
                    ' akzeptiere andere Tasten als Zahlen und Punkt nicht
                    e.Handled = True
            End Select
        End With
    End Sub

    Private Sub EMass1_KeyPress(ByVal sender As Object, _
                       ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles EMass1.KeyPress
        'diese Eventprozedur ermöglicht nur Eingabe von Zahlenwerten
        With EMass1
            Select Case Asc(e.KeyChar)
                Case Asc(",")
                    .SelectedText = "."
                    e.Handled = True
                ' E-Maß values may be negative, which moves the rebate ends past the picked
                ' corners.
                Case 48 To 57, 45, Asc("."), 8
                    ' Zahlen 0 bis 9, Minus und Dezimalpunkt zulassen
                Case Else
                    ' akzeptiere andere Tasten als Zahlen und Punkt nicht
                    e.Handled = True
            End Select
        End With
    End Sub

    Private Sub EMass2_KeyPress(ByVal sender As Object, _
                       ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles EMass2.KeyPress
        'diese Eventprozedur ermöglicht nur Eingabe von Zahlenwerten
        With EMass2
            Select Case Asc(e.KeyChar)
                Case Asc(",")
                    .SelectedText = "."
                    e.Handled = True
                Case 48 To 57, 45, Asc("."), 8
                    ' Zahlen 0 bis 9, Minus und Dezimalpunkt zulassen
                Case Else
                    ' akzeptiere andere Tasten als Zahlen und Punkt nicht
                    e.Handled = True
            End Select
        End With
    End Sub

    Private Sub CNCWerkzeugFalz_KeyPress(ByVal sender As Object, _
                        ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles WerkzeugFalz.KeyPress
        'diese Eventprozedur ermöglicht nur Eingabe von Zahlenwerten
        Select Case Asc(e.KeyChar)
            ' The tool number accepts digits and backspace only. It takes no sign or decimal
            ' point.
            Case 48 To 57, 8
                ' Zahlen 0 bis 9 zulassen
            Case Else
                ' akzeptiere andere Tasten als Zahlen nicht
                e.Handled = True
        End Select
    End Sub

    Private Sub CNCVorschub_KeyPress(ByVal sender As Object, _
                        ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles CNCVorschub.KeyPress
        'diese Eventprozedur ermöglicht nur Eingabe von Zahlenwerten
        With CNCVorschub
            Select Case Asc(e.KeyChar)
                Case Asc(",")
                    .SelectedText = "."
                    e.Handled = True
                ' Feed, like the width, accepts no minus sign.
                Case 48 To 57, Asc("."), 8
                    ' Zahlen 0 bis 9 und Dezimalpunkt zulassen
                Case Else
                    ' akzeptiere andere Tasten als Zahlen und Punkt nicht
                    e.Handled = True
            End Select
        End With
    End Sub

    ''' <summary>
    ''' The two globals are set before Werkzeugansicht is called, so that the tool selection knows
    ''' the current tool and which form opened it.
    ''' </summary>
    Private Sub WZAuswahl_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WZAuswahl.Click
        'WerkzeugauswahlPopup-Fenster aufrufen und über globale Varabeln Textboxinhalte übeben und die Ausgangsposition merken
        Werkzeugwahlansicht = WerkzeugFalz.Text
        Formularwahl = "F_Falz"
        Werkzeugansicht()
    End Sub

End Class
