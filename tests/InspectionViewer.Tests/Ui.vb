Imports System.Reflection
Imports System.Threading
Imports System.Windows.Forms

''' <summary>
''' Drives the program's forms: each test body runs on a new STA thread, so My.Forms gives it fresh
''' default instances, and the modal dialogs it opens are answered.
''' </summary>
Module Ui
    Sub Run(body As Action)
        Dim failure As Exception = Nothing
        Dim worker As New Thread(Sub()
                                     Try
                                         body()
                                     Catch ex As Exception
                                         failure = ex
                                     Finally
                                         For Each form In Application.OpenForms.Cast(Of Form).ToList()
                                             form.Dispose()
                                         Next
                                     End Try
                                 End Sub)
        worker.SetApartmentState(ApartmentState.STA)
        worker.Start()
        If Not worker.Join(60000) Then Throw New TimeoutException("The test's forms did not finish.")
        If failure IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(failure).Throw()
    End Sub

    ''' <summary>
    ''' Runs body, closing each message box it opens and handing any other modal dialog to answer.
    ''' Returns what each dialog said: a message box's text, else the dialog's type name.
    ''' </summary>
    Function Dialogs(body As Action, Optional answer As Action(Of Form) = Nothing) As List(Of String)
        Dim seen As New List(Of String)
        Dim handled As New HashSet(Of Form)
        Dim timer As New System.Windows.Forms.Timer With {.Interval = 100}
        AddHandler timer.Tick,
            Sub()
                For Each dialog In Application.OpenForms.Cast(Of Form).Where(Function(f) f.Modal AndAlso f.Visible AndAlso Not handled.Contains(f)).ToList()
                    handled.Add(dialog)
                    Dim message = dialog.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                    If message IsNot Nothing Then
                        seen.Add(CStr(message.GetValue(dialog)))
                        dialog.Close()
                    Else
                        seen.Add(dialog.GetType().Name)
                        answer(dialog)
                    End If
                Next
            End Sub
        timer.Start()
        Try
            body()
        Finally
            timer.Dispose()
        End Try
        Return seen
    End Function

    Function OpenForms() As List(Of String)
        Return Application.OpenForms.Cast(Of Form).Select(Function(f) f.Name).ToList()
    End Function
End Module
