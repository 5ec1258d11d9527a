''' <summary>
''' Copies the job number, employee number and job revision boxes into GlobalVars, then shows
''' InspectionViewer and closes this form.
''' </summary>
Public Class Submit

    Private Sub BtnSubmit_Click(sender As Object, e As EventArgs) Handles BtnSubmit.Click
        GlobalVars.JobNumber = TxtJobNumber.Text
        GlobalVars.EmployeeID = TxtEmpNumber.Text
        GlobalVars.JobRev = TxtJobRev.Text

        InspectionViewer.Show()
        Me.Close()
    End Sub
End Class
