Option Strict Off
Option Explicit On

Partial Public Class M1_SANDBOXDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class uInspectionResultsDataTable
        Inherits Global.System.Data.TypedTableBase(Of uInspectionResultsRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.uInspectionResultsRowDeletedEvent) Is Nothing) Then
                RaiseEvent uInspectionResultsRowDeleted(Me, New uInspectionResultsRowChangeEvent(CType(e.Row,uInspectionResultsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.uInspectionResultsRowDeletingEvent) Is Nothing) Then
                RaiseEvent uInspectionResultsRowDeleting(Me, New uInspectionResultsRowChangeEvent(CType(e.Row,uInspectionResultsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveuInspectionResultsRow(ByVal row As uInspectionResultsRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As M1_SANDBOXDataSet = New M1_SANDBOXDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "uInspectionResultsDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class DocumentLinksDataTable
        Inherits Global.System.Data.TypedTableBase(Of DocumentLinksRow)
        
        Private columnxalDocumentLinkID As Global.System.Data.DataColumn
        
        Private columnxalFileName As Global.System.Data.DataColumn
        
        Private columnxalDescription As Global.System.Data.DataColumn
        
        Private columnxalPrintDefault As Global.System.Data.DataColumn
        
        Private columnxalEmailDefault As Global.System.Data.DataColumn
        
        Private columnxalReference As Global.System.Data.DataColumn
        
        Private columnxalRev As Global.System.Data.DataColumn
        
        Private columnxalType As Global.System.Data.DataColumn
        
        Private columnxalRevDate As Global.System.Data.DataColumn
        
        Private columnxalAddedByUserID As Global.System.Data.DataColumn
        
        Private columnxalAddedDate As Global.System.Data.DataColumn
        
        Private columnxalCloudFileId As Global.System.Data.DataColumn
        
        Private columnxalFileNameWhenUploaded As Global.System.Data.DataColumn
        
        Private columnxalFileLastModifiedDate As Global.System.Data.DataColumn
        
        Private columnxalCreatedBy As Global.System.Data.DataColumn
        
        Private columnxalCreatedDate As Global.System.Data.DataColumn
        
        Private columnxalUniqueID As Global.System.Data.DataColumn
        
        Private columnxalRowVersion As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "DocumentLinks"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property xalDocumentLinkIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnxalDocumentLinkID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property xalFileNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnxalFileName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property xalDescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnxalDescription
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property xalPrintDefaultColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnxalPrintDefault
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property xalEmailDefaultColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnxalEmailDefault
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property xalReferenceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnxalReference
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property xalRevColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnxalRev
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property xalTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnxalType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property xalRevDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnxalRevDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property xalAddedByUserIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnxalAddedByUserID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property xalAddedDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnxalAddedDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property xalCloudFileIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnxalCloudFileId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property xalFileNameWhenUploadedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnxalFileNameWhenUploaded
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property xalFileLastModifiedDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnxalFileLastModifiedDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property xalCreatedByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnxalCreatedBy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property xalCreatedDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnxalCreatedDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property xalUniqueIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnxalUniqueID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property xalRowVersionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnxalRowVersion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Default Public ReadOnly Property Item(ByVal index As Integer) As DocumentLinksRow
            Get
                Return CType(Me.Rows(index),DocumentLinksRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event DocumentLinksRowChanging As DocumentLinksRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event DocumentLinksRowChanged As DocumentLinksRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event DocumentLinksRowDeleting As DocumentLinksRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event DocumentLinksRowDeleted As DocumentLinksRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddDocumentLinksRow(ByVal row As DocumentLinksRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddDocumentLinksRow(ByVal xalDocumentLinkID As Integer, ByVal xalFileName As String, ByVal xalDescription As String, ByVal xalPrintDefault As Boolean, ByVal xalEmailDefault As Boolean, ByVal xalReference As String, ByVal xalRev As String, ByVal xalType As String, ByVal xalRevDate As String, ByVal xalAddedByUserID As String, ByVal xalAddedDate As Date, ByVal xalCloudFileId As String, ByVal xalFileNameWhenUploaded As String, ByVal xalFileLastModifiedDate As Date, ByVal xalCreatedBy As String, ByVal xalCreatedDate As Date, ByVal xalUniqueID As System.Guid, ByVal xalRowVersion() As Byte) As DocumentLinksRow
            Dim rowDocumentLinksRow As DocumentLinksRow = CType(Me.NewRow,DocumentLinksRow)
            Dim columnValuesArray() As Object = New Object() {xalDocumentLinkID, xalFileName, xalDescription, xalPrintDefault, xalEmailDefault, xalReference, xalRev, xalType, xalRevDate, xalAddedByUserID, xalAddedDate, xalCloudFileId, xalFileNameWhenUploaded, xalFileLastModifiedDate, xalCreatedBy, xalCreatedDate, xalUniqueID, xalRowVersion}
            rowDocumentLinksRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDocumentLinksRow)
            Return rowDocumentLinksRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByxalDocumentLinkID(ByVal xalDocumentLinkID As Integer) As DocumentLinksRow
            Return CType(Me.Rows.Find(New Object() {xalDocumentLinkID}),DocumentLinksRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DocumentLinksDataTable = CType(MyBase.Clone,DocumentLinksDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DocumentLinksDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnxalDocumentLinkID = MyBase.Columns("xalDocumentLinkID")
            Me.columnxalFileName = MyBase.Columns("xalFileName")
            Me.columnxalDescription = MyBase.Columns("xalDescription")
            Me.columnxalPrintDefault = MyBase.Columns("xalPrintDefault")
            Me.columnxalEmailDefault = MyBase.Columns("xalEmailDefault")
            Me.columnxalReference = MyBase.Columns("xalReference")
            Me.columnxalRev = MyBase.Columns("xalRev")
            Me.columnxalType = MyBase.Columns("xalType")
            Me.columnxalRevDate = MyBase.Columns("xalRevDate")
            Me.columnxalAddedByUserID = MyBase.Columns("xalAddedByUserID")
            Me.columnxalAddedDate = MyBase.Columns("xalAddedDate")
            Me.columnxalCloudFileId = MyBase.Columns("xalCloudFileId")
            Me.columnxalFileNameWhenUploaded = MyBase.Columns("xalFileNameWhenUploaded")
            Me.columnxalFileLastModifiedDate = MyBase.Columns("xalFileLastModifiedDate")
            Me.columnxalCreatedBy = MyBase.Columns("xalCreatedBy")
            Me.columnxalCreatedDate = MyBase.Columns("xalCreatedDate")
            Me.columnxalUniqueID = MyBase.Columns("xalUniqueID")
            Me.columnxalRowVersion = MyBase.Columns("xalRowVersion")
        End Sub
        
    End Class
    
End Class
