' Declares the WCF contract a client uses to reach a server-side data cache synchronization
' service. Through it the client can ask for server information and table schemas, pull server
' changes for a sync group, and push local changes back. Each operation receives the caller's Sync
' Framework SyncSession. Both change operations return a SyncContext.
Namespace SynServiceExamSystem
    
    ''' <summary>
    ''' ConfigurationName must match the contract named in the client's endpoint configuration, or
    ''' WCF cannot bind a proxy for this interface to an endpoint.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="SynServiceExamSystem.ILocalDataCacheSyncContract")>  _
    Public Interface ILocalDataCacheSyncContract
        
        ''' <summary>
        ''' Sends the local changes for the group's tables as a DataSet, and the returned
        ''' SyncContext reports the outcome on the server.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ILocalDataCacheSyncContract/ApplyChanges", ReplyAction:="http://tempuri.org/ILocalDataCacheSyncContract/ApplyChangesResponse")>  _
        Function ApplyChanges(ByVal groupMetadata As Microsoft.Synchronization.Data.SyncGroupMetadata, ByVal dataSet As System.Data.DataSet, ByVal syncSession As Microsoft.Synchronization.Data.SyncSession) As Microsoft.Synchronization.Data.SyncContext
        
        ''' <summary>
        ''' No DataSet is sent here, because the server's changes for the group come back inside the
        ''' returned SyncContext instead.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ILocalDataCacheSyncContract/GetChanges", ReplyAction:="http://tempuri.org/ILocalDataCacheSyncContract/GetChangesResponse")>  _
        Function GetChanges(ByVal groupMetadata As Microsoft.Synchronization.Data.SyncGroupMetadata, ByVal syncSession As Microsoft.Synchronization.Data.SyncSession) As Microsoft.Synchronization.Data.SyncContext
        
        ''' <summary>
        ''' tableNames selects which tables the returned SyncSchema describes.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ILocalDataCacheSyncContract/GetSchema", ReplyAction:="http://tempuri.org/ILocalDataCacheSyncContract/GetSchemaResponse")>  _
        Function GetSchema(ByVal tableNames() As String, ByVal syncSession As Microsoft.Synchronization.Data.SyncSession) As Microsoft.Synchronization.Data.SyncSchema
        
        ''' <summary>
        ''' Takes only the session, so it needs no table names or group metadata.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ILocalDataCacheSyncContract/GetServerInfo", ReplyAction:="http://tempuri.org/ILocalDataCacheSyncContract/GetServerInfoResponse")>  _
        Function GetServerInfo(ByVal syncSession As Microsoft.Synchronization.Data.SyncSession) As Microsoft.Synchronization.Data.SyncServerInfo
    End Interface
End Namespace
