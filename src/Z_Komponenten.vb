' Writes component macro text files into the folder held in My.Settings.Komponente, one function
' per machining operation, and appends fitting data to a shared Beschlag_Ein.txt. Each writer
' function emits the same frame: a <139 \Komponente\ header, a zero origin XA/YA/ZA, EM=1, one VA
' line per parameter as name plus value, then the KAT category and the MNM macro name. The
' arguments are untyped, so string concatenation turns any value into text. Each function returns
' an empty string, and its real result is the file on disk.
Imports System.Windows.Forms
Imports System.IO
Imports System.Text

Module Z_Komponenten
    Function Zapfenfräsen(ByVal zb, ByVal zd, ByVal zl, ByVal zr, ByVal wz, ByVal pa, ByVal st, ByVal ar)
        '----------------------------------------------------
        ' st = Steps
        ' ar = auf Radius
        ' wz = Werkzeug
        ' pa = Passung
        ' zb = Zapfenbreite
        ' zd = Zapfendicke
        ' zl = Zapfenlösen
        ' zr = Zapfenradius
        Dim fs As New FileStream(My.Settings.Komponente & "Zapfenfraesen" & ".txt", FileMode.Create)
        ' Without an encoding argument this StreamWriter writes UTF-8, whereas Falzfräsen and
        ' Beschlag_einbetten write in the system code page.
        Dim sw As New StreamWriter(fs)

        sw.WriteLine("<139 \Komponente\")
        sw.WriteLine("XA=""0""")
        sw.WriteLine("YA=""0""")
        sw.WriteLine("ZA=""0""")
        sw.WriteLine("EM=""1""")
        ' Trim strips leading and trailing spaces from the text form of each value, but wz and st
        ' are written exactly as passed.
        sw.WriteLine("VA=""zb " & Trim(zb) & """")
        sw.WriteLine("VA=""zd " & Trim(zd) & """")
        sw.WriteLine("VA=""zl " & Trim(zl) & """")
        sw.WriteLine("VA=""zr " & Trim(zr) & """")
        sw.WriteLine("VA=""Werkzeug " & wz & """")
        sw.WriteLine("VA=""Passung " & Trim(pa) & """")
        sw.WriteLine("VA=""Stufen " & st & """")
        sw.WriteLine("VA=""AR " & Trim(ar) & """")

        sw.WriteLine("KAT=""Komponentenmakro""")
        sw.WriteLine("MNM=""Zapfenfraesen""")

        sw.Close()

        Zapfenfräsen = ""

    End Function
    Function Falzfräsen(ByVal FBreite, ByVal ZMass, ByVal EMass1, ByVal EMass2, ByVal Werkzeug, ByVal Vorschub, ByVal Gegenlau, ByVal Falzname)
        '----------------------------------------------------
        Dim fs As New FileStream(My.Settings.Komponente & Falzname, FileMode.Create)
        ' The file name comes whole from Falzname with no extension added, and FileMode.Create
        ' overwrites an existing file of that name.
        Dim sw As New StreamWriter(fs, System.Text.Encoding.Default)

        sw.WriteLine("<139 \Komponente\")
        sw.WriteLine("XA=""0""")
        sw.WriteLine("YA=""0""")
        sw.WriteLine("ZA=""0""")
        sw.WriteLine("EM=""1""")
        sw.WriteLine("VA=""FBreite " & Trim(FBreite) & """")
        sw.WriteLine("VA=""ZMass " & Trim(ZMass) & """")
        sw.WriteLine("VA=""EMass1 " & Trim(EMass1) & """")
        sw.WriteLine("VA=""EMass2 " & Trim(EMass2) & """")
        sw.WriteLine("VA=""Werkzeug " & Werkzeug & """")
        sw.WriteLine("VA=""Vorschub " & Trim(Vorschub) & """")
        sw.WriteLine("VA=""Gegenlau " & Gegenlau & """")

        sw.WriteLine("KAT=""Komponentenmakro""")
        sw.WriteLine("MNM=""RW Falz""")

        sw.Close()

        Falzfräsen = ""

    End Function
    Function Formatieren(ByVal Radius, ByVal ZMass, ByVal Abstand, ByVal Werkzeug, ByVal Vorschub, ByVal Vorsch_T, ByVal Gegenlau)
        '----------------------------------------------------
        ' Radius       Radius
        ' ZMass        Zubehörmass
        ' Abstand      Abstand Schutzpapier
        ' Werkzeug     Formatierfräser
        ' Vorschub     Feinvorschub
        ' Vorsch_T     Grobvorschub 
        ' Gegenlau     Gegenlau
        Dim fs As New FileStream(My.Settings.Komponente & "Formatieren" & ".txt", FileMode.Create)
        Dim sw As New StreamWriter(fs)

        sw.WriteLine("<139 \Komponente\")
        ' Unlike the other two macros, this one also names an included program file through an IN
        ' line.
        sw.WriteLine("IN=""CadCam/Format_T.mpr""")
        sw.WriteLine("XA=""0""")
        sw.WriteLine("YA=""0""")
        sw.WriteLine("ZA=""0""")
        sw.WriteLine("EM=""1""")
        sw.WriteLine("VA=""Radius " & Trim(Radius) & """")
        sw.WriteLine("VA=""ZMass " & Trim(ZMass) & """")
        sw.WriteLine("VA=""Abstand " & Trim(Abstand) & """")
        sw.WriteLine("VA=""Werkzeug " & Trim(Werkzeug) & """")
        sw.WriteLine("VA=""Vorschub " & Trim(Vorschub) & """")
        sw.WriteLine("VA=""Vorsch_T " & Trim(Vorsch_T) & """")
        sw.WriteLine("VA=""Gegenlau " & Gegenlau & """")

        sw.WriteLine("KAT=""Komponentenmakro""")
        sw.WriteLine("MNM=""Formatieren""")

        sw.Close()

        Formatieren = ""
    End Function


    Function Beschlag_einbetten(ByVal Komponente)

        ' Opening in Append mode creates an empty Beschlag_Ein.txt if it is missing and leaves any
        ' existing content untouched.
        Dim po As New FileStream(My.Settings.Komponente & "Beschlag_Ein.txt", FileMode.Append, FileAccess.Write, FileShare.Write)
        po.Close()

        Dim h As String
        ' The source is read from the My.Settings.Dat folder and must already exist, since
        ' FileMode.Open throws otherwise.
        Dim fs As New FileStream(My.Settings.Dat & Komponente, FileMode.Open)
        ' Read and written in the system's code page, as Schreiben reads Beschlag_Ein.txt, so
        ' umlauts pass unchanged.
        Dim sr As StreamReader = New StreamReader(fs, Text.Encoding.Default)

        Dim fp As StreamWriter = New StreamWriter(My.Settings.Komponente & "Beschlag_Ein.txt", True, Text.Encoding.Default)

        ' Lines are copied until Peek reports the end of the stream. ReadLine drops each line
        ' ending and WriteLine adds the writer's own, so every copied line, the last one included,
        ' ends with a newline.
        Do While sr.Peek <> -1

            h = sr.ReadLine()
            fp.WriteLine(h)

        Loop
        fp.Close()

        sr.Close()

        Beschlag_einbetten = ""


    End Function

End Module
