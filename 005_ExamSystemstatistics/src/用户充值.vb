Imports ExamSystem.Dataset.LoginService
Imports System.Data.Services.Client
Imports ExamSystem.[Function]
Imports ExamSystem.Encryption

Public Class 用户充值
    Public ConnstrUserStr As New ExamSystem.Variables.ExamSystemConnUser
    Private ServicContext As ServiceExamSystemEntities
    ''' <summary>
    ''' Filled by Get查询卡密. 充值卡密是否有效 declares a local of the same name, so its query leaves this
    ''' field untouched.
    ''' </summary>
    Private tracked充值卡密 As DataServiceCollection(Of 充值卡密)
    Private 用户OneselfID As String
    ''' <summary>
    ''' Get查询卡密 loads the card's F币 value into this field, and the recharge click then adds the
    ''' user's current balance to it. For example, a card worth 100 with a balance of 250 makes FB
    ''' 350, which 充值 writes back.
    ''' </summary>
    Private FB As Integer
    Private Sub 用户充值_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The data service context is created only here, and every query method below uses it, so
        ' none of them can run before the form has loaded.
        ServicContext = New ServiceExamSystemEntities(New Uri(ConnstrUserStr.LoginsvcUri))
        ServicContext.Credentials = ConnstrUserStr.meNetworkCredential()
        UltraTextEditor用户名.Text = ConnstrUserStr.用户名
        UltraTextEditor用户名1.Text = ConnstrUserStr.用户名
    End Sub

    ''' <summary>
    ''' Steps run in order: look up the card and set FB, confirm it is still "未充值", compute the new
    ''' balance, mark the card as used, then write the balance. If marking the card fails, the error
    ''' is logged and shown, but the balance write still runs.
    ''' </summary>
    Private Sub UltraButton确认_Click(sender As Object, e As EventArgs) Handles UltraButton充值.Click
        If Get查询卡密() = False Then Return
        If 充值卡密是否有效() = False Then
            MsgBox("网络忙或卡密不正常")
            Return
        Else
            FB = FB + Get用户F币()

            '进行充值，更改数据库
            Dim Qrty充值卡密 As 充值卡密
            Try
                ' The card is matched by number alone, and the first row is taken. An empty result
                ' throws, which the Catch below handles.
                Qrty充值卡密 = (From cust In ServicContext.充值卡密
                Where cust.卡号 = Replace(UltraTextEditor卡号.Text, " ", "")).ToList()(0)
                ' The card's owner is taken from the first row of the user table held in
                ' ConnstrUserStr.
                Qrty充值卡密.充值用户OneselfID = ConnstrUserStr.用户表.Rows(0)("OneselfID")
                Qrty充值卡密.状态 = "充值成功"
                ServicContext.SaveChanges()
            Catch ex As Exception
                ExamSystemFileOperation.SaveTxt("ExamSystemError.txt", ex.ToString, Me.Text)
                MsgBox("网络忙!!")
            End Try

            If 充值(FB) = True Then
                MsgBox("充值成功!!")

            Else
                MsgBox("网络错误!!")
            End If
        End If
    End Sub
    ''' <summary>
    ''' Returns the F币 of the last matching user row. It returns 0 when no row matches or when any
    ''' exception occurs.
    ''' </summary>
    Public Function Get用户F币()
        Dim f币 As Integer
        Try
            Dim Qrty用户F币 = From o In ServicContext.用户表 Where o.OneselfID = ConnstrUserStr.OneselfID Select o

            Dim tracked用户表 As New DataServiceCollection(Of 用户表)(Qrty用户F币)
            For Each Listf币 In tracked用户表
                f币 = Listf币.F币
            Next
            Return f币

        Catch ex As Exception

            Return 0
        End Try
    End Function
    ''' <summary>
    ''' True only when the card number and the 32-character MD5 of the password both match and the
    ''' status is still "未充值". Any exception returns False.
    ''' </summary>
    Public Function 充值卡密是否有效()
        Try
            Dim KaMi As String = ""
            Dim MiMa As String = ""
            Dim FB As String = ""
            Dim XinXi As String = ""

            ' Spaces are stripped from both inputs exactly as in Get查询卡密, so both queries compare
            ' the same keys.
            Dim Qrty用户名 = From o In ServicContext.充值卡密 Where (o.卡号 = Replace(UltraTextEditor卡号.Text, " ", "") And o.密码 = ExamSystemMD5.MD5(Replace(UltraTextEditor密码.Text, " ", ""), 32)) And o.状态 = "未充值" Select o


            Dim tracked充值卡密 As New DataServiceCollection(Of 充值卡密)(Qrty用户名)
            If tracked充值卡密.Count > 0 = True Then
                Return True

            Else
                Return False

            End If

        Catch ex As Exception

            Return False
        End Try

    End Function
   
    ''' <summary>
    ''' Sets F币 to the absolute value passed in rather than adding to it, on the first user row
    ''' whose OneselfID matches.
    ''' </summary>
    Public Function 充值(ByVal FB As Integer)
        Try
            Dim tracked用户表 As 用户表 = (From cust In ServicContext.用户表
            Where cust.OneselfID = ConnstrUserStr.OneselfID).ToList()(0)
            tracked用户表.F币 = FB

            ServicContext.SaveChanges()
            Return True
        Catch ex As Exception

            Return False
        End Try

    End Function

    Private Sub UltraButton查询_Click(sender As Object, e As EventArgs) Handles UltraButton查询.Click
        Get查询卡密()
    End Sub

    ''' <summary>
    ''' Clears the info box and looks the card up by number and hashed password, whatever its
    ''' status. It returns False with a message when nothing matches or an error occurs.
    ''' </summary>
    Public Function Get查询卡密()
        UltraFormattedTextEditor信息.Text = ""

        Try
            Dim Qrty充值卡密 = From o In ServicContext.充值卡密 Where o.卡号 = Replace(UltraTextEditor卡号.Text, " ", "") And o.密码 = ExamSystemMD5.MD5(Replace(UltraTextEditor密码.Text, " ", ""), 32) Select o


            tracked充值卡密 = New DataServiceCollection(Of 充值卡密)(Qrty充值卡密)
            If tracked充值卡密.Count < 1 = True Then
                MsgBox("卡号、密码不正解，请重新输入！！")
                Return False

            End If
            ' With several rows, each pass replaces the text, so the last row is the one shown and
            ' its F币 is the value left in FB.
            For Each Listf币 In tracked充值卡密
                UltraFormattedTextEditor信息.Text = "卡号:" & Listf币.卡号 & "."
                UltraFormattedTextEditor信息.Text = UltraFormattedTextEditor信息.Text & vbNewLine & "购买金额:" & Listf币.金额.ToString & "元."
                UltraFormattedTextEditor信息.Text = UltraFormattedTextEditor信息.Text & vbNewLine & "F币:" & Listf币.F币.ToString & "F币."
                UltraFormattedTextEditor信息.Text = UltraFormattedTextEditor信息.Text & vbNewLine & "锁定:" & Listf币.锁定 & "."
                UltraFormattedTextEditor信息.Text = UltraFormattedTextEditor信息.Text & vbNewLine & "状态:" & Listf币.状态 & "."
                FB = Listf币.F币
            Next
            Return True
        Catch ex As Exception
            ExamSystemFileOperation.SaveTxt("ExamSystemError.txt", ex.ToString, Me.Text)
            MsgBox("网络错误!!")
            Return False
        End Try
    End Function
End Class
