''' <summary>
''' Checks F_Horizontalfraesen. OK and Ändern both write the contour template Vorlage; OK then makes
''' CNC_KONTUR current and lets a polyline be drawn, while Ändern moves the picked objects onto
''' CNC_Kontur. Each test changes Settings.Fraeslinieverwenden, which selects the milling linetype,
''' so Dispose puts back the value read at construction and deletes the template.
''' </summary>
Public Class F_HorizontalfraesenTests
    Implements IDisposable
    Private Const Vorlage = "C:\ww4\Horizontal.txt"
    ''' <summary>
    ''' Read when the test class instance is created, before any test changes it.
    ''' </summary>
    Private ReadOnly Fraeslinie As Boolean = Settings.Fraeslinieverwenden

    Sub Dispose() Implements IDisposable.Dispose
        Settings.Fraeslinieverwenden = Fraeslinie
        IO.File.Delete(Vorlage)
    End Sub

    <Fact>
    Sub OK_writes_the_contour_template_and_draws_on_CNC_KONTUR()
        Settings.Fraeslinieverwenden = True
        Dim doc = NewDrawing("0,0", "0,30", "")
        Using form As New F_Horizontalfraesen
            form.Show()
            form.Links.Checked = True : form.CNCAbstand.Text = "2" : form.CNCZAchse.Text = "-10" : form.CNCFliegend.Checked = True
            form.TanAnfahren.Checked = True : form.SeiAbfahren.Checked = True
            form.CNCWerkzeug.Text = "401" : form.CNCVorschub.Text = "4"
            form.OK.PerformClick()
        End Using

        ' Links gives RK="WRKL" and Fliegend gives EM="1"; the Abstand, ZAchse, tool and feed
        ' fields appear as AB, ZM, TNO and F_, and TAN and SEI_AB come from the approach and exit
        ' options.
        Assert.Equal({"<133 \Konturfraesen\", "MDA=""TAN""", "MDE=""SEI_AB""", "RK=""WRKL""", "EM=""1""", "RI=""1""",
                      "TNO=""401""", "F_=""4""", "AB=""2""", "ZM=""-10""", "EA=""1:0"""}, IO.File.ReadAllLines(Vorlage))
        Dim layer = doc.Layers.Item("CNC_KONTUR")
        Assert.Equal(133, CInt(layer.color))
        ' With Fraeslinieverwenden on and Links chosen, the linetype is CNCFraesen_L.
        Assert.Equal("CNCFraesen_L", layer.Linetype)
        Assert.Same(layer, doc.ActiveLayer)
        Assert.Equal({0.0, 0, 0, 30}, Drawn(Of AcadLWPolyline)(layer.Name).Single().Coordinates)
    End Sub

    <Fact>
    Sub Aendern_writes_the_template_sets_an_existing_CNC_Kontur_anew_and_moves_the_picked_objects()
        Settings.Fraeslinieverwenden = False
        Dim doc = NewDrawing()
        Dim layer = doc.Layers.Add("CNC_Kontur")
        layer.color = AcColor.acBlue : layer.Linetype = "CNCFraesen"
        Dim picked = doc.ModelSpace.AddCircle(New Double() {10, 10, 0}, 5)
        Dim other = doc.ModelSpace.AddCircle(New Double() {50, 10, 0}, 5)
        Pick(picked)
        Using form As New F_Horizontalfraesen
            form.Show()
            form.Ändern.PerformClick()
        End Using

        ' Without Links the template holds RK="NOWRK".
        Assert.Contains("RK=""NOWRK""", IO.File.ReadAllLines(Vorlage))
        Assert.Equal("CNC_Kontur", picked.Layer)
        Assert.Equal("0", other.Layer)
        Assert.Equal(133, CInt(layer.color))
        ' The layer's earlier blue colour and CNCFraesen linetype are replaced with colour 133 and
        ' CONTINUOUS, since the milling linetype is off.
        Assert.Equal("CONTINUOUS", layer.Linetype)
    End Sub
End Class
