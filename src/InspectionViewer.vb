' Shows the inspection instructions for one part and operation next to its linked document, and
' records the dimensions an operator measures. On load the form copies identifiers from GlobalVars
' into shared fields and text boxes, then reads up to four dimension labels, the frequency and the
' revision from uInspectionInstructions. It then calls LoadPDF with the part and sequence on
' screen, which resolves a document through PartOperations and DocumentLinks. When the setting
' allows it, Save inserts one uInspectionResults row and closes the form.
Imports System.Data.SqlClient

Public Class InspectionViewer
    ''' <summary>
    ''' These are Shared, so every instance and any other code reading them sees the values from the
    ''' latest load or submit. Load and SubmitResults overwrite them from GlobalVars.
    ''' </summary>
    Public Shared JobNumberID As String
    Public Shared SeqNumberID As String
    Public Shared EmpID As String
    Public Shared PartNumberID As String
    Public Shared RevID As Integer
    Public Shared RevInspection As String
    Public Shared PartAsm As String
    ''' <summary>
    ''' This is read from settings once, when the class is first initialised, and reused by every
    ''' query below.
    ''' </summary>
    Public Shared connectionString As String = My.Settings.ConnectionString


    Private Sub InspectionViewer_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' These must be assigned before the query below, because its parameters read PartNumberID
        ' and SeqNumberID.
        PartNumberID = GlobalVars.PartNumber
        SeqNumberID = GlobalVars.SeqNumber
        PartAsm = GlobalVars.PartAsm
        JobNumberID = GlobalVars.JobNumber

        seqNumber.Text = GlobalVars.SeqNumber
        PartNumber.Text = GlobalVars.PartNumber
        TxtPartASM.Text = GlobalVars.PartAsm
        TxtJobNumber.Text = GlobalVars.JobNumber
        TxtEmpNumber.Text = GlobalVars.EmployeeID
        TxtJobRev.Text = GlobalVars.JobRev

        ' Retrieve data from the uInspectionInstructions table
        Dim query As String = "SELECT uabDim1, uabDim2, uabDim3, uabDim4, uabFrequency, uabRev, uabRevDate FROM uInspectionInstructions WHERE uabPartID = @PartNumber AND uabJobOperationID = @SeqNumber"

        Using connection As New SqlConnection(connectionString)
            Using command As New SqlCommand(query, connection)
                command.Parameters.AddWithValue("@PartNumber", PartNumberID)
                command.Parameters.AddWithValue("@SeqNumber", SeqNumberID)
                connection.Open()
                Using reader As SqlDataReader = command.ExecuteReader()
                    ' Only the first matching instruction row is used. With no row, the dimension
                    ' labels, their visibility and the frequency and revision boxes stay as they
                    ' were.
                    If reader.HasRows AndAlso reader.Read() Then
                        ' ToString turns a NULL column into "", so a NULL uabDim3 hides Dimension3
                        ' and its box. That box then stays blank, and SubmitResults stores it as
                        ' NULL.
                        SetDimensionTextAndVisibility(Dimension1, UaaDimension1TextBox, reader("uabDim1").ToString())
                        SetDimensionTextAndVisibility(Dimension2, UaaDimension2TextBox, reader("uabDim2").ToString())
                        SetDimensionTextAndVisibility(Dimension3, UaaDimension3TextBox, reader("uabDim3").ToString())
                        SetDimensionTextAndVisibility(Dimension4, UaaDimension4TextBox, reader("uabDim4").ToString())

                        TxtFrequency.Text = If(IsDBNull(reader("uabFrequency")), "", reader("uabFrequency").ToString())

                        TxtRev.Text = If(IsDBNull(reader("uabRev")), "", reader("uabRev").ToString())
                        TxtRevDate.Text = If(IsDBNull(reader("uabRevDate")), "", reader("uabRevDate").ToString())
                    End If
                End Using
            End Using
        End Using

        ' The text boxes hold the same values that were just copied from GlobalVars.
        LoadPDF(PartNumber.Text, seqNumber.Text)
    End Sub

    ''' <summary>
    ''' MyBase.OnLoad raises Load, so the queries and document load finish before the form is
    ''' centred.
    ''' </summary>
    Protected Overrides Sub OnLoad(ByVal e As System.EventArgs)
        MyBase.OnLoad(e)
        Me.CenterToScreen()
    End Sub

    ''' <summary>
    ''' An empty value hides both the label and its entry box. Otherwise the label shows the
    ''' dimension text, and the box's contents are left untouched.
    ''' </summary>
    Private Sub SetDimensionTextAndVisibility(ByVal label As Label, ByVal textBox As TextBox, ByVal value As Object)
        If IsDBNull(value) OrElse String.IsNullOrEmpty(value.ToString()) Then
            label.Visible = False
            textBox.Visible = False
        Else
            label.Visible = True
            textBox.Visible = True
            label.Text = value.ToString()
        End If
    End Sub

    Private Sub SaveButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveButton.Click
        If My.Settings.CanUserSave Then
            SubmitResults(sender, e)
        Else
            MessageBox.Show("Save has been disabled in view only mode.")
        End If
    End Sub

    Private Sub SubmitResults(ByVal sender As Object, ByVal e As EventArgs)

        ' These are refreshed from GlobalVars at submit time, in case they changed after the form
        ' loaded.
        JobNumberID = GlobalVars.JobNumber

        EmpID = GlobalVars.EmployeeID

        PartAsm = GlobalVars.PartAsm


        ' Check if all the text boxes are empty
        If String.IsNullOrWhiteSpace(UaaDimension1TextBox.Text) AndAlso
       String.IsNullOrWhiteSpace(UaaDimension2TextBox.Text) AndAlso
       String.IsNullOrWhiteSpace(UaaDimension3TextBox.Text) AndAlso
       String.IsNullOrWhiteSpace(UaaDimension4TextBox.Text) Then
            ' Exit the application
            Application.Exit()
            ' Application.Exit has already asked every form to close. Return skips the insert and
            ' the Me.Close below, so nothing is written when all four boxes are blank or
            ' whitespace.
            Return
        Else
            ' Proceed with the existing code to insert into the database
            Dim insertQuery As String = "INSERT INTO uInspectionResults (uaaDimension1, uaaDimension2, uaaDimension3, uaaDimension4, uaaPartID, uaaJobOperationID, uaaJobID, uaaCreatedDate, uaaEmployeeID, uaaRev) VALUES (@Value1, @Value2, @Value3, @Value4, @PartNumber, @SeqNumber, @JobNumber, @CreatedDate, @EmpID, @RevIN)"
            Using connection As New SqlConnection(connectionString)
                Using insertCommand As New SqlCommand(insertQuery, connection)
                    ' Whitespace-only entries become NULL, and other entries are stored exactly as
                    ' typed, without trimming or parsing. CType to Object gives both branches of
                    ' If a common type.
                    insertCommand.Parameters.AddWithValue("@Value1", If(String.IsNullOrWhiteSpace(UaaDimension1TextBox.Text), DBNull.Value, CType(UaaDimension1TextBox.Text, Object)))
                    insertCommand.Parameters.AddWithValue("@Value2", If(String.IsNullOrWhiteSpace(UaaDimension2TextBox.Text), DBNull.Value, CType(UaaDimension2TextBox.Text, Object)))
                    insertCommand.Parameters.AddWithValue("@Value3", If(String.IsNullOrWhiteSpace(UaaDimension3TextBox.Text), DBNull.Value, CType(UaaDimension3TextBox.Text, Object)))
                    insertCommand.Parameters.AddWithValue("@Value4", If(String.IsNullOrWhiteSpace(UaaDimension4TextBox.Text), DBNull.Value, CType(UaaDimension4TextBox.Text, Object)))
                    ' Part and sequence come from the text boxes filled at load, not from the
                    ' shared fields.
                    insertCommand.Parameters.AddWithValue("@PartNumber", PartNumber.Text)
                    insertCommand.Parameters.AddWithValue("@SeqNumber", seqNumber.Text)
                    ' This is the local clock of the machine running the form.
                    insertCommand.Parameters.AddWithValue("@CreatedDate", DateTime.Now)
                    ' Only an empty or missing employee ID becomes NULL; a whitespace ID is stored
                    ' as is.
                    insertCommand.Parameters.AddWithValue("@EmpID", If(String.IsNullOrEmpty(EmpID), DBNull.Value, CType(EmpID, Object)))
                    ' TxtRev is "" when no instruction row or revision was found, and that empty
                    ' string is stored rather than NULL.
                    insertCommand.Parameters.AddWithValue("@RevIN", TxtRev.Text)
                    insertCommand.Parameters.AddWithValue("@JobNumber", GlobalVars.JobNumber)
                    connection.Open()
                    ' If the insert throws, execution leaves here, so neither the confirmation nor
                    ' Me.Close below is reached.
                    insertCommand.ExecuteNonQuery()

                    MessageBox.Show("Submission added.")
                End Using
            End Using
        End If

        Me.Close()
    End Sub

    Private Sub InspectionViewer_Resize(sender As Object, e As EventArgs) Handles MyBase.Resize
        ' Assigning these Double results to integer widths converts them. For example, a width of
        ' 1000 gives 400 and 600.
        Panel1.Width = Me.Width * 0.4 ' 40% of form width
        Panel2.Width = Me.Width * 0.6 ' 60% of form width
        ' This is set after Panel1's width so that Right reflects the new width. Resizing Panel2
        ' also triggers Panel2_Resize.
        Panel2.Left = Panel1.Right ' Anchor Panel2 to the right of Panel1
    End Sub

    Private Sub Panel2_Resize(sender As Object, e As EventArgs) Handles Panel2.Resize
        ' This runs whenever Panel2 changes size, including from the form's Resize handler,
        ' keeping the viewer filling the panel.
        AxAcroPDF1.Width = Panel2.Width ' Make AxAcroPDF1 fill the width of Panel2
        AxAcroPDF1.Height = Panel2.Height ' Make AxAcroPDF1 fill the height of Panel2
        AxAcroPDF1.Left = 0 ' Position AxAcroPDF1 at the left edge of Panel2
        AxAcroPDF1.Top = 0 ' Position AxAcroPDF1 at the top edge of Panel2
    End Sub

    ''' <summary>
    ''' The first query takes imoDocuments from the row with the highest imoMethodRevisionID for
    ''' this part and operation. ExecuteScalar returns the first column of the first row if several
    ''' rows share that revision.
    ''' </summary>
    Private Sub LoadPDF(ByVal partNumber As String, ByVal seqNumber As String)
        ' Construct the SQL query to look up the document ID
        Dim query As String = "SELECT imoDocuments FROM PartOperations WHERE imoMethodID = @PartNumber AND imoMethodOperationID = @SeqNumber AND imoMethodRevisionID = (SELECT MAX(imoMethodRevisionID) FROM PartOperations WHERE imoMethodID = @PartNumber AND imoMethodOperationID = @SeqNumber)"

        ' documentId stays Nothing when no row matches. A NULL imoDocuments comes back as DBNull,
        ' whose ToString is "", so the second lookup still runs.
        Dim documentId As String = Nothing
        Dim fileName As String = Nothing
        Dim fileType As String = Nothing

        Using connection As New SqlConnection(connectionString)
            Using command As New SqlCommand(query, connection)
                command.Parameters.AddWithValue("@PartNumber", partNumber)
                command.Parameters.AddWithValue("@SeqNumber", seqNumber)
                connection.Open()
                Dim result As Object = command.ExecuteScalar()
                If result IsNot Nothing Then
                    documentId = result.ToString()
                End If
            End Using
        End Using

        ' If documentId is found, proceed to find the corresponding file path
        If documentId IsNot Nothing Then
            ' Construct the SQL query to look up the file name and type based on the document ID
            Dim query2 As String = "SELECT xalFileName, xalType FROM DocumentLinks WHERE xalDocumentLinkID = CONVERT(INT, REPLACE(REPLACE(LTRIM(RTRIM(@DocumentId)), CHAR(13), ''), CHAR(10), ''))"

            ' SQL trims the ID and strips CR and LF before converting it to INT, so " 42" followed
            ' by a line break matches link 42. A non-numeric ID makes CONVERT fail, and that error
            ' is raised here.
            Using connection As New SqlConnection(connectionString)
                Using command As New SqlCommand(query2, connection)
                    command.Parameters.AddWithValue("@DocumentId", documentId)
                    connection.Open()
                    Using reader As SqlDataReader = command.ExecuteReader()
                        If reader.HasRows AndAlso reader.Read() Then
                            fileName = reader("xalFileName").ToString()
                            fileType = reader("xalType").ToString() ' Get the file type
                        End If
                    End Using
                End Using
            End Using
        End If

        ' Load the PDF if a filename is found
        If fileName IsNot Nothing Then
            ' The comparison is exact, so "EPRT" must match in case too. Any other type, including
            ' an empty one, goes to the embedded viewer as a file path.
            If fileType = "EPRT" Then
                ' If the file type is EPRT, open it with its associated application
                System.Diagnostics.Process.Start(fileName)
            Else
                ' Load the PDF in AxAcroPDF1
                AxAcroPDF1.LoadFile(fileName)
                ' This gives the viewer keyboard focus after loading the file.
                AxAcroPDF1.Focus()
            End If
        End If
    End Sub


    ''' <summary>
    ''' The function returns an empty string when no assembly row matches or the lookup fails.
    ''' Errors are shown to the user instead of being thrown.
    ''' </summary>
    Private Function LookupPartNumber(ByVal jobNumberID As String, ByVal partAsm As String) As String
        Dim partNumber As String = String.Empty

        Using connection As New SqlConnection(connectionString)
            Dim query As String = "SELECT jmaPartID FROM JobAssemblies WHERE jmaJobID = @JobNumberID AND jmaJobAssemblyID = @PartAsm"

            Using command As New SqlCommand(query, connection)
                command.Parameters.AddWithValue("@JobNumberID", jobNumberID)
                command.Parameters.AddWithValue("@PartAsm", partAsm)

                Try
                    connection.Open()
                    Dim result As Object = command.ExecuteScalar()

                    If result IsNot Nothing Then
                        partNumber = result.ToString()
                    End If
                Catch ex As Exception
                    ' Because the exception is handled here, callers only ever receive an empty
                    ' result on failure.
                    MessageBox.Show("Error looking up Part Number: " & ex.Message)
                End Try
            End Using
        End Using

        Return partNumber
    End Function

End Class
