
<System.Data.Services.Common.EntitySetAttribute("系统信息"),  _
 System.Data.Services.Common.DataServiceKeyAttribute("OneselfID")>  _
Public Class 系统信息
	Implements Global.System.ComponentModel.INotifyPropertyChanged
	
	#Region "Factory Method"
	
	'''<summary>
	''' Create a new 系统信息 object.
	'''</summary>
	'''<param name="oneselfID">Initial value of the OneselfID property.</param>
	<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
	Public Shared Function Create系统信息(ByVal oneselfID As String) As 系统信息
		Dim _系统信息 As 系统信息 = New 系统信息()
		_系统信息.OneselfID = oneselfID
		Return _系统信息
	End Function
	
	#End Region
	
	#Region "Primitive Properties"
	
	<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
	Public Property OneselfID() As String
		Get
			Return Me._OneselfID
		End Get
		Set
			Me._OneselfID = value
			Me.OnPropertyChanged("OneselfID")
		End Set
	End Property
	<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
	Private _OneselfID As String
	
	<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
	Public Property 标题() As String
		Get
			Return Me._标题
		End Get
		Set
			Me._标题 = value
			Me.OnPropertyChanged("标题")
		End Set
	End Property
	<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
	Private _标题 As String
	
	<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
	Public Property 信息() As String
		Get
			Return Me._信息
		End Get
		Set
			Me._信息 = value
			Me.OnPropertyChanged("信息")
		End Set
	End Property
	<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
	Private _信息 As String
	
	<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
	Public Property 日期() As Global.System.Nullable(Of Date)
		Get
			Return Me._日期
		End Get
		Set
			Me._日期 = value
			Me.OnPropertyChanged("日期")
		End Set
	End Property
	<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
	Private _日期 As Global.System.Nullable(Of Date)
	
	<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
	Public Property 新信息() As String
		Get
			Return Me._新信息
		End Get
		Set
			Me._新信息 = value
			Me.OnPropertyChanged("新信息")
		End Set
	End Property
	<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
	Private _新信息 As String
	
	<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
	Public Property 用户OneselfID() As String
		Get
			Return Me._用户OneselfID
		End Get
		Set
			Me._用户OneselfID = value
			Me.OnPropertyChanged("用户OneselfID")
		End Set
	End Property
	<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
	Private _用户OneselfID As String
	
	#End Region
	
	Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged
	
	<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
	Protected Overridable Sub OnPropertyChanged(ByVal [property] As String)
		RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs([property]))
	End Sub
End Class

<System.Data.Services.Common.DataServiceKeyAttribute("OneselfID"),  _
 System.Data.Services.Common.EntitySetAttribute("用户表")>  _
