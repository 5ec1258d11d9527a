Partial Public Class M1_SANDBOXDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PartOperationsDataTable
        Inherits Global.System.Data.TypedTableBase(Of PartOperationsRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property imoUnitCost1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnimoUnitCost1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property imoQuantityBreak2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnimoQuantityBreak2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property imoUnitCost2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnimoUnitCost2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property imoQuantityBreak3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnimoQuantityBreak3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property imoUnitCost3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnimoUnitCost3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property imoQuantityBreak4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnimoQuantityBreak4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property imoUnitCost4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnimoUnitCost4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property imoQuantityBreak5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnimoQuantityBreak5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property imoUnitCost5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnimoUnitCost5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property imoQuantityBreak6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnimoQuantityBreak6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property imoUnitCost6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnimoUnitCost6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property imoQuantityBreak7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnimoQuantityBreak7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property imoUnitCost7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnimoUnitCost7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property imoQuantityBreak8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnimoQuantityBreak8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property imoUnitCost8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnimoUnitCost8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property imoQuantityBreak9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnimoQuantityBreak9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property imoUnitCost9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnimoUnitCost9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property imoCreatedByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnimoCreatedBy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property imoCreatedDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnimoCreatedDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property imoUniqueIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnimoUniqueID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property imoRowVersionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnimoRowVersion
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As PartOperationsRow
            Get
                Return CType(Me.Rows(index),PartOperationsRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddPartOperationsRow(ByVal row As PartOperationsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddPartOperationsRow( _
                    ByVal imoMethodID As String,  _
                    ByVal imoMethodRevisionID As String,  _
                    ByVal imoMethodAssemblyID As Integer,  _
                    ByVal imoMethodOperationID As Integer,  _
                    ByVal imoOperationType As Byte,  _
                    ByVal imoPlantDepartmentID As String,  _
                    ByVal imoPlantID As String,  _
                    ByVal imoWorkCenterID As String,  _
                    ByVal imoProcessID As String,  _
                    ByVal imoProcessShortDescription As String,  _
                    ByVal imoProcessLongDescriptionRTF As String,  _
                    ByVal imoProcessLongDescriptionText As String,  _
                    ByVal imoQuantityPerAssembly As Decimal,  _
                    ByVal imoQueueTime As Decimal,  _
                    ByVal imoSetupHours As Decimal,  _
                    ByVal imoProductionStandard As Decimal,  _
                    ByVal imoStandardFactor As String,  _
                    ByVal imoMoveTime As Decimal,  _
                    ByVal imoWorkCenterMachineID As Short,  _
                    ByVal imoMachineType As Byte,  _
                    ByVal imoOverlap As Byte,  _
                    ByVal imoOverlapSourceLink As Byte,  _
                    ByVal imoOverlapDestinationLink As Byte,  _
                    ByVal imoOverlapOperationID As Integer,  _
                    ByVal imoOverlapOffsetTime As Decimal,  _
                    ByVal imoPartID As String,  _
                    ByVal imoPartRevisionID As String,  _
                    ByVal imoUnitOfMeasure As String,  _
                    ByVal imoEstimatedUnitCost As Decimal,  _
                    ByVal imoMinimumCharge As Decimal,  _
                    ByVal imoSetupCharge As Decimal,  _
                    ByVal imoSupplierOrganizationID As String,  _
                    ByVal imoPurchaseLocationID As String,  _
                    ByVal imoDocuments As String,  _
                    ByVal imoSFEMessageRTF As String,  _
                    ByVal imoSFEMessageText As String,  _
                    ByVal imoInspectionType As Byte,  _
                    ByVal imoMachinesToSchedule As Short,  _
                    ByVal imoQuantityBreak1 As Decimal,  _
                    ByVal imoUnitCost1 As Decimal,  _
                    ByVal imoQuantityBreak2 As Decimal,  _
                    ByVal imoUnitCost2 As Decimal,  _
                    ByVal imoQuantityBreak3 As Decimal,  _
                    ByVal imoUnitCost3 As Decimal,  _
                    ByVal imoQuantityBreak4 As Decimal,  _
                    ByVal imoUnitCost4 As Decimal,  _
                    ByVal imoQuantityBreak5 As Decimal,  _
                    ByVal imoUnitCost5 As Decimal,  _
                    ByVal imoQuantityBreak6 As Decimal,  _
                    ByVal imoUnitCost6 As Decimal,  _
                    ByVal imoQuantityBreak7 As Decimal,  _
                    ByVal imoUnitCost7 As Decimal,  _
                    ByVal imoQuantityBreak8 As Decimal,  _
                    ByVal imoUnitCost8 As Decimal,  _
                    ByVal imoQuantityBreak9 As Decimal,  _
                    ByVal imoUnitCost9 As Decimal,  _
                    ByVal imoCreatedBy As String,  _
                    ByVal imoCreatedDate As Date,  _
                    ByVal imoUniqueID As System.Guid,  _
                    ByVal imoRowVersion() As Byte) As PartOperationsRow
            Dim rowPartOperationsRow As PartOperationsRow = CType(Me.NewRow,PartOperationsRow)
            Dim columnValuesArray() As Object = New Object() {imoMethodID, imoMethodRevisionID, imoMethodAssemblyID, imoMethodOperationID, imoOperationType, imoPlantDepartmentID, imoPlantID, imoWorkCenterID, imoProcessID, imoProcessShortDescription, imoProcessLongDescriptionRTF, imoProcessLongDescriptionText, imoQuantityPerAssembly, imoQueueTime, imoSetupHours, imoProductionStandard, imoStandardFactor, imoMoveTime, imoWorkCenterMachineID, imoMachineType, imoOverlap, imoOverlapSourceLink, imoOverlapDestinationLink, imoOverlapOperationID, imoOverlapOffsetTime, imoPartID, imoPartRevisionID, imoUnitOfMeasure, imoEstimatedUnitCost, imoMinimumCharge, imoSetupCharge, imoSupplierOrganizationID, imoPurchaseLocationID, imoDocuments, imoSFEMessageRTF, imoSFEMessageText, imoInspectionType, imoMachinesToSchedule, imoQuantityBreak1, imoUnitCost1, imoQuantityBreak2, imoUnitCost2, imoQuantityBreak3, imoUnitCost3, imoQuantityBreak4, imoUnitCost4, imoQuantityBreak5, imoUnitCost5, imoQuantityBreak6, imoUnitCost6, imoQuantityBreak7, imoUnitCost7, imoQuantityBreak8, imoUnitCost8, imoQuantityBreak9, imoUnitCost9, imoCreatedBy, imoCreatedDate, imoUniqueID, imoRowVersion}
            rowPartOperationsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowPartOperationsRow)
            Return rowPartOperationsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByimoMethodIDimoMethodRevisionIDimoMethodAssemblyIDimoMethodOperationID(ByVal imoMethodID As String, ByVal imoMethodRevisionID As String, ByVal imoMethodAssemblyID As Integer, ByVal imoMethodOperationID As Integer) As PartOperationsRow
            Return CType(Me.Rows.Find(New Object() {imoMethodID, imoMethodRevisionID, imoMethodAssemblyID, imoMethodOperationID}),PartOperationsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As PartOperationsDataTable = CType(MyBase.Clone,PartOperationsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PartOperationsDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnimoMethodID = MyBase.Columns("imoMethodID")
            Me.columnimoMethodRevisionID = MyBase.Columns("imoMethodRevisionID")
            Me.columnimoMethodAssemblyID = MyBase.Columns("imoMethodAssemblyID")
            Me.columnimoMethodOperationID = MyBase.Columns("imoMethodOperationID")
            Me.columnimoOperationType = MyBase.Columns("imoOperationType")
            Me.columnimoPlantDepartmentID = MyBase.Columns("imoPlantDepartmentID")
            Me.columnimoPlantID = MyBase.Columns("imoPlantID")
            Me.columnimoWorkCenterID = MyBase.Columns("imoWorkCenterID")
            Me.columnimoProcessID = MyBase.Columns("imoProcessID")
            Me.columnimoProcessShortDescription = MyBase.Columns("imoProcessShortDescription")
            Me.columnimoProcessLongDescriptionRTF = MyBase.Columns("imoProcessLongDescriptionRTF")
            Me.columnimoProcessLongDescriptionText = MyBase.Columns("imoProcessLongDescriptionText")
            Me.columnimoQuantityPerAssembly = MyBase.Columns("imoQuantityPerAssembly")
            Me.columnimoQueueTime = MyBase.Columns("imoQueueTime")
            Me.columnimoSetupHours = MyBase.Columns("imoSetupHours")
            Me.columnimoProductionStandard = MyBase.Columns("imoProductionStandard")
            Me.columnimoStandardFactor = MyBase.Columns("imoStandardFactor")
            Me.columnimoMoveTime = MyBase.Columns("imoMoveTime")
            Me.columnimoWorkCenterMachineID = MyBase.Columns("imoWorkCenterMachineID")
            Me.columnimoMachineType = MyBase.Columns("imoMachineType")
            Me.columnimoOverlap = MyBase.Columns("imoOverlap")
            Me.columnimoOverlapSourceLink = MyBase.Columns("imoOverlapSourceLink")
            Me.columnimoOverlapDestinationLink = MyBase.Columns("imoOverlapDestinationLink")
            Me.columnimoOverlapOperationID = MyBase.Columns("imoOverlapOperationID")
            Me.columnimoOverlapOffsetTime = MyBase.Columns("imoOverlapOffsetTime")
            Me.columnimoPartID = MyBase.Columns("imoPartID")
            Me.columnimoPartRevisionID = MyBase.Columns("imoPartRevisionID")
            Me.columnimoUnitOfMeasure = MyBase.Columns("imoUnitOfMeasure")
            Me.columnimoEstimatedUnitCost = MyBase.Columns("imoEstimatedUnitCost")
            Me.columnimoMinimumCharge = MyBase.Columns("imoMinimumCharge")
            Me.columnimoSetupCharge = MyBase.Columns("imoSetupCharge")
            Me.columnimoSupplierOrganizationID = MyBase.Columns("imoSupplierOrganizationID")
            Me.columnimoPurchaseLocationID = MyBase.Columns("imoPurchaseLocationID")
            Me.columnimoDocuments = MyBase.Columns("imoDocuments")
            Me.columnimoSFEMessageRTF = MyBase.Columns("imoSFEMessageRTF")
            Me.columnimoSFEMessageText = MyBase.Columns("imoSFEMessageText")
            Me.columnimoInspectionType = MyBase.Columns("imoInspectionType")
            Me.columnimoMachinesToSchedule = MyBase.Columns("imoMachinesToSchedule")
            Me.columnimoQuantityBreak1 = MyBase.Columns("imoQuantityBreak1")
            Me.columnimoUnitCost1 = MyBase.Columns("imoUnitCost1")
            Me.columnimoQuantityBreak2 = MyBase.Columns("imoQuantityBreak2")
            Me.columnimoUnitCost2 = MyBase.Columns("imoUnitCost2")
            Me.columnimoQuantityBreak3 = MyBase.Columns("imoQuantityBreak3")
            Me.columnimoUnitCost3 = MyBase.Columns("imoUnitCost3")
            Me.columnimoQuantityBreak4 = MyBase.Columns("imoQuantityBreak4")
            Me.columnimoUnitCost4 = MyBase.Columns("imoUnitCost4")
            Me.columnimoQuantityBreak5 = MyBase.Columns("imoQuantityBreak5")
            Me.columnimoUnitCost5 = MyBase.Columns("imoUnitCost5")
            Me.columnimoQuantityBreak6 = MyBase.Columns("imoQuantityBreak6")
            Me.columnimoUnitCost6 = MyBase.Columns("imoUnitCost6")
            Me.columnimoQuantityBreak7 = MyBase.Columns("imoQuantityBreak7")
            Me.columnimoUnitCost7 = MyBase.Columns("imoUnitCost7")
            Me.columnimoQuantityBreak8 = MyBase.Columns("imoQuantityBreak8")
            Me.columnimoUnitCost8 = MyBase.Columns("imoUnitCost8")
            Me.columnimoQuantityBreak9 = MyBase.Columns("imoQuantityBreak9")
            Me.columnimoUnitCost9 = MyBase.Columns("imoUnitCost9")
            Me.columnimoCreatedBy = MyBase.Columns("imoCreatedBy")
            Me.columnimoCreatedDate = MyBase.Columns("imoCreatedDate")
            Me.columnimoUniqueID = MyBase.Columns("imoUniqueID")
            Me.columnimoRowVersion = MyBase.Columns("imoRowVersion")
        End Sub
        
    End Class
    
End Class
