Imports System.Management

Module Z_Registrieren_Functionen
    ''' <summary>
    ''' Returns the WMI Signature of the disk with Index 0 as text.
    ''' </summary>
    Function SerienNummer1() As String
        Dim query As New ManagementObjectSearcher("SELECT * FROM Win32_DiskDrive")

        For Each obj As ManagementObject In query.Get
            If obj("Index") = 0 Then
                SerienNummer1 = obj("Signature").ToString()
                Exit Function
            End If
        Next
        ' Gives an empty string when no disk has Index 0.
        SerienNummer1 = ""
    End Function


End Module
