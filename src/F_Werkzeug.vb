' Shows a tool list read from a text file in the tool folder setting and, for the selected entry,
' the bitmap named by its first three characters. The choice is stored in
' Z_Konstante.Werkzeugwahlansicht and passed to WerkzeugWahlVariabel; on load that stored value
' reselects the matching entry.
Imports System.IO

Public Class F_Werkzeug

    Private Sub UserForm_Initialize(sender As Object, e As EventArgs) Handles MyBase.Load

        Dim Dateiname As String
        ' The path is plain concatenation, so the setting must end with a path separator.
        Dateiname = My.Settings.Werkzeuge & "Cncwerkzeuge.txt"
        Try
            Dim reader As StreamReader = New StreamReader(Dateiname, System.Text.Encoding.Default)
            Dim Text As String
            Text = ""
            ' ReadLine returns Nothing at end of file, which ends the loop.
            While Text IsNot Nothing
                Text = reader.ReadLine()
                If Text IsNot Nothing Then
                    ListBox1.Items.Add(Text)
                End If
            End While
            reader.Close()

        Catch ex As Exception
            MsgBox("Keine Werkzeugdatei gefunden!")
        End Try

        Try
            If Z_Konstante.Werkzeugwahlansicht > 5 Then
                Dim Werkzeugnummer As String
                Dim lb As Integer
                Werkzeugnummer = Z_Konstante.Werkzeugwahlansicht
                ' FindString returns -1 when no item starts with the stored text; SetSelected then
                ' throws, and the empty Catch leaves nothing selected.
                lb = Me.ListBox1.FindString(Werkzeugnummer)
                Me.ListBox1.SetSelected(lb, True)
            End If
        Catch ex As Exception

        End Try


    End Sub

    Private Sub ListBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListBox1.SelectedIndexChanged
        Dim Auswahl As String
        Auswahl = ""
        Try
            Auswahl = ListBox1.SelectedItem
            ' The first three characters are the key, e.g. an item "012 Fräser" gives "012" and
            ' loads "012.bmp".
            Auswahl = Strings.Left(Auswahl, 3)
            Dim Dateiname As String
            Dateiname = My.Settings.Werkzeuge & Auswahl & ".bmp"
            ' The earlier picture is disposed, so its file is not kept open.
            If PictureBox1.Image IsNot Nothing Then PictureBox1.Image.Dispose()
            PictureBox1.Image = Image.FromFile(Dateiname)
            PictureBox1.Refresh()
            PictureBox1.SizeMode = PictureBoxSizeMode.Zoom
        Catch ex As Exception
            PictureBox1.Image = Nothing
        End Try
        ' These steps run even when the bitmap failed to load.
        Z_Konstante.Werkzeugwahlansicht = Auswahl
        Wahl.Text = Auswahl
        WerkzeugWahlVariabel(Auswahl)
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Hiding keeps the form's list and selection.
        Me.Hide()
    End Sub
End Class
