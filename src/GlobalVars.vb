''' <summary>
''' Values handed on from Start and Submit to InspectionViewer.
''' </summary>
Public Module GlobalVars
    Public PartNumber As String
    Public SeqNumber As String
    Public PartAsm As String
    Public JobNumber As String
    Public EmployeeID As String
    Public JobRev As String
End Module
