Namespace INSPECTIONDataSetTableAdapters

    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    Partial Public Class _1025320_021TableAdapter
        Inherits Global.System.ComponentModel.Component

        Public Property ClearBeforeFill() As Boolean
    End Class

    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    Partial Public Class _1025320_02TableAdapter
        Inherits Global.System.ComponentModel.Component
    End Class

    '''<summary>
    '''TableAdapterManager is used to coordinate TableAdapters in the dataset to enable Hierarchical Update scenarios
    '''</summary>
    Partial Public Class TableAdapterManager
        Inherits Global.System.ComponentModel.Component

        Public Property _1025320_021TableAdapter() As _1025320_021TableAdapter

        Public Property _1025320_02TableAdapter() As _1025320_02TableAdapter

        Public Property BackupDataSetBeforeUpdate() As Boolean

        Public Property UpdateOrder() As UpdateOrderOption

        '''<summary>
        '''Update Order Option
        '''</summary>
        Public Enum UpdateOrderOption
            InsertUpdateDelete = 0
        End Enum
    End Class
End Namespace
