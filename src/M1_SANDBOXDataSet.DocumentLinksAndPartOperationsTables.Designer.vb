Partial Public Class M1_SANDBOXDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DocumentLinksDataTable
        Inherits Global.System.Data.TypedTableBase(Of DocumentLinksRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnxalDocumentLinkID = New Global.System.Data.DataColumn("xalDocumentLinkID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnxalDocumentLinkID)
            Me.columnxalFileName = New Global.System.Data.DataColumn("xalFileName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnxalFileName)
            Me.columnxalDescription = New Global.System.Data.DataColumn("xalDescription", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnxalDescription)
            Me.columnxalPrintDefault = New Global.System.Data.DataColumn("xalPrintDefault", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnxalPrintDefault)
            Me.columnxalEmailDefault = New Global.System.Data.DataColumn("xalEmailDefault", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnxalEmailDefault)
            Me.columnxalReference = New Global.System.Data.DataColumn("xalReference", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnxalReference)
            Me.columnxalRev = New Global.System.Data.DataColumn("xalRev", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnxalRev)
            Me.columnxalType = New Global.System.Data.DataColumn("xalType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnxalType)
            Me.columnxalRevDate = New Global.System.Data.DataColumn("xalRevDate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnxalRevDate)
            Me.columnxalAddedByUserID = New Global.System.Data.DataColumn("xalAddedByUserID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnxalAddedByUserID)
            Me.columnxalAddedDate = New Global.System.Data.DataColumn("xalAddedDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnxalAddedDate)
            Me.columnxalCloudFileId = New Global.System.Data.DataColumn("xalCloudFileId", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnxalCloudFileId)
            Me.columnxalFileNameWhenUploaded = New Global.System.Data.DataColumn("xalFileNameWhenUploaded", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnxalFileNameWhenUploaded)
            Me.columnxalFileLastModifiedDate = New Global.System.Data.DataColumn("xalFileLastModifiedDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnxalFileLastModifiedDate)
            Me.columnxalCreatedBy = New Global.System.Data.DataColumn("xalCreatedBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnxalCreatedBy)
            Me.columnxalCreatedDate = New Global.System.Data.DataColumn("xalCreatedDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnxalCreatedDate)
            Me.columnxalUniqueID = New Global.System.Data.DataColumn("xalUniqueID", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnxalUniqueID)
            Me.columnxalRowVersion = New Global.System.Data.DataColumn("xalRowVersion", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnxalRowVersion)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnxalDocumentLinkID}, true))
            Me.columnxalDocumentLinkID.AllowDBNull = false
            Me.columnxalDocumentLinkID.Unique = true
            Me.columnxalFileName.MaxLength = 2147483647
            Me.columnxalDescription.AllowDBNull = false
            Me.columnxalDescription.MaxLength = 255
            Me.columnxalPrintDefault.AllowDBNull = false
            Me.columnxalEmailDefault.AllowDBNull = false
            Me.columnxalReference.AllowDBNull = false
            Me.columnxalReference.MaxLength = 30
            Me.columnxalRev.AllowDBNull = false
            Me.columnxalRev.MaxLength = 10
            Me.columnxalType.AllowDBNull = false
            Me.columnxalType.MaxLength = 5
            Me.columnxalRevDate.AllowDBNull = false
            Me.columnxalRevDate.MaxLength = 10
            Me.columnxalAddedByUserID.AllowDBNull = false
            Me.columnxalAddedByUserID.MaxLength = 20
            Me.columnxalCloudFileId.MaxLength = 255
            Me.columnxalFileNameWhenUploaded.MaxLength = 2147483647
            Me.columnxalCreatedBy.AllowDBNull = false
            Me.columnxalCreatedBy.MaxLength = 20
            Me.columnxalUniqueID.AllowDBNull = false
            Me.columnxalRowVersion.ReadOnly = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewDocumentLinksRow() As DocumentLinksRow
            Return CType(Me.NewRow,DocumentLinksRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DocumentLinksRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DocumentLinksRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.DocumentLinksRowChangedEvent) Is Nothing) Then
                RaiseEvent DocumentLinksRowChanged(Me, New DocumentLinksRowChangeEvent(CType(e.Row,DocumentLinksRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.DocumentLinksRowChangingEvent) Is Nothing) Then
                RaiseEvent DocumentLinksRowChanging(Me, New DocumentLinksRowChangeEvent(CType(e.Row,DocumentLinksRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.DocumentLinksRowDeletedEvent) Is Nothing) Then
                RaiseEvent DocumentLinksRowDeleted(Me, New DocumentLinksRowChangeEvent(CType(e.Row,DocumentLinksRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.DocumentLinksRowDeletingEvent) Is Nothing) Then
                RaiseEvent DocumentLinksRowDeleting(Me, New DocumentLinksRowChangeEvent(CType(e.Row,DocumentLinksRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveDocumentLinksRow(ByVal row As DocumentLinksRow)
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
            attribute2.FixedValue = "DocumentLinksDataTable"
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
    Partial Public Class PartOperationsDataTable
        Inherits Global.System.Data.TypedTableBase(Of PartOperationsRow)
        
        Private columnimoMethodID As Global.System.Data.DataColumn
        
        Private columnimoMethodRevisionID As Global.System.Data.DataColumn
        
        Private columnimoMethodAssemblyID As Global.System.Data.DataColumn
        
        Private columnimoMethodOperationID As Global.System.Data.DataColumn
        
        Private columnimoOperationType As Global.System.Data.DataColumn
        
        Private columnimoPlantDepartmentID As Global.System.Data.DataColumn
        
        Private columnimoPlantID As Global.System.Data.DataColumn
        
        Private columnimoWorkCenterID As Global.System.Data.DataColumn
        
        Private columnimoProcessID As Global.System.Data.DataColumn
        
        Private columnimoProcessShortDescription As Global.System.Data.DataColumn
        
        Private columnimoProcessLongDescriptionRTF As Global.System.Data.DataColumn
        
        Private columnimoProcessLongDescriptionText As Global.System.Data.DataColumn
        
        Private columnimoQuantityPerAssembly As Global.System.Data.DataColumn
        
        Private columnimoQueueTime As Global.System.Data.DataColumn
        
        Private columnimoSetupHours As Global.System.Data.DataColumn
        
        Private columnimoProductionStandard As Global.System.Data.DataColumn
        
        Private columnimoStandardFactor As Global.System.Data.DataColumn
        
        Private columnimoMoveTime As Global.System.Data.DataColumn
        
        Private columnimoWorkCenterMachineID As Global.System.Data.DataColumn
        
        Private columnimoMachineType As Global.System.Data.DataColumn
        
        Private columnimoOverlap As Global.System.Data.DataColumn
        
        Private columnimoOverlapSourceLink As Global.System.Data.DataColumn
        
        Private columnimoOverlapDestinationLink As Global.System.Data.DataColumn
        
        Private columnimoOverlapOperationID As Global.System.Data.DataColumn
        
        Private columnimoOverlapOffsetTime As Global.System.Data.DataColumn
        
        Private columnimoPartID As Global.System.Data.DataColumn
        
        Private columnimoPartRevisionID As Global.System.Data.DataColumn
        
        Private columnimoUnitOfMeasure As Global.System.Data.DataColumn
        
        Private columnimoEstimatedUnitCost As Global.System.Data.DataColumn
        
        Private columnimoMinimumCharge As Global.System.Data.DataColumn
        
        Private columnimoSetupCharge As Global.System.Data.DataColumn
        
        Private columnimoSupplierOrganizationID As Global.System.Data.DataColumn
        
        Private columnimoPurchaseLocationID As Global.System.Data.DataColumn
        
        Private columnimoDocuments As Global.System.Data.DataColumn
        
        Private columnimoSFEMessageRTF As Global.System.Data.DataColumn
        
        Private columnimoSFEMessageText As Global.System.Data.DataColumn
        
        Private columnimoInspectionType As Global.System.Data.DataColumn
        
        Private columnimoMachinesToSchedule As Global.System.Data.DataColumn
        
        Private columnimoQuantityBreak1 As Global.System.Data.DataColumn
        
        Private columnimoUnitCost1 As Global.System.Data.DataColumn
        
        Private columnimoQuantityBreak2 As Global.System.Data.DataColumn
        
        Private columnimoUnitCost2 As Global.System.Data.DataColumn
        
        Private columnimoQuantityBreak3 As Global.System.Data.DataColumn
        
        Private columnimoUnitCost3 As Global.System.Data.DataColumn
        
        Private columnimoQuantityBreak4 As Global.System.Data.DataColumn
        
        Private columnimoUnitCost4 As Global.System.Data.DataColumn
        
        Private columnimoQuantityBreak5 As Global.System.Data.DataColumn
        
        Private columnimoUnitCost5 As Global.System.Data.DataColumn
        
        Private columnimoQuantityBreak6 As Global.System.Data.DataColumn
        
        Private columnimoUnitCost6 As Global.System.Data.DataColumn
        
        Private columnimoQuantityBreak7 As Global.System.Data.DataColumn
        
        Private columnimoUnitCost7 As Global.System.Data.DataColumn
        
        Private columnimoQuantityBreak8 As Global.System.Data.DataColumn
        
        Private columnimoUnitCost8 As Global.System.Data.DataColumn
        
        Private columnimoQuantityBreak9 As Global.System.Data.DataColumn
        
        Private columnimoUnitCost9 As Global.System.Data.DataColumn
        
        Private columnimoCreatedBy As Global.System.Data.DataColumn
        
        Private columnimoCreatedDate As Global.System.Data.DataColumn
        
        Private columnimoUniqueID As Global.System.Data.DataColumn
        
        Private columnimoRowVersion As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "PartOperations"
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
        Public ReadOnly Property imoMethodIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnimoMethodID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property imoMethodRevisionIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnimoMethodRevisionID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property imoMethodAssemblyIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnimoMethodAssemblyID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property imoMethodOperationIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnimoMethodOperationID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property imoOperationTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnimoOperationType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property imoPlantDepartmentIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnimoPlantDepartmentID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property imoPlantIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnimoPlantID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property imoWorkCenterIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnimoWorkCenterID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property imoProcessIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnimoProcessID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property imoProcessShortDescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnimoProcessShortDescription
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property imoProcessLongDescriptionRTFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnimoProcessLongDescriptionRTF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property imoProcessLongDescriptionTextColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnimoProcessLongDescriptionText
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property imoQuantityPerAssemblyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnimoQuantityPerAssembly
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property imoQueueTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnimoQueueTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property imoSetupHoursColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnimoSetupHours
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property imoProductionStandardColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnimoProductionStandard
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property imoStandardFactorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnimoStandardFactor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property imoMoveTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnimoMoveTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property imoWorkCenterMachineIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnimoWorkCenterMachineID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property imoMachineTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnimoMachineType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property imoOverlapColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnimoOverlap
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property imoOverlapSourceLinkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnimoOverlapSourceLink
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property imoOverlapDestinationLinkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnimoOverlapDestinationLink
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property imoOverlapOperationIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnimoOverlapOperationID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property imoOverlapOffsetTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnimoOverlapOffsetTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property imoPartIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnimoPartID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property imoPartRevisionIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnimoPartRevisionID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property imoUnitOfMeasureColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnimoUnitOfMeasure
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property imoEstimatedUnitCostColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnimoEstimatedUnitCost
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property imoMinimumChargeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnimoMinimumCharge
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property imoSetupChargeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnimoSetupCharge
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property imoSupplierOrganizationIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnimoSupplierOrganizationID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property imoPurchaseLocationIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnimoPurchaseLocationID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property imoDocumentsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnimoDocuments
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property imoSFEMessageRTFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnimoSFEMessageRTF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property imoSFEMessageTextColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnimoSFEMessageText
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property imoInspectionTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnimoInspectionType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property imoMachinesToScheduleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnimoMachinesToSchedule
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property imoQuantityBreak1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnimoQuantityBreak1
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event PartOperationsRowChanging As PartOperationsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event PartOperationsRowChanged As PartOperationsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event PartOperationsRowDeleting As PartOperationsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event PartOperationsRowDeleted As PartOperationsRowChangeEventHandler
        
    End Class
    
End Class
