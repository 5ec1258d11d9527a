Imports System.Windows.Forms
Imports Inspection_Viewer
Imports Inspection_Viewer.My
Imports Xunit

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' All of these tests read or write the shared My.Settings values, and the assembly attribute above
''' keeps them from running in parallel. Each test body runs inside Ui.Run, so MyProject.Forms gives
''' it a fresh Start form.
''' </summary>
Public Class StartTests
    <Fact>
    Sub LoadShowsTheVersionAndTurnsSavingOff()
        Ui.Run(Sub()
                   ' CanUserSave is set to True first, so the False asserted below shows that
                   ' showing Start turned it off.
                   MySettings.Default.CanUserSave = True
                   Dim start = MyProject.Forms.Start
                   start.Show()
                   Assert.Equal("Version 1.0", start.VersionLabel.Text)
                   Assert.False(MySettings.Default.CanUserSave)
               End Sub)
    End Sub

    <Fact>
    Sub ClearEmptiesTheThreeFields()
        Ui.Run(Sub()
                   Dim start = MyProject.Forms.Start
                   start.Show()
                   start.TxtPartNumber.Text = "P-100"
                   start.TxtSeqNumber.Text = "10"
                   start.AssemblyNumber.Text = "1"
                   start.BtnClear.PerformClick()
                   Assert.Equal("", start.TxtPartNumber.Text & start.TxtSeqNumber.Text & start.AssemblyNumber.Text)
               End Sub)
    End Sub

    <Fact>
    Sub ViewOnlyNeedsPartAndOperationNumbers()
        Ui.Run(Sub()
                   Dim start = MyProject.Forms.Start
                   start.Show()
                   start.TxtSeqNumber.Text = "10"
                   ' The part number is left empty while the sequence number is filled, so only
                   ' the part message is expected. After that, a sequence number made of one space
                   ' still counts as missing.
                   Assert.Equal({"Part number is required."}, Ui.Dialogs(AddressOf start.BtnViewOnly.PerformClick))
                   start.TxtPartNumber.Text = "P-100"
                   start.TxtSeqNumber.Text = " "
                   Assert.Equal({"Sequence number is required."}, Ui.Dialogs(AddressOf start.BtnViewOnly.PerformClick))
                   ' Neither refused click opened another form.
                   Assert.Equal({"Start"}, Ui.OpenForms())
               End Sub)
    End Sub

    <Fact>
    Sub ClosingAsksFirstAndYesClosesEveryForm()
        Ui.Run(Sub()
                   ' In ExitConfirmationForm, ticking "don't ask" stores True, so False here means
                   ' closing Start asks first.
                   MySettings.Default.ExitConfirmation = False
                   Dim start = MyProject.Forms.Start
                   start.Show()
                   ' Submit is opened next to Start so that the final check shows that Yes closes
                   ' both forms, not only Start.
                   start.BtnViewWithSubmit.PerformClick()
                   Dim answerNo = Sub(dialog As Form) CType(dialog, ExitConfirmationForm).BtnNo.PerformClick()
                   Assert.Equal({"ExitConfirmationForm"}, Ui.Dialogs(AddressOf start.Close, answerNo))
                   Assert.Equal({"Start", "Submit"}, Ui.OpenForms())
                   Dim answerYes = Sub(dialog As Form) CType(dialog, ExitConfirmationForm).BtnYes.PerformClick()
                   Assert.Equal({"ExitConfirmationForm"}, Ui.Dialogs(AddressOf start.Close, answerYes))
                   Assert.Empty(Ui.OpenForms())
                   ' When Yes is clicked without the box ticked, the stored setting stays False.
                   Assert.False(MySettings.Default.ExitConfirmation)
               End Sub)
    End Sub

    <Fact>
    Sub DontAskAgainIsSavedAndTheNextCloseAsksNothing()
        Ui.Run(Sub()
                   MySettings.Default.ExitConfirmation = False
                   ' The value is saved so that the Reload below can only see True if the dialog
                   ' itself saved it.
                   MySettings.Default.Save()
                   Dim start = MyProject.Forms.Start
                   start.Show()
                   Dim answer = Sub(dialog As Form)
                                    Dim confirmation = CType(dialog, ExitConfirmationForm)
                                    confirmation.ChkDontAsk.Checked = True
                                    confirmation.BtnYes.PerformClick()
                                End Sub
                   Assert.Equal({"ExitConfirmationForm"}, Ui.Dialogs(AddressOf start.Close, answer))
                   ' Reload rereads the stored settings, so the True that follows proves BtnYes
                   ' called Save, not just set the value in memory.
                   MySettings.Default.Reload()
                   Assert.True(MySettings.Default.ExitConfirmation)

                   ' The first Start was closed, so MyProject.Forms hands out a new default
                   ' instance here.
                   start = MyProject.Forms.Start
                   start.Show()
                   Assert.Empty(Ui.Dialogs(AddressOf start.Close))
                   Assert.Empty(Ui.OpenForms())
               End Sub)
        ' The stored setting is put back to False so that later runs again get the exit prompt.
        ' Ui.Run rethrows a failure from the body, so this reset runs only when the body passes.
        MySettings.Default.ExitConfirmation = False
        MySettings.Default.Save()
    End Sub
End Class
