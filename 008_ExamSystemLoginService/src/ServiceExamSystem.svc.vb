Imports System.Data.Services
Imports System.Data.Services.Common

' The data service that ServiceExamSystem.svc starts: the entity sets of ServiceExamSystemEntities
' over OData. The client forms read, add, change and delete rows through SaveChanges, and count
' query results ($count, protocol V2).
Public Class ServiceExamSystem
    Inherits DataService(Of ServiceExamSystemEntities)

    Public Shared Sub InitializeService(ByVal config As DataServiceConfiguration)
        config.SetEntitySetAccessRule("*", EntitySetRights.All)
        config.DataServiceBehavior.MaxProtocolVersion = DataServiceProtocolVersion.V2
    End Sub

End Class
