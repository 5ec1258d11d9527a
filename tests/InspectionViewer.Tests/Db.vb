Imports System.Data.SqlClient

''' <summary>
''' Puts rows into, and reads them back from, the database the program talks to (the SQL Server
''' stand-in that the test command starts), through the program's own connection string.
''' </summary>
Module Db
    ''' <summary>Runs sql with values as @p0, @p1, ...</summary>
    Sub Execute(sql As String, ParamArray values() As Object)
        Using connection As New SqlConnection(Inspection_Viewer.InspectionViewer.connectionString)
            Using command As New SqlCommand(sql, connection)
                For i = 0 To values.Length - 1
                    command.Parameters.AddWithValue("@p" & i, If(values(i), DBNull.Value))
                Next
                connection.Open()
                command.ExecuteNonQuery()
            End Using
        End Using
    End Sub

    Function Rows(sql As String) As List(Of Object())
        Dim result As New List(Of Object())
        Using connection As New SqlConnection(Inspection_Viewer.InspectionViewer.connectionString)
            Using command As New SqlCommand(sql, connection)
                connection.Open()
                Using reader = command.ExecuteReader()
                    While reader.Read()
                        Dim values(reader.FieldCount - 1) As Object
                        reader.GetValues(values)
                        result.Add(values)
                    End While
                End Using
            End Using
        End Using
        Return result
    End Function

    Sub Empty()
        For Each table In {"uInspectionInstructions", "uInspectionResults", "PartOperations", "DocumentLinks", "JobAssemblies"}
            Execute("DELETE FROM " & table)
        Next
    End Sub
End Module
