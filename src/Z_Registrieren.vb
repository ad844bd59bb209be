''' <summary>
''' Decides whether the program may start and handles registration. Berechtigung reads entries from
''' a Rijndael-encrypted license file through Berechtigung_Abfrage. It compares the stored number
''' with twice the disk signature from SerienNummer1 and the stored date with today. When the check
''' fails it offers Passwort2, which shows the login dialog and tests the entered code; on success
''' Lizenz rewrites the file. Lizenz and Berechtigung_Abfrage derive the same key from the same text
''' and share one file layout: a plain 16-byte IV followed by encrypted text lines, with the flags
''' Schule_reg, Schüler_reg and Firma_reg choosing the accepted codes and the written lines.
''' </summary>
Module Z_Registrieren

    ''' <summary>
    ''' Returns True only when the entry matches a code whose flag is 1, and clears
    ''' Registriernummer_reg on every way out.
    ''' </summary>
    Function Passwort2()
        'Registrierprogramm
        '******************
        On Error GoTo 50
        Dim Passwort As Object
        Passwort2 = False
        Dim Passwortgenerator As Object
        Dim Passwortgenerator2 As Object
        Dim Passwortgenerator3 As Object
        ' The week code is the calendar week between two fixed parts, so week 5 gives "271651615".
        Passwortgenerator = "2716" & Trim(Str(KWoche(Now))) & "1615"
        ' Here * binds tighter than &, so the week text is multiplied as a number first: week 5
        ' gives "2716101615" here and "2716151615" in the next line.
        Passwortgenerator2 = "2716" & Trim(Str(KWoche(Now))) * 2 & "1615"
        Passwortgenerator3 = "2716" & Trim(Str(KWoche(Now))) * 3 & "1615"
        Randomize()
        ' Int(90001 * Rnd()) lies in 0 to 90000, so Passwortnummer runs from 10000 to 100000 and
        ' changes on each call, and so do the codes compared below.
        Passwortnummer = CInt(Int(90001 * Rnd())) + 10000
        ' The dialog is modal, so Registriernummer_reg read next holds whatever the dialog left
        ' there.
        Login()
        Passwort = Registriernummer_reg
        ' Each test accepts a code only for the flag set to 1; any match jumps to label 10.
        If Passwort = "<MASTER_PASSWORD>" And Schule_reg = 1 Then GoTo 10
        If Passwort = Passwortgenerator And Schule_reg = 1 Then GoTo 10
        If Passwort = Passwortgenerator2 And Schüler_reg = 1 Then GoTo 10
        If Passwort = "<MASTER_PASSWORD>" And Schüler_reg = 1 Then GoTo 10
        If Passwort = Passwortgenerator3 And Firma_reg = 1 Then GoTo 10
        If Passwort = "<MASTER_PASSWORD>" And Firma_reg = 1 Then GoTo 10

        ' With Passwortnummer 12345 and the school flag set, the accepted entry is 4110885.
        If Passwort = Passwortnummer * 333 And Schule_reg = 1 Then GoTo 10
        If Passwort = Passwortnummer * 555 And Schüler_reg = 1 Then GoTo 10
        If Passwort = Passwortnummer * 777 And Firma_reg = 1 Then GoTo 10

        MsgBox("Falsches Passwort eingegeben!", vbInformation, ">>> INFO <<<")

        Passwort2 = False
        Registriernummer_reg = ""
        Exit Function
10:     Passwort2 = True
        Registriernummer_reg = ""

        Exit Function

50:     MsgBox("Falsches Passwort eingegeben!", vbInformation, ">>> INFO <<<")

        ' Any runtime error in the checks ends here with the same result as a wrong entry.
        Passwort2 = False
        Registriernummer_reg = ""
    End Function

    ''' <summary>
    ''' Checks run in order: school entry, then firm entry with a matching number, then any license
    ''' with a matching number and a date less than a year old, and otherwise an offer to register.
    ''' </summary>
    Function Berechtigung()
        'Berechtigung für Programmstart
        '******************************
        On Error GoTo 50
        Dim Variable As Object
        Dim Eintrag As Object
        Dim Eintrag1 As Object
        'Registrierprogramm
        If Berechtigung_Abfrage("LBS  ") = "Meldaren" Then
            ' A school entry grants start without any number or date check.
            Berechtigung = True
            Exit Function
        End If
        If Berechtigung_Abfrage("Fa  ") = "Selleza" Then
            ' Nr holds twice the disk signature, so signature "123456" must be stored as "246912".
            If Berechtigung_Abfrage("Nr=") = SerienNummer1() * 2 Then
                Berechtigung = True
                Exit Function
            End If
        End If
        ' Student licenses land here too, because Lizenz writes "Schüler" rather than "Meldaren"
        ' after the school prefix.
        If Berechtigung_Abfrage("Nr=") = SerienNummer1() * 2 Then
            ' Dat is written by Lizenz from Date.Today and parsed by CDate in the current culture;
            ' the license holds while that date plus one year is after today.
            If CDate(Berechtigung_Abfrage("Dat=")).AddYears(1) > Date.Today Then
                Berechtigung = True
            Else
                Dim Antwort As MsgBoxResult = MsgBox("Die Anwendung ist nur für den Schulgebrauch." _
                & vbCrLf & "       Ihr Schulbesuch ist bereits beendet!" _
                & vbCrLf & "      --------------------------------------------" _
                & vbCrLf & "            Wollen Sie neu registrieren?", vbOKCancel, "I N F O")
                If Antwort = MsgBoxResult.Ok Then
                    ' A successful new entry makes Lizenz overwrite the file with today's date,
                    ' restarting the year.
                    If Passwort2() = True Then
                        Lizenz()
                        Berechtigung = True

                    Else : Berechtigung = False

                    End If
                Else : Berechtigung = False

                End If
            End If
            ' Leaving here means the no-license prompt below only appears when Nr is missing or
            ' doesn't match.
            Exit Function
        End If
        '*****************************************************************************************************
        'Solange die obere Berechtigung noch funktioniert kommt er nicht zum Registrerprogramm
        '*****************************************************************************************************
        Dim Antwort2 As MsgBoxResult = MsgBox("Keine gültige Lizenz." _
                & vbCrLf & "Wollen Sie die Anwendung registrieren?", vbOKCancel, "I N F O")
        If Antwort2 = MsgBoxResult.Ok Then
            If Passwort2() = True Then
                Lizenz()
                Berechtigung = True

            Else : Berechtigung = False

            End If
        Else : Berechtigung = False

        End If
50:     Exit Function
    End Function
    ''' <summary>
    ''' Returns the text after the prefix on the first decrypted line starting with Variable, spaces
    ''' included. It returns Nothing when no line matches or when any error, such as a missing file,
    ''' jumps to label 50.
    ''' </summary>
    Function Berechtigung_Abfrage(ByVal Variable)
        On Error GoTo 50
        Dim Verschlüsseln As New System.Security.Cryptography.RijndaelManaged()
        Dim VI_size As Integer
        Dim Verschlüsselung As System.Security.Cryptography.MD5CryptoServiceProvider
        Dim Algoritmus_Stream As System.Security.Cryptography.CryptoStream
        Dim Key, VI As Byte()

        'Key festlegen
        Dim VK_string As String = "<LICENSE_KEY>"
        VI_size = 16

        Verschlüsselung = New System.Security.Cryptography.MD5CryptoServiceProvider()

        ' MD5 yields 16 bytes, giving the same 128-bit key Lizenz uses.
        Key = Verschlüsselung.ComputeHash(System.Text.Encoding.UTF8.GetBytes(VK_string))

        'die MD5CryptoServiceProvider löschen
        Verschlüsselung.Clear()

        Dim Lesen As System.IO.FileStream
        Lesen = New System.IO.FileStream("C:\ProgramData\sbl_net.dll", System.IO.FileMode.Open)

        ReDim VI(15)
        ' The first 16 bytes are the plain IV Lizenz wrote; they are read before the decryptor
        ' wraps the stream, so decryption starts right after them.
        Lesen.Read(VI, 0, VI_size)
        Verschlüsseln.IV = VI

        Verschlüsseln.Key = Key

        Dim Data As New System.Security.Cryptography.CryptoStream(Lesen, Verschlüsseln.CreateDecryptor(), System.Security.Cryptography.CryptoStreamMode.Read)

        Dim EncstreamReader As System.IO.StreamReader
        EncstreamReader = New System.IO.StreamReader(Data)

        Do While EncstreamReader.Peek <> -1
            Dim Eintrag1 As String = EncstreamReader.ReadLine
            If Left(Eintrag1, Len(Variable)) = Variable Then
                ' For the line "Nr=246912" and prefix "Nr=" this returns "246912".
                Berechtigung_Abfrage = Mid(Eintrag1, Len(Variable) + 1)
                EncstreamReader.Close()
                Lesen.Close()
                Data.Close()
                Exit Function
            End If
        Loop

        EncstreamReader.Close()
        Lesen.Close()
        Data.Close()
