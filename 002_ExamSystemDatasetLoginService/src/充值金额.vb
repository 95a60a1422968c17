Option Explicit On
Option Strict On

''' <summary>
''' OneselfID is the only key. The attribute order differs from the other records but has no effect
''' on the key.
''' </summary>
<Global.System.Data.Services.Common.DataServiceKey("OneselfID"), Global.System.Data.Services.Common.EntitySet("充值金额")>
Public Class 充值金额
	Implements System.ComponentModel.INotifyPropertyChanged

#Region "Factory Method"

	''' <summary>
	''' Create a new 充值金额 object.
	''' </summary>
	''' <param name="oneselfID">Initial value of the OneselfID property.</param>
	Public Shared Function Create充值金额(oneselfID As String) As 充值金额
		' Only the key is set here; every other property starts as Nothing.
		Dim id As New 充值金额()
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
			' Changing OneselfID changes the key value this object is identified by.
			Me._OneselfID = value
			Me.OnPropertyChanged("OneselfID")
		End Set
	End Property
	Private _OneselfID As string

	''' <summary>
	''' There are no comments for 金额 in the schema.
	''' </summary>
	Public Property 金额() As System.Nullable(Of Decimal)
		Get
			Return Me._金额
		End Get
		Set(value As System.Nullable(Of Decimal))
			' 金额 and 倍数 are nullable, so Nothing means no value was given, which is distinct from
			' zero.
			Me._金额 = value
			Me.OnPropertyChanged("金额")
		End Set
	End Property
	Private _金额 As System.Nullable(Of Decimal)

	''' <summary>
	''' There are no comments for 倍数 in the schema.
	''' </summary>
	Public Property 倍数() As System.Nullable(Of Integer)
		Get
			Return Me._倍数
		End Get
		Set(value As System.Nullable(Of Integer))
			Me._倍数 = value
			Me.OnPropertyChanged("倍数")
		End Set
	End Property
	Private _倍数 As System.Nullable(Of Integer)

	''' <summary>
	''' There are no comments for 开始日期 in the schema.
	''' </summary>
	Public Property 开始日期() As System.Nullable(Of Date)
		Get
			Return Me._开始日期
		End Get
		Set(value As System.Nullable(Of Date))
			' 开始日期 and 终止日期 are set independently, and neither setter compares one with the other.
			' Any pair is accepted, including one where only one date is set.
			Me._开始日期 = value
			Me.OnPropertyChanged("开始日期")
		End Set
	End Property
	Private _开始日期 As System.Nullable(Of Date)

	''' <summary>
	''' There are no comments for 终止日期 in the schema.
	''' </summary>
	Public Property 终止日期() As System.Nullable(Of Date)
		Get
			Return Me._终止日期
		End Get
		Set(value As System.Nullable(Of Date))
			Me._终止日期 = value
			Me.OnPropertyChanged("终止日期")
		End Set
	End Property
	Private _终止日期 As System.Nullable(Of Date)

	''' <summary>
	''' There are no comments for 备注 in the schema.
	''' </summary>
	Public Property 备注() As String
		Get
			Return Me._备注
		End Get
		Set(value As String)
			Me._备注 = value
			Me.OnPropertyChanged("备注")
		End Set
	End Property
	Private _备注 As String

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
