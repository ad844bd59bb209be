''' <summary>
''' Options dialog that loads two saved user settings into checkboxes, and writes them back and
''' persists them only when OK is pressed.
''' </summary>
Public Class F_Optionen

    Private Sub UserForm_Initialize(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            If My.Settings.Hilfeverwenden = True Then
                Fo_Tooltip.Checked = True
            Else
                Fo_Tooltip.Checked = False
            End If

            If My.Settings.Fraeslinieverwenden = True Then
                Fo_Fraeslinie.Checked = True
            Else
                Fo_Fraeslinie.Checked = False
            End If
        Catch
            ' If reading either setting fails, the tooltip activation below is skipped and
            ' ToolTip_Opti keeps its prior state.
            Return
        End Try

        ToolTip_Opti.Active = My.Settings.Hilfeverwenden
    End Sub

    Private Sub Abbrechen_Click(sender As Object, e As EventArgs) Handles Abbrechen.Click
        ' Hiding keeps this instance, so Load does not rerun when it is shown again and the
        ' checkboxes are not re-read from settings.
        Me.Hide()
    End Sub

    Private Sub OK_Click(sender As Object, e As EventArgs) Handles OK.Click
        If Fo_Tooltip.Checked = True Then
            My.Settings.Hilfeverwenden = True
        Else
            My.Settings.Hilfeverwenden = False
        End If

        If Fo_Fraeslinie.Checked = True Then
            My.Settings.Fraeslinieverwenden = True
        Else
            My.Settings.Fraeslinieverwenden = False
        End If
        ' Without Save the new values last only for the current run.
        My.Settings.Save()
        Me.Hide()

    End Sub
End Class
