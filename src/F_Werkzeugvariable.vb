' Edits up to five entries, keyed W1 to W5, each holding a number and a comment, and stores them
' as one text file in the folder named by the Werkzeugvar setting. Load reads the file into the
' five number boxes and five comment boxes, OK rewrites the file from those boxes, and Abbrechen
' only hides the form. Both sides use one line layout: the two-character key, a tab, a three-digit
' number, a tab, then the comment. Load reads that layout by character position rather than by
' splitting on tabs. The KeyPress handlers limit typed input to characters that fit that layout.
Imports System.IO
Public Class F_Werkzeugvariable
    Private Sub UserForm_Initialize(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' The setting is joined to the file name with no separator added, so it must end with
            ' a path separator for the file to sit inside that folder.
            Dim fs As New FileStream(My.Settings.Werkzeugvar & "Werzeugvariable.txt", FileMode.Open)
            Dim dataFile As StreamReader = New StreamReader(fs)
            Dim datum, ET, ETk
            ' Peek returns -1 at end of stream, so an empty file leaves every box unchanged.
            Do While dataFile.Peek <> -1
                datum = dataFile.ReadLine
                ' Positions match the layout OK writes: for the line W1, tab, 012, tab, Drill, ET
                ' is W1, ETk is 012 and datum becomes Drill. Mid returns an empty string past the
                ' end of a line, so a short line yields empty parts instead of an error.
                ET = Mid(datum, 1, 2)
                ETk = Mid(datum, 4, 3)
                datum = Mid(datum, 8)
                ' Lines with any other key are skipped. If a key appears twice, the later line
                ' wins because it overwrites the same boxes.
                If ET = "W1" Then
                    Wz1.Text = ETk
                    Wz1kom.Text = datum
                End If

                If ET = "W2" Then
                    Wz2.Text = ETk
                    Wz2kom.Text = datum
                End If


                If ET = "W3" Then
                    Wz3.Text = ETk
                    Wz3kom.Text = datum
                End If

                If ET = "W4" Then
                    Wz4.Text = ETk
                    Wz4kom.Text = datum
                End If

                If ET = "W5" Then
                    Wz5.Text = ETk
                    Wz5kom.Text = datum
                End If


            Loop
            dataFile.Close()
        Catch
            ' Any failure while opening or reading ends up here and only shows a message. Boxes
            ' not filled before the failure keep their current text.
            If MsgBox("Keine Variable zum Einlesen vorhanden.", MsgBoxStyle.Critical, "I N F O") = MsgBoxResult.Ok Then
            End If
        End Try

    End Sub
    Private Sub OK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK.Click
        Try
            ' FileMode.Create truncates the file. Rows whose number is empty are not written, so a
            ' cleared row drops out of the file, and a comment without a number is lost. A number
            ' is written with three digits (12 as 012), as Load reads it.
            Dim fs As New FileStream(My.Settings.Werkzeugvar & "Werzeugvariable.txt", FileMode.Create)
            Dim dataFile As StreamWriter = New StreamWriter(fs)
            If Wz1.Text <> "" Then

                dataFile.WriteLine("W1" & vbTab & Strings.Right("00" & Wz1.Text, 3) & vbTab & Wz1kom.Text)
            End If
            If Wz2.Text <> "" Then
                dataFile.WriteLine("W2" & vbTab & Strings.Right("00" & Wz2.Text, 3) & vbTab & Wz2kom.Text)
            End If
            If Wz3.Text <> "" Then
                dataFile.WriteLine("W3" & vbTab & Strings.Right("00" & Wz3.Text, 3) & vbTab & Wz3kom.Text)
            End If
            If Wz4.Text <> "" Then
                dataFile.WriteLine("W4" & vbTab & Strings.Right("00" & Wz4.Text, 3) & vbTab & Wz4kom.Text)
            End If
            If Wz5.Text <> "" Then
                dataFile.WriteLine("W5" & vbTab & Strings.Right("00" & Wz5.Text, 3) & vbTab & Wz5kom.Text)
            End If
            dataFile.Close()
        Catch
            ' Every exception shows the folder message. The form hides afterwards either way, so
            ' the boxes still hold the values that were not saved.
            MsgBox(My.Settings.Werkzeugvar & " - Ordner nicht Vorhanden!")
        End Try
        Me.Hide()
    End Sub

    Private Sub Abbrechen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Abbrechen.Click
        ' Hides without writing, so the file is untouched and the edits stay in this form
        ' instance's boxes.
        Me.Hide()
    End Sub

    Private Sub W1Loe_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles W1Loe.Click
        ' Clearing changes only the form; the file changes only when OK is clicked.
        Wz1.Text = ""
        Wz1kom.Text = ""
    End Sub

    Private Sub W2Loe_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles W2Loe.Click
        Wz2.Text = ""
        Wz2kom.Text = ""
    End Sub

    Private Sub W3Loe_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles W3Loe.Click
        Wz3.Text = ""
        Wz3kom.Text = ""
    End Sub

    Private Sub W4Loe_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles W4Loe.Click
        Wz4.Text = ""
        Wz4kom.Text = ""
    End Sub

    Private Sub W5Loe_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles W5Loe.Click
        Wz5.Text = ""
        Wz5kom.Text = ""
    End Sub

    ''' <summary>
    ''' Clears all five rows. If OK follows, the file is recreated with no lines.
    ''' </summary>
    Private Sub W_alle_löschen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles W_alle_löschen.Click
        Wz1.Text = ""
        Wz1kom.Text = ""
        Wz2.Text = ""
        Wz2kom.Text = ""

        Wz3.Text = ""
        Wz3kom.Text = ""
        Wz4.Text = ""
        Wz4kom.Text = ""

        Wz5.Text = ""
        Wz5kom.Text = ""
    End Sub

    Private Sub Wz1_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles Wz1.KeyPress
        Dim a As Integer
        a = Asc(e.KeyChar)
        ' Codes 48 to 57 are the digits 0 to 9, and 8 is backspace. Setting Handled discards every
        ' other typed key, so the number box gets only digits by typing, which keeps the three
        ' characters Load reads numeric.
        If Not ((a >= 48 And a <= 57) Or a = 8) Then e.Handled = True
    End Sub

    Private Sub Wz2_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles Wz2.KeyPress
        Dim a As Integer
        a = Asc(e.KeyChar)
        If Not ((a >= 48 And a <= 57) Or a = 8) Then e.Handled = True
    End Sub

    Private Sub Wz3_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles Wz3.KeyPress
        Dim a As Integer
        a = Asc(e.KeyChar)
        If Not ((a >= 48 And a <= 57) Or a = 8) Then e.Handled = True
    End Sub

    Private Sub Wz4_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles Wz4.KeyPress
        Dim a As Integer
        a = Asc(e.KeyChar)
        If Not ((a >= 48 And a <= 57) Or a = 8) Then e.Handled = True
    End Sub

    Private Sub Wz5_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles Wz5.KeyPress
        Dim a As Integer
        a = Asc(e.KeyChar)
        If Not ((a >= 48 And a <= 57) Or a = 8) Then e.Handled = True
    End Sub


    Private Sub Wz1kom_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles Wz1kom.KeyPress
        Dim a As Integer
        a = Asc(e.KeyChar)
        ' Also allows ASCII letters (65 to 90 and 97 to 122) and space (32). Tabs and punctuation
        ' are discarded, so a typed comment cannot add another tab to the saved line.
        If Not ((a >= 48 And a <= 57) Or (a >= 65 And a <= 90) Or (a >= 97 And a <= 122) Or a = 8 Or a = 32) Then e.Handled = True
    End Sub

    Private Sub Wz2kom_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles Wz2kom.KeyPress
        Dim a As Integer
        a = Asc(e.KeyChar)
        If Not ((a >= 48 And a <= 57) Or (a >= 65 And a <= 90) Or (a >= 97 And a <= 122) Or a = 8 Or a = 32) Then e.Handled = True
    End Sub

    Private Sub Wz3kom_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles Wz3kom.KeyPress
        Dim a As Integer
        a = Asc(e.KeyChar)
        If Not ((a >= 48 And a <= 57) Or (a >= 65 And a <= 90) Or (a >= 97 And a <= 122) Or a = 8 Or a = 32) Then e.Handled = True
    End Sub

    Private Sub Wz4kom_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles Wz4kom.KeyPress
        Dim a As Integer
        a = Asc(e.KeyChar)
        If Not ((a >= 48 And a <= 57) Or (a >= 65 And a <= 90) Or (a >= 97 And a <= 122) Or a = 8 Or a = 32) Then e.Handled = True
    End Sub

    Private Sub Wz5kom_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles Wz5kom.KeyPress
        Dim a As Integer
        a = Asc(e.KeyChar)
        If Not ((a >= 48 And a <= 57) Or (a >= 65 And a <= 90) Or (a >= 97 And a <= 122) Or a = 8 Or a = 32) Then e.Handled = True
    End Sub

    Private Sub Label2_Click(sender As System.Object, e As System.EventArgs) Handles Label2.Click

    End Sub
End Class
