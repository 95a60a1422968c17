' Acts as a WCF client proxy for a remote synchronization service, forwarding each contract
' operation to the channel that ClientBase creates and returning the service's reply unchanged.
' The constructors only choose how the endpoint is resolved: from configuration, from
' configuration with a different address, or from a binding and address given in code. The channel
' belongs to the instance and is opened by ClientBase on first use, so all calls made through one
' instance share it.
Imports System.ServiceModel
Imports System.Xml.Serialization
Imports Microsoft.Synchronization
Imports Microsoft.Synchronization.Data
Imports System.Data.SqlServerCe
Imports Microsoft.Synchronization.Data.SqlServerCe

Namespace SynServiceExamSystem
<System.Diagnostics.DebuggerStepThrough(), System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")> _
Public Class LocalDataCacheSyncContractClient
    Inherits System.ServiceModel.ClientBase(Of SynServiceExamSystem.ILocalDataCacheSyncContract)
    Implements SynServiceExamSystem.ILocalDataCacheSyncContract

    ''' <summary>
    ''' Uses the one endpoint configured for this contract in the application config; ClientBase
    ''' throws if none or several match.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub

    Public Sub New(ByVal endpointConfigurationName As String)
        MyBase.New(endpointConfigurationName)
    End Sub

    ''' <summary>
    ''' The address string replaces the address in the named endpoint configuration, and that
    ''' configuration's binding is kept.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub

    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub

    ''' <summary>
    ''' Builds the client entirely from code, with no configuration lookup.
    ''' </summary>
    Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(binding, remoteAddress)
    End Sub

    ''' <summary>
    ''' Sends the dataset of local changes to the service and returns the sync context the service
    ''' produces.
    ''' </summary>
    Public Function ApplyChanges(ByVal groupMetadata As Microsoft.Synchronization.Data.SyncGroupMetadata, ByVal dataSet As System.Data.DataSet, ByVal syncSession As Microsoft.Synchronization.Data.SyncSession) As Microsoft.Synchronization.Data.SyncContext Implements SynServiceExamSystem.ILocalDataCacheSyncContract.ApplyChanges
        Return MyBase.Channel.ApplyChanges(groupMetadata, dataSet, syncSession)
    End Function

    ''' <summary>
    ''' Each call below blocks until the service replies, and communication faults surface as
    ''' exceptions from the channel.
    ''' </summary>
    Public Function GetChanges(ByVal groupMetadata As Microsoft.Synchronization.Data.SyncGroupMetadata, ByVal syncSession As Microsoft.Synchronization.Data.SyncSession) As Microsoft.Synchronization.Data.SyncContext Implements SynServiceExamSystem.ILocalDataCacheSyncContract.GetChanges
        Return MyBase.Channel.GetChanges(groupMetadata, syncSession)
    End Function

    Public Function GetSchema(ByVal tableNames() As String, ByVal syncSession As Microsoft.Synchronization.Data.SyncSession) As Microsoft.Synchronization.Data.SyncSchema Implements SynServiceExamSystem.ILocalDataCacheSyncContract.GetSchema
        Return MyBase.Channel.GetSchema(tableNames, syncSession)
    End Function

    Public Function GetServerInfo(ByVal syncSession As Microsoft.Synchronization.Data.SyncSession) As Microsoft.Synchronization.Data.SyncServerInfo Implements SynServiceExamSystem.ILocalDataCacheSyncContract.GetServerInfo
        Return MyBase.Channel.GetServerInfo(syncSession)
    End Function
End Class
End Namespace
