Option Strict Off
Option Explicit On

Partial Public Class M1_SANDBOXDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PartOperationsDataTable
        Inherits Global.System.Data.TypedTableBase(Of PartOperationsRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnimoMethodID = New Global.System.Data.DataColumn("imoMethodID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnimoMethodID)
            Me.columnimoMethodRevisionID = New Global.System.Data.DataColumn("imoMethodRevisionID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnimoMethodRevisionID)
            Me.columnimoMethodAssemblyID = New Global.System.Data.DataColumn("imoMethodAssemblyID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnimoMethodAssemblyID)
            Me.columnimoMethodOperationID = New Global.System.Data.DataColumn("imoMethodOperationID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnimoMethodOperationID)
            Me.columnimoOperationType = New Global.System.Data.DataColumn("imoOperationType", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnimoOperationType)
            Me.columnimoPlantDepartmentID = New Global.System.Data.DataColumn("imoPlantDepartmentID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnimoPlantDepartmentID)
            Me.columnimoPlantID = New Global.System.Data.DataColumn("imoPlantID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnimoPlantID)
            Me.columnimoWorkCenterID = New Global.System.Data.DataColumn("imoWorkCenterID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnimoWorkCenterID)
            Me.columnimoProcessID = New Global.System.Data.DataColumn("imoProcessID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnimoProcessID)
            Me.columnimoProcessShortDescription = New Global.System.Data.DataColumn("imoProcessShortDescription", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnimoProcessShortDescription)
            Me.columnimoProcessLongDescriptionRTF = New Global.System.Data.DataColumn("imoProcessLongDescriptionRTF", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnimoProcessLongDescriptionRTF)
            Me.columnimoProcessLongDescriptionText = New Global.System.Data.DataColumn("imoProcessLongDescriptionText", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnimoProcessLongDescriptionText)
            Me.columnimoQuantityPerAssembly = New Global.System.Data.DataColumn("imoQuantityPerAssembly", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnimoQuantityPerAssembly)
            Me.columnimoQueueTime = New Global.System.Data.DataColumn("imoQueueTime", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnimoQueueTime)
            Me.columnimoSetupHours = New Global.System.Data.DataColumn("imoSetupHours", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnimoSetupHours)
            Me.columnimoProductionStandard = New Global.System.Data.DataColumn("imoProductionStandard", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnimoProductionStandard)
            Me.columnimoStandardFactor = New Global.System.Data.DataColumn("imoStandardFactor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnimoStandardFactor)
            Me.columnimoMoveTime = New Global.System.Data.DataColumn("imoMoveTime", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnimoMoveTime)
            Me.columnimoWorkCenterMachineID = New Global.System.Data.DataColumn("imoWorkCenterMachineID", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnimoWorkCenterMachineID)
            Me.columnimoMachineType = New Global.System.Data.DataColumn("imoMachineType", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnimoMachineType)
            Me.columnimoOverlap = New Global.System.Data.DataColumn("imoOverlap", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnimoOverlap)
            Me.columnimoOverlapSourceLink = New Global.System.Data.DataColumn("imoOverlapSourceLink", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnimoOverlapSourceLink)
            Me.columnimoOverlapDestinationLink = New Global.System.Data.DataColumn("imoOverlapDestinationLink", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnimoOverlapDestinationLink)
            Me.columnimoOverlapOperationID = New Global.System.Data.DataColumn("imoOverlapOperationID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnimoOverlapOperationID)
            Me.columnimoOverlapOffsetTime = New Global.System.Data.DataColumn("imoOverlapOffsetTime", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnimoOverlapOffsetTime)
            Me.columnimoPartID = New Global.System.Data.DataColumn("imoPartID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnimoPartID)
            Me.columnimoPartRevisionID = New Global.System.Data.DataColumn("imoPartRevisionID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnimoPartRevisionID)
            Me.columnimoUnitOfMeasure = New Global.System.Data.DataColumn("imoUnitOfMeasure", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnimoUnitOfMeasure)
            Me.columnimoEstimatedUnitCost = New Global.System.Data.DataColumn("imoEstimatedUnitCost", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnimoEstimatedUnitCost)
            Me.columnimoMinimumCharge = New Global.System.Data.DataColumn("imoMinimumCharge", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnimoMinimumCharge)
            Me.columnimoSetupCharge = New Global.System.Data.DataColumn("imoSetupCharge", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnimoSetupCharge)
            Me.columnimoSupplierOrganizationID = New Global.System.Data.DataColumn("imoSupplierOrganizationID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnimoSupplierOrganizationID)
            Me.columnimoPurchaseLocationID = New Global.System.Data.DataColumn("imoPurchaseLocationID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnimoPurchaseLocationID)
            Me.columnimoDocuments = New Global.System.Data.DataColumn("imoDocuments", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnimoDocuments)
            Me.columnimoSFEMessageRTF = New Global.System.Data.DataColumn("imoSFEMessageRTF", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnimoSFEMessageRTF)
            Me.columnimoSFEMessageText = New Global.System.Data.DataColumn("imoSFEMessageText", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnimoSFEMessageText)
            Me.columnimoInspectionType = New Global.System.Data.DataColumn("imoInspectionType", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnimoInspectionType)
            Me.columnimoMachinesToSchedule = New Global.System.Data.DataColumn("imoMachinesToSchedule", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnimoMachinesToSchedule)
            Me.columnimoQuantityBreak1 = New Global.System.Data.DataColumn("imoQuantityBreak1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnimoQuantityBreak1)
            Me.columnimoUnitCost1 = New Global.System.Data.DataColumn("imoUnitCost1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnimoUnitCost1)
            Me.columnimoQuantityBreak2 = New Global.System.Data.DataColumn("imoQuantityBreak2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnimoQuantityBreak2)
            Me.columnimoUnitCost2 = New Global.System.Data.DataColumn("imoUnitCost2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnimoUnitCost2)
            Me.columnimoQuantityBreak3 = New Global.System.Data.DataColumn("imoQuantityBreak3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnimoQuantityBreak3)
            Me.columnimoUnitCost3 = New Global.System.Data.DataColumn("imoUnitCost3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnimoUnitCost3)
            Me.columnimoQuantityBreak4 = New Global.System.Data.DataColumn("imoQuantityBreak4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnimoQuantityBreak4)
            Me.columnimoUnitCost4 = New Global.System.Data.DataColumn("imoUnitCost4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnimoUnitCost4)
            Me.columnimoQuantityBreak5 = New Global.System.Data.DataColumn("imoQuantityBreak5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnimoQuantityBreak5)
            Me.columnimoUnitCost5 = New Global.System.Data.DataColumn("imoUnitCost5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnimoUnitCost5)
            Me.columnimoQuantityBreak6 = New Global.System.Data.DataColumn("imoQuantityBreak6", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnimoQuantityBreak6)
            Me.columnimoUnitCost6 = New Global.System.Data.DataColumn("imoUnitCost6", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnimoUnitCost6)
            Me.columnimoQuantityBreak7 = New Global.System.Data.DataColumn("imoQuantityBreak7", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnimoQuantityBreak7)
            Me.columnimoUnitCost7 = New Global.System.Data.DataColumn("imoUnitCost7", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnimoUnitCost7)
            Me.columnimoQuantityBreak8 = New Global.System.Data.DataColumn("imoQuantityBreak8", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnimoQuantityBreak8)
            Me.columnimoUnitCost8 = New Global.System.Data.DataColumn("imoUnitCost8", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnimoUnitCost8)
            Me.columnimoQuantityBreak9 = New Global.System.Data.DataColumn("imoQuantityBreak9", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnimoQuantityBreak9)
            Me.columnimoUnitCost9 = New Global.System.Data.DataColumn("imoUnitCost9", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnimoUnitCost9)
            Me.columnimoCreatedBy = New Global.System.Data.DataColumn("imoCreatedBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnimoCreatedBy)
            Me.columnimoCreatedDate = New Global.System.Data.DataColumn("imoCreatedDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnimoCreatedDate)
            Me.columnimoUniqueID = New Global.System.Data.DataColumn("imoUniqueID", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnimoUniqueID)
            Me.columnimoRowVersion = New Global.System.Data.DataColumn("imoRowVersion", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnimoRowVersion)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnimoMethodID, Me.columnimoMethodRevisionID, Me.columnimoMethodAssemblyID, Me.columnimoMethodOperationID}, true))
            Me.columnimoMethodID.AllowDBNull = false
            Me.columnimoMethodID.MaxLength = 30
            Me.columnimoMethodRevisionID.AllowDBNull = false
            Me.columnimoMethodRevisionID.MaxLength = 15
            Me.columnimoMethodAssemblyID.AllowDBNull = false
            Me.columnimoMethodOperationID.AllowDBNull = false
            Me.columnimoOperationType.AllowDBNull = false
            Me.columnimoPlantDepartmentID.AllowDBNull = false
            Me.columnimoPlantDepartmentID.MaxLength = 5
            Me.columnimoPlantID.AllowDBNull = false
            Me.columnimoPlantID.MaxLength = 5
            Me.columnimoWorkCenterID.AllowDBNull = false
            Me.columnimoWorkCenterID.MaxLength = 5
            Me.columnimoProcessID.AllowDBNull = false
            Me.columnimoProcessID.MaxLength = 5
            Me.columnimoProcessShortDescription.AllowDBNull = false
            Me.columnimoProcessShortDescription.MaxLength = 50
            Me.columnimoProcessLongDescriptionRTF.MaxLength = 2147483647
            Me.columnimoProcessLongDescriptionText.MaxLength = 2147483647
            Me.columnimoQuantityPerAssembly.AllowDBNull = false
            Me.columnimoQueueTime.AllowDBNull = false
            Me.columnimoSetupHours.AllowDBNull = false
            Me.columnimoProductionStandard.AllowDBNull = false
            Me.columnimoStandardFactor.AllowDBNull = false
            Me.columnimoStandardFactor.MaxLength = 2
            Me.columnimoMoveTime.AllowDBNull = false
            Me.columnimoWorkCenterMachineID.AllowDBNull = false
            Me.columnimoMachineType.AllowDBNull = false
            Me.columnimoOverlap.AllowDBNull = false
            Me.columnimoOverlapSourceLink.AllowDBNull = false
            Me.columnimoOverlapDestinationLink.AllowDBNull = false
            Me.columnimoOverlapOperationID.AllowDBNull = false
            Me.columnimoOverlapOffsetTime.AllowDBNull = false
            Me.columnimoPartID.AllowDBNull = false
            Me.columnimoPartID.MaxLength = 30
            Me.columnimoPartRevisionID.AllowDBNull = false
            Me.columnimoPartRevisionID.MaxLength = 15
            Me.columnimoUnitOfMeasure.AllowDBNull = false
            Me.columnimoUnitOfMeasure.MaxLength = 2
            Me.columnimoEstimatedUnitCost.AllowDBNull = false
            Me.columnimoMinimumCharge.AllowDBNull = false
            Me.columnimoSetupCharge.AllowDBNull = false
            Me.columnimoSupplierOrganizationID.AllowDBNull = false
            Me.columnimoSupplierOrganizationID.MaxLength = 10
            Me.columnimoPurchaseLocationID.AllowDBNull = false
            Me.columnimoPurchaseLocationID.MaxLength = 5
            Me.columnimoDocuments.MaxLength = 2147483647
            Me.columnimoSFEMessageRTF.MaxLength = 2147483647
            Me.columnimoSFEMessageText.MaxLength = 2147483647
            Me.columnimoInspectionType.AllowDBNull = false
            Me.columnimoMachinesToSchedule.AllowDBNull = false
            Me.columnimoQuantityBreak1.AllowDBNull = false
            Me.columnimoUnitCost1.AllowDBNull = false
            Me.columnimoQuantityBreak2.AllowDBNull = false
            Me.columnimoUnitCost2.AllowDBNull = false
            Me.columnimoQuantityBreak3.AllowDBNull = false
            Me.columnimoUnitCost3.AllowDBNull = false
            Me.columnimoQuantityBreak4.AllowDBNull = false
            Me.columnimoUnitCost4.AllowDBNull = false
            Me.columnimoQuantityBreak5.AllowDBNull = false
            Me.columnimoUnitCost5.AllowDBNull = false
            Me.columnimoQuantityBreak6.AllowDBNull = false
            Me.columnimoUnitCost6.AllowDBNull = false
            Me.columnimoQuantityBreak7.AllowDBNull = false
            Me.columnimoUnitCost7.AllowDBNull = false
            Me.columnimoQuantityBreak8.AllowDBNull = false
            Me.columnimoUnitCost8.AllowDBNull = false
            Me.columnimoQuantityBreak9.AllowDBNull = false
            Me.columnimoUnitCost9.AllowDBNull = false
            Me.columnimoCreatedBy.AllowDBNull = false
            Me.columnimoCreatedBy.MaxLength = 20
            Me.columnimoUniqueID.AllowDBNull = false
            Me.columnimoRowVersion.ReadOnly = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewPartOperationsRow() As PartOperationsRow
            Return CType(Me.NewRow,PartOperationsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PartOperationsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PartOperationsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent PartOperationsRowChanged(Me, New PartOperationsRowChangeEvent(CType(e.Row,PartOperationsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent PartOperationsRowChanging(Me, New PartOperationsRowChangeEvent(CType(e.Row,PartOperationsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent PartOperationsRowDeleted(Me, New PartOperationsRowChangeEvent(CType(e.Row,PartOperationsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent PartOperationsRowDeleting(Me, New PartOperationsRowChangeEvent(CType(e.Row,PartOperationsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemovePartOperationsRow(ByVal row As PartOperationsRow)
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
            attribute2.FixedValue = "PartOperationsDataTable"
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
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class uSerialNumberHistoryRow
        Inherits Global.System.Data.DataRow
        
        Private tableuSerialNumberHistory As uSerialNumberHistoryDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableuSerialNumberHistory = CType(Me.Table,uSerialNumberHistoryDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ushCreatedDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableuSerialNumberHistory.ushCreatedDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ushCreatedDate' in table 'uSerialNumberHistory' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableuSerialNumberHistory.ushCreatedDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ushEmployeeID() As String
            Get
                Return CType(Me(Me.tableuSerialNumberHistory.ushEmployeeIDColumn),String)
            End Get
            Set
                Me(Me.tableuSerialNumberHistory.ushEmployeeIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ushJobAssemblyID() As Integer
            Get
                Return CType(Me(Me.tableuSerialNumberHistory.ushJobAssemblyIDColumn),Integer)
            End Get
            Set
                Me(Me.tableuSerialNumberHistory.ushJobAssemblyIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ushJobID() As String
            Get
                Return CType(Me(Me.tableuSerialNumberHistory.ushJobIDColumn),String)
            End Get
            Set
                Me(Me.tableuSerialNumberHistory.ushJobIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ushJobOperationID() As Integer
            Get
                Return CType(Me(Me.tableuSerialNumberHistory.ushJobOperationIDColumn),Integer)
            End Get
            Set
                Me(Me.tableuSerialNumberHistory.ushJobOperationIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ushSerialNumber() As String
            Get
                Return CType(Me(Me.tableuSerialNumberHistory.ushSerialNumberColumn),String)
            End Get
            Set
                Me(Me.tableuSerialNumberHistory.ushSerialNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ushUniqueID() As Global.System.Guid
            Get
                Dim value As Object
                value = Me(Me.tableuSerialNumberHistory.ushUniqueIDColumn)
                If (value Is Nothing) Then
                    Return New Global.System.Guid()
                Else
                    Return CType(value,Global.System.Guid)
                End If
            End Get
            Set
                Me(Me.tableuSerialNumberHistory.ushUniqueIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsushCreatedDateNull() As Boolean
            Return Me.IsNull(Me.tableuSerialNumberHistory.ushCreatedDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetushCreatedDateNull()
            Me(Me.tableuSerialNumberHistory.ushCreatedDateColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class uInspectionInstructionsRow
        Inherits Global.System.Data.DataRow
        
        Private tableuInspectionInstructions As uInspectionInstructionsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableuInspectionInstructions = CType(Me.Table,uInspectionInstructionsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property uabJobID() As String
            Get
                Return CType(Me(Me.tableuInspectionInstructions.uabJobIDColumn),String)
            End Get
            Set
                Me(Me.tableuInspectionInstructions.uabJobIDColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
