Imports Autodesk.AutoCAD.Runtime

Public Class StartTests
    <Fact>
    Sub Haupt_typed_at_the_host_is_refused_without_a_licence()
        NewDrawing()
        GetType(F_Haupt).Assembly.GetName() ' the plug-in is loaded, as by the host's NETLOAD
        Dim ran As Boolean
        ' Berechtigung() refuses here: there is no licence file, and WMI throws under Mono.
        Messages(Sub() ran = CommandTable.Run("Haupt"))
        Assert.True(ran)
        Assert.DoesNotContain(System.Windows.Forms.Application.OpenForms.OfType(Of F_Haupt)(), Function(f) f.Visible)
    End Sub
End Class
