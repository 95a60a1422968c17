' Stands in for Microsoft.Synchronization.Data.SyncTable, SyncGroup, SyncDirection and
' TableCreationOption of Sync Services for ADO.NET: one table's sync settings.
Namespace Global.Microsoft.Synchronization.Data

    Public Enum SyncDirection
        DownloadOnly
        UploadOnly
        Bidirectional
        Snapshot
    End Enum

    ''' <summary>What the first sync of a table does with the local table (the code sets 3).</summary>
    Public Enum TableCreationOption
        CreateNewTableOrFail
        UseExistingTableOrFail
        TruncateExistingOrCreateNewTable
        DropExistingOrCreateNewTable
        UploadExistingOrCreateNewTable
    End Enum

    Public Class SyncGroup
        Public Sub New(ByVal groupName As String)
            Me.GroupName = groupName
        End Sub
        Public Property GroupName As String
    End Class

    Public Class SyncTable
        Public Property TableName As String
        Public Property CreationOption As TableCreationOption = TableCreationOption.CreateNewTableOrFail
        Public Property SyncGroup As SyncGroup
        Public Property SyncDirection As SyncDirection = SyncDirection.DownloadOnly
    End Class

    Public Class SyncConfiguration
        Public ReadOnly Property SyncTables As New System.Collections.Generic.List(Of SyncTable)
    End Class

    ''' <summary>The counts and times of one Synchronize call.</summary>
    Public Class SyncStatistics
        Public Property DownloadChangesApplied As Integer
        Public Property DownloadChangesFailed As Integer
        Public Property UploadChangesApplied As Integer
        Public Property UploadChangesFailed As Integer
        Public Property SyncStartTime As Date
        Public Property SyncCompleteTime As Date
    End Class

End Namespace
