Public Class Z_RegistrierenTests
    <Fact>
    Sub Berechtigung_refuses_without_a_licence_file()
        Assert.False(IO.File.Exists(Pfad_Berechtigung))
        Dim allowed As Object = True
        ' Here WMI throws under Mono, so the check ends before its question.
        Assert.Empty(Messages(Sub() allowed = Berechtigung()))
        Assert.False(CBool(allowed))
    End Sub

    <Fact>
    Sub KWoche_counts_the_weeks_across_the_new_year()
        Assert.Equal({1, 53, 53, 1, 52},
                     {#12/31/2018#, #12/31/2020#, #1/1/2021#, #12/29/2014#, #12/31/2010#}.Select(Function(day) KWoche(day)))
    End Sub
End Class
