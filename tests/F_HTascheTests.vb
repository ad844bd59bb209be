''' <summary>
''' Checks the OK button of F_HTasche, which inserts one H_Tasche block per picked point until the
''' empty input ends the picks, on a magenta layer whose name is built from the fields.
''' </summary>
Public Class F_HTascheTests
    <Fact>
    Sub OK_inserts_horizontal_pockets_at_the_picked_points_on_a_layer_named_from_the_fields()
        Settings.Cad_Cam = NewFolder()
        Dim acad = NewDrawing("0,100", "0,300", "")
        Using form As New F_HTasche
            form.Show()
            form.Laenge.Text = "60" : form.Tiefe.Text = "15" : form.Winkel.Text = "90"
            form.ZAchse.Text = "9.5" : form.Hoehe.Text = "8" : form.Eckenradius.Text = "4" : form.Zustelltiefe.Text = "5"
            form.OK.PerformClick()
        End Using
        ' Tiefe is the X scale, Länge the Y scale; turned by Winkel - 180.
        Dim layer = "CNC_H_Tasche9_5H8ZTi5ER4We400Vo5AA10"
        ' Winkel 90 - 180 gives the rotation of -90.
        Assert.Equal({$"H_Tasche {layer} 0,100,0 -90 15,60", $"H_Tasche {layer} 0,300,0 -90 15,60"}, Blocks(acad))
        Assert.Equal(AcColor.acMagenta, LayerColor(acad, layer))
    End Sub

    <Fact>
    Sub A_point_is_the_decimal_mark_under_German_settings_and_an_empty_angle_is_0()
        Dim acad = NewDrawing("0,100", "")
        German(
            Sub()
                Using form As New F_HTasche
                    form.Show()
                    form.Laenge.Text = "62.5" : form.Tiefe.Text = "15" : form.Winkel.Text = ""
                    form.ZAchse.Text = "9.5" : form.Hoehe.Text = "8" : form.Eckenradius.Text = "4" : form.Zustelltiefe.Text = "5"
                    form.OK.PerformClick()
                End Using
            End Sub)
        ' The empty angle counts as 0, so the rotation is 0 - 180 = -180, and 62.5 becomes the Y
        ' scale.
        Assert.Equal({"H_Tasche CNC_H_Tasche9_5H8ZTi5ER4We400Vo5AA10 0,100,0 -180 15,62.5"}, Blocks(acad))
    End Sub
End Class
