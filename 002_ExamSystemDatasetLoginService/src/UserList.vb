Option Explicit On
Option Strict On

''' <summary>
''' Mailbox and DomainID together form the key, so a record is identified by the pair. Two records
''' may share a Mailbox if their DomainID differs, but each pair must be unique in the set. Both
''' names must match the property names exactly.
''' </summary>
<Global.System.Data.Services.Common.EntitySet("UserList"), Global.System.Data.Services.Common.DataServiceKey("Mailbox", "DomainID")>
Public Class UserList
	Implements System.ComponentModel.INotifyPropertyChanged

#Region "Factory Method"

	''' <summary>
	''' Create a new UserList object.
	''' </summary>
	''' <param name="userID">Initial value of the UserID property.</param>
	''' <param name="mailbox">Initial value of the Mailbox property.</param>
	''' <param name="fullName">Initial value of the FullName property.</param>
	''' <param name="mailDir">Initial value of the MailDir property.</param>
	''' <param name="password">Initial value of the Password property.</param>
	''' <param name="autoDecode">Initial value of the AutoDecode property.</param>
	''' <param name="isForwarding">Initial value of the IsForwarding property.</param>
	''' <param name="allowChangeViaEmail">Initial value of the AllowChangeViaEmail property.</param>
	''' <param name="keepForwardedMail">Initial value of the KeepForwardedMail property.</param>
	''' <param name="hideFromEveryone">Initial value of the HideFromEveryone property.</param>
	''' <param name="encryptMail">Initial value of the EncryptMail property.</param>
	''' <param name="applyQuotas">Initial value of the ApplyQuotas property.</param>
	''' <param name="enableMultiPop">Initial value of the EnableMultiPop property.</param>
	''' <param name="canModifyGAB">Initial value of the CanModifyGAB property.</param>
	''' <param name="calendarOnly">Initial value of the CalendarOnly property.</param>
	''' <param name="maxMessageCount">Initial value of the MaxMessageCount property.</param>
	''' <param name="maxDiskSpace">Initial value of the MaxDiskSpace property.</param>
	''' <param name="domainID">Initial value of the DomainID property.</param>
	Public Shared Function CreateUserList(userID As Integer, mailbox As String, fullName As String, mailDir As String, password As String, autoDecode As Boolean, isForwarding As Boolean, allowChangeViaEmail As Boolean, keepForwardedMail As Boolean, hideFromEveryone As Boolean, encryptMail As Boolean, applyQuotas As Boolean, enableMultiPop As Boolean, canModifyGAB As Boolean, calendarOnly As Boolean, maxMessageCount As Integer, maxDiskSpace As Integer, domainID As Integer) As UserList
		' The factory fills every non-nullable property and leaves AllowAccess, 用户OneselfID and
		' Domains as Nothing. No handler can be attached to the new object yet, so these setters
		' raise no event.
		Dim newUser As New UserList()
		newUser.UserID = userID
		newUser.Mailbox = mailbox
		newUser.FullName = fullName
		newUser.MailDir = mailDir
		newUser.Password = password
		newUser.AutoDecode = autoDecode
		newUser.IsForwarding = isForwarding
		newUser.AllowChangeViaEmail = allowChangeViaEmail
		newUser.KeepForwardedMail = keepForwardedMail
		newUser.HideFromEveryone = hideFromEveryone
		newUser.EncryptMail = encryptMail
		newUser.ApplyQuotas = applyQuotas
		newUser.EnableMultiPop = enableMultiPop
		newUser.CanModifyGAB = canModifyGAB
		newUser.CalendarOnly = calendarOnly
		' MaxMessageCount and MaxDiskSpace are passed through unchecked, so zero or negative
		' values are stored as given.
		newUser.MaxMessageCount = maxMessageCount
		newUser.MaxDiskSpace = maxDiskSpace
		newUser.DomainID = domainID
		Return newUser
	End Function

#End Region

