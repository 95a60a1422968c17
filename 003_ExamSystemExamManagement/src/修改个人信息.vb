' Lets the signed-in user view and edit their own profile record held by a remote data service,
' using cascading dropdowns filled from a local database to pick a school and grade. On load,
' provinces are read locally, then the user's row is fetched by its OneselfID into a
' change-tracking collection, and the text editors are bound to that collection's first entity.
' Choosing a province, city, county or school refills the dropdowns below it through the shared
' crakdata helper. Choosing a school or grade writes the chosen text into the tracked entity.
' Nothing reaches the server until the save button calls SaveChanges on the same context that
' produced the collection.
Imports System.Data.Services.Client
Imports ExamSystem.Variables
Imports ExamSystem.Dataset
Imports ExamSystem.DataUpdate
Imports ExamSystem.Dataset.LoginService
Imports ExamSystem.Function
Imports ExamSystem.Encryption


Public Class 修改个人信息

    ''' <summary>
    ''' Supplies the logged-in user's table, the service address, the network credentials and the
    ''' local connection string that the rest of the form reads.
    ''' </summary>
    Public ConnstrUserStr As New ExamSystemConnUser

    '定义为实例化的类, 来修改本地缓存的数据库
    Private ServicContext As ServiceExamSystemEntities
    ''' <summary>
    ''' Holds the entities returned for this user; because they are tracked by ServicContext,
    ''' property changes made through bindings or code are recorded and sent on SaveChanges.
    ''' </summary>
    Private tracked用户表 As DataServiceCollection(Of 用户表)
    ''' <summary>
    ''' One helper instance is shared by every Get method, so each loader resets all of its
    ''' properties before calling RetrunDataSet.
    ''' </summary>
    Private crakdata As New ExamSystemInDeDataDataset


    ''' <summary>
    ''' Binding must run after tracked用户表 is built, since every editor binds to it.
    ''' </summary>
    Private Sub 修改个人信息_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Get分类省份()
        ' Assumes the local user table holds at least one row; Rows(0) throws on an empty table.
        Dim p个人OneselfID As String = ConnstrUserStr.用户表.Rows(0)("OneselfID")


        '定义远程路径
        ServicContext = New ServiceExamSystemEntities(New Uri(ConnstrUserStr.LoginsvcUri))
        ' Every request this context sends to the service carries these credentials, including the
        ' query below and SaveChanges.
        ServicContext.Credentials = ConnstrUserStr.meNetworkCredential()

        Dim query = From o In ServicContext.用户表 Where o.OneselfID = p个人OneselfID Select o
        ' Building the collection runs the query immediately and attaches each result to
        ' ServicContext. If no row matches, the collection is empty and the tracked用户表(0) lines in
        ' the RowSelected handlers fail.
        tracked用户表 = New DataServiceCollection(Of 用户表)(query)

        Binding()

    End Sub

    ''' <summary>
    ''' Each binding ties an editor's Text to a property of the collection's current item, which is
    ''' its first entity. Edited text is written back into that entity, so the save button picks it
    ''' up.
    ''' </summary>
    Private Sub Binding()
        UltraTextEditor校名.DataBindings.Add("text", tracked用户表, "校名")
        UltraTextEditor年级.DataBindings.Add("text", tracked用户表, "年级")
        UltraTextEditor班级.DataBindings.Add("text", tracked用户表, "班级")
        UltraTextEditor姓名.DataBindings.Add("text", tracked用户表, "姓名")
        UltraTextEditor手机.DataBindings.Add("text", tracked用户表, "手机")
        ' Combo editors bind on Text, so the displayed string, not an item value, is stored in the
        ' entity.
        UltraComboEditor性别.DataBindings.Add("text", tracked用户表, "性别")
        UltraTextEditorQQ.DataBindings.Add("text", tracked用户表, "QQ号")
        UltraTextEditor身份证号.DataBindings.Add("text", tracked用户表, "身份证号")
        UltraTextEditorEmail.DataBindings.Add("text", tracked用户表, "Email")
        UltraTextEditor用户名.DataBindings.Add("text", tracked用户表, "用户名")
        UltraTextEditor电话.DataBindings.Add("text", tracked用户表, "电话")
        UltraComboEditor支付方式.DataBindings.Add("text", tracked用户表, "支付方式")
        UltraTextEditor用户积份.DataBindings.Add("text", tracked用户表, "用户积分")
        UltraTextEditor开户名.DataBindings.Add("text", tracked用户表, "开户名")
        UltraTextEditor账号.DataBindings.Add("text", tracked用户表, "账号")
        UltraTextEditor支付备注.DataBindings.Add("text", tracked用户表, "支付备注")

    End Sub

    '获取分类省份
    Private Sub Get分类省份()
        ' Reads every province with no filter; its OneselfID becomes the ValueMember that the
        ' RowSelected handler passes to the next loader.
        Dim SqlDs As New System.Data.DataSet
        With crakdata
            .SqlRemoteCommand = Nothing
            .SqlLocalCommand.CommandText = "SELECT  [OneselfID],[省份],[日期] FROM  [分类省份]"
            .SqlConnStr = ConnstrUserStr.LocalConnectionString
            .SqlDaTaStr = "分类省份"
            .FormName = My.Application.Info.AssemblyName & "-->" & Me.Text
        End With
        ' The dataset returned by the helper replaces the empty one created above.
        SqlDs = crakdata.RetrunDataSet() '将数据加载到数据集        
        UltraCombo省份.DataSource = SqlDs
        UltraCombo省份.DisplayMember = "省份"
        UltraCombo省份.ValueMember = "OneselfID"

    End Sub

    '获取分类市地区
    Private Sub Get分类市地区(ByVal 省份OneselfID As String)
        Dim SqlDs As New System.Data.DataSet
        With crakdata
            .SqlRemoteCommand = Nothing
            ' Doubling single quotes keeps the ID inside the SQL string literal; for example, a'b
            ' is sent as 'a''b'.
            .SqlLocalCommand.CommandText = "SELECT  [OneselfID],[市地区],[省份OneselfID],[日期] FROM  [分类市地区] where 省份OneselfID='" & Replace(省份OneselfID, "'", "''") & "'"
            .SqlConnStr = ConnstrUserStr.LocalConnectionString
            .SqlDaTaStr = "分类市地区"
            .FormName = My.Application.Info.AssemblyName & "-->" & Me.Text
        End With
        SqlDs = crakdata.RetrunDataSet() '将数据加载到数据集        
        UltraCombo市.DataSource = SqlDs
        UltraCombo市.DisplayMember = "市地区"
        UltraCombo市.ValueMember = "OneselfID"
    End Sub

    '获取分类县份/城区
    Private Sub Get分类县份城区(ByVal 市地区OneselfID As String)
        Dim SqlDs As New System.Data.DataSet
        With crakdata
            .SqlRemoteCommand = Nothing
            ' Filters counties by the city's OneselfID, using the same quote doubling as the city
            ' loader.
            .SqlLocalCommand.CommandText = "SELECT [OneselfID],[城区县份],[市地区OneselfID],[日期] FROM  [分类县份城区] where 市地区OneselfID='" & Replace(市地区OneselfID, "'", "''") & "'"
            .SqlConnStr = ConnstrUserStr.LocalConnectionString
            .SqlDaTaStr = "分类县份城区"
            .FormName = My.Application.Info.AssemblyName & "-->" & Me.Text
        End With
        SqlDs = crakdata.RetrunDataSet() '将数据加载到数据集        
        UltraCombo城区县份.DataSource = SqlDs
        UltraCombo城区县份.DisplayMember = "城区县份"
        UltraCombo城区县份.ValueMember = "OneselfID"
    End Sub

    '获取校名
    Private Sub Get校名(ByVal 分类县份城区OneselfID As String)
        Dim SqlDs As New System.Data.DataSet
        With crakdata
            .SqlRemoteCommand = Nothing
            ' Column names listed here must match those hidden in UltraCombo校名_InitializeLayout,
            ' which looks them up by name.
            .SqlLocalCommand.CommandText = "SELECT [OneselfID],[分类县份城区OneselfID],[校名],[详细地址],[校办电话],[联系人],[审核],[审核用户OneselfID],[审核用户],[审核姓名],[审核日期],[添加OneselfID],[添加用户],[添加姓名],[添加日期],[排序]  FROM [用户校名] where 分类县份城区OneselfID='" & Replace(分类县份城区OneselfID, "'", "''") & "'"
            .SqlConnStr = ConnstrUserStr.LocalConnectionString
            .SqlDaTaStr = "用户校名"
            .FormName = My.Application.Info.AssemblyName & "-->" & Me.Text
        End With
        SqlDs = crakdata.RetrunDataSet() '将数据加载到数据集        
        UltraCombo校名.DataSource = SqlDs
        UltraCombo校名.DisplayMember = "校名"
        UltraCombo校名.ValueMember = "OneselfID"
    End Sub

    '获取年级
    Private Sub Get年级(ByVal 校名OneselfID As String)
        Dim SqlDs As New System.Data.DataSet
        With crakdata
            .SqlRemoteCommand = Nothing
            ' Column names listed here must match those hidden in UltraCombo年级_InitializeLayout.
            .SqlLocalCommand.CommandText = "SELECT [OneselfID],[校名OneselfID],[年级],[排序],[日期],[审核],[审核用户OneselfID],[审核用户],[审核姓名],[审核日期],[添加OneselfID],[添加用户],[添加姓名],[添加日期] FROM  [用户年级] where 校名OneselfID='" & Replace(校名OneselfID, "'", "''") & "'"
            .SqlConnStr = ConnstrUserStr.LocalConnectionString
            .SqlDaTaStr = "用户年级"
            .FormName = My.Application.Info.AssemblyName & "-->" & Me.Text
        End With
        SqlDs = crakdata.RetrunDataSet() '将数据加载到数据集        
        UltraCombo年级.DataSource = SqlDs
        UltraCombo年级.DisplayMember = "年级"
        UltraCombo年级.ValueMember = "OneselfID"
    End Sub

    ''' <summary>
    ''' SaveChanges sends only what the context has tracked as changed, whether edited through the
    ''' bound editors or set in the school and grade handlers. A failed request raises its exception
    ''' out of this handler.
    ''' </summary>
    Private Sub UltraButton保存_Click(sender As Object, e As EventArgs) Handles UltraButton保存.Click

        '保存远程数据库
        ServicContext.SaveChanges()


    End Sub

    Private Sub UltraButton退出_Click(sender As Object, e As EventArgs) Handles UltraButton退出.Click
        ' Closing drops the context, so edits that were not saved are lost.
        Me.Close()
    End Sub

    Private Sub UltraCombo省份_InitializeLayout(sender As Object, e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles UltraCombo省份.InitializeLayout
        ' Runs when a data source is assigned; hiding the key leaves only the readable columns in
        ' the dropdown.
        UltraCombo省份.DisplayLayout.Bands(0).Columns("OneselfID").Hidden = True
    End Sub

    Private Sub UltraCombo省份_RowSelected(sender As Object, e As Infragistics.Win.UltraWinGrid.RowSelectedEventArgs) Handles UltraCombo省份.RowSelected
        ' Skips the event when no row is active, so the loaders never receive an empty selection
        ' value.
        If UltraCombo省份.ActiveRow IsNot Nothing Then
            Get分类市地区(UltraCombo省份.Value)
            Get校名(UltraCombo省份.Value)
        End If

    End Sub

    Private Sub UltraCombo市_InitializeLayout(sender As Object, e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles UltraCombo市.InitializeLayout
        UltraCombo市.DisplayLayout.Bands(0).Columns("OneselfID").Hidden = True
        ' The parent key is hidden as well, since it only served as the query filter.
        UltraCombo市.DisplayLayout.Bands(0).Columns("省份OneselfID").Hidden = True
    End Sub
    Private Sub UltraCombo市_RowSelected(sender As Object, e As Infragistics.Win.UltraWinGrid.RowSelectedEventArgs) Handles UltraCombo市.RowSelected
        If UltraCombo市.ActiveRow IsNot Nothing Then
            ' The county and school lists are both reloaded from the selected city's OneselfID.
            Get分类县份城区(UltraCombo市.Value)
            Get校名(UltraCombo市.Value)
        End If

    End Sub

    Private Sub UltraCombo城区县份_InitializeLayout(sender As Object, e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles UltraCombo城区县份.InitializeLayout
        UltraCombo城区县份.DisplayLayout.Bands(0).Columns("OneselfID").Hidden = True
        UltraCombo城区县份.DisplayLayout.Bands(0).Columns("市地区OneselfID").Hidden = True
    End Sub
    Private Sub UltraCombo城区县份_RowSelected(sender As Object, e As Infragistics.Win.UltraWinGrid.RowSelectedEventArgs) Handles UltraCombo城区县份.RowSelected
        If UltraCombo城区县份.ActiveRow IsNot Nothing Then
            ' The school list is reloaded from the selected county's OneselfID.
            Get校名(UltraCombo城区县份.Value)
        End If

    End Sub


    Private Sub UltraCombo校名_InitializeLayout(sender As Object, e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles UltraCombo校名.InitializeLayout
        '设置隐藏列
        UltraCombo校名.DisplayLayout.Bands(0).Columns("OneselfID").Hidden = True
        ' Hides every column except 校名, so the dropdown shows only the school name.
        UltraCombo校名.DisplayLayout.Bands(0).Columns("分类县份城区OneselfID").Hidden = True
        UltraCombo校名.DisplayLayout.Bands(0).Columns("详细地址").Hidden = True
        UltraCombo校名.DisplayLayout.Bands(0).Columns("校办电话").Hidden = True
        UltraCombo校名.DisplayLayout.Bands(0).Columns("联系人").Hidden = True
        UltraCombo校名.DisplayLayout.Bands(0).Columns("审核").Hidden = True
        UltraCombo校名.DisplayLayout.Bands(0).Columns("审核用户OneselfID").Hidden = True
        UltraCombo校名.DisplayLayout.Bands(0).Columns("审核用户").Hidden = True
        UltraCombo校名.DisplayLayout.Bands(0).Columns("审核姓名").Hidden = True
        UltraCombo校名.DisplayLayout.Bands(0).Columns("审核日期").Hidden = True
        UltraCombo校名.DisplayLayout.Bands(0).Columns("添加OneselfID").Hidden = True
        UltraCombo校名.DisplayLayout.Bands(0).Columns("添加用户").Hidden = True
        UltraCombo校名.DisplayLayout.Bands(0).Columns("添加姓名").Hidden = True
        UltraCombo校名.DisplayLayout.Bands(0).Columns("添加日期").Hidden = True
        UltraCombo校名.DisplayLayout.Bands(0).Columns("排序").Hidden = True


    End Sub
    Private Sub UltraCombo校名_RowSelected(sender As Object, e As Infragistics.Win.UltraWinGrid.RowSelectedEventArgs) Handles UltraCombo校名.RowSelected
        If UltraCombo校名.ActiveRow IsNot Nothing Then
            Get年级(UltraCombo校名.Value)
            ' Writes the chosen name straight into the tracked entity so it is saved, and mirrors
            ' it into the bound editor. This requires at least one entity in tracked用户表.
            tracked用户表(0).校名 = UltraCombo校名.Text
            UltraTextEditor校名.Text = UltraCombo校名.Text
        End If

    End Sub


    Private Sub UltraCombo年级_InitializeLayout(sender As Object, e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles UltraCombo年级.InitializeLayout
        ' Hides every column except 年级 and 日期.
        UltraCombo年级.DisplayLayout.Bands(0).Columns("OneselfID").Hidden = True
        UltraCombo年级.DisplayLayout.Bands(0).Columns("校名OneselfID").Hidden = True
        UltraCombo年级.DisplayLayout.Bands(0).Columns("排序").Hidden = True
        UltraCombo年级.DisplayLayout.Bands(0).Columns("审核").Hidden = True
        UltraCombo年级.DisplayLayout.Bands(0).Columns("审核用户OneselfID").Hidden = True
        UltraCombo年级.DisplayLayout.Bands(0).Columns("审核用户").Hidden = True
        UltraCombo年级.DisplayLayout.Bands(0).Columns("审核姓名").Hidden = True
        UltraCombo年级.DisplayLayout.Bands(0).Columns("审核日期").Hidden = True
        UltraCombo年级.DisplayLayout.Bands(0).Columns("添加OneselfID").Hidden = True
        UltraCombo年级.DisplayLayout.Bands(0).Columns("添加用户").Hidden = True
        UltraCombo年级.DisplayLayout.Bands(0).Columns("添加姓名").Hidden = True
        UltraCombo年级.DisplayLayout.Bands(0).Columns("添加日期").Hidden = True

    End Sub
    Private Sub UltraCombo年级_RowSelected(sender As Object, e As Infragistics.Win.UltraWinGrid.RowSelectedEventArgs) Handles UltraCombo年级.RowSelected
        If UltraCombo年级.ActiveRow IsNot Nothing Then
            ' Requires at least one entity in tracked用户表; the grade text is stored on the entity
            ' and shown in the bound editor.
            tracked用户表(0).年级 = UltraCombo年级.Text
            UltraTextEditor年级.Text = UltraCombo年级.Text
        End If
    End Sub


End Class
