Namespace M1_SANDBOXDataSetTableAdapters

    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    Partial Public Class uInspectionResultsTableAdapter
        Inherits Global.System.ComponentModel.Component

        Public Property ClearBeforeFill() As Boolean
    End Class

    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    Partial Public Class DocumentLinksTableAdapter
        Inherits Global.System.ComponentModel.Component
    End Class

    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    Partial Public Class PartOperationsTableAdapter
        Inherits Global.System.ComponentModel.Component
    End Class

    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    Partial Public Class uInspectionInstructionsTableAdapter
        Inherits Global.System.ComponentModel.Component
    End Class

    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    Partial Public Class uSerialNumberHistoryTableAdapter
        Inherits Global.System.ComponentModel.Component
    End Class

    '''<summary>
    '''TableAdapterManager is used to coordinate TableAdapters in the dataset to enable Hierarchical Update scenarios
    '''</summary>
    Partial Public Class TableAdapterManager
        Inherits Global.System.ComponentModel.Component

        Public Property Connection() As Global.System.Data.IDbConnection

        Public Property BackupDataSetBeforeUpdate() As Boolean

        Public Property DocumentLinksTableAdapter() As DocumentLinksTableAdapter

        Public Property PartOperationsTableAdapter() As PartOperationsTableAdapter

        Public Property uInspectionInstructionsTableAdapter() As uInspectionInstructionsTableAdapter

        Public Property uInspectionResultsTableAdapter() As uInspectionResultsTableAdapter

        Public Property uSerialNumberHistoryTableAdapter() As uSerialNumberHistoryTableAdapter

        Public Property UpdateOrder() As UpdateOrderOption

        '''<summary>
        '''Update Order Option
        '''</summary>
        Public Enum UpdateOrderOption
            InsertUpdateDelete = 0
        End Enum
    End Class
End Namespace
