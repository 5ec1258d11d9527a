Partial Public Class M1_SANDBOXDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class uInspectionInstructionsRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property uabPartID() As String
            Get
                Return CType(Me(Me.tableuInspectionInstructions.uabPartIDColumn),String)
            End Get
            Set
                Me(Me.tableuInspectionInstructions.uabPartIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property uabUniqueID() As Global.System.Guid
            Get
                Return CType(Me(Me.tableuInspectionInstructions.uabUniqueIDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableuInspectionInstructions.uabUniqueIDColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class uInspectionResultsRow
        Inherits Global.System.Data.DataRow
        
        Private tableuInspectionResults As uInspectionResultsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableuInspectionResults = CType(Me.Table,uInspectionResultsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property uaaCreatedDate() As String
            Get
                Try 
                    Return CType(Me(Me.tableuInspectionResults.uaaCreatedDateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'uaaCreatedDate' in table 'uInspectionResults' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableuInspectionResults.uaaCreatedDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property uaaDimension1() As String
            Get
                Try 
                    Return CType(Me(Me.tableuInspectionResults.uaaDimension1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'uaaDimension1' in table 'uInspectionResults' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableuInspectionResults.uaaDimension1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property uaaDimension2() As String
            Get
                Try 
                    Return CType(Me(Me.tableuInspectionResults.uaaDimension2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'uaaDimension2' in table 'uInspectionResults' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableuInspectionResults.uaaDimension2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property uaaDimension3() As String
            Get
                Try 
                    Return CType(Me(Me.tableuInspectionResults.uaaDimension3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'uaaDimension3' in table 'uInspectionResults' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableuInspectionResults.uaaDimension3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property uaaDimension4() As String
            Get
                Try 
                    Return CType(Me(Me.tableuInspectionResults.uaaDimension4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'uaaDimension4' in table 'uInspectionResults' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableuInspectionResults.uaaDimension4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property uaaEmployeeID() As String
            Get
                Try 
                    Return CType(Me(Me.tableuInspectionResults.uaaEmployeeIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'uaaEmployeeID' in table 'uInspectionResults' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableuInspectionResults.uaaEmployeeIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property uaaJobID() As String
            Get
                Try 
                    Return CType(Me(Me.tableuInspectionResults.uaaJobIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'uaaJobID' in table 'uInspectionResults' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableuInspectionResults.uaaJobIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property uaaJobOperationID() As String
            Get
                Try 
                    Return CType(Me(Me.tableuInspectionResults.uaaJobOperationIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'uaaJobOperationID' in table 'uInspectionResults' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableuInspectionResults.uaaJobOperationIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property uaaPartID() As String
            Get
                Try 
                    Return CType(Me(Me.tableuInspectionResults.uaaPartIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'uaaPartID' in table 'uInspectionResults' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableuInspectionResults.uaaPartIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsuaaCreatedDateNull() As Boolean
            Return Me.IsNull(Me.tableuInspectionResults.uaaCreatedDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetuaaCreatedDateNull()
            Me(Me.tableuInspectionResults.uaaCreatedDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsuaaDimension1Null() As Boolean
            Return Me.IsNull(Me.tableuInspectionResults.uaaDimension1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetuaaDimension1Null()
            Me(Me.tableuInspectionResults.uaaDimension1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsuaaDimension2Null() As Boolean
            Return Me.IsNull(Me.tableuInspectionResults.uaaDimension2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetuaaDimension2Null()
            Me(Me.tableuInspectionResults.uaaDimension2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsuaaDimension3Null() As Boolean
            Return Me.IsNull(Me.tableuInspectionResults.uaaDimension3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetuaaDimension3Null()
            Me(Me.tableuInspectionResults.uaaDimension3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsuaaDimension4Null() As Boolean
            Return Me.IsNull(Me.tableuInspectionResults.uaaDimension4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetuaaDimension4Null()
            Me(Me.tableuInspectionResults.uaaDimension4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsuaaEmployeeIDNull() As Boolean
            Return Me.IsNull(Me.tableuInspectionResults.uaaEmployeeIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetuaaEmployeeIDNull()
            Me(Me.tableuInspectionResults.uaaEmployeeIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsuaaJobIDNull() As Boolean
            Return Me.IsNull(Me.tableuInspectionResults.uaaJobIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetuaaJobIDNull()
            Me(Me.tableuInspectionResults.uaaJobIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsuaaJobOperationIDNull() As Boolean
            Return Me.IsNull(Me.tableuInspectionResults.uaaJobOperationIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetuaaJobOperationIDNull()
            Me(Me.tableuInspectionResults.uaaJobOperationIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsuaaPartIDNull() As Boolean
            Return Me.IsNull(Me.tableuInspectionResults.uaaPartIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetuaaPartIDNull()
            Me(Me.tableuInspectionResults.uaaPartIDColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class DocumentLinksRow
        Inherits Global.System.Data.DataRow
        
        Private tableDocumentLinks As DocumentLinksDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDocumentLinks = CType(Me.Table,DocumentLinksDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property xalDocumentLinkID() As Integer
            Get
                Return CType(Me(Me.tableDocumentLinks.xalDocumentLinkIDColumn),Integer)
            End Get
            Set
                Me(Me.tableDocumentLinks.xalDocumentLinkIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property xalFileName() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocumentLinks.xalFileNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'xalFileName' in table 'DocumentLinks' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentLinks.xalFileNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property xalDescription() As String
            Get
                Return CType(Me(Me.tableDocumentLinks.xalDescriptionColumn),String)
            End Get
            Set
                Me(Me.tableDocumentLinks.xalDescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property xalPrintDefault() As Boolean
            Get
                Return CType(Me(Me.tableDocumentLinks.xalPrintDefaultColumn),Boolean)
            End Get
            Set
                Me(Me.tableDocumentLinks.xalPrintDefaultColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property xalEmailDefault() As Boolean
            Get
                Return CType(Me(Me.tableDocumentLinks.xalEmailDefaultColumn),Boolean)
            End Get
            Set
                Me(Me.tableDocumentLinks.xalEmailDefaultColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property xalReference() As String
            Get
                Return CType(Me(Me.tableDocumentLinks.xalReferenceColumn),String)
            End Get
            Set
                Me(Me.tableDocumentLinks.xalReferenceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property xalRev() As String
            Get
                Return CType(Me(Me.tableDocumentLinks.xalRevColumn),String)
            End Get
            Set
                Me(Me.tableDocumentLinks.xalRevColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property xalType() As String
            Get
                Return CType(Me(Me.tableDocumentLinks.xalTypeColumn),String)
            End Get
            Set
                Me(Me.tableDocumentLinks.xalTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property xalRevDate() As String
            Get
                Return CType(Me(Me.tableDocumentLinks.xalRevDateColumn),String)
            End Get
            Set
                Me(Me.tableDocumentLinks.xalRevDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property xalAddedByUserID() As String
            Get
                Return CType(Me(Me.tableDocumentLinks.xalAddedByUserIDColumn),String)
            End Get
            Set
                Me(Me.tableDocumentLinks.xalAddedByUserIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property xalAddedDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDocumentLinks.xalAddedDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'xalAddedDate' in table 'DocumentLinks' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentLinks.xalAddedDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property xalCloudFileId() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocumentLinks.xalCloudFileIdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'xalCloudFileId' in table 'DocumentLinks' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentLinks.xalCloudFileIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property xalFileNameWhenUploaded() As String
            Get
                Try 
                    Return CType(Me(Me.tableDocumentLinks.xalFileNameWhenUploadedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'xalFileNameWhenUploaded' in table 'DocumentLinks' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentLinks.xalFileNameWhenUploadedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property xalFileLastModifiedDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDocumentLinks.xalFileLastModifiedDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'xalFileLastModifiedDate' in table 'DocumentLinks' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentLinks.xalFileLastModifiedDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property xalCreatedBy() As String
            Get
                Return CType(Me(Me.tableDocumentLinks.xalCreatedByColumn),String)
            End Get
            Set
                Me(Me.tableDocumentLinks.xalCreatedByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property xalCreatedDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDocumentLinks.xalCreatedDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'xalCreatedDate' in table 'DocumentLinks' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentLinks.xalCreatedDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property xalUniqueID() As Global.System.Guid
            Get
                Return CType(Me(Me.tableDocumentLinks.xalUniqueIDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableDocumentLinks.xalUniqueIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property xalRowVersion() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableDocumentLinks.xalRowVersionColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'xalRowVersion' in table 'DocumentLinks' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDocumentLinks.xalRowVersionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsxalFileNameNull() As Boolean
            Return Me.IsNull(Me.tableDocumentLinks.xalFileNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetxalFileNameNull()
            Me(Me.tableDocumentLinks.xalFileNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsxalAddedDateNull() As Boolean
            Return Me.IsNull(Me.tableDocumentLinks.xalAddedDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetxalAddedDateNull()
            Me(Me.tableDocumentLinks.xalAddedDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsxalCloudFileIdNull() As Boolean
            Return Me.IsNull(Me.tableDocumentLinks.xalCloudFileIdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetxalCloudFileIdNull()
            Me(Me.tableDocumentLinks.xalCloudFileIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsxalFileNameWhenUploadedNull() As Boolean
            Return Me.IsNull(Me.tableDocumentLinks.xalFileNameWhenUploadedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetxalFileNameWhenUploadedNull()
            Me(Me.tableDocumentLinks.xalFileNameWhenUploadedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsxalFileLastModifiedDateNull() As Boolean
            Return Me.IsNull(Me.tableDocumentLinks.xalFileLastModifiedDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetxalFileLastModifiedDateNull()
            Me(Me.tableDocumentLinks.xalFileLastModifiedDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsxalCreatedDateNull() As Boolean
            Return Me.IsNull(Me.tableDocumentLinks.xalCreatedDateColumn)
        End Function
        
    End Class
    
End Class
