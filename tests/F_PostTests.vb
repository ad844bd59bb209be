''' <summary>
''' Checks the post-processing: F_Post converts the drawing through the Bpp5 launcher and writes the
''' final program, and Z_Horizontalfräsen.Einlesen turns the converter output tmp.mpr into that
''' program. The full test first draws a panel, a hinge and a comment with the real forms and sets
''' every folder setting before F_Post runs. It then checks the .mpr header, the holes, the fitting
''' and the comment. The Einlesen tests feed hand-written converter lines and check the variable
''' header, the tool numbers, the trimming of BR and the contour marks KO and EE.
''' </summary>
Public Class F_PostTests
    ''' <summary>The folder of the launcher Bpp5.exe, the stand-in for the CAM system's converter.</summary>
    ReadOnly Bpp5Folder As String = IO.Path.GetFullPath(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "../../../../stubs/Bpp5")) & "/"

    Shared Function Lines(ParamArray text As String()) As String
        ' Joining with line feeds lets Assert.Contains check that lines follow one another in the
        ' program.
        Return String.Join(vbLf, text)
    End Function

    <Fact>
    Sub Programm_neu_variable_converts_the_drawing_and_writes_the_final_program()
        ' The points are used up, in order, by the picks of the forms that follow.
        NewDrawing("0,0", "400,560", "", "800,280")
        Using haupt As New F_Haupt
            haupt.Show()
            haupt.Laenge.Text = "800" : haupt.Breite.Text = "560" : haupt.Dicke.Text = "19" : haupt.LaengeR.Text = "100"
            haupt.OK.PerformClick()
        End Using
        Settings.Cad_Cam = NewFolder()
        Using topfband As New F_Topfband
            topfband.Show() : topfband.Blum.Checked = True : topfband.OK.PerformClick()
        End Using
        Using kommentar As New F_Grafischer_Kommentar
            kommentar.Show() : kommentar.Unten.Checked = True : kommentar.OK.PerformClick()
        End Using
        ' Folders with a space, as under the program files folder; no pause after Bpp5.
        Dim cnc = IO.Directory.CreateDirectory(NewFolder() & "CNC Programme").FullName & "/"
        Settings.DXFOrdner = IO.Directory.CreateDirectory(NewFolder() & "DXF Ordner").FullName & "/"
        Settings.CNCProgrammordner = cnc : Settings.DXF_Import = Bpp5Folder
        ' Ausgabeordner points Bpp5 at the CNC folder, and Seite.mpr is read from there below.
        Settings.BPP5_ini = cnc & "Bpp5.ini" : IO.File.WriteAllText(Settings.BPP5_ini, "Ausgabeordner=" & cnc)
        Settings.Werkzeugvar = NewFolder() : Settings.Komponente = NewFolder() : Settings.Dat = NewFolder()
        Settings.WarteZeit = 0
        ' The fitting's data, which has to end up after the final ! of the program.
        IO.File.WriteAllLines(Settings.Dat & "Inserta.dat", {"[K Inserta]", "KM=""Türscharnier"""})

        Using form As New F_Post
            form.Show()
            ' Seite names the program, and Beschlag_einbetten embeds the hinge fitting.
            form.dxfname1.Text = "Seite" : form.Programm_Neu_variable.Checked = True : form.Beschlag_einbetten.Checked = True
            form.Waehlen.PerformClick()
            ' The last step, Process.Start of the program (to open it in the CAM system), throws
            ' Win32Exception under Mono, which hands no document to an opener.
            Dim opened = Record.Exception(Sub() form.OK.PerformClick())
            ' Elsewhere the program may open without error, so an exception is allowed but not
            ' required.
            If opened IsNot Nothing Then Assert.IsType(Of ComponentModel.Win32Exception)(opened)
        End Using
        ' ToList copies the list first, because closing forms changes Application.OpenForms.
        For Each waiting In Application.OpenForms.OfType(Of F_Meldung_Warten)().ToList()
            waiting.Close()
        Next

        Dim mpr = IO.File.ReadAllLines(cnc & "Seite.mpr")
        Dim text = Lines(mpr)
        ' Length 800, width 560 and thickness 19 become the variables l, b and d, and <100 refers
        ' to them; b is trimmed to 560 while l and d keep .000.
        Assert.Contains(Lines("[001", "l=""800.000""", "KM=""Werkstuecklaenge""", "b=""560""", "KM=""Werkstueckbreite""", "d=""19.000""", "KM=""Werkstueckdicke""", "<100", "LA=""l""", "BR=""b""", "DI=""d"""), text)
        ' One block macro in front of the first of the 20 holes (12 dowels, 8 shelf pins).
        Dim first = Array.IndexOf(mpr, "<102")
        ' 12 dowels and 8 shelf pins give 20 hole macros.
        Assert.Equal(20, mpr.Count(Function(l) l = "<102"))
        ' Only one <121 block macro comes before the first hole.
        Assert.Equal({"<121 \Block\"}, mpr.Take(first).Where(Function(l) l.StartsWith("<121")))
        ' The two lines before the first hole name the block and give its count, 20.
        Assert.Equal({"NM=""Bohrungen vertikale""", "DP=""20"""}, mpr.Skip(first - 2).Take(2))
        ' The hinge block: its own block macro, then the embedded fitting.
        Assert.Contains(Lines("DP=""1""", "<139", "EM=""1""", "MNM=""Blum Inserta""", "IN=""Beschlag\Inserta.mpr"""), text)
        ' The grafic comment in front of "!", then the fitting's data from Beschlag_Ein.txt, which is gone.
        Assert.Contains(Lines("NM=""Grafische Kommentare""", "DP=""1""", "<152", "NM=""Unten.ply"""), text)
        Assert.EndsWith(Lines("ENDLOCAL", "!", "[K Inserta]", "KM=""Türscharnier"""), text)
        Assert.False(IO.File.Exists(Settings.Komponente & "Beschlag_Ein.txt"))
    End Sub

    <Fact>
    Sub Programm_neu_saves_the_drawing_for_Bpp5_also_without_a_name()
        Dim doc = NewDrawing()
        doc.ModelSpace.AddCircle({10.0, 10, 0}, 4)
        Dim folder = NewFolder()
        Settings.DXFOrdner = folder : Settings.DXF_Import = Bpp5Folder
        Settings.BPP5_ini = folder & "Bpp5.ini" : IO.File.WriteAllText(Settings.BPP5_ini, "Ausgabeordner=" & folder)
        Using form As New F_Post
            form.Show()
            form.dxfname1.Text = "" : form.Programm_Neu.Checked = True
            form.OK.PerformClick()
        End Using
        ' The circle in the file shows that the drawing itself was saved as tmp.dxf in DXFOrdner,
        ' even with an empty name.
        Assert.Contains("CIRCLE", IO.File.ReadAllText(folder & "tmp.dxf"))
    End Sub

    ''' <summary>Writes tmp.mpr as Bpp5 would and runs Einlesen on it; returns the final program.</summary>
    Shared Function Einlesen(ParamArray tmp As String()) As String()
        ' Each call uses a fresh folder, so output from earlier calls never mixes in.
        Dim folder = NewFolder()
        IO.File.WriteAllLines(folder & "tmp.mpr", tmp)
        Z_Horizontalfräsen.Einlesen(folder & "tmp.mpr", folder & "neu.mpr")
        Return IO.File.ReadAllLines(folder & "neu.mpr")
    End Function

    <Fact>
    Sub Tool_numbers_1_to_5_become_W1_to_W5_and_the_tool_variables_join_the_header()
        NewDrawing()
        Settings.Werkzeugvar = NewFolder()
        ' Each line holds a variable, a number and a comment; they become W1="008" with KM="Bohrer
        ' 8" in the header.
        IO.File.WriteAllLines(Settings.Werkzeugvar & "Werzeugvariable.txt", {"W1 008 Bohrer 8", "W2 120 Saege"})
        ' 18 lines: TNO, T_ and WZ, each with tool numbers 1 to 6.
        Dim tools = From key In {"TNO", "T_", "WZ"} From n In Enumerable.Range(1, 6) Select key & "=""" & n & """"
        Dim mpr = Einlesen({"<100", "LA=""600.000""", "BR=""400.000""", "DI=""19.000"""}.Concat(tools).Concat({"!"}).ToArray())

        ' The first 15 lines are the header that Einlesen builds: the panel sizes as l, b and d,
        ' then the tool variables, then <100 pointing at the variables.
        Assert.Equal({"[001", "l=""600.000""", "KM=""Werkstuecklaenge""", "b=""400""", "KM=""Werkstueckbreite""", "d=""19.000""", "KM=""Werkstueckdicke""",
                      "W1=""008""", "KM=""Bohrer 8""", "W2=""120""", "KM=""Saege""", "<100", "LA=""l""", "BR=""b""", "DI=""d"""}, mpr.Take(15))
        Dim expected = From key In {"TNO", "T_", "WZ"} From n In Enumerable.Range(1, 6) Select key & "=""" & If(n < 6, "W", "") & n & """"
        ' Numbers 1 to 5 become W1 to W5 even though only W1 and W2 are defined; 6 is left as it
        ' is.
        Assert.Equal(expected, mpr.Skip(15).Take(18))
    End Sub

    <Fact>
    Sub Einlesen_trims_BR_only_where_a_point_and_three_zeros_end_it()
        NewDrawing()
        ' Each pair is the BR value given and the value expected; only 400.000 is cut, to 400.
        For Each size In New String()() {({"400.000", "400"}), ({"400.012", "400.012"}), ({"400.120", "400.120"}), ({"400.05", "400.05"}), ({"12", "12"})}
            Dim mpr = Einlesen("<100", "LA=""600.000""", "BR=""" & size(0) & """", "DI=""19.000""", "!")
            Assert.Equal({"l=""600.000""", "b=""" & size(1) & """", "d=""19.000"""}, {mpr(1), mpr(3), mpr(5)})
        Next
    End Sub

    <Fact>
    Sub KO_00_and_the_contour_end_EE_only_in_section_1_and_only_with_a_contour()
        ' Two sections, each with KO=00, followed by the panel sizes; without a contour in the
        ' drawing, the KO lines pass through unchanged.
        Dim tmp = {"]1", "$E0", "KO=00", "$E1", "$E2", "]2", "$E0", "KO=00", "<100", "LA=""600.000""", "BR=""400.000""", "DI=""19.000""", "!"}
        ' Saved so the Finally block can restore the working directory.
        Dim before = Environment.CurrentDirectory
        ' F_Horizontalfraesen writes its template C:\ww4\Horizontal.txt, a plain file name here.
        Environment.CurrentDirectory = NewFolder()
        Try
            ' Two points and the empty input give the contour drawn by OK of F_Horizontalfraesen.
            NewDrawing("0,0", "100,0", "")
            Using form As New F_Horizontalfraesen
                form.Show() : form.X_Plus.Checked = True : form.Polylinie1.Checked = True
                form.OK.PerformClick()
            End Using
            Dim mpr = Einlesen(tmp)
            ' With a contour, KO=00 in section ]1 becomes KO=D2, while section ]2 keeps KO=00.
            Assert.Equal({"]1", "$E0", "KO=D2", "$E1", "$E2", "]2", "$E0", "KO=00"}, mpr.Take(8))
            Assert.Equal({"<133 \Konturfraesen\"}, mpr.Where(Function(l) l.StartsWith("<133")))
            ' The contour block ends with the template's EA="1:0" plus EE="1:2", just before the
            ' final !.
            Assert.Equal({"EA=""1:0""", "EE=""1:2""", "!"}, mpr.Skip(mpr.Length - 3))

            ' A new, empty drawing has no contour, so the same input must pass through without
            ' one.
            NewDrawing()
            mpr = Einlesen(tmp)
            Assert.Equal(tmp.Take(8), mpr.Take(8))
            ' There is no contour block, so the program ends right after the header variables.
            Assert.Equal({"DI=""d""", "!"}, mpr.Skip(mpr.Length - 2))
        Finally
            ' Restored even when an assertion fails, so later tests run in the usual folder.
            Environment.CurrentDirectory = before
        End Try
    End Sub
End Class