#Region "Properties"

	''' <summary>
	''' There are no comments for UserID in the schema.
	''' </summary>
	Public Property UserID() As Integer
		Get
			Return Me._UserID
		End Get
		Set(value As Integer)
			' Every setter raises PropertyChanged on each assignment, even when the new value
			' equals the old one. Handlers must tolerate repeated notices.
			Me._UserID = value
			Me.OnPropertyChanged("UserID")
		End Set
	End Property
	Private _UserID As Integer

	''' <summary>
	''' There are no comments for Mailbox in the schema.
	''' </summary>
	Public Property Mailbox() As String
		Get
			Return Me._Mailbox
		End Get
		Set(value As String)
			' Mailbox is part of the key, so a change here gives the object a different key value
			' within the UserList set.
			Me._Mailbox = value
			Me.OnPropertyChanged("Mailbox")
		End Set
	End Property
	Private _Mailbox As String

	''' <summary>
	''' There are no comments for FullName in the schema.
	''' </summary>
	Public Property FullName() As String
		Get
			Return Me._FullName
		End Get
		Set(value As String)
			Me._FullName = value
			Me.OnPropertyChanged("FullName")
		End Set
	End Property
	Private _FullName As String

	''' <summary>
	''' There are no comments for MailDir in the schema.
	''' </summary>
	Public Property MailDir() As String
		Get
			Return Me._MailDir
		End Get
		Set(value As String)
			Me._MailDir = value
			Me.OnPropertyChanged("MailDir")
		End Set
	End Property
	Private _MailDir As String

	''' <summary>
	''' There are no comments for Password in the schema.
	''' </summary>
	Public Property Password() As String
		Get
			Return Me._Password
		End Get
		Set(value As String)
			Me._Password = value
			Me.OnPropertyChanged("Password")
		End Set
	End Property
	Private _Password As String

	''' <summary>
	''' There are no comments for AutoDecode in the schema.
	''' </summary>
	Public Property AutoDecode() As Boolean
		Get
			Return Me._AutoDecode
		End Get
		Set(value As Boolean)
			Me._AutoDecode = value
			Me.OnPropertyChanged("AutoDecode")
		End Set
	End Property
	Private _AutoDecode As Boolean

	''' <summary>
	''' There are no comments for IsForwarding in the schema.
	''' </summary>
	Public Property IsForwarding() As Boolean
		Get
			Return Me._IsForwarding
		End Get
		Set(value As Boolean)
			Me._IsForwarding = value
			Me.OnPropertyChanged("IsForwarding")
		End Set
	End Property
	Private _IsForwarding As Boolean

	''' <summary>
	''' There are no comments for AllowAccess in the schema.
	''' </summary>
	Public Property AllowAccess() As System.Nullable(Of Integer)
		Get
			Return Me._AllowAccess
		End Get
		Set(value As System.Nullable(Of Integer))
			' AllowAccess is nullable, and Nothing means no value was given. This differs from the
			' Boolean flags, which default to False.
			Me._AllowAccess = value
			Me.OnPropertyChanged("AllowAccess")
		End Set
	End Property
	Private _AllowAccess As System.Nullable(Of Integer)

	''' <summary>
	''' There are no comments for AllowChangeViaEmail in the schema.
	''' </summary>
	Public Property AllowChangeViaEmail() As Boolean
		Get
			Return Me._AllowChangeViaEmail
		End Get
		Set(value As Boolean)
			Me._AllowChangeViaEmail = value
			Me.OnPropertyChanged("AllowChangeViaEmail")
		End Set
	End Property
	Private _AllowChangeViaEmail As Boolean

	''' <summary>
	''' There are no comments for KeepForwardedMail in the schema.
	''' </summary>
	Public Property KeepForwardedMail() As Boolean
		Get
			Return Me._KeepForwardedMail
		End Get
		Set(value As Boolean)
			Me._KeepForwardedMail = value
			Me.OnPropertyChanged("KeepForwardedMail")
		End Set
	End Property
	Private _KeepForwardedMail As Boolean

	''' <summary>
	''' There are no comments for HideFromEveryone in the schema.
	''' </summary>
	Public Property HideFromEveryone() As Boolean
		Get
			Return Me._HideFromEveryone
		End Get
		Set(value As Boolean)
			Me._HideFromEveryone = value
			Me.OnPropertyChanged("HideFromEveryone")
		End Set
	End Property
	Private _HideFromEveryone As Boolean

	''' <summary>
	''' There are no comments for EncryptMail in the schema.
	''' </summary>
	Public Property EncryptMail() As Boolean
		Get
			Return Me._EncryptMail
		End Get
		Set(value As Boolean)
			Me._EncryptMail = value
			Me.OnPropertyChanged("EncryptMail")
		End Set
	End Property
	Private _EncryptMail As Boolean

	''' <summary>
	''' There are no comments for ApplyQuotas in the schema.
	''' </summary>
	Public Property ApplyQuotas() As Boolean
		Get
			Return Me._ApplyQuotas
		End Get
		Set(value As Boolean)
			Me._ApplyQuotas = value
			Me.OnPropertyChanged("ApplyQuotas")
		End Set
	End Property
	Private _ApplyQuotas As Boolean

	''' <summary>
	''' There are no comments for EnableMultiPop in the schema.
	''' </summary>
	Public Property EnableMultiPop() As Boolean
		Get
			Return Me._EnableMultiPop
		End Get
		Set(value As Boolean)
			Me._EnableMultiPop = value
			Me.OnPropertyChanged("EnableMultiPop")
		End Set
	End Property
	Private _EnableMultiPop As Boolean

	''' <summary>
	''' There are no comments for CanModifyGAB in the schema.
	''' </summary>
	Public Property CanModifyGAB() As Boolean
		Get
			Return Me._CanModifyGAB
		End Get
		Set(value As Boolean)
			Me._CanModifyGAB = value
			Me.OnPropertyChanged("CanModifyGAB")
		End Set
	End Property
	Private _CanModifyGAB As Boolean

	''' <summary>
	''' There are no comments for CalendarOnly in the schema.
	''' </summary>
	Public Property CalendarOnly() As Boolean
		Get
			Return Me._CalendarOnly
		End Get
		Set(value As Boolean)
			Me._CalendarOnly = value
			Me.OnPropertyChanged("CalendarOnly")
		End Set
	End Property
	Private _CalendarOnly As Boolean

	''' <summary>
	''' There are no comments for MaxMessageCount in the schema.
	''' </summary>
	Public Property MaxMessageCount() As Integer
		Get
			Return Me._MaxMessageCount
		End Get
		Set(value As Integer)
			Me._MaxMessageCount = value
			Me.OnPropertyChanged("MaxMessageCount")
		End Set
	End Property
	Private _MaxMessageCount As Integer

	''' <summary>
	''' There are no comments for MaxDiskSpace in the schema.
	''' </summary>
	Public Property MaxDiskSpace() As Integer
		Get
			Return Me._MaxDiskSpace
		End Get
		Set(value As Integer)
			Me._MaxDiskSpace = value
			Me.OnPropertyChanged("MaxDiskSpace")
		End Set
	End Property
	Private _MaxDiskSpace As Integer

	''' <summary>
	''' There are no comments for DomainID in the schema.
	''' </summary>
	Public Property DomainID() As Integer
		Get
			Return Me._DomainID
		End Get
		Set(value As Integer)
			' DomainID is the other half of the key. Setting it does not touch Domains, so the two
			' must be kept in step by hand.
			Me._DomainID = value
			Me.OnPropertyChanged("DomainID")
		End Set
	End Property
	Private _DomainID As Integer

	''' <summary>
	''' There are no comments for 用户OneselfID in the schema.
	''' </summary>
	Public Property 用户OneselfID() As String
		Get
			Return Me._用户OneselfID
		End Get
		Set(value As String)
			' 用户OneselfID is a plain string with no navigation property behind it, so nothing here
			' checks that it names an existing record.
			Me._用户OneselfID = value
			Me.OnPropertyChanged("用户OneselfID")
		End Set
	End Property
	Private _用户OneselfID As String

