Imports System.Drawing
Imports System.IO
Imports System.Windows.Forms
Imports Inspection_Viewer
Imports Inspection_Viewer.My
Imports Xunit

''' <summary>
''' The viewer's jobs, through Start and Submit as the program joins them, against the SQL Server
''' stand-in that the test command starts.
''' </summary>
Public Class ViewerTests
    ''' <summary>
    ''' xUnit creates a new instance of the class for every test, so each test starts with emptied
    ''' tables and the same two instruction rows for P-100. Operation 10 has two dimension names, a
    ''' blank third one, a null fourth one, a frequency and revision B. Operation 20 has one
    ''' dimension name and revision C.
    ''' </summary>
    Public Sub New()
        Db.Empty()
        Db.Execute("INSERT INTO uInspectionInstructions (uabPartID, uabJobOperationID, uabDim1, uabDim2, uabDim3, uabDim4, uabFrequency, uabRev, uabRevDate) VALUES (@p0, @p1, @p2, @p3, @p4, @p5, @p6, @p7, @p8)",
                   "P-100", 10, "Bore diameter", "Overall length", "", Nothing, "Every 5 pcs", "B", New DateTime(2024, 3, 1))
        Db.Execute("INSERT INTO uInspectionInstructions (uabPartID, uabJobOperationID, uabDim1, uabRev) VALUES (@p0, @p1, @p2, @p3)",
                   "P-100", 20, "Thread pitch", "C")
    End Sub

    ''' <summary>
    ''' Fills Start and clicks the chosen button. In the submit path, Submit copies the job fields
    ''' into GlobalVars before it shows the viewer. Returns the viewer's default instance on the
    ''' current Ui.Run thread.
    ''' </summary>
    Private Shared Function OpenViewer(part As String, operation As String, Optional withSubmit As Boolean = False) As InspectionViewer
        Dim start = MyProject.Forms.Start
        start.Show()
        start.TxtPartNumber.Text = part
        start.TxtSeqNumber.Text = operation
        start.AssemblyNumber.Text = "1"
        If withSubmit Then
            start.BtnViewWithSubmit.PerformClick()
            Dim submit = MyProject.Forms.Submit
            submit.TxtJobNumber.Text = "J-55"
            submit.TxtEmpNumber.Text = "E-7"
            submit.TxtJobRev.Text = "3"
            submit.BtnSubmit.PerformClick()
        Else
            start.BtnViewOnly.PerformClick()
        End If
        Return MyProject.Forms.InspectionViewer
    End Function

    <Fact>
    Sub ViewOnlyShowsTheOperationsInstructions()
        Ui.Run(Sub()
                   Dim viewer = OpenViewer("P-100", "10")
                   Assert.Equal({"P-100", "10", "1"}, {viewer.PartNumber.Text, viewer.seqNumber.Text, viewer.TxtPartASM.Text})
                   Assert.Equal({"Bore diameter", "Overall length"}, {viewer.Dimension1.Text, viewer.Dimension2.Text})
                   ' Both a blank dimension name (the third) and a null one (the fourth) hide the
                   ' entry box.
                   Assert.Equal({True, True, False, False}, {viewer.UaaDimension1TextBox.Visible, viewer.UaaDimension2TextBox.Visible, viewer.UaaDimension3TextBox.Visible, viewer.UaaDimension4TextBox.Visible})
                   Assert.Equal({True, True, False, False}, {viewer.Dimension1.Visible, viewer.Dimension2.Visible, viewer.Dimension3.Visible, viewer.Dimension4.Visible})
                   ' The revision date is compared with the DateTime's ToString in the current
                   ' culture, so the box must show it formatted the same way.
                   Assert.Equal({"Every 5 pcs", "B", New DateTime(2024, 3, 1).ToString()}, {viewer.TxtFrequency.Text, viewer.TxtRev.Text, viewer.TxtRevDate.Text})

                   ' Rows in the form's data sets reach only the boxes bound to their own columns.
                   viewer.INSPECTIONDataSet._1025320_021.Add_1025320_021Row(10, "P-100", "", "", "", "Deburr first")
                   viewer.M1_SANDBOXDataSet.uInspectionResults.AdduInspectionResultsRow("", "", "", "0.3", "0.4", "", "", "", "")
                   ' The fourth and fifth values of the results row appear in dimension boxes 3
                   ' and 4.
                   Assert.Equal({"0.3", "0.4"}, {viewer.UaaDimension3TextBox.Text, viewer.UaaDimension4TextBox.Text})
                   ' The revision boxes still show the operation 10 instruction values after both
                   ' rows are added.
                   Assert.Equal({"B", New DateTime(2024, 3, 1).ToString()}, {viewer.TxtRev.Text, viewer.TxtRevDate.Text})
                   Assert.StartsWith("*Inspections must be completed", viewer.Label6.Text)
               End Sub)
    End Sub

    <Fact>
    Sub TheDrawingIsTheHighestRevisionsDocument()
        ' Operation 10 has two revisions, A and B. B's document ID is stored as text with a
        ' leading space and a line break, and it must still match link 8, whose file is the one
        ' expected below.
        Db.Execute("INSERT INTO PartOperations VALUES (@p0, @p1, @p2, @p3)", "P-100", "A", 10, "7")
        Db.Execute("INSERT INTO PartOperations VALUES (@p0, @p1, @p2, @p3)", "P-100", "B", 10, " 8" & vbCrLf)
        Db.Execute("INSERT INTO DocumentLinks VALUES (@p0, @p1, @p2)", 7, "/drawings/P-100-A.pdf", "PDF")
        Db.Execute("INSERT INTO DocumentLinks VALUES (@p0, @p1, @p2)", 8, "/drawings/P-100-B.pdf", "PDF")
        ' The AxAcroPDF stub shows the loaded file name as its Text, so an empty Text means no
        ' file name was loaded.
        Ui.Run(Sub() Assert.Equal("/drawings/P-100-B.pdf", OpenViewer("P-100", "10").AxAcroPDF1.Text))
        ' No operation row, then an operation row whose document has no link row: nothing is loaded.
        Ui.Run(Sub() Assert.Equal("", OpenViewer("P-100", "20").AxAcroPDF1.Text))
        ' This operation row's document 9 has no DocumentLinks row, so again nothing may be
        ' loaded.
        Db.Execute("INSERT INTO PartOperations VALUES (@p0, @p1, @p2, @p3)", "P-100", "A", 20, "9")
        Ui.Run(Sub() Assert.Equal("", OpenViewer("P-100", "20").AxAcroPDF1.Text))
    End Sub

    <Fact>
    Sub AnEprtDrawingOpensInItsOwnProgram()
        Dim marker = Path.GetTempFileName()
        ' GetTempFileName creates the file, so it is deleted here so that only the script can
        ' create it again.
        File.Delete(marker)
        Dim drawing = Path.Combine(Path.GetTempPath(), "P-100-" & Guid.NewGuid().ToString("N") & ".eprt")
        ' The drawing is a shell script that touches the marker. It is made executable with chmod,
        ' so the marker appears only if the viewer actually launches the file.
        File.WriteAllText(drawing, "#!/bin/sh" & vbLf & "touch '" & marker & "'" & vbLf)
        Process.Start("chmod", "+x " & drawing).WaitForExit()
        Db.Execute("INSERT INTO PartOperations VALUES (@p0, @p1, @p2, @p3)", "P-100", "A", 10, "7")
        ' An EPRT link must not reach the PDF control, as the empty Text checked below shows.
        Db.Execute("INSERT INTO DocumentLinks VALUES (@p0, @p1, @p2)", 7, drawing, "EPRT")
        Try
            Ui.Run(Sub() Assert.Equal("", OpenViewer("P-100", "10").AxAcroPDF1.Text))
            Dim waited = Stopwatch.StartNew()
            ' The launched process runs apart from the test, so the test polls for the marker for
            ' up to 10 seconds.
            While Not File.Exists(marker) AndAlso waited.ElapsedMilliseconds < 10000
                Threading.Thread.Sleep(100)
            End While
            Assert.True(File.Exists(marker))
        Finally
            File.Delete(drawing)
            File.Delete(marker)
        End Try
    End Sub

    <Fact>
    Sub SaveIsRefusedInViewOnlyMode()
        Ui.Run(Sub()
                   Dim viewer = OpenViewer("P-100", "10")
                   viewer.UaaDimension1TextBox.Text = "1.25"
                   Assert.Equal({"Save has been disabled in view only mode."}, Ui.Dialogs(AddressOf viewer.SaveButton.PerformClick))
                   Assert.Contains("InspectionViewer", Ui.OpenForms())
               End Sub)
        ' The check runs after Ui.Run, when every form has been disposed, and confirms that the
        ' refused save wrote no row.
        Assert.Empty(Db.Rows("SELECT * FROM uInspectionResults"))
    End Sub

    <Fact>
    Sub SubmitShowsTheJobAndSaveStoresOneRow()
        Ui.Run(Sub()
                   Dim viewer = OpenViewer("P-100", "10", withSubmit:=True)
                   Assert.Equal({"J-55", "E-7", "3"}, {viewer.TxtJobNumber.Text, viewer.TxtEmpNumber.Text, viewer.TxtJobRev.Text})
                   ' Submit closed itself after handing over, so only Start and the viewer remain.
                   Assert.Equal({"Start", "InspectionViewer"}, Ui.OpenForms())
                   viewer.UaaDimension1TextBox.Text = "1.25"
                   ' A box holding only spaces is stored as NULL, as is an untouched box; the
                   ' check below shows both.
                   viewer.UaaDimension2TextBox.Text = "  "
                   Assert.Equal({"Submission added."}, Ui.Dialogs(AddressOf viewer.SaveButton.PerformClick))
                   ' A successful save closes the viewer and leaves Start open.
                   Assert.Equal({"Start"}, Ui.OpenForms())
               End Sub)
        Dim saved = Db.Rows("SELECT uaaDimension1, uaaDimension2, uaaDimension3, uaaDimension4, uaaPartID, uaaJobOperationID, uaaJobID, uaaEmployeeID, uaaRev, uaaCreatedDate FROM uInspectionResults")
        Assert.Equal(1, saved.Count)
        ' Besides the dimensions, the row holds the part, the operation as the text "10", the job
        ' and employee from Submit, and revision B taken from operation 10's instruction row.
        Assert.Equal(New Object() {"1.25", DBNull.Value, DBNull.Value, DBNull.Value, "P-100", "10", "J-55", "E-7", "B"}, saved(0).Take(9).ToArray())
        ' The created date must fall within the five minutes before now, in local time.
        Assert.InRange(CDate(saved(0)(9)), DateTime.Now.AddMinutes(-5), DateTime.Now)
    End Sub

    <Fact>
    Sub AnEmptyEmployeeIsStoredAsNull()
        Ui.Run(Sub()
                   Dim viewer = OpenViewer("P-100", "10", withSubmit:=True)
                   ' The employee ID is cleared after Submit has copied it but before Save, so the
                   ' stored value must come from GlobalVars at save time.
                   GlobalVars.EmployeeID = ""
                   viewer.UaaDimension4TextBox.Text = "0.5"
                   Ui.Dialogs(AddressOf viewer.SaveButton.PerformClick)
               End Sub)
        ' Single fails unless exactly one row was stored, and the empty employee ID is stored as
        ' NULL.
        Assert.Equal(New Object() {"0.5", DBNull.Value}, Db.Rows("SELECT uaaDimension4, uaaEmployeeID FROM uInspectionResults").Single())
    End Sub

    <Fact>
    Sub SaveWithAllFourBoxesBlankStoresNothingAndExits()
        Ui.Run(Sub()
                   ' False keeps the exit prompt on. Saving with all four boxes blank takes the
                   ' exit path, where Yes closes every form and nothing is stored.
                   MySettings.Default.ExitConfirmation = False
                   Dim viewer = OpenViewer("P-100", "10", withSubmit:=True)
                   Dim answerYes = Sub(dialog As Form) CType(dialog, ExitConfirmationForm).BtnYes.PerformClick()
                   Assert.Equal({"ExitConfirmationForm"}, Ui.Dialogs(AddressOf viewer.SaveButton.PerformClick, answerYes))
                   Assert.Empty(Ui.OpenForms())
               End Sub)
        Assert.Empty(Db.Rows("SELECT * FROM uInspectionResults"))
    End Sub

    <Fact>
    Sub ResizingSplitsTheWidthFortySixty()
        Ui.Run(Sub()
                   Dim viewer = OpenViewer("P-100", "10")
                   viewer.WindowState = FormWindowState.Normal
                   viewer.Width = 1000
                   ' A width of 1000 splits into 400 for Panel1 and 600 for Panel2, that is 40 and
                   ' 60 percent.
                   Assert.Equal({400, 600}, {viewer.Panel1.Width, viewer.Panel2.Width})
                   ' The PDF control fills Panel2 exactly, starting at its top-left corner.
                   Assert.Equal(New Rectangle(Point.Empty, viewer.Panel2.Size), viewer.AxAcroPDF1.Bounds)
               End Sub)
    End Sub
End Class
