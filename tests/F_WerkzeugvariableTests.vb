''' <summary>
''' Checks the tool-variable form, which writes the filled slots to Werzeugvariable.txt and reads
''' them back when shown. Each line holds the slot name, the three-digit number and the remark,
''' separated by tabs.
''' </summary>
Public Class F_WerkzeugvariableTests
    ''' <summary>
    ''' The first Show finds no file and reports it. W2Loe then clears row 2, so only W1 and W5 are
    ''' written, and OK hides the form.
    ''' </summary>
    <Fact>
    Sub OK_writes_the_filled_rows_a_cleared_row_drops_out_and_Load_reads_them_back()
        Settings.Werkzeugvar = NewFolder()
        Using form As New F_Werkzeugvariable
            Assert.Equal({"Keine Variable zum Einlesen vorhanden."}, Messages(Sub() form.Show()))
            ' Numbers of one or two digits are written with three, as Load reads them.
            form.Wz1.Text = "12" : form.Wz1kom.Text = "Bohrer 12"
            form.Wz2.Text = "146" : form.Wz2kom.Text = "Fraeser"
            form.Wz5.Text = "5" : form.Wz5kom.Text = "Saege"
            form.W2Loe.PerformClick()
            form.OK.PerformClick()
            Assert.False(form.Visible)
        End Using
        Assert.Equal({"W1" & vbTab & "012" & vbTab & "Bohrer 12", "W5" & vbTab & "005" & vbTab & "Saege"},
                     IO.File.ReadAllLines(Settings.Werkzeugvar & "Werzeugvariable.txt"))

        ' A fresh form fills the saved rows on Show and leaves the cleared row empty.
        Using form As New F_Werkzeugvariable
            form.Show()
            Assert.Equal({"012", "Bohrer 12", "", "", "005", "Saege"},
                         {form.Wz1.Text, form.Wz1kom.Text, form.Wz2.Text, form.Wz2kom.Text, form.Wz5.Text, form.Wz5kom.Text})
        End Using
    End Sub

    ''' <summary>
    ''' The message from the first Show is caught and ignored, and the message from OK joins the
    ''' missing folder's path with its text.
    ''' </summary>
    <Fact>
    Sub OK_into_a_missing_folder_says_so()
        Settings.Werkzeugvar = NewFolder() & "fehlt/"
        Using form As New F_Werkzeugvariable
            Messages(Sub() form.Show())
            form.Wz1.Text = "012"
            Assert.Equal({Settings.Werkzeugvar & " - Ordner nicht Vorhanden!"}, Messages(Sub() form.OK.PerformClick()))
        End Using
    End Sub
End Class
