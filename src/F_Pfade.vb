''' <summary>
''' Settings dialog for file paths, folders and a wait time: on load it copies each My.Settings
''' value into its text box, and saving writes every box back, persists the settings and hides the
''' form.
''' </summary>
Public Class F_Pfade
    Private Sub Pfade_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        BPP5_ini.Text = My.Settings.BPP5_ini
        DXF_Import.Text = My.Settings.DXF_Import
        Cad_Cam.Text = My.Settings.Cad_Cam
        DXFOrdner.Text = My.Settings.DXFOrdner
        CNCProgrammordner.Text = My.Settings.CNCProgrammordner
        Werkzeugvar.Text = My.Settings.Werkzeugvar
        Werkzeuge.Text = My.Settings.Werkzeuge
        Komponente.Text = My.Settings.Komponente
        Dat.Text = My.Settings.Dat
        ' WarteZeit is stored as a number, so it is converted to text for display.
        WarteZeit.Text = CStr(My.Settings.WarteZeit)
    End Sub

    Private Sub Ein_Speichern_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ein_Speichern.Click
        My.Settings.BPP5_ini = BPP5_ini.Text
        My.Settings.DXF_Import = DXF_Import.Text
        My.Settings.Cad_Cam = Cad_Cam.Text
        My.Settings.DXFOrdner = DXFOrdner.Text
        My.Settings.CNCProgrammordner = CNCProgrammordner.Text
        My.Settings.Werkzeugvar = Werkzeugvar.Text
        My.Settings.Werkzeuge = Werkzeuge.Text
        My.Settings.Komponente = Komponente.Text
        My.Settings.Dat = Dat.Text
        ' Empty or non-numeric text is saved as 0.
        My.Settings.WarteZeit = CInt(Zahl(WarteZeit.Text))
        ' Without Save, the assignments above would only last for the running session.
        My.Settings.Save()
        Me.Hide()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Hides without saving, so My.Settings keeps its old values while the edited text stays in
        ' the boxes.
        Me.Hide()
    End Sub
End Class