#End Region

#Region "Navigation Properties"

	''' <summary>
	''' There are no comments for Domains in the schema.
	''' </summary>
	Public Property Domains() As Domains
		Get
			Return Me._Domains
		End Get
		Set(value As Domains)
			' Assigning a Domains object only stores the reference and raises the event. Its key
			' is not copied into DomainID.
			Me._Domains = value
			Me.OnPropertyChanged("Domains")
		End Set
	End Property
	Private _Domains As Domains

#End Region

#Region "INotifyPropertyChanged"

    ''' <summary>
    ''' The event has no handlers until a binding or caller attaches one. Handlers run synchronously
    ''' inside the setter that raised it.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
		''' <summary>
		''' This method is called by the Property Setter to raise the PropertyChanged event.  This method can be overridden in a partial class.
		''' </summary>
		''' <param name="property">The name of the property whose value has been updated.</param>
		Protected Overridable Sub OnPropertyChanged([property] As String)
		' PropertyChangedEvent is the hidden delegate field Visual Basic creates for the event. It
		' is Nothing while no handler is attached, and then nothing is raised.
		If (Not (PropertyChangedEvent) Is Nothing) Then
			' The name passed in must match the property name exactly, because bindings compare it
			' as a string. Renaming a property without its string leaves bound views stale.
			RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs([property]))
		End If
		End Sub

#End Region

End Class
