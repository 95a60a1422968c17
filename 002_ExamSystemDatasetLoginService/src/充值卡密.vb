Option Explicit On
Option Strict On

''' <summary>
''' OneselfID is the only key. 卡号 is not part of it, so neither this class nor its key makes 卡号
''' unique.
''' </summary>
<Global.System.Data.Services.Common.EntitySet("充值卡密"), Global.System.Data.Services.Common.DataServiceKey("OneselfID")>
Public Class 充值卡密
	Implements System.ComponentModel.INotifyPropertyChanged

#Region "Factory Method"

	''' <summary>
	''' Create a new 充值卡密 object.
	''' </summary>
	''' <param name="oneselfID">Initial value of the OneselfID property.</param>
	Public Shared Function Create充值卡密(oneselfID As String) As 充值卡密
		' Only the key is set here; 卡号, 密码 and the other properties start as Nothing until
		' assigned.
		Dim id As New 充值卡密()
		id.OneselfID = oneselfID
		Return id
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
			Me._OneselfID = value
			Me.OnPropertyChanged("OneselfID")
		End Set
	End Property
	Private _OneselfID As string

	''' <summary>
	''' There are no comments for 用户OneselfID in the schema.
	''' </summary>
	Public Property 用户OneselfID() As String
		Get
			Return Me._用户OneselfID
		End Get
		Set(value As String)
			' 用户OneselfID, 充值用户OneselfID and 锁定用户OneselfID are plain strings with no navigation
			' properties. This class checks none of them against another record.
			Me._用户OneselfID = value
			Me.OnPropertyChanged("用户OneselfID")
		End Set
	End Property
	Private _用户OneselfID As String

	''' <summary>
	''' There are no comments for 卡号 in the schema.
	''' </summary>
	Public Property 卡号() As String
		Get
			Return Me._卡号
		End Get
		Set(value As String)
			Me._卡号 = value
			Me.OnPropertyChanged("卡号")
		End Set
	End Property
	Private _卡号 As String

	''' <summary>
	''' There are no comments for 密码 in the schema.
	''' </summary>
	Public Property 密码() As String
		Get
			Return Me._密码
		End Get
		Set(value As String)
			Me._密码 = value
			Me.OnPropertyChanged("密码")
		End Set
	End Property
	Private _密码 As String

	''' <summary>
	''' There are no comments for 金额 in the schema.
	''' </summary>
	Public Property 金额() As System.Nullable(Of Decimal)
		Get
			Return Me._金额
		End Get
		Set(value As System.Nullable(Of Decimal))
			' 金额 is Decimal and F币 is Integer, both nullable. Nothing means no value and is
			' distinct from zero.
			Me._金额 = value
			Me.OnPropertyChanged("金额")
		End Set
	End Property
	Private _金额 As System.Nullable(Of Decimal)

	''' <summary>
	''' There are no comments for F币 in the schema.
	''' </summary>
	Public Property F币() As System.Nullable(Of Integer)
		Get
			Return Me._F币
		End Get
		Set(value As System.Nullable(Of Integer))
			Me._F币 = value
			Me.OnPropertyChanged("F币")
		End Set
	End Property
	Private _F币 As System.Nullable(Of Integer)

	''' <summary>
	''' There are no comments for 锁定 in the schema.
	''' </summary>
	Public Property 锁定() As String
		Get
			Return Me._锁定
		End Get
		Set(value As String)
			' 锁定 and 状态 are free strings, stored as given with no check against a set of allowed
			' values.
			Me._锁定 = value
			Me.OnPropertyChanged("锁定")
		End Set
	End Property
	Private _锁定 As String

	''' <summary>
	''' There are no comments for 状态 in the schema.
	''' </summary>
	Public Property 状态() As String
		Get
			Return Me._状态
		End Get
		Set(value As String)
			Me._状态 = value
			Me.OnPropertyChanged("状态")
		End Set
	End Property
	Private _状态 As String

	''' <summary>
	''' There are no comments for 充值用户OneselfID in the schema.
	''' </summary>
	Public Property 充值用户OneselfID() As String
		Get
			Return Me._充值用户OneselfID
		End Get
		Set(value As String)
			Me._充值用户OneselfID = value
			Me.OnPropertyChanged("充值用户OneselfID")
		End Set
	End Property
	Private _充值用户OneselfID As String

	''' <summary>
	''' There are no comments for 锁定用户OneselfID in the schema.
	''' </summary>
	Public Property 锁定用户OneselfID() As String
		Get
			Return Me._锁定用户OneselfID
		End Get
		Set(value As String)
			Me._锁定用户OneselfID = value
			Me.OnPropertyChanged("锁定用户OneselfID")
		End Set
	End Property
	Private _锁定用户OneselfID As String

#End Region

#Region "INotifyPropertyChanged"

    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
		''' <summary>
		''' This method is called by the Property Setter to raise the PropertyChanged event.  This method can be overridden in a partial class.
		''' </summary>
		''' <param name="property">The name of the property whose value has been updated.</param>
		Protected Overridable Sub OnPropertyChanged([property] As String)
		' The event is raised only when a handler is attached. Handlers run synchronously, before
		' the setter returns, and see the value already stored.
		If (Not (PropertyChangedEvent) Is Nothing) Then
			RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs([property]))
		End If
		End Sub

#End Region

End Class
