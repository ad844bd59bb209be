''' <summary>
''' Checks the frame form, which draws the outline on the same coded green layer as the workpiece
''' form and inserts a tenon block at the middle of each checked edge. It also writes
''' Zapfenfraesen.txt as a component macro from the values of zb1, zd1, zl1, zr1 and pa1, with st1
''' setting the Stufen count. An error such as an unwritable macro folder is shown as a message,
''' while the outline is still drawn.
''' </summary>
Public Class F_ZargenTests
    ''' <summary>
    ''' The outline spans 10,20 to 510,320. The X tenons sit at Y 20 + 300 / 2 = 170 with scale
    ''' 30,40, and the Y+ tenon sits at X 10 + 500 / 2 = 260 with the scale swapped to 40,30. pa1
    ''' 0.2 is written as .2.
    ''' </summary>
    <Fact>
    Sub OK_draws_the_outline_the_checked_tenons_and_writes_Zapfenfraesen()
        Settings.Cad_Cam = NewFolder() : Settings.Komponente = NewFolder()
        Dim acad = NewDrawing("10,20")
        Using form As New F_Zargen
            form.Show()
            form.Laenge.Text = "500" : form.Breite.Text = "300"
            form.zb1.Text = "40" : form.zd1.Text = "10" : form.zl1.Text = "30" : form.zr1.Text = "5" : form.pa1.Text = "0.2"
            form.Y_Plus.Checked = True
            form.OK.PerformClick()
        End Using

        Dim outline = Drawn(Of AcadPolyline)("CNC_S_19AX0AY0FX0FY0").Single()
        Assert.Equal({10, 20, 0, 510, 20, 0, 510, 320, 0, 10, 320, 0, 10, 20, 0}, outline.Coordinates.Select(Function(v) Math.Round(v, 6)))
        Assert.Equal(AcColor.acGreen, LayerColor(acad, "CNC_S_19AX0AY0FX0FY0"))
        ' X+ and X- (checked by default) and Y+ at the middles of their edges; Y- left out.
        Assert.Equal({"Zapfen_R CNC_Zapfen 510,170,0 0 30,40", "Zapfen_L CNC_Zapfen 10,170,0 0 30,40",
                      "Zapfen_H CNC_Zapfen 260,320,0 0 40,30"}, Blocks(acad))
        Assert.Equal(44, CInt(LayerColor(acad, "CNC_Zapfen")))
        Assert.Equal({"<139 \Komponente\", "XA=""0""", "YA=""0""", "ZA=""0""", "EM=""1""",
                      "VA=""zb 40""", "VA=""zd 10""", "VA=""zl 30""", "VA=""zr 5""", "VA=""Werkzeug 400""",
                      "VA=""Passung .2""", "VA=""Stufen 1""", "VA=""AR 20""", "KAT=""Komponentenmakro""", "MNM=""Zapfenfraesen"""},
                     IO.File.ReadAllLines(Settings.Komponente & "Zapfenfraesen.txt"))
    End Sub

    ''' <summary>
    ''' RohteilY 2.5 alone brings in RX0RY2_5RZ0. With no edge checked no block is inserted, and an
    ''' unchecked st1 writes Stufen 0.
    ''' </summary>
    <Fact>
    Sub A_raw_part_offset_in_Y_alone_names_all_three_and_no_tenon_leaves_only_the_outline()
        Settings.Komponente = NewFolder()
        Dim acad = NewDrawing("0,0")
        Using form As New F_Zargen
            form.Show()
            form.Laenge.Text = "500" : form.Breite.Text = "300" : form.RohteilY.Text = "2.5"
            form.X_Plus.Checked = False : form.X_Minus.Checked = False : form.st1.Checked = False
            form.OK.PerformClick()
        End Using
        Assert.Single(Drawn(Of AcadPolyline)("CNC_S_19AX0AY0FX0FY0RX0RY2_5RZ0"))
        Assert.Empty(Blocks(acad))
        Assert.Contains("VA=""Stufen 0""", IO.File.ReadAllLines(Settings.Komponente & "Zapfenfraesen.txt"))
    End Sub

    ''' <summary>
    ''' An empty Länge gives a zero-width outline from 0,0 to 0,300.5, and the single message comes
    ''' from writing into the missing folder.
    ''' </summary>
    <Fact>
    Sub An_empty_length_is_0_a_point_is_the_decimal_mark_under_German_settings_and_an_error_is_shown()
        Settings.Komponente = NewFolder() & "fehlt/"
        NewDrawing("0,0")
        Dim shown As List(Of String) = Nothing
        German(
            Sub()
                shown = Messages(
                    Sub()
                        Using form As New F_Zargen
                            form.Show()
                            form.Laenge.Text = "" : form.Breite.Text = "300.5"
                            form.OK.PerformClick()
                        End Using
                    End Sub)
            End Sub)
        Dim outline = Drawn(Of AcadPolyline)("CNC_S_19AX0AY0FX0FY0").Single()
        Assert.Equal({0, 0, 0, 0, 0, 0, 0, 300.5, 0, 0, 300.5, 0, 0, 0, 0}, outline.Coordinates.Select(Function(v) Math.Round(v, 6)))
        ' Zapfenfraesen.txt cannot be written into the missing folder.
        Assert.StartsWith("Fehler aufgetreten:", shown.Single())
    End Sub
End Class
