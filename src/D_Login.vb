''' <summary>
''' Dialog that, on OK, records which of three radio buttons is checked as a single 1 flag and
''' copies the registration text into outer variables, while Cancel only hides it.
''' </summary>
Public Class D_Login

    Private Sub OK_Click(ByVal sender As Object, ByVal e As EventArgs) Handles OK.Click

        If Schule.Checked = True Then
            Schule_reg = 1
            Schüler_reg = 0
            Firma_reg = 0
        ElseIf Schüler.Checked Then
            Schule_reg = 0
            Schüler_reg = 1
            Firma_reg = 0
        ElseIf Firma.Checked = True Then
            Schule_reg = 0
            Schüler_reg = 0
            Firma_reg = 1
        End If
        ' If no button is checked, the three flags keep their previous values.
        Registriernummer_reg = Registriernummer.Text

        Me.Hide()
    End Sub

    Private Sub Cancel_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Cancel.Click


        Me.Hide()
    End Sub

    Private Sub D_Login_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        Passwortnummer1.Text = Z_Konstante.Passwortnummer
    End Sub
End Class
