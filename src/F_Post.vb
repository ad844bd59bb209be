' Exports the active AutoCAD drawing as a temporary DXF and passes it to the external Bpp5.exe in
' one of three modes. OK_Click first copies each checkbox into a flag kept outside this form, then
' builds its paths from the settings, hides the form and saves the drawing. Only the "new and
' variable" mode waits for Bpp5. It then hands tmp.mpr to Z_Horizontalfräsen.Einlesen and opens
' the finished program while a wait form is shown.
Imports Autodesk.AutoCAD.ApplicationServices
Imports Autodesk.AutoCAD.ApplicationServices.Core
Public Class F_Post
    ''' <summary>
    ''' Read anew on each access, so SaveAs always acts on whichever drawing is active when OK is
    ''' clicked.
    ''' </summary>
    Public ReadOnly Property ThisDrawing() As _
        Autodesk.AutoCAD.Interop.AcadDocument
        Get
            Return DocumentExtension.GetAcadDocument(Autodesk.AutoCAD.ApplicationServices.Core.Application.DocumentManager.MdiActiveDocument)
        End Get
    End Property

    Private Sub UserForm_Initialize(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        ' Handles Activated, so the help setting is read again each time the form comes to the
        ' front.
        ToolTip_Post.Active = My.Settings.Hilfeverwenden 'ein Tooltip wird angezeigt
    End Sub
    Private Sub OK_Click(sender As Object, e As EventArgs) Handles OK.Click
        ' Each flag is set both ways, so a box left unchecked clears a true value kept from an
        ' earlier run.
        If BohrungHo.Checked = True Then BlockBohrungHo = True Else BlockBohrungHo = False
        If BohrungVe.Checked = True Then BlockBohrungVe = True Else BlockBohrungVe = False
        If TaschenVe.Checked = True Then BlockTaschenVe = True Else BlockTaschenVe = False
        If FraesBe.Checked = True Then BlockFraesBe = True Else BlockFraesBe = False
        If PolygonzugBe.Checked = True Then BlockPolygon = True Else BlockPolygon = False
        If SaegeBe.Checked = True Then BlockSaege = True Else BlockSaege = False
        If TaschenHo.Checked = True Then BlockTaschenHo = True Else BlockTaschenHo = False
        If TaschenFr.Checked = True Then BlocktaschenFr = True Else BlocktaschenFr = False
        If BandAuszug.Checked = True Then BlockBandAuszug = True Else BlockBandAuszug = False
        If Grafik_Kommentar.Checked = True Then BlockGrafik = True Else BlockGrafik = False
        If Beschlag_einbetten.Checked = True Then Beschlag_Komponente_einbetten = True Else Beschlag_Komponente_einbetten = False

        Dim Eingabedatei, Dateiname1, Ausgabedatei As String
        Dim Ausgabedatei1, bpp5 As String

        ' Paths are joined by plain concatenation, so each folder setting must end with a path
        ' separator.
        Eingabedatei = My.Settings.DXFOrdner + "tmp.dxf" 'Quelle
        Ausgabedatei1 = My.Settings.CNCProgrammordner + "tmp.mpr" 'für aktuelles Programm 
        ' The name comes from dxfname1, which the key filter limits to letters and digits; for
        ' example, "Teil7" gives Teil7.mpr in the CNC program folder.
        Ausgabedatei = My.Settings.CNCProgrammordner + dxfname1.Text + ".mpr" 'für neues Programm
        Dateiname1 = My.Settings.DXFOrdner + dxfname1.Text + ".dxf" 'Ziel für neues Programm
        bpp5 = My.Settings.DXF_Import + "Bpp5.exe"
        ' Hidden rather than closed, so the checkbox states remain for the next time the form is
        ' shown.
        Me.Hide()
        Dim Meldung_Warten As F_Meldung_Warten = Nothing

        If Programm_Neu_variable.Checked Then 'Programm neu und variable
            ThisDrawing.SaveAs(Eingabedatei, Autodesk.AutoCAD.Interop.Common.AcSaveAsType.ac2013_dxf)
            If Meldung_Warten IsNot Nothing Then

                Meldung_Warten.Dispose() : Meldung_Warten = Nothing

            End If
            If Meldung_Warten Is Nothing Then
                Meldung_Warten = New F_Meldung_Warten
            End If
            ' Show is modeless, so this method goes on to start Bpp5 while the message is on
            ' screen.
            Meldung_Warten.Show()

            ' Closed in Finally, also when Bpp5, Einlesen or the opening of the program fails.
            Try
                ' Each path is quoted, as a folder may hold a space.
                Shell("""" + bpp5 + """ """ + Eingabedatei + """ ""-Profile=" + My.Settings.BPP5_ini + """ -context=CadCam1 -convert=1", AppWinStyle.MinimizedFocus, Wait:=True, Timeout:=-1)
                ' Shell waits until Bpp5 has written tmp.mpr and ended; this pause in milliseconds
                ' comes on top.
                Threading.Thread.Sleep(My.Settings.WarteZeit)
                ' Reads the tmp.mpr that Bpp5 wrote and writes the new program to Ausgabedatei.
                ' Process.Start then opens that file with the application associated with .mpr.
                Z_Horizontalfräsen.Einlesen(Ausgabedatei1, Ausgabedatei)
                Process.Start(Ausgabedatei)
            Finally
                Meldung_Warten.Close()
            End Try
        ElseIf Programm_Neu.Checked Then 'normal Programm neu

            ' Saved with or without a name, which this choice does not use, so Bpp5 never gets an
            ' older tmp.dxf.
            ThisDrawing.SaveAs(Eingabedatei, Autodesk.AutoCAD.Interop.Common.AcSaveAsType.ac2013_dxf)

            ' With Wait:=False, Shell returns at once, and this mode reads nothing back from Bpp5.
            Shell("""" + bpp5 + """ """ + Eingabedatei + """ ""-Profile=" + My.Settings.BPP5_ini + """ -context=CadCam -convert=1", AppWinStyle.MinimizedFocus, Wait:=False, Timeout:=-1)

        ElseIf Programm_hinzufügen.Checked Then
            ThisDrawing.SaveAs(Eingabedatei, Autodesk.AutoCAD.Interop.Common.AcSaveAsType.ac2013_dxf)
            ' Same call as above, but with the context hinzufügen in place of CadCam.
            Shell("""" + bpp5 + """ """ + Eingabedatei + """ ""-Profile=" + My.Settings.BPP5_ini + """ -context=hinzufügen -convert=1", AppWinStyle.MinimizedFocus, Wait:=False, Timeout:=-1)
        End If
    End Sub

    Private Sub Abbrechen_Click(sender As Object, e As EventArgs) Handles Abbrechen.Click
        ' Nothing is saved and no flag changes, because the flags are set only in OK_Click.
        Me.Hide()
    End Sub

    Private Sub Waehlen_Click(sender As Object, e As EventArgs) Handles Waehlen.Click
        ' Beschlag_einbetten is left out here and in Abwaehlen, so select all and clear all leave
        ' it unchanged.
        BohrungHo.Checked = True : BohrungVe.Checked = True : TaschenVe.Checked = True : FraesBe.Checked = True : PolygonzugBe.Checked = True
        SaegeBe.Checked = True : TaschenHo.Checked = True : TaschenFr.Checked = True
        BandAuszug.Checked = True : Grafik_Kommentar.Checked = True
    End Sub

    Private Sub Abwaehlen_Click(sender As Object, e As EventArgs) Handles Abwaehlen.Click
        BohrungHo.Checked = False : BohrungVe.Checked = False : TaschenVe.Checked = False : FraesBe.Checked = False : PolygonzugBe.Checked = False
        SaegeBe.Checked = False : TaschenHo.Checked = False : TaschenFr.Checked = False
        BandAuszug.Checked = False : Grafik_Kommentar.Checked = False
    End Sub
    Private Sub dxfname1_KeyPress(sender As Object, e As KeyPressEventArgs) Handles dxfname1.KeyPress
        Select Case Asc(e.KeyChar)
            ' Lets through ASCII digits, A–Z, a–z and Backspace (8). Every other key, including
            ' space, umlauts and the underscore, is discarded by setting Handled.
            Case 48 To 57, 65 To 90, 97 To 122, Keys.Back  'ermöglichst die eingabe von String-Werten(A bis Z ) und  Ganzzahlen (0 bis 9)
            Case Else
                e.Handled = True
        End Select
    End Sub

End Class
