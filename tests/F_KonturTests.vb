''' <summary>
''' Checks F_Kontur, which builds a layer name from its fields and makes that layer current with a
''' colour and, when Settings.Fraeslinieverwenden is on, a milling linetype for the side. OK then
''' lets a contour be drawn, and Ändern moves picked objects onto the layer. A 3D polyline takes an
''' FZ layer instead of FK, and an existing layer is given its colour and linetype again. Dispose
''' puts back the Fraeslinieverwenden value read when the instance was created.
''' </summary>
Public Class F_KonturTests
    Implements IDisposable
    Private ReadOnly Fraeslinie As Boolean = Settings.Fraeslinieverwenden

    Sub Dispose() Implements IDisposable.Dispose
        Settings.Fraeslinieverwenden = Fraeslinie
    End Sub

    <Fact>
    Sub OK_makes_the_coded_layer_with_colour_and_milling_linetype_current_and_draws_on_it()
        Settings.Fraeslinieverwenden = True
        Dim doc = NewDrawing("0,0", "0,200", "")
        Using form = ByFormular(Of F_Kontur)()
            form.CNCZAchse.Text = "-5" : form.WerkzeugKontur.Text = "148" : form.CNCFliegend.Checked = True
            form.CNCAbstand.Text = "2"
            form.OK.PerformClick()
        End Using

        ' Rechts, Zustellungen 0, Z-Start 40 and approach/exit from above (9, colour 91) as given.
        Dim layer = doc.Layers.Item("CNC_FK-5We148Vo5Fl1Zu0ZSt40Ab2AA9R")
        ' Colour 91 goes with approach and exit from above (AA9); the name reads ZAchse -5, tool
        ' 148, feed 5, Fl1 for Fliegend, Ab2 for Abstand 2 and R for the side.
        Assert.Equal(91, CInt(layer.color))
        Assert.Equal("CNCFraesen_R", layer.Linetype)
        Assert.Same(layer, doc.ActiveLayer)
        ' The three queued inputs give a two-point polyline, 0,0 and 0,200, ended by the empty
        ' input.
        Assert.Equal({0.0, 0, 0, 200}, Drawn(Of AcadLWPolyline)(layer.Name).Single().Coordinates)
    End Sub

    <Fact>
    Sub A_3D_polyline_takes_the_FZ_layer_and_an_existing_layer_is_set_anew()
        Settings.Fraeslinieverwenden = False
        Dim doc = NewDrawing()
        ' Created beforehand with exactly the name OK will build, so the assertions show this same
        ' layer is reused and reset.
        Dim old = doc.Layers.Add("CNC_FZ@0We148Vo5St1Zu3ZSt40AA2N")
        old.Linetype = "CNCFraesen"
        Dim echo As String
        Using form = ByFormular(Of F_Kontur)()
            form.WerkzeugKontur.Text = "148" : form.CNCStufen.Checked = True : form.CNCZustellungen.Text = "3"
            form.TanAnfahren.Checked = True : form.SeiAbfahren.Checked = True
            ' Mitte sets the Abstand back to 0, so it drops out of the name.
            form.CNCAbstand.Text = "3" : form.Mitte.Checked = True
            form.dpolylinie1.Checked = True
            echo = CommandEcho(AddressOf form.OK.PerformClick)
        End Using

        ' The echo shows that OK sent the 3D polyline command instead of drawing a polyline.
        Assert.Contains("Befehl: _3dpoly", echo)
        Assert.Same(old, doc.ActiveLayer)
        ' Tangential approach and side exit give AA2 and colour 21; with Fraeslinieverwenden off,
        ' the linetype becomes CONTINUOUS.
        Assert.Equal(21, CInt(old.color))
        Assert.Equal("CONTINUOUS", old.Linetype)
    End Sub

    <Fact>
    Sub Aendern_moves_the_picked_objects_onto_the_coded_layer()
        Settings.Fraeslinieverwenden = True
        Dim doc = NewDrawing()
        Dim picked = doc.ModelSpace.AddCircle(New Double() {10, 10, 0}, 5)
        Dim other = doc.ModelSpace.AddCircle(New Double() {50, 10, 0}, 5)
        Pick(picked)
        Using form = ByFormular(Of F_Kontur)()
            form.WerkzeugKontur.Text = "148" : form.Links.Checked = True
            form.Ändern.PerformClick()
        End Using

        ' Only the picked circle moves; Links ends the name with L and, with Fraeslinieverwenden
        ' on, gives the layer the CNCFraesen_L linetype.
        Assert.Equal("CNC_FK0We148Vo5Zu0ZSt40AA9L", picked.Layer)
        Assert.Equal("0", other.Layer)
        Assert.Equal("CNCFraesen_L", doc.Layers.Item(picked.Layer).Linetype)
    End Sub

    <Fact>
    Sub An_empty_or_lone_minus_offset_leaves_Ab_out_in_OK_and_Aendern()
        Settings.Fraeslinieverwenden = False
        Dim doc = NewDrawing("")
        Dim picked = doc.ModelSpace.AddCircle(New Double() {10, 10, 0}, 5)
        Using form = ByFormular(Of F_Kontur)()
            form.WerkzeugKontur.Text = "148" : form.Links.Checked = True : form.CNCAbstand.Text = ""
            form.OK.PerformClick()
            ' The empty input cancels the pick, but OK still makes the layer current, and the
            ' empty Abstand leaves no Ab part.
            Assert.Equal("CNC_FK0We148Vo5Zu0ZSt40AA9L", doc.ActiveLayer.Name)
            Pick(picked)
            ' OK hid the form, so it is shown again before Ändern.
            form.Show()
            form.CNCAbstand.Text = "-"
            form.Ändern.PerformClick()
        End Using
        ' A lone minus counts like an empty Abstand, so Ändern builds the same name without Ab.
        Assert.Equal("CNC_FK0We148Vo5Zu0ZSt40AA9L", picked.Layer)
    End Sub
End Class
