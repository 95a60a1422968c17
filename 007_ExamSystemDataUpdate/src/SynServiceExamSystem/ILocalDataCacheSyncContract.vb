' Declares the WCF service contract a client uses to fetch server info and table schema and to
' exchange row changes with a sync server, with each call carrying the caller's SyncSession.
Namespace SynServiceExamSystem
    
    ''' <summary>
    ''' WCF matches ConfigurationName against the contract named in endpoint configuration, so
    ''' renaming it requires the same change in config.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="SynServiceExamSystem.ILocalDataCacheSyncContract")>  _
    Public Interface ILocalDataCacheSyncContract
        
        ''' <summary>
        ''' Sends client changes as a DataSet for the group described by groupMetadata and returns a
        ''' SyncContext; each Action string must match the service's, or WCF cannot route the
        ''' message.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ILocalDataCacheSyncContract/ApplyChanges", ReplyAction:="http://tempuri.org/ILocalDataCacheSyncContract/ApplyChangesResponse")>  _
        Function ApplyChanges(ByVal groupMetadata As Microsoft.Synchronization.Data.SyncGroupMetadata, ByVal dataSet As System.Data.DataSet, ByVal syncSession As Microsoft.Synchronization.Data.SyncSession) As Microsoft.Synchronization.Data.SyncContext
        
        ''' <summary>
        ''' Server changes come back inside the returned SyncContext.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ILocalDataCacheSyncContract/GetChanges", ReplyAction:="http://tempuri.org/ILocalDataCacheSyncContract/GetChangesResponse")>  _
        Function GetChanges(ByVal groupMetadata As Microsoft.Synchronization.Data.SyncGroupMetadata, ByVal syncSession As Microsoft.Synchronization.Data.SyncSession) As Microsoft.Synchronization.Data.SyncContext
        
        ''' <summary>
        ''' Schema is returned only for the tables named in tableNames.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ILocalDataCacheSyncContract/GetSchema", ReplyAction:="http://tempuri.org/ILocalDataCacheSyncContract/GetSchemaResponse")>  _
        Function GetSchema(ByVal tableNames() As String, ByVal syncSession As Microsoft.Synchronization.Data.SyncSession) As Microsoft.Synchronization.Data.SyncSchema
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ILocalDataCacheSyncContract/GetServerInfo", ReplyAction:="http://tempuri.org/ILocalDataCacheSyncContract/GetServerInfoResponse")>  _
        Function GetServerInfo(ByVal syncSession As Microsoft.Synchronization.Data.SyncSession) As Microsoft.Synchronization.Data.SyncServerInfo
        
    End Interface
    
End Namespace