50:
        Exit Function
    End Function
    ''' <summary>
    ''' Writes a new license file, replacing any old one, from the current flags, the disk signature
    ''' and today's date.
    ''' </summary>
    Function Lizenz()
        'Lizenz generieren
        '*****************
        Dim Verschlüsseln As New System.Security.Cryptography.RijndaelManaged()
        Dim VI_size As Integer
        Dim Datei_verschlüsseln As System.IO.FileStream
        Dim Daten_verschlüsseln As System.IO.StreamWriter
        Dim Algoritmus_stream As System.Security.Cryptography.CryptoStream
        Dim Key, VI As Byte()
        Dim Verschlüsselung As System.Security.Cryptography.MD5CryptoServiceProvider

        'alle key-hash-daten verschlüsseln
        'Key festlegen
        Dim VK_string As String = "<LICENSE_KEY>"


        Verschlüsselung = New System.Security.Cryptography.MD5CryptoServiceProvider()

        Key = Verschlüsselung.ComputeHash(System.Text.Encoding.UTF8.GetBytes(VK_string))

        'die MD5CryptoServiceProvider löschen
        Verschlüsselung.Clear()

        Verschlüsseln.Key = Key

        'einen zufälligen Vektor erzeugen
        Verschlüsseln.GenerateIV()
        ' A fresh random IV is made on each write and stored unencrypted at the start of the file.
        VI = Verschlüsseln.IV

        'Lizenzdatei anlegen
        Datei_verschlüsseln = New System.IO.FileStream("C:\ProgramData\sbl_net.dll", IO.FileMode.Create)

        'create the cryptostream
        Algoritmus_stream = New System.Security.Cryptography.CryptoStream(Datei_verschlüsseln, Verschlüsseln.CreateEncryptor, System.Security.Cryptography.CryptoStreamMode.Write)

        'create the streamwriter
        Daten_verschlüsseln = New System.IO.StreamWriter(Algoritmus_stream)

        'den zufälligen Vektor in die Datei schreiben (unverschlüsselt)
        Datei_verschlüsseln.Write(VI, 0, VI.Length)
        ' The IV above went straight to the FileStream before any text passed through the buffered
        ' writer, so it forms the plain header Berechtigung_Abfrage reads first.
        Daten_verschlüsseln.WriteLine("[VB.Net, Frameworks 3.5]")
        ' These lines match the prefixes Berechtigung queries, "LBS  " and "Fa  " with two spaces
        ' each.
        If Schule_reg = 1 Then Daten_verschlüsseln.WriteLine("LBS  Meldaren")
        If Schüler_reg = 1 Then Daten_verschlüsseln.WriteLine("LBS  Schüler")
        If Firma_reg = 1 Then Daten_verschlüsseln.WriteLine("Fa  Selleza")
        ' Uses the same doubling of the signature that Berechtigung compares against.
        Daten_verschlüsseln.WriteLine("Nr=" & SerienNummer1() * 2)
        Daten_verschlüsseln.WriteLine("Ver=1.0")
        Daten_verschlüsseln.WriteLine("Dat=" & Date.Today)
        Daten_verschlüsseln.Flush()
        ' FlushFinalBlock pads and writes the last cipher block, without which the file's end
        ' would not decrypt.
        Algoritmus_stream.FlushFinalBlock()
        Daten_verschlüsseln.Close()
        Algoritmus_stream.Close()
        Datei_verschlüsseln.Close()
        Lizenz = ""
    End Function
    ''' <summary>
    ''' Computes weeks starting on Monday, where week 1 is the first week with at least four days in
    ''' the new year.
    ''' </summary>
    Function KWoche(ByVal Datum As Date) As Integer
        'Kalendewoche ermitteln
        '**********************
        Dim SWoche As Integer
        SWoche = DateAndTime.DatePart(DateInterval.WeekOfYear, Datum,
        Microsoft.VisualBasic.FirstDayOfWeek.Monday,
        Microsoft.VisualBasic.FirstWeekOfYear.FirstFourDays)

        ' A week reported as 53 whose date plus seven days falls in week 2 is counted as week 1.
        If SWoche > 52 Then
            If DateAndTime.DatePart(DateInterval.WeekOfYear,
            Datum.Add(TimeSpan.FromDays(7)), FirstDayOfWeek.Monday,
            FirstWeekOfYear.FirstFourDays) = 2 Then SWoche = 1
        End If
        KWoche = SWoche
    End Function
    ''' <summary>
    ''' Shows the login dialog modally; the returned empty string is not used, and callers read
    ''' Registriernummer_reg instead.
    ''' </summary>
    Function Login()
        Dim D_Login1 As New D_Login
        D_Login1.ShowDialog()
        Return ""
    End Function
End Module
