''' <summary>
''' Checks that F_Pfade shows each folder setting in the field of the same name, and that
''' Ein_Speichern hides the form and saves the edited paths and the wait time, which are read back
''' after Settings.Reload. Keeping restores every setting after each test.
''' </summary>
Public Class F_PfadeTests
    ''' <summary>
    ''' Each name is both a setting and the name of a control on the form, so the loops reach both
    ''' through it.
    ''' </summary>
    Shared ReadOnly Folders As String() = {"BPP5_ini", "DXF_Import", "Cad_Cam", "DXFOrdner", "CNCProgrammordner", "Werkzeugvar", "Werkzeuge", "Komponente", "Dat"}

    <Fact>
    Sub Speichern_saves_every_path_and_the_wait()
        Keeping(
            Sub()
                Dim root = NewFolder()
                For Each name In Folders
                    Settings(name) = root
                Next
                Using form As New F_Pfade
                    form.Show()
                    For Each name In Folders
                        ' Find also searches child containers, and Single requires exactly one
                        ' match.
                        Dim field = form.Controls.Find(name, True).Single()
                        Assert.Equal(root, field.Text)
                        ' Each path gets its own name appended, so a field saved into the wrong
                        ' setting would show up.
                        field.Text = root & name & "/"
                    Next
                    form.WarteZeit.Text = "3500"
                    form.Ein_Speichern.PerformClick()
                    Assert.False(form.Visible)
                End Using
                Settings.Reload()
                Assert.Equal(Folders.Select(Function(name) root & name & "/"), Folders.Select(Function(name) CStr(Settings(name))))
                Assert.Equal(3500, Settings.WarteZeit)
            End Sub)
    End Sub

    <Fact>
    Sub A_wait_without_a_number_is_saved_as_0_with_the_paths()
        Keeping(
            Sub()
                Dim dat = NewFolder()
                Using form As New F_Pfade
                    form.Show()
                    form.Dat.Text = dat
                    ' An empty wait has no number and is saved as 0, while Dat is still saved.
                    form.WarteZeit.Text = ""
                    form.Ein_Speichern.PerformClick()
                    Assert.False(form.Visible)
                End Using
                Settings.Reload()
                Assert.Equal(dat, Settings.Dat)
                Assert.Equal(0, Settings.WarteZeit)
            End Sub)
    End Sub
End Class

Module SavedSettings
    ''' <summary>
    ''' Runs the action, then sets every setting back as it was and saves them all (Mono saves a
    ''' setting not set in this run as empty).
    ''' </summary>
    Sub Keeping(action As Action)
        ' The values of all settings are copied before the action runs, keyed by name.
        Dim before = Settings.Properties.Cast(Of Configuration.SettingsProperty)().ToDictionary(Function(p) p.Name, Function(p) Settings(p.Name))
        ' The restore sits in Finally, so settings are put back even when an assertion inside the
        ' action fails.
        Try
            action()
        Finally
            For Each setting In before
                Settings(setting.Key) = setting.Value
            Next
            ' One Save after all values are set writes them back together.
            Settings.Save()
        End Try
    End Sub
End Module
