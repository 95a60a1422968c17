' Loads every 充值金额 record from the data service and binds them through one shared BindingSource to
' the grid and the detail editors, so the row current in the grid is the one the editors show and
' change. Adding and removing rows only changes that tracked collection. The service sees those
' changes only when the save button calls SaveChanges. Load must succeed first, because it creates
' the context and binding source that every button uses.
Imports ExamSystem.Variables
Imports ExamSystem.Dataset.LoginService
Imports System.Data.Services.Client
Imports ExamSystem.Function
Public Class 充值金额管理
    Public ConnstrUserStr As New ExamSystemConnUser
    Private ServicContext As ServiceExamSystemEntities
    Private 充值金额BindingSource As New BindingSource
    Private 充值金额OneselfID As String
    Private I As Integer
    Private Sub 充值金额管理_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        I = 0

        Try
            ' If this line or any later step in Load throws, ServicContext stays Nothing, and a
            ' later save fails inside its Try block.
            ServicContext = New ServiceExamSystemEntities(New Uri(ConnstrUserStr.LoginsvcUri))
            ServicContext.Credentials = ConnstrUserStr.meNetworkCredential
            Dim qryEmployees = From o In ServicContext.充值金额 Select o
            充值金额BindingSource.DataSource = New DataServiceCollection(Of 充值金额)(qryEmployees)
            UltraGrid充值金额.DataSource = 充值金额BindingSource
            ' All editors bind to the same source as the grid, so they follow its current
            ' position.
            UltraCurrencyEditor金额.DataBindings.Add("Value", 充值金额BindingSource, "金额")
            UltraComboEditor倍数.DataBindings.Add("Value", 充值金额BindingSource, "倍数")
            UltraDateTimeEditor开始日期.DataBindings.Add("Value", 充值金额BindingSource, "开始日期")
            UltraDateTimeEditor终止日期.DataBindings.Add("Value", 充值金额BindingSource, "终止日期")

            UltraFormattedTextEditor备注.DataBindings.Add("text", 充值金额BindingSource, "备注")
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try

    End Sub

    Private Sub UltraButton新建_Click(sender As System.Object, e As System.EventArgs) Handles UltraButton新建.Click
        Dim R As New 充值金额
        Dim OneselfID As String = ConnstrUserStr.OneselfID & ExamSystemStr.GetTimeOneself(4)
        ' Start and end are both set to the current moment, so a new offer has a zero-length
        ' period until the user edits it.
        Dim New充值金额 As New 充值金额 With {.OneselfID = OneselfID, .金额 = 100, .倍数 = 2, .开始日期 = Format(ConnstrUserStr.当前日期, "yyyy-MM-dd HH:mm:ss"), .终止日期 = Format(ConnstrUserStr.当前日期, "yyyy-MM-dd HH:mm:ss"), .备注 = "在效效期内，按倍数进行赠送，其它按1：1进行充值！！"}
        R = New充值金额
        充值金额BindingSource.Add(R)

        充值金额BindingSource.MoveLast()
        充值金额BindingSource.EndEdit()

    End Sub

    Private Sub UltraButton保存退出_Click(sender As System.Object, e As System.EventArgs) Handles UltraButton保存退出.Click


        Try

            充值金额BindingSource.EndEdit()
            ' One call sends every pending insert, update and delete to the service.
            ServicContext.SaveChanges()
            MsgBox("保存成功！！")
        Catch ex As Exception

            ' The full exception goes to the error log, tagged with the form's caption, while the
            ' user sees only a short message.
            ExamSystemFileOperation.SaveTxt("ExamSystemError.txt", ex.ToString, Me.Text)
            MsgBox("保存失败！！")
        End Try
    End Sub

    ''' <summary>
    ''' Removal only leaves the local list; the service deletes the offer on the next save.
    ''' On an empty list the button does nothing.
    ''' </summary>
    Private Sub UltraButton删除_Click(sender As System.Object, e As System.EventArgs) Handles UltraButton删除.Click

        If 充值金额BindingSource.Count > 0 Then 充值金额BindingSource.RemoveCurrent()

        充值金额BindingSource.EndEdit()
    End Sub

    Private Sub UltraGrid充值金额_BeforeRowResize(sender As Object, e As Infragistics.Win.UltraWinGrid.BeforeRowResizeEventArgs) Handles UltraGrid充值金额.BeforeRowResize

        ' ActiveRow is Nothing when no row is active, so the guard avoids reading a missing row.
        If Not UltraGrid充值金额.ActiveRow Is Nothing Then
            I = UltraGrid充值金额.ActiveRow.Index

            充值金额OneselfID = UltraGrid充值金额.Rows(I).Cells("OneselfID").Value
        End If

    End Sub

    Private Sub UltraGrid充值金额_InitializeLayout(sender As Object, e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles UltraGrid充值金额.InitializeLayout

        ' OneselfID is generated when a row is created, so it is hidden rather than offered for
        ' editing.
        UltraGrid充值金额.DisplayLayout.Bands(0).Columns("OneselfID").Hidden = True

        UltraGrid充值金额.DisplayLayout.Bands(0).Columns("金额").Width = 100
        UltraGrid充值金额.DisplayLayout.Bands(0).Columns("倍数").Width = 100
        UltraGrid充值金额.DisplayLayout.Bands(0).Columns("开始日期").Width = 200
        UltraGrid充值金额.DisplayLayout.Bands(0).Columns("终止日期").Width = 200
        UltraGrid充值金额.DisplayLayout.Bands(0).Columns("备注").Width = 3000

    End Sub

    ''' <summary>
    ''' Calling EndEdit on each change writes the amount to the entity at once, so the grid shows it
    ''' before any save.
    ''' </summary>
    Private Sub UltraCurrencyEditor金额_ValueChanged(sender As Object, e As System.EventArgs) Handles UltraCurrencyEditor金额.ValueChanged
        充值金额BindingSource.EndEdit()
    End Sub
End Class
