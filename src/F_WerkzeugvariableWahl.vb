''' <summary>
''' Reads a tool-variable text file from the folder in My.Settings.Werkzeugvar when the form loads,
''' and for each line tagged W1 to W5 makes the matching button We1 to We5 visible and fills its
''' number and comment boxes. Clicking one of those buttons stores its slot number in
''' Z_Konstante.Werkzeugwahlansicht, passes the same number to Z_Werkzeuge.WerkzeugWahlVariabel,
''' then hides the form. Schliessen hides it without choosing a slot.
''' </summary>
Public Class F_WerkzeugvariableWahl

    Private Sub UserForm_Initialize(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ToolTip_Werkzeugvariablewahl.Active = My.Settings.Hilfeverwenden
        Try
            Dim kommentar As Object
            Dim wznummer As Object

            ' The file name is joined straight onto the setting, so the setting must end with a
            ' path separator. Any failure to open or read the file lands in the Catch, which shows
            ' a message.
            Dim fs2 As New System.IO.FileStream(My.Settings.Werkzeugvar & "Werzeugvariable.txt", IO.FileMode.Open)
            Dim sr2 As New System.IO.StreamReader(fs2)
            Do While sr2.Peek() <> -1
                Dim textline As String = sr2.ReadLine()
                Dim cmd As Object
                ' Lines use fixed columns: tag in 1 to 2, number in 4 to 6, comment from 8 on. For
                ' example, "W2 015 Schlichten" gives "W2", "015" and "Schlichten".
                cmd = Mid$(textline, 1, 2)
                wznummer = Mid$(textline, 4, 3)
                kommentar = Mid$(textline, 8)
                ' Lines with any other tag are ignored. A repeated tag overwrites the values from
                ' its earlier line.
                If cmd = "W1" Then
                    We1.Visible = True
                    Wz1.Text = wznummer
                    Wz1kom.Text = kommentar
                End If
                If cmd = "W2" Then
                    We2.Visible = True
                    Wz2.Text = wznummer
                    Wz2kom.Text = kommentar
                End If
                If cmd = "W3" Then
                    We3.Visible = True
                    Wz3.Text = wznummer
                    Wz3kom.Text = kommentar
                End If
                If cmd = "W4" Then
                    We4.Visible = True
                    Wz4.Text = wznummer
                    Wz4kom.Text = kommentar
                End If
                If cmd = "W5" Then
                    We5.Visible = True
                    Wz5.Text = wznummer
                    Wz5kom.Text = kommentar
                End If
            Loop
            sr2.Close()
        Catch
            If MsgBox("Keine Variable zum Einlesen vorhanden.", MsgBoxStyle.Critical, "I N F O") = MsgBoxResult.Ok Then
            End If

        End Try
    End Sub

    Private Sub We1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles We1.Click
        ' Hide rather than Close keeps the form and its filled boxes for the next showing.
        Z_Konstante.Werkzeugwahlansicht = "1"
        Call Z_Werkzeuge.WerkzeugWahlVariabel("1")
        Me.Hide()

    End Sub

    Private Sub We2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles We2.Click
        Z_Konstante.Werkzeugwahlansicht = "2"
        Call Z_Werkzeuge.WerkzeugWahlVariabel("2")
        Me.Hide()

    End Sub

    Private Sub We3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles We3.Click
        Z_Konstante.Werkzeugwahlansicht = "3"
        Call Z_Werkzeuge.WerkzeugWahlVariabel("3")
        Me.Hide()
    End Sub

    Private Sub We4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles We4.Click
        Z_Konstante.Werkzeugwahlansicht = "4"
        Call Z_Werkzeuge.WerkzeugWahlVariabel("4")
        Me.Hide()
    End Sub

    Private Sub We5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles We5.Click
        Z_Konstante.Werkzeugwahlansicht = "5"
        Call Z_Werkzeuge.WerkzeugWahlVariabel("5")
        Me.Hide()
    End Sub

    Private Sub Schliessen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Schliessen.Click
        Me.Hide()

    End Sub
End Class
