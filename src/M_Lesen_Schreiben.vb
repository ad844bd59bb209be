' Tallies how often each marker line occurs in a temporary file, and counts how many of four named
' blocks the drawing holds. Bearbeitung_Zaehler resets every shared counter before reading, so the
' tallies describe only the file just read. Callers then read those counters rather than the
' function's return value.
Imports Microsoft.VisualBasic
Imports System.IO
Imports Autodesk.AutoCAD.ApplicationServices
Imports Autodesk.AutoCAD.DatabaseServices
Imports Autodesk.AutoCAD.EditorInput
Imports Autodesk.AutoCAD.Runtime
Imports Autodesk.AutoCAD.Geometry
Imports Autodesk.AutoCAD.Interop
Module M_Lesen_Schreiben
    ''' <summary>
    ''' The result goes to the counters and the function always returns an empty string. A line
    ''' counts only when it matches a marker exactly, so a marker with trailing spaces is not
    ''' counted.
    ''' </summary>
    Public Function Bearbeitung_Zaehler(ByVal TempFile)
        Dim Zeile As String

        ' FileMode.Open throws if the file does not exist.
        Dim fs As New FileStream(TempFile, FileMode.Open)
        Dim r As New StreamReader(fs)

        Bohrzaehler = 0
        BohrHoZaehler = 0
        Fraeszaehler = 0
        SaegeZaehler = 0
        Taschenzaehler = 0
        PolygonzugZaehler = 0
        TaschenHoZaehler = 0
        BandAuszugZaehler = 0
        TaschenFrZaehler = 0

        ' Peek returns -1 at the end of the stream, so reading stops after the last line.
        While r.Peek <> -1
            Zeile = r.ReadLine
            If Zeile = "<102" Then
                Bohrzaehler = Bohrzaehler + 1
            End If
            If Zeile = "<103" Then
                BohrHoZaehler = BohrHoZaehler + 1
            End If
            If Zeile = "<105" Then
                Fraeszaehler = Fraeszaehler + 1
            End If
            If Zeile = "<109" Then
                SaegeZaehler = SaegeZaehler + 1
            End If
            If Zeile = "<112" Then
                Taschenzaehler = Taschenzaehler + 1
            End If
            If Zeile = "<119" Then
                PolygonzugZaehler = PolygonzugZaehler + 1
            End If
            If Zeile = "<123" Then
                TaschenHoZaehler = TaschenHoZaehler + 1
            End If
            If Zeile = "<139" Then
                BandAuszugZaehler = BandAuszugZaehler + 1
            End If
            If Zeile = "<181" Then
                TaschenFrZaehler = TaschenFrZaehler + 1
            End If
        End While

        r.Close()

        Return ""

    End Function
    Public Function Grafikzaehler()
        Dim Grafik
        Dim GrafikANZ As Double


        ' Each view adds one when Blockabfrage returns more than 0, so the result is 0 to 4. For
        ' example, if only "Oben" and "Vorne" are found, the result is 2.
        Grafik = Blockabfrage("Unten")
        If Grafik > 0 Then
            GrafikANZ += 1
        End If
        Grafik = Blockabfrage("Oben")
        If Grafik > 0 Then
            GrafikANZ += 1
        End If
        Grafik = Blockabfrage("Vorne")
        If Grafik > 0 Then
            GrafikANZ += 1
        End If
        Grafik = Blockabfrage("Hinten")
        If Grafik > 0 Then
            GrafikANZ += 1
        End If
        Return GrafikANZ
    End Function

End Module
