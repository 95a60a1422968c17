' Edits a user's permission string in memory and then saves it. Each check box handler writes "1"
' or "0" into one fixed 1-based character of the shared Authority string, and each option-set
' handler writes a digit code into one character. Exam review, test and paper flags fill blocks of
' ten from 143 to 169, and the last slot of each block (119, 129, 139, 149, 159, 169) is a
' data-update flag. Nothing reaches the context until the save button copies Authority into grid
' row I's 权限 cell and calls SaveChanges; unlocking is saved on its own.
Imports ExamSystem.Dataset.LoginService
Imports ExamSystem.Dataset
Imports ExamSystem.DataUpdate
Imports ExamSystem.Variables

Partial Public Class 权限管理
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Row index into UltraGrid用户信息 whose 权限 cell receives Authority on save; as an Integer field
    ''' it starts at 0.
    ''' </summary>
    Private Dim I As Integer

    ''' <summary>
    ''' The Mid$ statement overwrites characters of Authority in place and never lengthens it, so
    ''' Authority must already reach the highest position written here, 169, and a start past its
    ''' end raises an ArgumentException. CheckedChanged fires when Checked is set from code as well
    ''' as on a click, so setting a box from code also rewrites its character.
    ''' </summary>
    Private Sub UltraCheckEditor高考化学复习_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles UltraCheckEditor高考化学复习.CheckedChanged
        If UltraCheckEditor高考化学复习.Checked = True Then
            ' Review flags run from chemistry at 143 to biology at 148 in the order chemistry,
            ' English, politics, history, geography, biology.
            Mid$(Authority, 143, 1) = "1"
        Else
            Mid$(Authority, 143, 1) = "0"
        End If
    End Sub
    Private Sub UltraCheckEditor高考英语复习_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles UltraCheckEditor高考英语复习.CheckedChanged

        If UltraCheckEditor高考英语复习.Checked = True Then
            Mid$(Authority, 144, 1) = "1"
        Else
            Mid$(Authority, 144, 1) = "0"
        End If
    End Sub

    Private Sub UltraCheckEditor高考政治复习_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles UltraCheckEditor高考政治复习.CheckedChanged


        If UltraCheckEditor高考政治复习.Checked = True Then
            Mid$(Authority, 145, 1) = "1"
        Else
            Mid$(Authority, 145, 1) = "0"
        End If
    End Sub

    Private Sub UltraCheckEditor高考历史复习_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles UltraCheckEditor高考历史复习.CheckedChanged

        If UltraCheckEditor高考历史复习.Checked = True Then
            Mid$(Authority, 146, 1) = "1"
        Else
            Mid$(Authority, 146, 1) = "0"
        End If
    End Sub
    Private Sub UltraCheckEditor高考地理复习_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles UltraCheckEditor高考地理复习.CheckedChanged

        If UltraCheckEditor高考地理复习.Checked = True Then
            Mid$(Authority, 147, 1) = "1"
        Else
            Mid$(Authority, 147, 1) = "0"
        End If
    End Sub
    Private Sub UltraCheckEditor高考生物复习_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles UltraCheckEditor高考生物复习.CheckedChanged

        If UltraCheckEditor高考生物复习.Checked = True Then
            Mid$(Authority, 148, 1) = "1"
        Else
            Mid$(Authority, 148, 1) = "0"
        End If
    End Sub
    ''' <summary>
    ''' Test flags sit ten positions after the matching review flags: chemistry review is 143 and
    ''' chemistry test is 153; checking the English test box sets character 154 and leaves every
    ''' other character untouched.
    ''' </summary>
    Private Sub UltraCheckEditor高考语文测试_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles UltraCheckEditor高考语文测试.CheckedChanged

        If UltraCheckEditor高考语文测试.Checked = True Then
            Mid$(Authority, 150, 1) = "1"
        Else
            Mid$(Authority, 150, 1) = "0"
        End If
    End Sub
    Private Sub UltraCheckEditor高考数学测试_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles UltraCheckEditor高考数学测试.CheckedChanged

        If UltraCheckEditor高考数学测试.Checked = True Then
            Mid$(Authority, 151, 1) = "1"
        Else
            Mid$(Authority, 151, 1) = "0"
        End If
    End Sub
    Private Sub UltraCheckEditor高考物理测试_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles UltraCheckEditor高考物理测试.CheckedChanged

        If UltraCheckEditor高考物理测试.Checked = True Then
            Mid$(Authority, 152, 1) = "1"
        Else
            Mid$(Authority, 152, 1) = "0"
        End If
    End Sub
    Private Sub UltraCheckEditor高考化学测试_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles UltraCheckEditor高考化学测试.CheckedChanged

        If UltraCheckEditor高考化学测试.Checked = True Then
            Mid$(Authority, 153, 1) = "1"
        Else
            Mid$(Authority, 153, 1) = "0"
        End If
    End Sub
    Private Sub UltraCheckEditor高考英语测试_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles UltraCheckEditor高考英语测试.CheckedChanged

        If UltraCheckEditor高考英语测试.Checked = True Then
            Mid$(Authority, 154, 1) = "1"
        Else
            Mid$(Authority, 154, 1) = "0"
        End If
    End Sub
    Private Sub UltraCheckEditor高考政治测试_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles UltraCheckEditor高考政治测试.CheckedChanged


        If UltraCheckEditor高考政治测试.Checked = True Then
            Mid$(Authority, 155, 1) = "1"
        Else
            Mid$(Authority, 155, 1) = "0"
        End If
    End Sub

    Private Sub UltraCheckEditor高考历史测试_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles UltraCheckEditor高考历史测试.CheckedChanged

        If UltraCheckEditor高考历史测试.Checked = True Then
            Mid$(Authority, 156, 1) = "1"
        Else
            Mid$(Authority, 156, 1) = "0"
        End If
    End Sub
    Private Sub UltraCheckEditor高考地理测试_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles UltraCheckEditor高考地理测试.CheckedChanged

        If UltraCheckEditor高考地理测试.Checked = True Then
            Mid$(Authority, 157, 1) = "1"
        Else
            Mid$(Authority, 157, 1) = "0"
        End If
    End Sub
    Private Sub UltraCheckEditor高考生物测试_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles UltraCheckEditor高考生物测试.CheckedChanged

        If UltraCheckEditor高考生物测试.Checked = True Then
            Mid$(Authority, 158, 1) = "1"
        Else
            Mid$(Authority, 158, 1) = "0"
        End If
    End Sub
    ''' <summary>
    ''' Paper flags repeat the offset of ten, so chemistry paper is 163 and biology paper is 168.
    ''' </summary>
    Private Sub UltraCheckEditor高考语文试卷_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles UltraCheckEditor高考语文试卷.CheckedChanged

        If UltraCheckEditor高考语文试卷.Checked = True Then
            Mid$(Authority, 160, 1) = "1"
        Else
            Mid$(Authority, 160, 1) = "0"
        End If
    End Sub
    Private Sub UltraCheckEditor高考数学试卷_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles UltraCheckEditor高考数学试卷.CheckedChanged

        If UltraCheckEditor高考数学试卷.Checked = True Then
            Mid$(Authority, 161, 1) = "1"
        Else
            Mid$(Authority, 161, 1) = "0"
        End If
    End Sub
    Private Sub UltraCheckEditor高考物理试卷_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles UltraCheckEditor高考物理试卷.CheckedChanged

        If UltraCheckEditor高考物理试卷.Checked = True Then
            Mid$(Authority, 162, 1) = "1"
        Else
            Mid$(Authority, 162, 1) = "0"
        End If
    End Sub
    Private Sub UltraCheckEditor高考化学试卷_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles UltraCheckEditor高考化学试卷.CheckedChanged

        If UltraCheckEditor高考化学试卷.Checked = True Then
            Mid$(Authority, 163, 1) = "1"
        Else
            Mid$(Authority, 163, 1) = "0"
        End If
    End Sub
    Private Sub UltraCheckEditor高考英语试卷_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles UltraCheckEditor高考英语试卷.CheckedChanged

        If UltraCheckEditor高考英语试卷.Checked = True Then
            Mid$(Authority, 164, 1) = "1"
        Else
            Mid$(Authority, 164, 1) = "0"
        End If
    End Sub
    Private Sub UltraCheckEditor高考政治试卷_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles UltraCheckEditor高考政治试卷.CheckedChanged

        If UltraCheckEditor高考政治试卷.Checked = True Then
            Mid$(Authority, 165, 1) = "1"
        Else
            Mid$(Authority, 165, 1) = "0"
        End If
    End Sub

    Private Sub UltraCheckEditor高考历史试卷_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles UltraCheckEditor高考历史试卷.CheckedChanged

        If UltraCheckEditor高考历史试卷.Checked = True Then
            Mid$(Authority, 166, 1) = "1"
        Else
            Mid$(Authority, 166, 1) = "0"
        End If
    End Sub
    Private Sub UltraCheckEditor高考地理试卷_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles UltraCheckEditor高考地理试卷.CheckedChanged

        If UltraCheckEditor高考地理试卷.Checked = True Then
            Mid$(Authority, 167, 1) = "1"
        Else
            Mid$(Authority, 167, 1) = "0"
        End If
    End Sub
    Private Sub UltraCheckEditor高考生物试卷_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles UltraCheckEditor高考生物试卷.CheckedChanged

        If UltraCheckEditor高考生物试卷.Checked = True Then
            Mid$(Authority, 168, 1) = "1"
        Else
            Mid$(Authority, 168, 1) = "0"
        End If
    End Sub

    ''' <summary>
    ''' The Handles clause, not the method name, binds this to UltraCheckEditor高一数据更新. The
    ''' first-year, second-year and third-year update flags at 119, 129 and 139 follow the same
    ''' last-slot-of-ten layout as 149, 159 and 169.
    ''' </summary>
    Private Sub UltraCheckEditor高一数据理更新_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles UltraCheckEditor高一数据更新.CheckedChanged


        If UltraCheckEditor高一数据更新.Checked = True Then
            Mid$(Authority, 119, 1) = "1"
        Else
            Mid$(Authority, 119, 1) = "0"
        End If
    End Sub

    Private Sub UltraCheckEditor高二数据理更新_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles UltraCheckEditor高二数据更新.CheckedChanged

        If UltraCheckEditor高二数据更新.Checked = True Then
            Mid$(Authority, 129, 1) = "1"
        Else
            Mid$(Authority, 129, 1) = "0"
        End If
    End Sub

    Private Sub UltraCheckEditor高三数据理更新_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles UltraCheckEditor高三数据更新.CheckedChanged


        If UltraCheckEditor高三数据更新.Checked = True Then
            Mid$(Authority, 139, 1) = "1"
        Else
            Mid$(Authority, 139, 1) = "0"
        End If
    End Sub

    ''' <summary>
    ''' Position 149 closes the review block that runs from 143.
    ''' </summary>
    Private Sub UltraCheckEditor高考数据理更新_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles UltraCheckEditor高考复习数据更新.CheckedChanged

        If UltraCheckEditor高考复习数据更新.Checked = True Then
            Mid$(Authority, 149, 1) = "1"
        Else
            Mid$(Authority, 149, 1) = "0"
        End If
    End Sub


    Private Sub UltraCheckEditor高考测试数据更新_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles UltraCheckEditor高考测试数据更新.CheckedChanged


        If UltraCheckEditor高考测试数据更新.Checked = True Then
            Mid$(Authority, 159, 1) = "1"
        Else
            Mid$(Authority, 159, 1) = "0"
        End If
    End Sub

    Private Sub UltraCheckEditor高考试卷数据更新_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles UltraCheckEditor高考试卷数据更新.CheckedChanged


        If UltraCheckEditor高考试卷数据更新.Checked = True Then

            ' 169 is the highest position written in this file and so fixes the minimum length of
            ' Authority.
            Mid$(Authority, 169, 1) = "1"
        Else
            Mid$(Authority, 169, 1) = "0"
        End If
    End Sub
    ''' <summary>
    ''' The check box and option handlers change only the string, so their edits reach ServicContext
    ''' only after this handler copies Authority into the grid cell and calls SaveChanges.
    ''' </summary>
    Private Sub UltraButton保存_Click(ByVal sender As Object, ByVal e As EventArgs) Handles UltraButton保存.Click
        UltraGrid用户信息.Rows(I).Cells("权限").Value = Authority
        ServicContext.SaveChanges()

    End Sub
    ''' <summary>
    ''' Sets 锁定 to "否" on the 用户表 row whose OneselfID matches and saves at once, independently of
    ''' the Authority edits.
    ''' </summary>
    Private Sub UltraButton解锁_Click(ByVal sender As Object, ByVal e As EventArgs) Handles UltraButton解锁.Click
        Try
            Dim Query = From cust In ServicContext.用户表 Where cust.OneselfID = OneselfID

            ' Item(0) takes the first match; with no match the list is empty and Item(0) throws,
            ' which the Catch reports with the same busy-network message as any failed query or
            ' save.
            Dim P As 用户表 = Query.ToList.Item(0)
            P.锁定 = "否"
            ServicContext.SaveChanges()

        Catch ex As Exception
            MsgBox("网络忙!!")
        End Try
    End Sub
    ''' <summary>
    ''' Positions 1, 2, 3 and 8 are single on/off flags, while positions 4, 5 and 9 hold
    ''' multi-valued digit codes set by the option sets below.
    ''' </summary>
    Private Sub UltraCheckEditor超级管理员_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles UltraCheckEditor超级管理员.CheckedChanged
        If UltraCheckEditor超级管理员.Checked = True Then
            Mid$(Authority, 1, 1) = "1"
        Else
            Mid$(Authority, 1, 1) = "0"
        End If

    End Sub
    Private Sub UltraCheckEditor类别管理_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles UltraCheckEditor类别管理.CheckedChanged
        If UltraCheckEditor类别管理.Checked = True Then
            Mid$(Authority, 2, 1) = "1"
        Else
            Mid$(Authority, 2, 1) = "0"
        End If

    End Sub
    Private Sub UltraCheckEditor试题管理_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles UltraCheckEditor试题管理.CheckedChanged
        If UltraCheckEditor试题管理.Checked = True Then
            Mid$(Authority, 3, 1) = "1"
        Else
            Mid$(Authority, 3, 1) = "0"
        End If

    End Sub
    Private Sub UltraCheckEditor购买模块管理_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles UltraCheckEditor购买模块管理.CheckedChanged
        If UltraCheckEditor购买模块管理.Checked = True Then
            Mid$(Authority, 8, 1) = "1"
        Else
            Mid$(Authority, 8, 1) = "0"
        End If

    End Sub

    ''' <summary>
    ''' The selected item's text picks the digit written at position 5, from "0" for 学生 to "6" for
    ''' 老师; text matching no Case leaves the character unchanged.
    ''' </summary>
    Private Sub UltraOptionSet管理员管理_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles UltraOptionSet管理员管理.ValueChanged
        Dim Auth As String
        Auth = UltraOptionSet管理员管理.ValueList.SelectedItem.ToString
        Select Case Auth
            Case "学生"
                Mid$(Authority, 5, 1) = "0"
            Case "录入管理员"
                Mid$(Authority, 5, 1) = "1"
            Case "省份管理员"
                Mid$(Authority, 5, 1) = "2"
            Case "市级管理员"
                Mid$(Authority, 5, 1) = "3"
            Case "城区县份管理员"
                Mid$(Authority, 5, 1) = "4"
            Case "学校管理员"
                Mid$(Authority, 5, 1) = "5"
            Case "老师"
                Mid$(Authority, 5, 1) = "6"

        End Select
    End Sub
    ''' <summary>
    ''' Position 9 stores the update interval in tens of minutes: "30分钟更新一次" writes "3" and manual
    ''' update writes "0", so one digit covers 0 to 90 minutes.
    ''' </summary>
    Private Sub UltraOptionSet自动更新_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles UltraOptionSet自动更新.ValueChanged

        Dim Auth As String
        Auth = UltraOptionSet自动更新.ValueList.SelectedItem.ToString
        Select Case Auth
            Case "手动更新"
                Mid$(Authority, 9, 1) = "0"
            Case "10分钟更新一次"
                Mid$(Authority, 9, 1) = "1"
            Case "20分钟更新一次"
                Mid$(Authority, 9, 1) = "2"
            Case "30分钟更新一次"
                Mid$(Authority, 9, 1) = "3"
            Case "40分钟更新一次"
                Mid$(Authority, 9, 1) = "4"
            Case "50分钟更新一次"
                Mid$(Authority, 9, 1) = "5"
            Case "60分钟更新一次"
                Mid$(Authority, 9, 1) = "6"
            Case "70分钟更新一次"
                Mid$(Authority, 9, 1) = "7"
            Case "80分钟更新一次"
                Mid$(Authority, 9, 1) = "8"
            Case "90分钟更新一次"
                Mid$(Authority, 9, 1) = "9"
        End Select
    End Sub

    ''' <summary>
    ''' Position 4 holds the knowledge-point management level as a digit from "0" for 无权限 to "5",
    ''' chosen by the same text match as the other option sets; unknown text leaves the digit as it
    ''' was.
    ''' </summary>
    Private Sub UltraOptionSet知识点管理_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles UltraOptionSet知识点管理.ValueChanged
        Dim Auth As String
        Auth = UltraOptionSet知识点管理.ValueList.SelectedItem.ToString
        Select Case Auth
            Case "无权限"
                Mid$(Authority, 4, 1) = "0"
            Case "超级管理员"
                Mid$(Authority, 4, 1) = "1"
            Case "年级管理员"
                Mid$(Authority, 4, 1) = "2"
            Case "科目管理员"
                Mid$(Authority, 4, 1) = "3"
            Case "教材版本管理员"
                Mid$(Authority, 4, 1) = "4"
            Case "知料试题试卷管理员"
                Mid$(Authority, 4, 1) = "5"
        End Select
    End Sub
End Class
