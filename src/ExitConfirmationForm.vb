Public Class ExitConfirmationForm

    Private Sub BtnYes_Click(sender As Object, e As EventArgs) Handles BtnYes.Click
        ' "Don't ask me again" turns the exit prompt off for later closes.
        If ChkDontAsk.Checked Then
            My.Settings.ExitConfirmation = True
            My.Settings.Save()
        End If
    End Sub
End Class
