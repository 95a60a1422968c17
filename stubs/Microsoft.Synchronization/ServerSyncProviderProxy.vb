' Stands in for Microsoft.Synchronization.Data.ServerSyncProviderProxy of Sync Services for
' ADO.NET: the agent's remote side, calling the project's WCF client (GetServerInfo, GetSchema,
' GetChanges, ApplyChanges) by reflection.
Imports System.Reflection

Namespace Global.Microsoft.Synchronization.Data

    Public Class ServerSyncProviderProxy
        Private ReadOnly _proxy As Object

        Public Sub New(ByVal serviceProxy As Object)
            _proxy = serviceProxy
        End Sub

        Friend Function GetServerInfo(ByVal session As SyncSession) As SyncServerInfo
            Return CType(Invoke("GetServerInfo", session), SyncServerInfo)
        End Function

        Friend Function GetSchema(ByVal tableNames() As String, ByVal session As SyncSession) As SyncSchema
            Return CType(Invoke("GetSchema", tableNames, session), SyncSchema)
        End Function

        Friend Function GetChanges(ByVal metadata As SyncGroupMetadata, ByVal session As SyncSession) As SyncContext
            Return CType(Invoke("GetChanges", metadata, session), SyncContext)
        End Function

        Friend Function ApplyChanges(ByVal metadata As SyncGroupMetadata, ByVal changes As System.Data.DataSet, ByVal session As SyncSession) As SyncContext
            Return CType(Invoke("ApplyChanges", metadata, changes, session), SyncContext)
        End Function

        Private Function Invoke(ByVal name As String, ByVal ParamArray args() As Object) As Object
            ' Called on the forms' thread, Mono's WCF client would post the reply's reading back to
            ' that thread, which waits for the reply: on a busy machine the call then hangs until it
            ' times out. The thread's context is taken off for the call.
            Dim context As Threading.SynchronizationContext = Threading.SynchronizationContext.Current
            Threading.SynchronizationContext.SetSynchronizationContext(Nothing)
            Try
                Return _proxy.GetType().GetMethod(name).Invoke(_proxy, args)
            Catch ex As TargetInvocationException
                ' The caller sees the WCF client's own exception (e.g. EndpointNotFoundException).
                System.Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(ex.InnerException).Throw()
                Throw
            Finally
                Threading.SynchronizationContext.SetSynchronizationContext(context)
            End Try
        End Function
    End Class

End Namespace
