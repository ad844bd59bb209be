''' <summary>
''' Checks that F_Optionen shows the saved help and milling-line settings in its two checkboxes, and
''' that OK hides the form and saves the changed choices, which are read back after Settings.Reload.
''' </summary>
Public Class F_OptionenTests
    <Fact>
    Sub OK_saves_the_two_choices()
        Keeping(
            Sub()
                ' Saved first so the form opens on known values and the Reload below reads what OK
                ' stored.
                Settings.Hilfeverwenden = True : Settings.Fraeslinieverwenden = False : Settings.Save()
                Using form As New F_Optionen
                    form.Show()
                    Assert.Equal({True, False}, {form.Fo_Tooltip.Checked, form.Fo_Fraeslinie.Checked})
                    form.Fo_Tooltip.Checked = False : form.Fo_Fraeslinie.Checked = True
                    form.OK.PerformClick()
                    Assert.False(form.Visible)
                End Using
                Settings.Reload()
                Assert.Equal({False, True}, {Settings.Hilfeverwenden, Settings.Fraeslinieverwenden})
            End Sub)
    End Sub
End Class
