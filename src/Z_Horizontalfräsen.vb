' Turns an intermediate machining text file into the finished program file. Einlesen scans the
' file for length, width and thickness and then calls Schreiben. Schreiben reads the file in two
' passes over one reader. The first pass copies lines up to the first line starting with <100 and
' counts $E lines in the ]1 section. The second pass inserts a [001 variable header, sub-macros,
' block macro headers, graphic comments and the contour template, and maps tool numbers. At the
' end it appends component .dat files chosen by the same layer and block queries and copies
' Beschlag_Ein.txt. Horizontalfräsen has to write C:\ww4\Horizontal.txt first whenever the
' CNC_Kontur query is positive, because Schreiben opens that file without a guard.
Imports System.IO
Module Z_Horizontalfräsen
    ''' <summary>
    ''' Writes the contour-milling template with FileMode.Create, so an existing
    ''' C:\ww4\Horizontal.txt is replaced on each call. Each value from Z_Konstante is wrapped in
    ''' quotes, so an MDA value of X is written as MDA="X". Schreiben later copies this file
    ''' verbatim in front of a ! line.
    ''' </summary>
    Function Horizontalfräsen()
        'HorizontalFräsen Vorlage schreiben in C:\ww4
        Dim Horizontal As New IO.FileStream("C:\ww4\Horizontal.txt", IO.FileMode.Create)
        Dim HorizontalWriter As New StreamWriter(Horizontal, System.Text.Encoding.Default)
        HorizontalWriter.WriteLine("<133 \Konturfraesen\")
        HorizontalWriter.WriteLine("MDA=" & """" & Z_Konstante.MDA & """")
        HorizontalWriter.WriteLine("MDE=" & """" & Z_Konstante.MDE & """")
        HorizontalWriter.WriteLine("RK=" & """" & Z_Konstante.RK & """")
        HorizontalWriter.WriteLine("EM=" & """" & Z_Konstante.EM & """")
        HorizontalWriter.WriteLine("RI=""1""")
        ' The key names differ from the constant names here: TNO takes Z_Konstante.WE and F_ takes
        ' Z_Konstante.VO.
        HorizontalWriter.WriteLine("TNO=" & """" & Z_Konstante.WE & """")
        HorizontalWriter.WriteLine("F_=" & """" & Z_Konstante.VO & """")
        HorizontalWriter.WriteLine("AB=" & """" & Z_Konstante.AB & """")
        HorizontalWriter.WriteLine("ZM=" & """" & Z_Konstante.ZM & """")
        HorizontalWriter.WriteLine("EA=""1:0""")
        ' Close flushes the writer and releases the file, which Schreiben later opens again with
        ' FileMode.Open to copy the template.
        HorizontalWriter.Close()

        ' Every path returns the empty string, so callers get no status back.
        Return ""
    End Function
    ''' <summary>
    ''' Reads TempFile only up to the first DI= line, so any LA=, BR= or DI= lines after it are
    ''' never seen. If several LA= or BR= lines come before DI=, the last one wins. If there is no
    ''' DI= line, the whole file is read.
    ''' </summary>
    Function Einlesen(ByVal TempFile, ByVal FileName)
        Dim TempFileStream As New FileStream(TempFile, FileMode.Open)
        Dim TempFileStreamReader As New StreamReader(TempFileStream, System.Text.Encoding.Default)
        Dim ReadLine As String
        While TempFileStreamReader.Peek() <> -1

            ReadLine = TempFileStreamReader.ReadLine()

            If Left(ReadLine, 3) = "LA=" Then 'Länge
                ' Mid from position 5 for Len - 5 characters drops the three-character key and the
                ' quotes around the value. LA="800" has length 8, so Mid(...,5,3) gives 800. A
                ' line shorter than five characters passes a negative length to Mid, which raises
                ' ArgumentException.
                Länge = Mid(ReadLine, 5, Len(ReadLine) - 5)

            ElseIf Left(ReadLine, 3) = "BR=" Then 'Breite
                Breite = Mid(ReadLine, 5, Len(ReadLine) - 5)
                ' Left with a negative length raises ArgumentException. Requiring more than two
                ' characters keeps Len - 3 at zero or above before the point test runs.
                If Len(Breite) > 2 Then
                    ' With a point fourth from the end and only zeros after it, everything from the
                    ' point on is cut, so "400.000" becomes "400", while "400.012" and "400.05"
                    ' stay. Länge and Dicke are never trimmed this way.
                    If Right(Left(Breite, Len(Breite) - 3), 1) = "." _
                        AndAlso Right(Breite, 3) = "000" Then
                        Breite = Left(Breite, Len(Breite) - 4)
                    End If
                End If

            ElseIf Left(ReadLine, 3) = "DI=" Then 'Dicke
                Dicke = Mid(ReadLine, 5, Len(ReadLine) - 5)
                ' Leaving at DI= assumes the LA= and BR= lines come before it; one that comes
                ' after is not read.
                Exit While
            End If
        End While
        ' The reader must be closed before Schreiben opens TempFile again. FileStream(path,
        ' FileMode) opens with read-write access and FileShare.Read, so a second open of the same
        ' file would fail with IOException.
        TempFileStreamReader.Close()

        ' Schreiben uses the values stored above in Länge, Breite and Dicke when it writes the
        ' [001 header.
        Schreiben(TempFile, FileName)

        Return ""
    End Function

    ''' <summary>
    ''' Calls Bearbeitung_Zaehler with TempFile before opening it, then copies TempFile to FileName
    ''' in two loops over the same reader. After the input is used up it appends components, and it
    ''' closes the output only at the very end.
    ''' </summary>
    Function Schreiben(ByVal TempFile, ByVal FileName)
        Bearbeitung_Zaehler(TempFile)
        Dim ReadModus As String = ""
        ' These flags start as False by default, like the three initialised above. Each becomes
        ' True once its block macro header has been written, so every header appears at most once
        ' per call.
        Dim Bandauszug As Boolean
        Dim PolyZug As Boolean
        Dim Taschen_Ve As Boolean = False
        Dim Bohrungen_Ve As Boolean = False
        Dim Fräsbearbeitung As Boolean = False
        Dim Sägebearbeitung As Boolean
        Dim Taschen_Ho As Boolean
        Dim Bohrungen_Ho As Boolean
        Dim Freiform_Ta As Boolean
        ' Dim_Read is a Double used as a flag. It is 1 until the first DI= line after <100 is
        ' rewritten, then 0.
        Dim Dim_Read As Double = 1
        ' Counts $E lines in the ]1 section before <100. The contour template is later closed with
        ' EE="1:" followed by this count minus one.
        Dim Kontur_Zaehler As Double = 0

        Dim TempFileStream As New FileStream(TempFile, FileMode.Open)
        Dim TempFileStreamReader As New StreamReader(TempFileStream, System.Text.Encoding.Default)

        ' FileMode.Create replaces any existing output file with this name.
        Dim HorizFileStream As New FileStream(FileName, FileMode.Create)
        Dim HorizFileWriter As New StreamWriter(HorizFileStream, System.Text.Encoding.Default)
        Dim ReadLine As String
        While TempFileStreamReader.Peek() <> -1
            ReadLine = TempFileStreamReader.ReadLine()
            ' ReadModus holds the most recent line starting with ]. A ]1 line switches on the ]1
            ' rules below until another ] line appears.
            If Left(ReadLine, 1) = "]" Then
                ReadModus = ReadLine
            End If
            ' Example: a ]1 line followed by three lines starting with $E raises Kontur_Zaehler to
            ' 3. $E lines after <100 are not counted.
            If Left(ReadLine, 2) = "$E" And ReadModus = "]1" Then
                Kontur_Zaehler += 1
            End If
            ' The <100 line is not written here; it stays in ReadLine and the second loop handles
            ' it first. If no <100 line exists, this loop ends at end of file, and the second loop
            ' handles the last line, already copied, once more.
            If Left(ReadLine, 4) = "<100" Then

                Exit While
            ElseIf ReadLine = "KO=00" And ReadModus = "]1" _
                    And LayerAbfrage("CNC_Kontur") > 0 Then
                ' Reached only for the exact line KO=00, without quotes, in the ]1 section while
                ' the CNC_Kontur query is positive. Because And does not short-circuit,
                ' LayerAbfrage runs for every line that reaches this test.
                HorizFileWriter.WriteLine("KO=" & Ebene)

            Else
                HorizFileWriter.WriteLine(ReadLine)
            End If
        End While

        ' The loop handles ReadLine before reading the next line. So the <100 line left by the
        ' first loop comes first, and the file's last line is still handled before Peek returns -1
        ' at the bottom.
        While True

            If Left(ReadLine, 4) = "<100" Then 'Kopfdaten + Grafik bei Bedarf
                ' At <100 the [001 variable section comes first, then the optional sub-macros, and
                ' only then the <100 line itself, so all of them precede the <100 block.
                HorizFileWriter.WriteLine("[001")
                ' l, b and d carry the dimensions from Einlesen. The first LA=, BR= and DI= lines
                ' later on are rewritten to refer to these names.
                HorizFileWriter.WriteLine("l=" & """" & Länge & """")
                HorizFileWriter.WriteLine("KM=""Werkstuecklaenge""")
                HorizFileWriter.WriteLine("b=" & """" & Breite & """")
                HorizFileWriter.WriteLine("KM=""Werkstueckbreite""")
                HorizFileWriter.WriteLine("d=" & """" & Dicke & """")
                HorizFileWriter.WriteLine("KM=""Werkstueckdicke""")
                ' Any exception here, such as a missing Werzeugvariable.txt, is swallowed, and the
                ' header continues without tool variables.
                Try
                    Dim Werkzeugfile As New FileStream(My.Settings.Werkzeugvar & "Werzeugvariable.txt", FileMode.Open)
                    Dim WerkzeugfileReader As New StreamReader(Werkzeugfile, System.Text.Encoding.Default)
                    While WerkzeugfileReader.Peek() <> -1
                        Dim Werkzeugwertwrite As Object
                        Werkzeugwertwrite = WerkzeugfileReader.ReadLine
                        ' Each line is cut by position: characters 1 to 2 become the name, 4 to 6
                        ' the value, and 8 onwards the KM comment, while characters 3 and 7 are
                        ' skipped. For example, ab 012 text gives ab="012" and KM="text".
                        Dim Werkzeugvarwrite As String = Left(Werkzeugwertwrite, 2)
                        Dim Ziffernwrite As String = Mid(Werkzeugwertwrite, 4, 3)
                        Dim KMwrite As String = Mid(Werkzeugwertwrite, 8)
                        HorizFileWriter.WriteLine(Werkzeugvarwrite & "=" & Chr(34) & Ziffernwrite & Chr(34))
                        HorizFileWriter.WriteLine("KM=" & Chr(34) & KMwrite & Chr(34))
                    End While
                    WerkzeugfileReader.Close()
                Catch
                End Try
                ' An empty Then followed by an Else works as a negated test: the sub-macro is
                ' written only when the query result is not zero. The same pattern is used for
                ' every layer and block query below.
                If LayerAbfrage("CNC_Formatieren") = 0 Then
                Else
                    Format_T(HorizFileWriter)
                End If


                ' Each Zapfen side found by Blockabfrage adds its own sub-macro with its own .mpr
                ' path. Several sides give several sub-macros, in the order R, L, H, V.
                If Blockabfrage("Zapfen_R") = 0 Then
                Else
                    Zapfen(HorizFileWriter, "CadCam/Zapfen_R.mpr")
                End If
                If Blockabfrage("Zapfen_L") = 0 Then
                Else
                    Zapfen(HorizFileWriter, "CadCam/Zapfen_L.mpr")
                End If
                If Blockabfrage("Zapfen_H") = 0 Then
                Else
                    Zapfen(HorizFileWriter, "CadCam/Zapfen_H.mpr")
                End If
                If Blockabfrage("Zapfen_V") = 0 Then
                Else
                    Zapfen(HorizFileWriter, "CadCam/Zapfen_V.mpr")
                End If

                ' The plus-side falz sub-macros end with KO="00" and the minus sides with KO="02".
                ' Each reads its own text file from the Komponente folder.
                If LayerAbfrage("CNC_RW_Falz_X+") = 0 Then
                Else
                    Dim Komponente_Select As String = My.Settings.Komponente & "RWfalz_X_plus.txt"
                    RWFalz(HorizFileWriter, Komponente_Select, "KO=""00""", "CadCam/RWfalz_X_plus.mpr")
                End If
                If LayerAbfrage("CNC_RW_Falz_X-") = 0 Then
                Else
                    Dim Komponente_Select As String = My.Settings.Komponente & "RWfalz_X_minus.txt"
                    RWFalz(HorizFileWriter, Komponente_Select, "KO=""02""", "CadCam/RWfalz_X_minus.mpr")
                End If
                If LayerAbfrage("CNC_RW_Falz_Y+") = 0 Then
                Else
                    Dim Komponente_Select As String = My.Settings.Komponente & "RWfalz_Y_plus.txt"
                    RWFalz(HorizFileWriter, Komponente_Select, "KO=""00""", "CadCam/RWfalz_Y_plus.mpr")
                End If
                If LayerAbfrage("CNC_RW_Falz_Y-") = 0 Then
                Else
                    Dim Komponente_Select As String = My.Settings.Komponente & "RWfalz_Y_minus.txt"
                    RWFalz(HorizFileWriter, Komponente_Select, "KO=""02""", "CadCam/RWfalz_Y_minus.mpr")
                End If
                ' Writes the <100 line itself, after everything inserted above.
                HorizFileWriter.WriteLine(ReadLine)

            ElseIf Left(ReadLine, 3) = "LA=" And Dim_Read = 1 Then
                ' Only the first LA=, BR= and DI= after the header are replaced with the names l,
                ' b and d. Dim_Read drops to 0 at DI=, so any later LA=, BR= or DI= line is copied
                ' unchanged.
                HorizFileWriter.WriteLine("LA=" & """l""")

            ElseIf Left(ReadLine, 3) = "BR=" And Dim_Read = 1 Then
                HorizFileWriter.WriteLine("BR=" & """b""")

            ElseIf Left(ReadLine, 3) = "DI=" And Dim_Read = 1 Then
                HorizFileWriter.WriteLine("DI=" & """d""")
                Dim_Read = 0
            ElseIf ReadLine = "<102" _
                    And Bohrungen_Ve = False _
                    And BlockBohrungVe = True Then
                ' The first <102 line gets a block macro header right before it when
                ' BlockBohrungVe is True. The flag set below stops a second header, and later <102
                ' lines fall through to the plain copy. The branches for <105, <112, <103, <139,
                ' <123, <109, <181 and <119 follow the same pattern, each with its own flag,
                ' counter and name.
                Blockmakro(HorizFileWriter, Bohrzaehler, "Bohrungen vertikale")
                HorizFileWriter.WriteLine(ReadLine)

                Bohrungen_Ve = True
            ElseIf ReadLine = "<105" _
                    And Fräsbearbeitung = False _
                    And BlockFraesBe = True Then
                Blockmakro(HorizFileWriter, Fraeszaehler, "Fraesbearbeitungen")
                HorizFileWriter.WriteLine(ReadLine)

                Fräsbearbeitung = True
            ElseIf ReadLine = "<112" _
                    And Taschen_Ve = False _
                    And BlockTaschenVe = True Then
                Blockmakro(HorizFileWriter, Taschenzaehler, "Taschen vertikale")
                HorizFileWriter.WriteLine(ReadLine)

                Taschen_Ve = True
            ElseIf ReadLine = "<103" _
                    And Bohrungen_Ho = False _
                    And BlockBohrungHo = True Then
                Blockmakro(HorizFileWriter, BohrHoZaehler, "Bohrungen horizontale")
                HorizFileWriter.WriteLine(ReadLine)

                Bohrungen_Ho = True
            ElseIf ReadLine = "<139" _
                    And Bandauszug = False _
                    And BlockBandAuszug = True Then
                Blockmakro(HorizFileWriter, BandAuszugZaehler, "Baender Auszuege")
                HorizFileWriter.WriteLine(ReadLine)

                Bandauszug = True

            ElseIf ReadLine = "<123" _
                    And Taschen_Ho = False _
                    And BlockTaschenHo = True Then
                Blockmakro(HorizFileWriter, TaschenHoZaehler, "Taschen horizontale")
                HorizFileWriter.WriteLine(ReadLine)

                Taschen_Ho = True

            ElseIf ReadLine = "<109" _
                    And Sägebearbeitung = False _
                    And BlockSaege = True Then
                Blockmakro(HorizFileWriter, SaegeZaehler, "Saegebearbeitungen")
                HorizFileWriter.WriteLine(ReadLine)

                Sägebearbeitung = True

            ElseIf ReadLine = "<181" _
                    And Freiform_Ta = False _
                    And BlocktaschenFr = True Then
                Blockmakro(HorizFileWriter, TaschenFrZaehler, "Freiformtaschen")
                HorizFileWriter.WriteLine(ReadLine)

                Freiform_Ta = True

            ElseIf ReadLine = "<119" _
                    And PolyZug = False _
                    And BlockPolygon = True Then
                Blockmakro(HorizFileWriter, PolygonzugZaehler, "Polygonzuege")
                HorizFileWriter.WriteLine(ReadLine)

                PolyZug = True

            ElseIf ReadLine = "IN=""Beschlag\Kreuzmontageplatte.mpr""" _
                    And Beschlag_Komponente_einbetten = True Then
                ' When Beschlag_Komponente_einbetten is set, each IN line for a listed fitting
                ' gets EM="1" and an MNM name written before it. Beschlag_einbetten is then called
                ' with the matching .dat name. When the setting is False, these lines reach the
                ' final Else and are copied unchanged.
                HorizFileWriter.WriteLine("EM=""1""")
                HorizFileWriter.WriteLine("MNM=""Kreuzmontageplatte""")
                HorizFileWriter.WriteLine("IN=""Beschlag\Kreuzmontageplatte.mpr""")
                Beschlag_einbetten("Kreuzmontageplatte.dat")

            ElseIf ReadLine = "IN=""Beschlag\Montageplatte_gerade.mpr""" _
                    And Beschlag_Komponente_einbetten = True Then
                HorizFileWriter.WriteLine("EM=""1""")
                HorizFileWriter.WriteLine("MNM=""Montageplatte gerade""")
                HorizFileWriter.WriteLine("IN=""Beschlag\Montageplatte_gerade.mpr""")
                Beschlag_einbetten("Montageplatte_gerade.dat")

            ElseIf ReadLine = "IN=""Beschlag\Schrankverbinder.mpr""" _
                    And Beschlag_Komponente_einbetten = True Then
                HorizFileWriter.WriteLine("EM=""1""")
                HorizFileWriter.WriteLine("MNM=""Schrankverbinder""")
                HorizFileWriter.WriteLine("IN=""Beschlag\Schrankverbinder.mpr""")
                Beschlag_einbetten("Schrankverbinder.dat")

            ElseIf ReadLine = "IN=""Beschlag\Tandem.mpr""" _
                    And Beschlag_Komponente_einbetten = True Then
                HorizFileWriter.WriteLine("EM=""1""")
                HorizFileWriter.WriteLine("MNM=""Blum Movento""")
                HorizFileWriter.WriteLine("IN=""Beschlag\Tandem.mpr""")
                Beschlag_einbetten("Tandem.dat")

            ElseIf ReadLine = "IN=""Beschlag\Inserta.mpr""" _
                    And Beschlag_Komponente_einbetten = True Then
                HorizFileWriter.WriteLine("EM=""1""")
                HorizFileWriter.WriteLine("MNM=""Blum Inserta""")
                HorizFileWriter.WriteLine("IN=""Beschlag\Inserta.mpr""")
                Beschlag_einbetten("Inserta.dat")

            ElseIf ReadLine = "IN=""Beschlag\Grass.mpr""" _
                    And Beschlag_Komponente_einbetten = True Then
                HorizFileWriter.WriteLine("EM=""1""")
                HorizFileWriter.WriteLine("MNM=""Grass Topfband""")
                HorizFileWriter.WriteLine("IN=""Beschlag\Grass.mpr""")
                Beschlag_einbetten("Grass.dat")

            ElseIf ReadLine = "TNO=""1""" Then
                ' Tool numbers 1 to 5 in TNO, T_ and WZ lines become W1 to W5. Any other value,
                ' such as TNO="6", is copied unchanged by the final Else.
                HorizFileWriter.WriteLine("TNO=""W1""")

            ElseIf ReadLine = "TNO=""2""" Then
                HorizFileWriter.WriteLine("TNO=""W2""")

            ElseIf ReadLine = "TNO=""3""" Then
                HorizFileWriter.WriteLine("TNO=""W3""")

            ElseIf ReadLine = "TNO=""4""" Then
                HorizFileWriter.WriteLine("TNO=""W4""")

            ElseIf ReadLine = "TNO=""5""" Then
                HorizFileWriter.WriteLine("TNO=""W5""")

            ElseIf ReadLine = "T_=""1""" Then
                HorizFileWriter.WriteLine("T_=""W1""")

            ElseIf ReadLine = "T_=""2""" Then
                HorizFileWriter.WriteLine("T_=""W2""")

            ElseIf ReadLine = "T_=""3""" Then
                HorizFileWriter.WriteLine("T_=""W3""")

            ElseIf ReadLine = "T_=""4""" Then
                HorizFileWriter.WriteLine("T_=""W4""")

            ElseIf ReadLine = "T_=""5""" Then
                HorizFileWriter.WriteLine("T_=""W5""")

            ElseIf ReadLine = "WZ=""1""" Then
                HorizFileWriter.WriteLine("WZ=""W1""")

            ElseIf ReadLine = "WZ=""2""" Then
                HorizFileWriter.WriteLine("WZ=""W2""")

            ElseIf ReadLine = "WZ=""3""" Then
                HorizFileWriter.WriteLine("WZ=""W3""")

            ElseIf ReadLine = "WZ=""4""" Then
                HorizFileWriter.WriteLine("WZ=""W4""")

            ElseIf ReadLine = "WZ=""5""" Then
                HorizFileWriter.WriteLine("WZ=""W5""")

            ElseIf ReadLine = "!" _
                 And LayerAbfrage("CNC_Kontur") > 0 Then
                ' C:\ww4\Horizontal.txt must already exist, written by Horizontalfräsen; otherwise
                ' FileMode.Open raises FileNotFoundException, and nothing here catches it. The
                ' template is copied again on every ! line while the CNC_Kontur query is positive.
                Dim KonturReader As New IO.FileStream("C:\ww4\Horizontal.txt", FileMode.Open)
                Dim KonturZeileReader As New StreamReader(KonturReader, System.Text.Encoding.Default)
                Dim KonturZeile As String
                If LayerAbfrage("CNC_Kontur") > 0 Then
                    While KonturZeileReader.Peek() <> -1
                        KonturZeile = KonturZeileReader.ReadLine()
                        HorizFileWriter.WriteLine(KonturZeile)
                    End While
                    ' The end value is Kontur_Zaehler - 1. With five counted $E lines this writes
                    ' EE="1:4"; with none it writes EE="1:-1".
                    HorizFileWriter.WriteLine("EE=""1:" & Kontur_Zaehler - 1 & """")
                    KonturZeileReader.Close()
                End If
                ' These graphic comments repeat those in the Else branch, so a ! line gets them
                ' whether or not the contour template was inserted. Here they come after the
                ' template and before the ! line.
                If ReadLine = "!" _
                    And Grafikzaehler() > 0 _
                    And BlockGrafik Then
                    Blockmakro(HorizFileWriter, Grafikzaehler, "Grafische Kommentare")
                End If
                If ReadLine = "!" _
                    And Blockabfrage("Unten") > 0 Then
                    ' Each of the Unten, Oben, Vorne and Hinten blocks found by Blockabfrage adds
                    ' its own graphic comment, in this order.
                    Grafischer_Kommentar_U(HorizFileWriter)
                End If
                If ReadLine = "!" _
                    And Blockabfrage("Oben") > 0 Then
                    Grafischer_Kommentar_O(HorizFileWriter)
                End If
                If ReadLine = "!" _
                    And Blockabfrage("Vorne") > 0 Then
                    Grafischer_Kommentar_V(HorizFileWriter)
                End If
                If ReadLine = "!" _
                    And Blockabfrage("Hinten") > 0 Then
                    Grafischer_Kommentar_H(HorizFileWriter)
                End If
                HorizFileWriter.WriteLine(ReadLine)
            Else
                ' Every line that no rule above matches is copied here. A ! line also gets the
                ' graphic-comment block header and the side markers first. Since And does not
                ' short-circuit, Grafikzaehler() and Blockabfrage run for every copied line, not
                ' only for ! lines.
                If ReadLine = "!" _
                    And Grafikzaehler() > 0 _
                    And BlockGrafik Then
                    Blockmakro(HorizFileWriter, Grafikzaehler, "Grafische Kommentare")
                End If
                If ReadLine = "!" _
                    And Blockabfrage("Unten") > 0 Then
                    Grafischer_Kommentar_U(HorizFileWriter)
                End If
                If ReadLine = "!" _
                    And Blockabfrage("Oben") > 0 Then
                    Grafischer_Kommentar_O(HorizFileWriter)
                End If
                If ReadLine = "!" _
                    And Blockabfrage("Vorne") > 0 Then
                    Grafischer_Kommentar_V(HorizFileWriter)
                End If
                If ReadLine = "!" _
                    And Blockabfrage("Hinten") > 0 Then
                    Grafischer_Kommentar_H(HorizFileWriter)
                End If
                HorizFileWriter.WriteLine(ReadLine)

            End If
            ' Checking Peek after handling the line means the last line is processed before
            ' leaving. An input that ends right after <100 still gets its header.
            If TempFileStreamReader.Peek() = -1 Then
                Exit While
            Else
                ReadLine = TempFileStreamReader.ReadLine()
            End If
        End While

        ' The input is closed before the components are appended; the output writer stays open
        ' until the end.
        TempFileStreamReader.Close()
        ' After the last input line, component .dat files from the My.Settings.Dat folder are
        ' appended. They are chosen by the same layer and block queries that chose the sub-macros
        ' at <100, in the same order.
        If LayerAbfrage("CNC_Formatieren") = 0 Then
        Else
            Dim Komponente_Select As String = My.Settings.Dat & "Format_T.dat"
            Format_Komponente(HorizFileWriter, Komponente_Select)
        End If
        If Blockabfrage("Zapfen_R") = 0 Then
        Else
            Dim Komponente_Select As String = My.Settings.Dat & "Zapfen_R.dat"
            Zapfen_Komponente(HorizFileWriter, Komponente_Select)
        End If
        If Blockabfrage("Zapfen_L") = 0 Then
        Else
            Dim Komponente_Select As String = My.Settings.Dat & "Zapfen_L.dat"
            Zapfen_Komponente(HorizFileWriter, Komponente_Select)
        End If

        If Blockabfrage("Zapfen_H") = 0 Then
        Else
            Dim Komponente_Select As String = My.Settings.Dat & "Zapfen_H.dat"
            Zapfen_Komponente(HorizFileWriter, Komponente_Select)
        End If
        If Blockabfrage("Zapfen_V") = 0 Then
        Else
            Dim Komponente_Select As String = My.Settings.Dat & "Zapfen_V.dat"
            Zapfen_Komponente(HorizFileWriter, Komponente_Select)
        End If
        If LayerAbfrage("CNC_RW_Falz_X+") = 0 Then
        Else
            Dim Komponente_Select As String = My.Settings.Dat & "FalzXplus.dat"
            RWFalz_Komponente(HorizFileWriter, Komponente_Select)
        End If
        If LayerAbfrage("CNC_RW_Falz_X-") = 0 Then
        Else
            Dim Komponente_Select As String = My.Settings.Dat & "FalzXminus.dat"
            RWFalz_Komponente(HorizFileWriter, Komponente_Select)
        End If
        If LayerAbfrage("CNC_RW_Falz_Y+") = 0 Then
        Else
            Dim Komponente_Select As String = My.Settings.Dat & "FalzYplus.dat"
            RWFalz_Komponente(HorizFileWriter, Komponente_Select)
        End If
        If LayerAbfrage("CNC_RW_Falz_Y-") = 0 Then
        Else
            Dim Komponente_Select As String = My.Settings.Dat & "FalzYminus.dat"
            RWFalz_Komponente(HorizFileWriter, Komponente_Select)
        End If

        ' Beschlag_Ein.txt is appended last, after all .dat components.
        If Beschlag_Komponente_einbetten = True Then
            Beschlag_einbetten_einlesen(HorizFileWriter)
        End If
        ' Close flushes all buffered lines to FileName.
        HorizFileWriter.Close()
        Return ""

    End Function
    ''' <summary>
    ''' Copies Formatieren.txt from the Komponente folder into the writer, then ends the sub-macro
    ''' with KO="00" and an empty line. mpr1 is an Object, so WriteLine is resolved at run time. A
    ''' missing file raises FileNotFoundException, which is not caught here.
    ''' </summary>
    Sub Format_T(ByRef mpr1 As Object)
        Dim FormatStream As New FileStream(My.Settings.Komponente & "Formatieren.txt", FileMode.Open)
        Dim FormatStreamReader As New StreamReader(FormatStream, System.Text.Encoding.Default)
        Dim ReadLine
        While FormatStreamReader.Peek() <> -1
            ReadLine = FormatStreamReader.ReadLine()
            mpr1.WriteLine(ReadLine)

        End While

        mpr1.WriteLine("KO=" & Chr(34) & "00" & Chr(34))
        mpr1.WriteLine()

        FormatStreamReader.close()
    End Sub

    ''' <summary>
    ''' Copies Zapfenfraesen.txt and puts the IN line for the given side directly after its first
    ''' line; an empty file gives no IN line. The local einbetten only marks the first line.
    ''' </summary>
    Sub Zapfen(ByVal mpr1, ByVal Zapfen_Seite)
        'Zapfen Untermakro schreiben
        Dim Zapfenstream As New FileStream(My.Settings.Komponente & "Zapfenfraesen.txt", FileMode.Open)
        Dim ZapfenReader As New StreamReader(Zapfenstream, System.Text.Encoding.Default)
        Dim readZapfen
        Dim einbetten As Boolean = True
        While ZapfenReader.Peek() <> -1
            readZapfen = ZapfenReader.ReadLine()
            mpr1.WriteLine(readZapfen)
            If einbetten Then
                mpr1.WriteLine("IN=" & """" & Zapfen_Seite & """")
            End If
            einbetten = False
        End While
        ' Every Zapfen sub-macro ends with the fixed KO="00" and an empty line, as Format_T does.
        mpr1.WriteLine("KO=" & Chr(34) & "00" & Chr(34))
        mpr1.WriteLine()
        ZapfenReader.close()
    End Sub

    ''' <summary>
    ''' Works like Zapfen, but reads the file at Pfad and ends with the caller's Koordinaten line
    ''' instead of a fixed KO, so Schreiben can pass KO="00" or KO="02". An empty file gives no IN
    ''' line, but the Koordinaten line and the empty line are still written.
    ''' </summary>
    Sub RWFalz(ByVal mpr1, ByVal Pfad, ByVal Koordinaten, ByVal RWFalz_Seite)
        'RWFalz Untermakro schreiben
        Dim Falzstream As New FileStream(Pfad, FileMode.Open)
        Dim FalzReader As New StreamReader(Falzstream, System.Text.Encoding.Default)
        Dim readFalz
        ' einbetten is True only on the first pass through the loop, so the IN line follows the
        ' first copied line and nothing else.
        Dim einbetten As Boolean = True
        While FalzReader.Peek() <> -1
            readFalz = FalzReader.ReadLine()
            mpr1.WriteLine(readFalz)
            If einbetten Then
                mpr1.WriteLine("IN=" & """" & RWFalz_Seite & """")
            End If
            einbetten = False
        End While
        mpr1.WriteLine(Koordinaten)
        mpr1.WriteLine()
        FalzReader.Close()
    End Sub

    ''' <summary>
    ''' Copies the file at Pfad line by line into mpr1 and adds nothing. A missing file makes
    ''' FileStream raise FileNotFoundException; this method does not catch it, so the exception
    ''' leaves Schreiben.
    ''' </summary>
    Sub Format_Komponente(ByVal mpr1, ByVal Pfad)

        Dim KomponenteStream As New FileStream(Pfad, FileMode.Open)
        Dim KomponenteReader As New StreamReader(KomponenteStream, System.Text.Encoding.Default)
        Dim readKomponente
        While KomponenteReader.Peek() <> -1
            readKomponente = KomponenteReader.ReadLine()
            mpr1.WriteLine(readKomponente)

        End While
        KomponenteReader.Close()
    End Sub
    ''' <summary>
    ''' A plain line copy with the same behaviour as Format_Komponente, used for the Zapfen .dat
    ''' files appended at the end of Schreiben.
    ''' </summary>
    Sub Zapfen_Komponente(ByVal mpr1, ByVal Pfad)

        Dim KomponenteStream As New FileStream(Pfad, FileMode.Open)
        Dim KomponenteReader As New StreamReader(KomponenteStream, System.Text.Encoding.Default)
        Dim readKomponente
        While KomponenteReader.Peek() <> -1
            readKomponente = KomponenteReader.ReadLine()
            mpr1.WriteLine(readKomponente)

        End While
        KomponenteReader.Close()
    End Sub
    ''' <summary>
    ''' A plain line copy with the same behaviour as Format_Komponente, used for the four Falz .dat
    ''' files.
    ''' </summary>
    Sub RWFalz_Komponente(ByVal mpr1, ByVal Pfad)

        Dim KomponenteStream As New FileStream(Pfad, FileMode.Open)
        Dim KomponenteReader As New StreamReader(KomponenteStream, System.Text.Encoding.Default)
        Dim readKomponente
        While KomponenteReader.Peek() <> -1
            readKomponente = KomponenteReader.ReadLine()
            mpr1.WriteLine(readKomponente)

        End While
        KomponenteReader.Close()
    End Sub
    ''' <summary>
    ''' Writes the header of a &lt;121 block macro. XP, YP, ZP, RX and RY are set to 0.0, AX and AY
    ''' to 1, and Bearbeitung is used as both MNM and NM. For example, Blockmakro(w, 3,
    ''' "Saegebearbeitungen") writes DP="3". No closing line is written; the caller writes the
    ''' triggering line, such as &lt;109, right after it.
    ''' </summary>
    Sub Blockmakro(ByVal mpr1, ByVal Zaehler, ByVal Bearbeitung)
        mpr1.WriteLine("<121 \Block\")
        mpr1.WriteLine("XP=""0.0""")
        mpr1.WriteLine("YP=""0.0""")
        mpr1.WriteLine("ZP=""0.0""")
        mpr1.WriteLine("AX=""1""")
        mpr1.WriteLine("AY=""1""")
        mpr1.WriteLine("RX=""0.0""")
        mpr1.WriteLine("RY=""0.0""")
        mpr1.WriteLine("CS=""0""")
        mpr1.WriteLine("KAT=""BlockMakro""")
        mpr1.WriteLine("MNM=" & """" & Bearbeitung & """")
        mpr1.WriteLine("NM=" & """" & Bearbeitung & """")
        mpr1.WriteLine("DP=" & """" & Zaehler & """")
    End Sub

    ''' <summary>
    ''' Writes a &lt;152 graphic comment at the X and Y values that G_Kommentar returns for
    ''' GK_Unten, with GK_Unten also written as WI. It uses a fixed colour of 255, 0, 0 and a fixed
    ''' drawing between STARTLOCAL and ENDLOCAL. The four Grafischer_Kommentar subs differ only in
    ''' the GK value, the NM and MNM names, the SIZE line and the drawing after the shared first
    ''' runs.
    ''' </summary>
    Sub Grafischer_Kommentar_U(ByVal mpr1)
        'X Achse
        Dim TempX As String = G_Kommentar("XAchse", GK_Unten)

        'Y Achse
        Dim TempY As String = G_Kommentar("YAchse", GK_Unten)
        mpr1.WriteLine("<152")
        mpr1.WriteLine("NM=""Unten.ply""")
        mpr1.WriteLine("LOCAL=""1""")
        mpr1.WriteLine("MD=""0""")
        mpr1.WriteLine("XA=" & Chr(34) & TempX & Chr(34))
        mpr1.WriteLine("YA=" & Chr(34) & TempY & Chr(34))
        mpr1.WriteLine("BR=""40""")
        mpr1.WriteLine("HE=""20""")
        mpr1.WriteLine("WI=" & Chr(34) & GK_Unten & Chr(34))
        'Korrektur von anderen Programmen
        mpr1.WriteLine("ROT=""255""")
        mpr1.WriteLine("GRUEN=""0""")
        mpr1.WriteLine("BLAU=""0""")

        mpr1.WriteLine("STYLE=""0""")
        mpr1.WriteLine("WIDTH=""2""")
        mpr1.WriteLine("KAT=""Grafischer Kommentar""")
        mpr1.WriteLine("MNM=" & Chr(34) & "Unterkante" & Chr(34))
        mpr1.WriteLine("STARTLOCAL")
        mpr1.WriteLine("SIZE X40.0000 Y20.0000")
        ' The runs up to the third U are the same in all four graphic comments; only the number
        ' format differs in the Vorne and Hinten versions.
        mpr1.WriteLine("U")
        mpr1.WriteLine("X10.0000 Y10.0000")
        mpr1.WriteLine("D")
        mpr1.WriteLine("X25.0000 Y10.0000")
        mpr1.WriteLine("U")
        mpr1.WriteLine("X0.0000 Y10.0000")
        mpr1.WriteLine("D")
        mpr1.WriteLine("X10.0000 Y20.0000")
        mpr1.WriteLine("X10.0000 Y0.0000")
        mpr1.WriteLine("X0.0000 Y10.0000")
        mpr1.WriteLine("U")
        mpr1.WriteLine("X19.9940 Y3.3344")
        mpr1.WriteLine("D")
        mpr1.WriteLine("X33.3344 Y3.3344")
        mpr1.WriteLine("X33.3344 Y16.6656 I33.3344 J10.0000 CCW")
        mpr1.WriteLine("X19.9940 Y16.6656")
        mpr1.WriteLine("ENDLOCAL")
    End Sub

    ''' <summary>
    ''' Same layout as Grafischer_Kommentar_U, using GK_Oben and the name Oberkante. The drawing
    ''' after the shared runs is one long run made of many short lines and CCW arcs.
    ''' </summary>
    Sub Grafischer_Kommentar_O(ByVal mpr1)
        'X Achse
        Dim TempX As String = G_Kommentar("XAchse", GK_Oben)

        'Y Achse
        Dim TempY As String = G_Kommentar("YAchse", GK_Oben)
        mpr1.WriteLine("<152")
        mpr1.WriteLine("NM=""Oben.ply""")
        mpr1.WriteLine("LOCAL=""1""")
        mpr1.WriteLine("MD=""0""")
        mpr1.WriteLine("XA=" & Chr(34) & TempX & Chr(34))
        mpr1.WriteLine("YA=" & Chr(34) & TempY & Chr(34))
        mpr1.WriteLine("BR=""40""")
        mpr1.WriteLine("HE=""20""")
        mpr1.WriteLine("WI=" & Chr(34) & GK_Oben & Chr(34))
        'Korrektur von anderen Programmen
        mpr1.WriteLine("ROT=""255""")
        mpr1.WriteLine("GRUEN=""0""")
        mpr1.WriteLine("BLAU=""0""")

        mpr1.WriteLine("STYLE=""0""")
        mpr1.WriteLine("WIDTH=""2""")
        mpr1.WriteLine("KAT=""Grafischer Kommentar""")
        mpr1.WriteLine("MNM=" & Chr(34) & "Oberkante" & Chr(34))
        mpr1.WriteLine("STARTLOCAL")
        ' SIZE X40.2424 is wider than BR="40"; the drawing reaches X40.2413.
        mpr1.WriteLine("SIZE X40.2424 Y20.0000")
        mpr1.WriteLine("U")
        mpr1.WriteLine("X10.0000 Y10.0000")
        mpr1.WriteLine("D")
        mpr1.WriteLine("X25.0000 Y10.0000")
        mpr1.WriteLine("U")
        mpr1.WriteLine("X0.0000 Y10.0000")
        mpr1.WriteLine("D")
        mpr1.WriteLine("X10.0000 Y20.0000")
        mpr1.WriteLine("X10.0000 Y0.0000")
        mpr1.WriteLine("X0.0000 Y10.0000")
        mpr1.WriteLine("U")
        mpr1.WriteLine("X32.6191 Y19.9938")
        mpr1.WriteLine("D")
        mpr1.WriteLine("X27.4073 Y17.3185 I32.6191 J13.5795 CCW")
        mpr1.WriteLine("X27.0701 Y16.8484")
        mpr1.WriteLine("X24.9932 Y9.8391 I36.1234 J10.3535 CCW")
        mpr1.WriteLine("X25.0139 Y9.3907")
        mpr1.WriteLine("X25.0284 Y9.0774")
        mpr1.WriteLine("X26.8779 Y3.4299 I36.1440 J9.5911 CCW")
        mpr1.WriteLine("X27.1242 Y3.0595")
        mpr1.WriteLine("X31.1296 Y0.1991 I32.8826 J6.8884 CCW")
        mpr1.WriteLine("X31.6581 Y0.0863 I32.6172 J5.8756 CCW")
        mpr1.WriteLine("X31.6582 Y0.0863")
        mpr1.WriteLine("X32.2035 Y0.0216 I32.6333 J5.9724 CCW")
        mpr1.WriteLine("X32.2036 Y0.0216")
        mpr1.WriteLine("X32.2092 Y0.0212")
        mpr1.WriteLine("X32.7723 Y0.0082 I32.6225 J5.7435 CCW")
        mpr1.WriteLine("X37.3054 Y2.1077 I32.6077 J6.3072 CCW")
        mpr1.WriteLine("X37.5622 Y2.3949")
        mpr1.WriteLine("X40.0576 Y7.7914 I29.9731 J9.1793 CCW")
        mpr1.WriteLine("X40.1164 Y8.2192")
        mpr1.WriteLine("X40.2375 Y9.8201 I27.1373 J10.0055 CCW")
        mpr1.WriteLine("X40.2375 Y9.8202")
        mpr1.WriteLine("X40.2413 Y10.0892")
        mpr1.WriteLine("X38.6810 Y16.0544 I28.6833 J10.2527 CCW")
        mpr1.WriteLine("X38.4376 Y16.4738")
        mpr1.WriteLine("X34.5110 Y19.6808 I32.2159 J12.8633 CCW")
        mpr1.WriteLine("X34.4930 Y19.6869")
        mpr1.WriteLine("X32.6191 Y19.9938 I32.6191 J14.1207 CCW")
        mpr1.WriteLine("X32.6191 Y19.9938")
        mpr1.WriteLine("ENDLOCAL")
    End Sub

    ''' <summary>
    ''' Same layout, using GK_Vorne and Vorderkante. Its coordinates are written without fixed
    ''' decimals where they are whole numbers.
    ''' </summary>
    Sub Grafischer_Kommentar_V(ByVal mpr1)
        'X Achse
        Dim TempX As String = G_Kommentar("XAchse", GK_Vorne)

        'Y Achse
        Dim TempY As String = G_Kommentar("YAchse", GK_Vorne)
        mpr1.WriteLine("<152")
        mpr1.WriteLine("NM=""Vorne.ply""")
        mpr1.WriteLine("LOCAL=""1""")
        mpr1.WriteLine("MD=""0""")
        mpr1.WriteLine("XA=" & Chr(34) & TempX & Chr(34))
        mpr1.WriteLine("YA=" & Chr(34) & TempY & Chr(34))
        mpr1.WriteLine("BR=""40""")
        mpr1.WriteLine("HE=""20""")
        mpr1.WriteLine("WI=" & Chr(34) & GK_Vorne & Chr(34))

        'Korrektur von anderen Programmen
        mpr1.WriteLine("ROT=""255""")
        mpr1.WriteLine("GRUEN=""0""")
        mpr1.WriteLine("BLAU=""0""")

        mpr1.WriteLine("STYLE=""0""")
        mpr1.WriteLine("WIDTH=""2""")
        mpr1.WriteLine("KAT=""Grafischer Kommentar""")
        mpr1.WriteLine("MNM=" & Chr(34) & "Vorderkante" & Chr(34))
        mpr1.WriteLine("STARTLOCAL")
        ' SIZE X40 equals the farthest X in the drawing, reached at X40 Y10.
        mpr1.WriteLine("SIZE X40 Y20")
        mpr1.WriteLine("U")
        mpr1.WriteLine("X10 Y10")
        mpr1.WriteLine("D")
        mpr1.WriteLine("X25 Y10")
        mpr1.WriteLine("U")
        mpr1.WriteLine("X0 Y10")
        mpr1.WriteLine("D")
        mpr1.WriteLine("X10 Y20")
        mpr1.WriteLine("X10 Y0")
        mpr1.WriteLine("X0 Y10")
        mpr1.WriteLine("U")
        mpr1.WriteLine("X19.9940 Y3.3344")
        mpr1.WriteLine("D")
        mpr1.WriteLine("X40 Y10")
        mpr1.WriteLine("X19.9940 Y16.6656")
        mpr1.WriteLine("ENDLOCAL")
    End Sub

    ''' <summary>
    ''' Same layout, using GK_Hinten and Hinterkante. The drawing after the shared runs consists of
    ''' three separate strokes, each started with U and D.
    ''' </summary>
    Sub Grafischer_Kommentar_H(ByVal mpr1)
        'X Achse
        Dim TempX As String = G_Kommentar("XAchse", GK_Hinten)
        'Y Achse
        Dim TempY As String = G_Kommentar("YAchse", GK_Hinten)
        mpr1.WriteLine("<152")
        mpr1.WriteLine("NM=""Hinten.ply""")
        mpr1.WriteLine("LOCAL=""1""")
        mpr1.WriteLine("MD=""0""")
        mpr1.WriteLine("XA=" & Chr(34) & TempX & Chr(34))
        mpr1.WriteLine("YA=" & Chr(34) & TempY & Chr(34))
        mpr1.WriteLine("BR=""40""")
        mpr1.WriteLine("HE=""20""")
        mpr1.WriteLine("WI=" & Chr(34) & GK_Hinten & Chr(34))
        'Korrektur von anderen Programmen
        mpr1.WriteLine("ROT=""255""")
        mpr1.WriteLine("GRUEN=""0""")
        mpr1.WriteLine("BLAU=""0""")

        mpr1.WriteLine("STYLE=""0""")
        mpr1.WriteLine("WIDTH=""2""")
        mpr1.WriteLine("KAT=""Grafischer Kommentar""")
        mpr1.WriteLine("MNM=" & Chr(34) & "Hinterkante" & Chr(34))
        mpr1.WriteLine("STARTLOCAL")
        ' SIZE X45.0060 equals the largest X drawn below, so the drawing is wider than BR="40".
        mpr1.WriteLine("SIZE X45.0060 Y20")
        mpr1.WriteLine("U")
        mpr1.WriteLine("X10 Y10")
        mpr1.WriteLine("D")
        mpr1.WriteLine("X25 Y10")
        mpr1.WriteLine("U")
        mpr1.WriteLine("X0 Y10")
        mpr1.WriteLine("D")
        mpr1.WriteLine("X10 Y20")
        mpr1.WriteLine("X10 Y0")
        mpr1.WriteLine("X0 Y10")
        mpr1.WriteLine("U")
        mpr1.WriteLine("X25.0000 Y3.3344")
        mpr1.WriteLine("D")
        mpr1.WriteLine("X45.0060 Y3.3344")
        mpr1.WriteLine("U")
        mpr1.WriteLine("X45.0060 Y16.6656")
        mpr1.WriteLine("D")
        mpr1.WriteLine("X25.0000 Y16.6656")
        mpr1.WriteLine("U")
        mpr1.WriteLine("X35.0030 Y3.3344")
        mpr1.WriteLine("D")
        mpr1.WriteLine("X35.0030 Y16.6656")
        mpr1.WriteLine("ENDLOCAL")

    End Sub

    ''' <summary>
    ''' Appends Beschlag_Ein.txt from the Komponente folder to mpr1 and then deletes it. Errors
    ''' while reading are swallowed, and the delete step after the Try runs whether reading worked
    ''' or not.
    ''' </summary>
    Sub Beschlag_einbetten_einlesen(ByVal mpr1)
        'Subroutine einlesen der Temporären Beschlagskomponnenten, welche in den HCP/Horizont.CPL eingefügt werden sollen

        Try
            Dim Beschlageinbettenstream As New FileStream(My.Settings.Komponente & "Beschlag_Ein.txt", FileMode.Open)
            Dim Beschlageinbettenreader As New StreamReader(Beschlageinbettenstream, System.Text.Encoding.Default)
            Dim Beschlageinbettenreadline As String
            While Beschlageinbettenreader.Peek() <> -1
                Beschlageinbettenreadline = Beschlageinbettenreader.ReadLine()
                mpr1.WriteLine(Beschlageinbettenreadline)
            End While

            Beschlageinbettenreader.Close()
        Catch
        End Try

        ' Once the file is deleted, a later call appends nothing unless Beschlag_Ein.txt has been
        ' written again.
        If System.IO.File.Exists(My.Settings.Komponente & "Beschlag_Ein.txt") Then
            System.IO.File.Delete(My.Settings.Komponente & "Beschlag_Ein.txt")
        End If

    End Sub
End Module
