''' <summary>
''' Checks the tool picker, which lists the lines of Cncwerkzeuge.txt from the tool folder and
''' preselects the calling form's tool along with its bitmap. On Button1 it hides itself and passes
''' the chosen number back to a variable of the caller.
''' </summary>
Public Class F_WerkzeugTests
    <Fact>
    Sub Choosing_a_line_gives_its_number_to_the_form_that_asked()
        ' The list file and one bitmap, named after a tool number, are set up in a fresh folder.
        Settings.Werkzeuge = NewFolder()
        IO.File.WriteAllLines(Settings.Werkzeuge & "Cncwerkzeuge.txt", {"012 Bohrer D12", "146 Fraeser D10", "148 Fraeser D16"})
        Using picture As New Bitmap(4, 4)
            picture.Save(Settings.Werkzeuge & "146.bmp", Imaging.ImageFormat.Bmp)
        End Using
        Using caller As New F_Polygonzug
            caller.Show()
            caller.WerkzeugPolygon.Text = "146"
            caller.WZAuswahl.PerformClick()
            Using picker = Application.OpenForms.OfType(Of F_Werkzeug)().Last()
                ' The caller's tool is preselected, with its picture.
                Assert.Equal({"012 Bohrer D12", "146 Fraeser D10", "148 Fraeser D16"}, picker.ListBox1.Items.Cast(Of String)())
                Assert.Equal(1, picker.ListBox1.SelectedIndex)
                Assert.NotNull(picker.PictureBox1.Image)
                ' 012.bmp is missing: no picture, and the number goes all the same.
                picker.ListBox1.SelectedIndex = 0
                Assert.Null(picker.PictureBox1.Image)
                Assert.Equal("012", picker.Wahl.Text)
                picker.Button1.PerformClick()
                Assert.False(picker.Visible)
            End Using
            ' The text "012" arrives as the number 12 in WerkzeugPolygon1 for the caller
            ' F_Polygonzug.
            Assert.Equal(12.0, WerkzeugPolygon1)
        End Using
    End Sub

    ''' <summary>
    ''' Without Cncwerkzeuge.txt, the picker still opens after the message, with an empty list.
    ''' </summary>
    <Fact>
    Sub Without_the_tool_list_it_says_so()
        Settings.Werkzeuge = NewFolder()
        Assert.Equal({"Keine Werkzeugdatei gefunden!"}, Messages(Sub() Werkzeugansicht()))
        Using picker = Application.OpenForms.OfType(Of F_Werkzeug)().Last()
            Assert.Equal(0, picker.ListBox1.Items.Count)
        End Using
    End Sub
End Class