Public Class 用户表
	Implements Global.System.ComponentModel.INotifyPropertyChanged
	
	#Region "Factory Method"
	
	'''<summary>
	''' Create a new 用户表 object.
	'''</summary>
	'''<param name="oneselfID">Initial value of the OneselfID property.</param>
	<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
	Public Shared Function Create用户表(ByVal oneselfID As String) As 用户表
		Dim _用户表 As 用户表 = New 用户表()
		_用户表.OneselfID = oneselfID
		Return _用户表
	End Function
	
	#End Region
	
	#Region "Primitive Properties"
	
	<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
	Public Property OneselfID() As String
		Get
			Return Me._OneselfID
		End Get
		Set
			Me._OneselfID = value
			Me.OnPropertyChanged("OneselfID")
		End Set
	End Property
	<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
	Private _OneselfID As String
	
	<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
	Public Property 校名OneselfID() As String
		Get
			Return Me._校名OneselfID
		End Get
		Set
			Me._校名OneselfID = value
			Me.OnPropertyChanged("校名OneselfID")
		End Set
	End Property
	<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
	Private _校名OneselfID As String
	
	<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
	Public Property 县份城区() As String
		Get
			Return Me._县份城区
		End Get
		Set
			Me._县份城区 = value
			Me.OnPropertyChanged("县份城区")
		End Set
	End Property
	<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
	Private _县份城区 As String
	
	<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
	Public Property 校名() As String
		Get
			Return Me._校名
		End Get
		Set
			Me._校名 = value
			Me.OnPropertyChanged("校名")
		End Set
	End Property
	<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
	Private _校名 As String
	
	<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
	Public Property 年级() As String
		Get
			Return Me._年级
		End Get
		Set
			Me._年级 = value
			Me.OnPropertyChanged("年级")
		End Set
	End Property
	<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
	Private _年级 As String
	
	<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
	Public Property 班级() As String
		Get
			Return Me._班级
		End Get
		Set
			Me._班级 = value
			Me.OnPropertyChanged("班级")
		End Set
	End Property
	<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
	Private _班级 As String
	
	<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
	Public Property 姓名() As String
		Get
			Return Me._姓名
		End Get
		Set
			Me._姓名 = value
			Me.OnPropertyChanged("姓名")
		End Set
	End Property
	<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
	Private _姓名 As String
	
	<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
	Public Property 性别() As String
		Get
			Return Me._性别
		End Get
		Set
			Me._性别 = value
			Me.OnPropertyChanged("性别")
		End Set
	End Property
	<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
	Private _性别 As String
	
	<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
	Public Property 身份证号() As String
		Get
			Return Me._身份证号
		End Get
		Set
			Me._身份证号 = value
			Me.OnPropertyChanged("身份证号")
		End Set
	End Property
	<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
	Private _身份证号 As String
	
	<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
	Public Property 详细地址() As String
		Get
			Return Me._详细地址
		End Get
		Set
			Me._详细地址 = value
			Me.OnPropertyChanged("详细地址")
		End Set
	End Property
	<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
	Private _详细地址 As String
	
	<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
	Public Property 头像() As Byte()
		Get
			If (Not (Me._头像) Is Nothing) Then
				Return CType(Me._头像.Clone,Byte())
			Else
				Return Nothing
			End If
		End Get
		Set
			Me._头像 = value
			Me.OnPropertyChanged("头像")
		End Set
	End Property
	<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
	Private _头像() As Byte
	
	<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
	Public Property 文件名() As String
		Get
			Return Me._文件名
		End Get
		Set
			Me._文件名 = value
			Me.OnPropertyChanged("文件名")
		End Set
	End Property
	<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
	Private _文件名 As String
	
	<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
	Public Property 用户名() As String
		Get
			Return Me._用户名
		End Get
		Set
			Me._用户名 = value
			Me.OnPropertyChanged("用户名")
		End Set
	End Property
	<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
	Private _用户名 As String
	
	<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
	Public Property 用户密码() As String
		Get
			Return Me._用户密码
		End Get
		Set
			Me._用户密码 = value
			Me.OnPropertyChanged("用户密码")
		End Set
	End Property
	<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
	Private _用户密码 As String
	
	<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
	Public Property 机器码() As String
		Get
			Return Me._机器码
		End Get
		Set
			Me._机器码 = value
			Me.OnPropertyChanged("机器码")
		End Set
	End Property
	<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
	Private _机器码 As String
	
	<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
	Public Property 注册码() As String
		Get
			Return Me._注册码
		End Get
		Set
			Me._注册码 = value
			Me.OnPropertyChanged("注册码")
		End Set
	End Property
	<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
	Private _注册码 As String
	
	<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
	Public Property 权限() As String
		Get
			Return Me._权限
		End Get
		Set
			Me._权限 = value
			Me.OnPropertyChanged("权限")
		End Set
	End Property
	<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
	Private _权限 As String
	
	<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
	Public Property 电话() As String
		Get
			Return Me._电话
		End Get
		Set
			Me._电话 = value
			Me.OnPropertyChanged("电话")
		End Set
	End Property
	<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
	Private _电话 As String
	
	<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
	Public Property 手机() As String
		Get
			Return Me._手机
		End Get
		Set
			Me._手机 = value
			Me.OnPropertyChanged("手机")
		End Set
	End Property
	<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
	Private _手机 As String
	
	<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
	Public Property QQ号() As String
		Get
			Return Me._QQ号
		End Get
		Set
			Me._QQ号 = value
			Me.OnPropertyChanged("QQ号")
		End Set
	End Property
	<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
	Private _QQ号 As String
	
	<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
	Public Property Email() As String
		Get
			Return Me._Email
		End Get
		Set
			Me._Email = value
			Me.OnPropertyChanged("Email")
		End Set
	End Property
	<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
	Private _Email As String
	
	<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
	Public Property 缴费代码() As String
		Get
			Return Me._缴费代码
		End Get
		Set
			Me._缴费代码 = value
			Me.OnPropertyChanged("缴费代码")
		End Set
	End Property
	<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
	Private _缴费代码 As String
	
	<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
	Public Property 缴费方式() As String
		Get
			Return Me._缴费方式
		End Get
		Set
			Me._缴费方式 = value
			Me.OnPropertyChanged("缴费方式")
		End Set
	End Property
	<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
	Private _缴费方式 As String
	
	<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
	Public Property 注册日期() As Global.System.Nullable(Of Date)
		Get
			Return Me._注册日期
		End Get
		Set
			Me._注册日期 = value
			Me.OnPropertyChanged("注册日期")
		End Set
	End Property
	<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
	Private _注册日期 As Global.System.Nullable(Of Date)
	
	<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
	Public Property 用户性质() As String
		Get
			Return Me._用户性质
		End Get
		Set
			Me._用户性质 = value
			Me.OnPropertyChanged("用户性质")
		End Set
	End Property
	<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
	Private _用户性质 As String
	
	<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
	Public Property 录入积分() As Global.System.Nullable(Of Integer)
		Get
			Return Me._录入积分
		End Get
		Set
			Me._录入积分 = value
			Me.OnPropertyChanged("录入积分")
		End Set
	End Property
	<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
	Private _录入积分 As Global.System.Nullable(Of Integer)
	
	<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
	Public Property 推广积分() As Global.System.Nullable(Of Integer)
		Get
			Return Me._推广积分
		End Get
		Set
			Me._推广积分 = value
			Me.OnPropertyChanged("推广积分")
		End Set
	End Property
	<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
	Private _推广积分 As Global.System.Nullable(Of Integer)
	
	<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
	Public Property 用户积分() As Global.System.Nullable(Of Integer)
		Get
			Return Me._用户积分
		End Get
		Set
			Me._用户积分 = value
			Me.OnPropertyChanged("用户积分")
		End Set
	End Property
	<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
	Private _用户积分 As Global.System.Nullable(Of Integer)
	
	<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
	Public Property F币() As Global.System.Nullable(Of Integer)
		Get
			Return Me._F币
		End Get
		Set
			Me._F币 = value
			Me.OnPropertyChanged("F币")
		End Set
	End Property
	<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
	Private _F币 As Global.System.Nullable(Of Integer)
	
	<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
	Public Property 金额() As Global.System.Nullable(Of Integer)
		Get
			Return Me._金额
		End Get
		Set
			Me._金额 = value
			Me.OnPropertyChanged("金额")
		End Set
	End Property
	<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
	Private _金额 As Global.System.Nullable(Of Integer)
	
	<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
	Public Property 推广代码() As String
		Get
			Return Me._推广代码
		End Get
		Set
			Me._推广代码 = value
			Me.OnPropertyChanged("推广代码")
		End Set
	End Property
	<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
	Private _推广代码 As String
	
	<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
	Public Property 数据库升级日期() As Global.System.Nullable(Of Date)
		Get
			Return Me._数据库升级日期
		End Get
		Set
			Me._数据库升级日期 = value
			Me.OnPropertyChanged("数据库升级日期")
		End Set
	End Property
	<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
	Private _数据库升级日期 As Global.System.Nullable(Of Date)
	
	<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
	Public Property 上次登陆日期() As Global.System.Nullable(Of Date)
		Get
			Return Me._上次登陆日期
		End Get
		Set
			Me._上次登陆日期 = value
			Me.OnPropertyChanged("上次登陆日期")
		End Set
	End Property
	<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
	Private _上次登陆日期 As Global.System.Nullable(Of Date)
	
	<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
	Public Property 支付方式() As String
		Get
			Return Me._支付方式
		End Get
		Set
			Me._支付方式 = value
			Me.OnPropertyChanged("支付方式")
		End Set
	End Property
	<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
	Private _支付方式 As String
	
	<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
	Public Property 账号() As String
		Get
			Return Me._账号
		End Get
		Set
			Me._账号 = value
			Me.OnPropertyChanged("账号")
		End Set
	End Property
	<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
	Private _账号 As String
	
	<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
	Public Property 开户名() As String
		Get
			Return Me._开户名
		End Get
		Set
			Me._开户名 = value
			Me.OnPropertyChanged("开户名")
		End Set
	End Property
	<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
	Private _开户名 As String
	
	<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
	Public Property 支付备注() As String
		Get
			Return Me._支付备注
		End Get
		Set
			Me._支付备注 = value
			Me.OnPropertyChanged("支付备注")
		End Set
	End Property
	<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
	Private _支付备注 As String
	
	<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
	Public Property 锁定() As String
		Get
			Return Me._锁定
		End Get
		Set
			Me._锁定 = value
			Me.OnPropertyChanged("锁定")
		End Set
	End Property
	<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
	Private _锁定 As String
	
	<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
	Public Property 锁定日期() As Global.System.Nullable(Of Date)
		Get
			Return Me._锁定日期
		End Get
		Set
			Me._锁定日期 = value
			Me.OnPropertyChanged("锁定日期")
		End Set
	End Property
	<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
	Private _锁定日期 As Global.System.Nullable(Of Date)
	
	#End Region
	
	Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged
	
	<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
	Protected Overridable Sub OnPropertyChanged(ByVal [property] As String)
		RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs([property]))
	End Sub
End Class
