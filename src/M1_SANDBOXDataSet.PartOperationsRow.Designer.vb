Partial Public Class M1_SANDBOXDataSet
    Inherits Global.System.Data.DataSet

    Partial Public Class DocumentLinksRow
        Inherits Global.System.Data.DataRow

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetxalCreatedDateNull()
            Me(Me.tableDocumentLinks.xalCreatedDateColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsxalRowVersionNull() As Boolean
            Return Me.IsNull(Me.tableDocumentLinks.xalRowVersionColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetxalRowVersionNull()
            Me(Me.tableDocumentLinks.xalRowVersionColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class PartOperationsRow
        Inherits Global.System.Data.DataRow

        Private tablePartOperations As PartOperationsDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePartOperations = CType(Me.Table, PartOperationsDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property imoMethodID() As String
            Get
                Return CType(Me(Me.tablePartOperations.imoMethodIDColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tablePartOperations.imoMethodIDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property imoMethodRevisionID() As String
            Get
                Return CType(Me(Me.tablePartOperations.imoMethodRevisionIDColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tablePartOperations.imoMethodRevisionIDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property imoMethodAssemblyID() As Integer
            Get
                Return CType(Me(Me.tablePartOperations.imoMethodAssemblyIDColumn), Integer)
            End Get
            Set(ByVal value As Integer)
                Me(Me.tablePartOperations.imoMethodAssemblyIDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property imoMethodOperationID() As Integer
            Get
                Return CType(Me(Me.tablePartOperations.imoMethodOperationIDColumn), Integer)
            End Get
            Set(ByVal value As Integer)
                Me(Me.tablePartOperations.imoMethodOperationIDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property imoOperationType() As Byte
            Get
                Return CType(Me(Me.tablePartOperations.imoOperationTypeColumn), Byte)
            End Get
            Set(ByVal value As Byte)
                Me(Me.tablePartOperations.imoOperationTypeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property imoPlantDepartmentID() As String
            Get
                Return CType(Me(Me.tablePartOperations.imoPlantDepartmentIDColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tablePartOperations.imoPlantDepartmentIDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property imoPlantID() As String
            Get
                Return CType(Me(Me.tablePartOperations.imoPlantIDColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tablePartOperations.imoPlantIDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property imoWorkCenterID() As String
            Get
                Return CType(Me(Me.tablePartOperations.imoWorkCenterIDColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tablePartOperations.imoWorkCenterIDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property imoProcessID() As String
            Get
                Return CType(Me(Me.tablePartOperations.imoProcessIDColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tablePartOperations.imoProcessIDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property imoProcessShortDescription() As String
            Get
                Return CType(Me(Me.tablePartOperations.imoProcessShortDescriptionColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tablePartOperations.imoProcessShortDescriptionColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property imoProcessLongDescriptionRTF() As String
            Get
                Try
                    Return CType(Me(Me.tablePartOperations.imoProcessLongDescriptionRTFColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'imoProcessLongDescriptionRTF' in table 'PartOperations' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tablePartOperations.imoProcessLongDescriptionRTFColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property imoProcessLongDescriptionText() As String
            Get
                Try
                    Return CType(Me(Me.tablePartOperations.imoProcessLongDescriptionTextColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'imoProcessLongDescriptionText' in table 'PartOperations' is D" & _
                            "BNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tablePartOperations.imoProcessLongDescriptionTextColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property imoQuantityPerAssembly() As Decimal
            Get
                Return CType(Me(Me.tablePartOperations.imoQuantityPerAssemblyColumn), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tablePartOperations.imoQuantityPerAssemblyColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property imoQueueTime() As Decimal
            Get
                Return CType(Me(Me.tablePartOperations.imoQueueTimeColumn), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tablePartOperations.imoQueueTimeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property imoSetupHours() As Decimal
            Get
                Return CType(Me(Me.tablePartOperations.imoSetupHoursColumn), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tablePartOperations.imoSetupHoursColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property imoProductionStandard() As Decimal
            Get
                Return CType(Me(Me.tablePartOperations.imoProductionStandardColumn), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tablePartOperations.imoProductionStandardColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property imoStandardFactor() As String
            Get
                Return CType(Me(Me.tablePartOperations.imoStandardFactorColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tablePartOperations.imoStandardFactorColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property imoMoveTime() As Decimal
            Get
                Return CType(Me(Me.tablePartOperations.imoMoveTimeColumn), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tablePartOperations.imoMoveTimeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property imoWorkCenterMachineID() As Short
            Get
                Return CType(Me(Me.tablePartOperations.imoWorkCenterMachineIDColumn), Short)
            End Get
            Set(ByVal value As Short)
                Me(Me.tablePartOperations.imoWorkCenterMachineIDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property imoMachineType() As Byte
            Get
                Return CType(Me(Me.tablePartOperations.imoMachineTypeColumn), Byte)
            End Get
            Set(ByVal value As Byte)
                Me(Me.tablePartOperations.imoMachineTypeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property imoOverlap() As Byte
            Get
                Return CType(Me(Me.tablePartOperations.imoOverlapColumn), Byte)
            End Get
            Set(ByVal value As Byte)
                Me(Me.tablePartOperations.imoOverlapColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property imoOverlapSourceLink() As Byte
            Get
                Return CType(Me(Me.tablePartOperations.imoOverlapSourceLinkColumn), Byte)
            End Get
            Set(ByVal value As Byte)
                Me(Me.tablePartOperations.imoOverlapSourceLinkColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property imoOverlapDestinationLink() As Byte
            Get
                Return CType(Me(Me.tablePartOperations.imoOverlapDestinationLinkColumn), Byte)
            End Get
            Set(ByVal value As Byte)
                Me(Me.tablePartOperations.imoOverlapDestinationLinkColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property imoOverlapOperationID() As Integer
            Get
                Return CType(Me(Me.tablePartOperations.imoOverlapOperationIDColumn), Integer)
            End Get
            Set(ByVal value As Integer)
                Me(Me.tablePartOperations.imoOverlapOperationIDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property imoOverlapOffsetTime() As Decimal
            Get
                Return CType(Me(Me.tablePartOperations.imoOverlapOffsetTimeColumn), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tablePartOperations.imoOverlapOffsetTimeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property imoPartID() As String
            Get
                Return CType(Me(Me.tablePartOperations.imoPartIDColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tablePartOperations.imoPartIDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property imoPartRevisionID() As String
            Get
                Return CType(Me(Me.tablePartOperations.imoPartRevisionIDColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tablePartOperations.imoPartRevisionIDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property imoUnitOfMeasure() As String
            Get
                Return CType(Me(Me.tablePartOperations.imoUnitOfMeasureColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tablePartOperations.imoUnitOfMeasureColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property imoEstimatedUnitCost() As Decimal
            Get
                Return CType(Me(Me.tablePartOperations.imoEstimatedUnitCostColumn), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tablePartOperations.imoEstimatedUnitCostColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property imoMinimumCharge() As Decimal
            Get
                Return CType(Me(Me.tablePartOperations.imoMinimumChargeColumn), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tablePartOperations.imoMinimumChargeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property imoSetupCharge() As Decimal
            Get
                Return CType(Me(Me.tablePartOperations.imoSetupChargeColumn), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tablePartOperations.imoSetupChargeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property imoSupplierOrganizationID() As String
            Get
                Return CType(Me(Me.tablePartOperations.imoSupplierOrganizationIDColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tablePartOperations.imoSupplierOrganizationIDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property imoPurchaseLocationID() As String
            Get
                Return CType(Me(Me.tablePartOperations.imoPurchaseLocationIDColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tablePartOperations.imoPurchaseLocationIDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property imoDocuments() As String
            Get
                Try
                    Return CType(Me(Me.tablePartOperations.imoDocumentsColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'imoDocuments' in table 'PartOperations' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tablePartOperations.imoDocumentsColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property imoSFEMessageRTF() As String
            Get
                Try
                    Return CType(Me(Me.tablePartOperations.imoSFEMessageRTFColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'imoSFEMessageRTF' in table 'PartOperations' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tablePartOperations.imoSFEMessageRTFColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property imoSFEMessageText() As String
            Get
                Try
                    Return CType(Me(Me.tablePartOperations.imoSFEMessageTextColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'imoSFEMessageText' in table 'PartOperations' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tablePartOperations.imoSFEMessageTextColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property imoInspectionType() As Byte
            Get
                Return CType(Me(Me.tablePartOperations.imoInspectionTypeColumn), Byte)
            End Get
            Set(ByVal value As Byte)
                Me(Me.tablePartOperations.imoInspectionTypeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property imoMachinesToSchedule() As Short
            Get
                Return CType(Me(Me.tablePartOperations.imoMachinesToScheduleColumn), Short)
            End Get
            Set(ByVal value As Short)
                Me(Me.tablePartOperations.imoMachinesToScheduleColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property imoQuantityBreak1() As Decimal
            Get
                Return CType(Me(Me.tablePartOperations.imoQuantityBreak1Column), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tablePartOperations.imoQuantityBreak1Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property imoUnitCost1() As Decimal
            Get
                Return CType(Me(Me.tablePartOperations.imoUnitCost1Column), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tablePartOperations.imoUnitCost1Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property imoQuantityBreak2() As Decimal
            Get
                Return CType(Me(Me.tablePartOperations.imoQuantityBreak2Column), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tablePartOperations.imoQuantityBreak2Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property imoUnitCost2() As Decimal
            Get
                Return CType(Me(Me.tablePartOperations.imoUnitCost2Column), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tablePartOperations.imoUnitCost2Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property imoQuantityBreak3() As Decimal
            Get
                Return CType(Me(Me.tablePartOperations.imoQuantityBreak3Column), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tablePartOperations.imoQuantityBreak3Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property imoUnitCost3() As Decimal
            Get
                Return CType(Me(Me.tablePartOperations.imoUnitCost3Column), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tablePartOperations.imoUnitCost3Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property imoQuantityBreak4() As Decimal
            Get
                Return CType(Me(Me.tablePartOperations.imoQuantityBreak4Column), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tablePartOperations.imoQuantityBreak4Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property imoUnitCost4() As Decimal
            Get
                Return CType(Me(Me.tablePartOperations.imoUnitCost4Column), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tablePartOperations.imoUnitCost4Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property imoQuantityBreak5() As Decimal
            Get
                Return CType(Me(Me.tablePartOperations.imoQuantityBreak5Column), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tablePartOperations.imoQuantityBreak5Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property imoUnitCost5() As Decimal
            Get
                Return CType(Me(Me.tablePartOperations.imoUnitCost5Column), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tablePartOperations.imoUnitCost5Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property imoQuantityBreak6() As Decimal
            Get
                Return CType(Me(Me.tablePartOperations.imoQuantityBreak6Column), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tablePartOperations.imoQuantityBreak6Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property imoUnitCost6() As Decimal
            Get
                Return CType(Me(Me.tablePartOperations.imoUnitCost6Column), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tablePartOperations.imoUnitCost6Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property imoQuantityBreak7() As Decimal
            Get
                Return CType(Me(Me.tablePartOperations.imoQuantityBreak7Column), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tablePartOperations.imoQuantityBreak7Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property imoUnitCost7() As Decimal
            Get
                Return CType(Me(Me.tablePartOperations.imoUnitCost7Column), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tablePartOperations.imoUnitCost7Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property imoQuantityBreak8() As Decimal
            Get
                Return CType(Me(Me.tablePartOperations.imoQuantityBreak8Column), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tablePartOperations.imoQuantityBreak8Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property imoUnitCost8() As Decimal
            Get
                Return CType(Me(Me.tablePartOperations.imoUnitCost8Column), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tablePartOperations.imoUnitCost8Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property imoQuantityBreak9() As Decimal
            Get
                Return CType(Me(Me.tablePartOperations.imoQuantityBreak9Column), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tablePartOperations.imoQuantityBreak9Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property imoUnitCost9() As Decimal
            Get
                Return CType(Me(Me.tablePartOperations.imoUnitCost9Column), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tablePartOperations.imoUnitCost9Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property imoCreatedBy() As String
            Get
                Return CType(Me(Me.tablePartOperations.imoCreatedByColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tablePartOperations.imoCreatedByColumn) = value
            End Set
        End Property

    End Class

End Class
