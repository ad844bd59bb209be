''' <summary>
''' Checks the V-pocket form, which inserts a rectangular or round pocket block at each picked
''' point, scaled to the pocket's size, on a layer whose name carries depth, corner radius and
''' infeed values. Its measure buttons read lengths and angles from the drawing into the fields.
''' </summary>
Public Class F_VTascheTests
    ''' <summary>
    ''' Winkel 90 gives a rotation of 90 - 180 = -90, and Tiefe 12.5 appears as 12_5.
    ''' </summary>
    <Fact>
    Sub OK_inserts_rectangular_pockets_with_the_corner_radius_clamped_to_half_the_smaller_side()
        Settings.Cad_Cam = NewFolder()
        Dim acad = NewDrawing("100,50", "200,50", "")
        Using form = ByFormular(Of F_VTasche)()
            form.Laenge.Text = "40" : form.Breite.Text = "30" : form.Eckenradius.Text = "25"
            form.Winkel.Text = "90" : form.Tiefe.Text = "12.5" : form.Zustelltiefe.Text = "4" : form.Zustellung.Text = "3"
            form.OK.PerformClick()
            ' 25 is clamped to 40/2, then to 30/2; the layer carries 15.
            Assert.Equal("15", form.Eckenradius.Text)
        End Using
        ' Scaled by Länge and Breite, turned by Winkel - 180.
        Dim layer = "CNC_V_Tasche12_5Ra15ZTi4Zu3We148Vo5"
        Assert.Equal({$"V_Tasche {layer} 100,50,0 -90 40,30", $"V_Tasche {layer} 200,50,0 -90 40,30"}, Blocks(acad))
        Assert.Equal(AcColor.acBlue, LayerColor(acad, layer))
    End Sub

    ''' <summary>
    ''' With Kreis checked, the corner radius 7.5 doubles to a scale of 15 in both directions and
    ''' Winkel 45 is ignored. The name shows 0 for the untouched Tiefe and ZTi.
    ''' </summary>
    <Fact>
    Sub A_round_pocket_is_scaled_by_its_diameter_and_not_turned()
        Dim acad = NewDrawing("10,20", "")
        ' The point of 7.5 is the decimal mark also under German settings.
        German(
            Sub()
                Using form = ByFormular(Of F_VTasche)()
                    form.Kreis.Checked = True
                    Assert.False(form.Laenge.Visible)
                    form.Eckenradius.Text = "7.5" : form.Winkel.Text = "45"
                    form.OK.PerformClick()
                End Using
            End Sub)
        Assert.Equal({"V_Tasche_rund CNC_V_Tasche0Ra7_5ZTi0Zu80We148Vo5 10,20,0 0 15,15"}, Blocks(acad))
    End Sub

    ''' <summary>
    ''' The scripted answers give 12.345 for Länge, the distance 50 from 0,0 to 30,40 for Breite,
    ''' 3.96 for the radius and the 90° angle from 0,0 to 0,10. Each value is rounded to one
    ''' decimal, and the form is visible again afterwards.
    ''' </summary>
    <Fact>
    Sub The_measure_buttons_fill_their_fields_to_one_decimal()
        NewDrawing("12.345", "0,0", "30,40", "0,0", "3.96,0", "0,0", "0,10")
        Using form = ByFormular(Of F_VTasche)()
            form.LaengeMessen.PerformClick()
            form.BreiteMessen.PerformClick()
            form.RadiusMessen.PerformClick()
            form.WinkelMessen1.PerformClick()
            Assert.Equal({"12.3", "50.0", "4.0", "90.0"}, {form.Laenge.Text, form.Breite.Text, form.Eckenradius.Text, form.Winkel.Text})
            Assert.True(form.Visible)
        End Using
    End Sub
End Class
