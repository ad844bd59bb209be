''' <summary>
''' Checks F_FTasche, which builds a pocket layer name from the depth, tool and feed fields, makes
''' that layer current and draws a polyline through the picked points on it. Ändern instead moves
''' the picked objects onto that layer. The tests read the name back to see which fields are kept,
''' kept as 0 or left out.
''' </summary>
Public Class F_FTascheTests
    <Fact>
    Sub OK_makes_the_coded_pocket_layer_current_and_draws_the_outline_on_it()
        ' Three points and a cancelling empty pick give one polyline with three vertices.
        Dim doc = NewDrawing("0,0", "200,0", "200,100", "")
        Using form = ByFormular(Of F_FTasche)()
            form.Tiefe.Text = "10" : form.WerkzeugFreiform.Text = "148" : form.Abstand.Text = "2" : form.Anfahrabstand.Text = "1"
            form.Zustelltiefe.Text = "5" : form.CheckBox_Z_Start.Checked = True : form.ZStart.Text = "20"
            form.OK.PerformClick()
        End Using

        ' Vorschub 5, XY-Zustellung 80 and Vorschub Z-Zustellung 2 as given.
        Dim layer = doc.Layers.Item("CNC_F_Tasche_10We148Vo5Ab2An1Zu5XYZu80VoZu2ZSt20")
        Assert.Equal(133, CInt(layer.color))
        Assert.Same(layer, doc.ActiveLayer)
        Assert.Equal({0.0, 0, 200, 0, 200, 100}, Drawn(Of AcadLWPolyline)(layer.Name).Single().Coordinates)
    End Sub

    <Fact>
    Sub Zu_and_XYZu_stay_at_0_the_others_drop_out_and_Ellipse_sends_its_command()
        Dim doc = NewDrawing()
        Dim echo As String
        Using form = ByFormular(Of F_FTasche)()
            ' Anfahrabstand 0 and VorschubZustellung 0 drop An and VoZu from the name, while
            ' XYZustellung 0 still writes XYZu0. No Ab part appears either.
            form.Tiefe.Text = "10" : form.WerkzeugFreiform.Text = "148" : form.Anfahrabstand.Text = "0"
            form.XYZustellung.Text = "0" : form.VorschubZustellung.Text = "0"
            ' Unchecking Z-Start sets it back to 0.
            form.CheckBox_Z_Start.Checked = True : form.ZStart.Text = "20" : form.CheckBox_Z_Start.Checked = False
            form.Ellipse.Checked = True
            ' CommandEcho captures the command-line text that the click produces.
            echo = CommandEcho(AddressOf form.OK.PerformClick)
        End Using

        Assert.Contains("Befehl: _Ellipse", echo)
        Assert.Equal("CNC_F_Tasche_10We148Vo5Zu0XYZu0", doc.ActiveLayer.Name)
    End Sub

    <Fact>
    Sub Aendern_moves_the_picked_objects_and_an_existing_layer_keeps_its_colour()
        Dim doc = NewDrawing()
        ' The layer already exists in cyan, so Ändern must reuse it without recolouring it.
        Dim layer = doc.Layers.Add("CNC_F_Tasche_10We148Vo5Zu0XYZu80VoZu2")
        layer.color = AcColor.acCyan
        Dim picked = doc.ModelSpace.AddCircle(New Double() {10, 10, 0}, 5)
        Dim other = doc.ModelSpace.AddCircle(New Double() {50, 10, 0}, 5)
        ' Only the first circle is picked, so the second must stay on layer 0. Unlike with OK, the
        ' current layer also stays 0.
        Pick(picked)
        Using form = ByFormular(Of F_FTasche)()
            form.Tiefe.Text = "10" : form.WerkzeugFreiform.Text = "148" : form.Anfahrabstand.Text = "0"
            form.Ändern.PerformClick()
        End Using

        Assert.Equal(layer.Name, picked.Layer)
        Assert.Equal("0", other.Layer)
        Assert.Equal(AcColor.acCyan, layer.color)
        Assert.Equal("0", doc.ActiveLayer.Name)
    End Sub

    <Fact>
    Sub Empty_fields_count_as_0_in_OK_and_Aendern()
        Dim doc = NewDrawing("")
        Dim picked = doc.ModelSpace.AddCircle(New Double() {10, 10, 0}, 5)
        Using form = ByFormular(Of F_FTasche)()
            form.Tiefe.Text = "10" : form.WerkzeugFreiform.Text = "148"
            ' The emptied fields give Zu0 and no Ab, An or VoZu part, the same result as entering
            ' 0.
            form.Abstand.Text = "" : form.Anfahrabstand.Text = "" : form.Zustelltiefe.Text = "" : form.VorschubZustellung.Text = ""
            form.OK.PerformClick()
            Assert.Equal("CNC_F_Tasche_10We148Vo5Zu0XYZu80", doc.ActiveLayer.Name)
            Pick(picked)
            ' The form is shown again before Ändern, which then puts the picked circle on the same
            ' layer name that OK made current.
            form.Show()
            form.Ändern.PerformClick()
        End Using
        Assert.Equal("CNC_F_Tasche_10We148Vo5Zu0XYZu80", picked.Layer)
    End Sub
End Class
