Option Explicit On
Option Strict On

''' <summary>
''' The DataServiceKey names OneselfID as the only key. That name must match the property exactly,
''' and each value identifies one record in the Email接收用户 set.
''' </summary>
<Global.System.Data.Services.Common.EntitySet("Email接收用户"), Global.System.Data.Services.Common.DataServiceKey("OneselfID")>
Public Class Email接收用户
	Implements System.ComponentModel.INotifyPropertyChanged

#Region "Factory Method"

	''' <summary>
	''' Create a new Email接收用户 object.
	''' </summary>
	''' <param name="oneselfID">Initial value of the OneselfID property.</param>
	Public Shared Function CreateEmail接收用户(oneselfID As String) As Email接收用户
		Dim newItem As New Email接收用户()
		newItem.OneselfID = oneselfID
		Return newItem
	End Function

#End Region

#Region "Properties"

	''' <summary>
	''' There are no comments for OneselfID in the schema.
	''' </summary>
	Public Property OneselfID() As String
		Get
			Return Me._OneselfID
		End Get
		Set(value As String)
			' The field is assigned before the event is raised, so handlers read the new value. A
			' handler that throws leaves that value in place.
			Me._OneselfID = value
			Me.OnPropertyChanged("OneselfID")
		End Set
	End Property
	Private _OneselfID As string


	''' <summary>
	''' There are no comments for 邮件接收用户 in the schema.
	''' </summary>
	Public Property 邮件接收用户() As String
		Get
			Return Me._邮件接收用户
		End Get
		Set(value As String)
			Me._邮件接收用户 = value
			Me.OnPropertyChanged("邮件接收用户")
		End Set
	End Property
	Private _邮件接收用户 As string


#End Region


#Region "INotifyPropertyChanged"

    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
		''' <summary>
		''' This method is called by the Property Setter to raise the PropertyChanged event.  This method can be overridden in a partial class.
		''' </summary>
		''' <param name="property">The name of the property whose value has been updated.</param>
		Protected Overridable Sub OnPropertyChanged([property] As String)
		If (Not (PropertyChangedEvent) Is Nothing) Then
			RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs([property]))
		End If
		End Sub

#End Region

End Class
