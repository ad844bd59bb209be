''' <summary>
''' Checks the tool-variable chooser, which shows a button only for the slots found in
''' Werzeugvariable.txt and fills in their number and remark. On a click it hides itself and hands
''' the slot number to the caller.
''' </summary>
Public Class F_WerkzeugvariableWahlTests
    <Fact>
    Sub Shows_only_the_slots_in_the_file_and_W3_gives_3()
        Settings.Werkzeugvar = NewFolder()
        IO.File.WriteAllLines(Settings.Werkzeugvar & "Werzeugvariable.txt", {"W1" & vbTab & "012" & vbTab & "Bohrer", "W3" & vbTab & "146" & vbTab & "Fraeser"})
        Using caller As New F_Kontur
            caller.Show()
            ' The tool number's label is what the user clicks.
            GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(caller.Werkzeug_Variable, {EventArgs.Empty})
            Using picker = Application.OpenForms.OfType(Of F_WerkzeugvariableWahl)().Last()
                Assert.Equal({True, False, True, False, False}, {picker.We1.Visible, picker.We2.Visible, picker.We3.Visible, picker.We4.Visible, picker.We5.Visible})
                Assert.Equal({"146", "Fraeser"}, {picker.Wz3.Text, picker.Wz3kom.Text})
                picker.We3.PerformClick()
                Assert.False(picker.Visible)
            End Using
            ' The slot number arrives both as the text "3" and as 3.0 in WerkzeugKontur1 for the
            ' calling F_Kontur.
            Assert.Equal("3", Werkzeugwahlansicht)
            Assert.Equal(3.0, WerkzeugKontur1)
        End Using
    End Sub
End Class
