''' <summary>
''' Takes part, sequence and assembly numbers from the user, copies them into GlobalVars, and opens
''' either InspectionViewer or Submit. Before opening either form, the CanUserSave setting is set so
''' the opened form can tell whether saving is allowed. On close, the user is asked to confirm
''' unless the ExitConfirmation setting is on; then every open form is closed and the application
''' exits.
''' </summary>
Public Class Start

    Public Shared PartNumber As String
    Public Shared SeqNumber As String
    Public Shared PartAsm As String

    Private Sub Start_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Resetting on each load keeps save permission from an earlier session from carrying over.
        My.Settings.CanUserSave = False    'ALWAYS SET TO FALSE!!!!!
        VersionLabel.Text = My.Settings.Version
        TxtPartNumber.Focus()

    End Sub

    ''' <summary>
    ''' MyBase.OnLoad raises Load, so Start_Load runs before the form is centered.
    ''' </summary>
    Protected Overrides Sub OnLoad(e As EventArgs)

        MyBase.OnLoad(e)
        Me.CenterToScreen()

    End Sub

    Private Sub BtnViewOnly_Click(sender As Object, e As EventArgs) Handles BtnViewOnly.Click
        ' Values are copied before validation, so GlobalVars hold whatever was typed even when the
        ' viewer is not opened.
        GlobalVars.PartNumber = TxtPartNumber.Text
        GlobalVars.SeqNumber = TxtSeqNumber.Text
        GlobalVars.PartAsm = AssemblyNumber.Text

        'This will tell InspectionViewer if the user can save information
        My.Settings.CanUserSave = False

        ' Only the first missing field is reported; part number is checked before sequence number.
        If String.IsNullOrWhiteSpace(TxtPartNumber.Text) Then
            MessageBox.Show("Part number is required.", "Validation Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            TxtPartNumber.Focus()
            Exit Sub            ' Prevent the form from closing if validation fails
        ElseIf String.IsNullOrWhiteSpace(TxtSeqNumber.Text) Then
            MessageBox.Show("Sequence number is required.", "Validation Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            TxtSeqNumber.Focus()
            Exit Sub            ' Prevent the form from closing if validation fails
        Else
            InspectionViewer.Show()
        End If

    End Sub

    Private Sub BtnClear_Click(sender As Object, e As EventArgs) Handles BtnClear.Click
        TxtPartNumber.Text = ""
        TxtSeqNumber.Text = ""
        AssemblyNumber.Text = ""
        TxtPartNumber.Focus()
    End Sub

    Private Sub BtnViewWithSubmit_Click(sender As Object, e As EventArgs) Handles BtnViewWithSubmit.Click
        GlobalVars.PartNumber = TxtPartNumber.Text
        GlobalVars.SeqNumber = TxtSeqNumber.Text
        GlobalVars.PartAsm = AssemblyNumber.Text

        'This will tell InspectionViewer if the user can save information
        My.Settings.CanUserSave = True

        ' This path does no validation, so blank fields reach Submit as empty strings.
        Submit.Show()
    End Sub

    ''' <summary>
    ''' Set by PerformExitTasks so FormClosing raised again while closing all forms skips the
    ''' prompt.
    ''' </summary>
    Dim isClosing As Boolean = False
    Private Sub Start_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        If Not isClosing Then
            If My.Settings.ExitConfirmation Then
                PerformExitTasks()
            Else
                Dim myform = New ExitConfirmationForm
                If myform.ShowDialog = DialogResult.Yes Then
                    PerformExitTasks()
                Else
                    ' Any dialog result other than Yes keeps the form open.
                    e.Cancel = True
                End If
                myform.Dispose()
            End If
        End If
    End Sub

    Private Sub PerformExitTasks()
        ' Close all other forms

        isClosing = True
        ' The forms are copied into a list first because closing a form changes OpenForms during
        ' the loop.
        For Each frm As Form In New List(Of Form)(Application.OpenForms().Cast(Of Form))
            frm.Close()
        Next
        Application.Exit()
    End Sub
End Class
