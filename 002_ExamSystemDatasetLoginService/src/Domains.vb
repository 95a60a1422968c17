Imports System.ComponentModel
Imports System.Data.Services.Common
<EntitySet("Domains")> _
<DataServiceKey("DomainID")>  _
Public Partial Class Domains
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Client copy of one record of the "Domains" entity set (the mail domains UserList.DomainID points to); only its key is known.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Shared Function CreateDomains(ByVal domainID As Integer) As Domains
        Dim Domains = New Domains()
        Domains.DomainID = domainID
        Return Domains
    End Function
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Property DomainID() As Integer
        Get
            Return Me._DomainID
        End Get
        Set
            Me._DomainID = value
            Me.OnPropertyChanged("DomainID")
        End Set
    End Property
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Private _DomainID As Integer

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Public Event PropertyChanged As PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
    Protected Overridable Sub OnPropertyChanged(ByVal [property] As String)
        If (Not (Me.PropertyChangedEvent) Is Nothing) Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs([property]))
        End If
    End Sub
End Class
