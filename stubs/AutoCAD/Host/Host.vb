' Stand-in for AutoCAD: the host program. Started with the path of a plug-in's DLL, it loads it as
' NETLOAD does and runs the commands typed at its command line (the console). The commands are
' found and run by Autodesk.AutoCAD.Runtime.CommandTable; while a dialog of the plug-in is
' visible, the WinForms message loop runs so the user can fill it in and click.
Imports System.Reflection
Imports System.Threading
Imports System.Windows.Forms
Imports Acad = Autodesk.AutoCAD.ApplicationServices
Imports Autodesk.AutoCAD.Runtime

Module Host

    Function Main(args As String()) As Integer
        If args.Length <> 1 Then
            Console.Error.WriteLine("Aufruf: mono AutoCADHost.exe <Pfad>/NorraRix.dll")
            Return 2
        End If
        ' An exception in a dialog's handler is reported, and the host goes on, as AutoCAD does.
        Application.SetUnhandledExceptionMode(UnhandledExceptionMode.CatchException)
        AddHandler Application.ThreadException, Sub(sender, e) Report(e.Exception)

        Dim plugin = Assembly.LoadFrom(args(0))
        Dim names = plugin.GetTypes().SelectMany(Function(t) t.GetMethods()).
            Select(Function(m) m.GetCustomAttribute(Of CommandMethodAttribute)()).
            Where(Function(a) a IsNot Nothing).Select(Function(a) a.GlobalName)
        Console.Out.WriteLine("NETLOAD " & plugin.GetName().Name & ": " & String.Join(", ", names))

        Do
            Console.Out.Write("Befehl: ")
            Dim line = Console.In.ReadLine()
            If line Is Nothing Then Exit Do
            Dim name = line.Trim()
            If Console.IsInputRedirected Then Console.Out.WriteLine(name)
            If name = "" Then Continue Do
            If String.Equals(name, "_quit", StringComparison.OrdinalIgnoreCase) OrElse
               String.Equals(name, "quit", StringComparison.OrdinalIgnoreCase) Then Exit Do
            Try
                If Not CommandTable.Run(name) Then
                    If String.Equals(name, "_pline", StringComparison.OrdinalIgnoreCase) Then
                        ' AutoCAD's own drawing command, as the stand-in's SendCommand knows it.
                        Acad.DocumentExtension.GetAcadDocument(Acad.Core.Application.DocumentManager.MdiActiveDocument).SendCommand(name & vbCr)
                    Else
                        Console.Out.WriteLine("Unbekannter Befehl """ & name & """.")
                    End If
                End If
            Catch ex As Exception
                Report(ex)
            End Try
            ' The dialogs are modeless: the user fills them in while the message loop runs.
            While Application.OpenForms.Cast(Of Form)().Any(Function(f) f.Visible)
                Try
                    Application.DoEvents()
                Catch ex As Exception
                    Report(ex)
                End Try
                Thread.Sleep(20)
            End While
        Loop
        Console.Out.WriteLine()
        Return 0
    End Function

    Sub Report(ex As Exception)
        Console.Out.WriteLine("Fehler: " & ex.GetType().FullName & ": " & ex.Message)
    End Sub

End Module
