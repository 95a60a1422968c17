' Each handler here opens a 知识点 child window for one subject and category when its picture box on
' the 应用 form is clicked. It first searches the shared MDI parent's MdiChildren and closes an open
' 知识点 window. It then creates a new one, gives it this form's ConnstrUserStr, the same MdiParent
' and a fixed 用户试题分类OneselfID code, and shows it. Most handlers first require ConnstrUserStr.用户表
' to be set, and otherwise only show a message. The handlers keep no state of their own: they
' touch only ConnstrUserStr and the parent's list of child windows.
Imports ExamSystem.EXamUser
Partial Public Class 应用
    Inherits System.Windows.Forms.Form

#Region "知识点管理"

#Region "高一"

#Region "第一单元"

#Region "模块x5"
    ''' <summary>
    '''  语文资知点x5_Click  </summary>
    Private Sub PictureBox语文资知点x5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox语文资知点x5.Click
        ' The test reaches 用户表 through ConnstrUserStr, so ConnstrUserStr itself must not be
        ' Nothing when a box is clicked. When 用户表 is Nothing, the handler stops after the message
        ' without closing or opening any window.
        If ConnstrUserStr.用户表 Is Nothing Then
            ' MsgBox is modal and the Else branch is skipped, so an already open 知识点 window stays
            ' as it was.
            MsgBox("你未登陆")
        Else
            ' The variable is assigned only after the search loop, so it never refers to the
            ' window that gets closed.
            Dim open知识点 As 知识点
            ' This looks only for the first 知识点 child under the parent, whatever category it was
            ' opened with. If one is already open, it is closed and a new one opens below with this
            ' button's code. Me.MdiParent must be set, or reading MdiChildren throws before anything
            ' is shown.
            For Each open As Form In Me.MdiParent.MdiChildren
                ' TypeOf also matches any class derived from 知识点, so a window of such a class
                ' would be closed here as well.
                If TypeOf open Is 知识点 Then
                    ' Close raises the child's closing events. If one of them cancels the close,
                    ' the old window stays open and the new one below still opens beside it.
                    open.Close()
                    ' Leaving the loop goes on to create the new window below, so these buttons
                    ' still keep only one 知识点 child under the parent.
                    Exit For
                End If
            Next
            ' A new instance is made on every click, even when the closed window had the same
            ' code, so the window always starts from a freshly constructed form.
            open知识点 = New 知识点
            ' Inside this With block, each line starting with a dot sets a property on the new
            ' window. A bare name on the right-hand side, such as MdiParent, reads this form's own
            ' property.
            With open知识点
                ' The new window gets the same ConnstrUserStr whose 用户表 was just checked, so it
                ' sees the state that passed the test.
                .ConnstrUserStr = ConnstrUserStr
                ' Using this form's own MdiParent places the new window under the parent whose
                ' MdiChildren the loop searched. That is what lets the next click find and close
                ' it.
                .MdiParent = MdiParent
                ' The handlers differ only in this code and in their Handles clause. This one uses
                ' the CX1005 prefix, while the x6 handlers below use CX1006.
                .用户试题分类OneselfID = "CX1005101"

                ' Show comes last, so the code, ConnstrUserStr and MdiParent are already in place
                ' when the form's Load event runs on first show. Show returns at once instead of
                ' waiting for the window to close.
                .Show()
            End With
        End If
    End Sub
    ''' <summary>
    ''' The steps are the same as above, with code CX1006104. The four x6 handlers share the CX1006
    ''' prefix and differ only in the last three digits.
    ''' </summary>
    Private Sub PictureBox物理资知点x6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox物理资知点x6.Click
        If ConnstrUserStr.用户表 Is Nothing Then
            MsgBox("你未登陆")
        Else
            Dim open知识点 As 知识点
            For Each open As Form In Me.MdiParent.MdiChildren
                If TypeOf open Is 知识点 Then
                    open.Close()
                    Exit For
                End If
            Next
            open知识点 = New 知识点
            With open知识点
                .ConnstrUserStr = ConnstrUserStr
                .MdiParent = MdiParent
                .用户试题分类OneselfID = "CX1006104"

                .Show()
            End With
        End If
    End Sub
    ''' <summary>
    ''' 英语 in the x6 group uses CX1006103. In the c1 group it keeps 103.
    ''' </summary>
    Private Sub PictureBox英语资知点x6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox英语资知点x6.Click
        If ConnstrUserStr.用户表 Is Nothing Then
            MsgBox("你未登陆")
        Else
            Dim open知识点 As 知识点
            For Each open As Form In Me.MdiParent.MdiChildren
                If TypeOf open Is 知识点 Then
                    open.Close()
                    Exit For
                End If
            Next
            open知识点 = New 知识点
            With open知识点
                .ConnstrUserStr = ConnstrUserStr
                .MdiParent = MdiParent
                .用户试题分类OneselfID = "CX1006103"

                .Show()
            End With
        End If
    End Sub
    Private Sub PictureBox数学资知点x6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox数学资知点x6.Click
        If ConnstrUserStr.用户表 Is Nothing Then
            MsgBox("你未登陆")
        Else
            Dim open知识点 As 知识点
            For Each open As Form In Me.MdiParent.MdiChildren
                If TypeOf open Is 知识点 Then
                    open.Close()
                    Exit For
                End If
            Next
            open知识点 = New 知识点
            With open知识点
                .ConnstrUserStr = ConnstrUserStr
                .MdiParent = MdiParent
                ' Like every handler, this sets the code on a newly made window. Any 知识点 window
                ' found above has already been closed.
                .用户试题分类OneselfID = "CX1006102"

                .Show()
            End With
        End If
    End Sub
    ''' <summary>
    ''' 语文 here uses CX1006101, while the 语文 box in the region above uses CX1005101. Clicking one
    ''' box after the other replaces the window instead of adding a second one.
    ''' </summary>
    Private Sub PictureBox语文资知点x6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox语文资知点x6.Click
        If ConnstrUserStr.用户表 Is Nothing Then
            MsgBox("你未登陆")
        Else
            Dim open知识点 As 知识点
            For Each open As Form In Me.MdiParent.MdiChildren
                If TypeOf open Is 知识点 Then
                    open.Close()
                    Exit For
                End If
            Next
            open知识点 = New 知识点
            With open知识点
                .ConnstrUserStr = ConnstrUserStr
                .MdiParent = MdiParent
                .用户试题分类OneselfID = "CX1006101"

                .Show()
            End With
        End If
    End Sub
#End Region

#End Region
#Region "第二单元"

#Region "模块x5"
    ''' <summary>
    '''  语文资知点c1_Click  </summary>
    Private Sub PictureBox语文资知点c1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox语文资知点c1.Click
        ' The c1 handlers use the CX1007 prefix, with the same login test, search and opening
        ' steps as the x6 handlers.
        If ConnstrUserStr.用户表 Is Nothing Then
            MsgBox("你未登陆")
        Else
            Dim open知识点 As 知识点
            For Each open As Form In Me.MdiParent.MdiChildren
                If TypeOf open Is 知识点 Then
                    open.Close()
                    Exit For
                End If
            Next
            open知识点 = New 知识点
            With open知识点
                .ConnstrUserStr = ConnstrUserStr
                .MdiParent = MdiParent
                .用户试题分类OneselfID = "CX1007101"

                .Show()
            End With
        End If
    End Sub
    ''' <summary>
    ''' 数学 keeps 102 as its trailing digits in every group shown, and 语文 keeps 101.
    ''' </summary>
    Private Sub PictureBox数学资知点c1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox数学资知点c1.Click
        If ConnstrUserStr.用户表 Is Nothing Then
            MsgBox("你未登陆")
        Else
            Dim open知识点 As 知识点
            For Each open As Form In Me.MdiParent.MdiChildren
                If TypeOf open Is 知识点 Then
                    open.Close()
                    Exit For
                End If
            Next
            open知识点 = New 知识点
            With open知识点
                .ConnstrUserStr = ConnstrUserStr
                .MdiParent = MdiParent
                .用户试题分类OneselfID = "CX1007102"

                .Show()
            End With
        End If
    End Sub
    ''' <summary>
    ''' 英语 takes 103 here, as in the x6 group, but 105 in the c2 and c3 groups. The trailing digits
    ''' therefore cannot be worked out from the subject, so copy the code from the matching handler.
    ''' </summary>
    Private Sub PictureBox英语资知点c1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox英语资知点c1.Click
        If ConnstrUserStr.用户表 Is Nothing Then
            MsgBox("你未登陆")
        Else
            Dim open知识点 As 知识点
            For Each open As Form In Me.MdiParent.MdiChildren
                If TypeOf open Is 知识点 Then
                    open.Close()
                    Exit For
                End If
            Next
            open知识点 = New 知识点
            With open知识点
                .ConnstrUserStr = ConnstrUserStr
                .MdiParent = MdiParent
                .用户试题分类OneselfID = "CX1007103"

                .Show()
            End With
        End If
    End Sub
    ''' <summary>
    ''' 政治 ends in 104 here, 107 under c2 and 106 under c3.
    ''' </summary>
    Private Sub PictureBox政治资知点C1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox政治资知点C1.Click
        If ConnstrUserStr.用户表 Is Nothing Then
            MsgBox("你未登陆")
        Else
            Dim open知识点 As 知识点
            For Each open As Form In Me.MdiParent.MdiChildren
                If TypeOf open Is 知识点 Then
                    open.Close()
                    Exit For
                End If
            Next
            open知识点 = New 知识点
            With open知识点
                .ConnstrUserStr = ConnstrUserStr
                .MdiParent = MdiParent
                .用户试题分类OneselfID = "CX1007104"

                .Show()
            End With
        End If
    End Sub
    ''' <summary>
    ''' No handler in this group uses CX1007105: 历史 takes 106, straight after 政治 at 104.
    ''' </summary>
    Private Sub PictureBox历史资知点c1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox历史资知点c1.Click
        If ConnstrUserStr.用户表 Is Nothing Then
            MsgBox("你未登陆")
        Else
            Dim open知识点 As 知识点
            For Each open As Form In Me.MdiParent.MdiChildren
                If TypeOf open Is 知识点 Then
                    open.Close()
                    Exit For
                End If
            Next
            open知识点 = New 知识点
            With open知识点
                .ConnstrUserStr = ConnstrUserStr
                .MdiParent = MdiParent
                .用户试题分类OneselfID = "CX1007106"

                .Show()
            End With
        End If
    End Sub
    ''' <summary>
    ''' 生物 ends in 107 here but 109 in the c2 group.
    ''' </summary>
    Private Sub PictureBox生物资知点c1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox生物资知点c1.Click
        If ConnstrUserStr.用户表 Is Nothing Then
            MsgBox("你未登陆")
        Else
            Dim open知识点 As 知识点
            For Each open As Form In Me.MdiParent.MdiChildren
                If TypeOf open Is 知识点 Then
                    open.Close()
                    Exit For
                End If
            Next
            open知识点 = New 知识点
            With open知识点
                .ConnstrUserStr = ConnstrUserStr
                .MdiParent = MdiParent
                .用户试题分类OneselfID = "CX1007107"

                .Show()
            End With
        End If
    End Sub
    ''' <summary>
    ''' 地理 ends in 108 in this group and 106 in the c2 group, so the same box position maps to
    ''' different codes across groups.
    ''' </summary>
    Private Sub PictureBox地理资知点c1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox地理资知点c1.Click
        If ConnstrUserStr.用户表 Is Nothing Then
            MsgBox("你未登陆")
        Else
            Dim open知识点 As 知识点
            For Each open As Form In Me.MdiParent.MdiChildren
                If TypeOf open Is 知识点 Then
                    open.Close()
                    Exit For
                End If
            Next
            open知识点 = New 知识点
            With open知识点
                .ConnstrUserStr = ConnstrUserStr
                .MdiParent = MdiParent
                .用户试题分类OneselfID = "CX1007108"

                .Show()
            End With
        End If
    End Sub
#End Region
#Region "模块x5"
    ''' <summary>
    '''  语文资知点c2_Click  </summary>
    Private Sub PictureBox语文资知点c2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox语文资知点c2.Click
        ' The c2 handlers use the CX1008 prefix and the widest run of trailing digits, 101 through
        ' 109 with none repeated.
        Dim open知识点 As 知识点
        For Each open As Form In Me.MdiParent.MdiChildren
            If TypeOf open Is 知识点 Then
                open.Close()
                Exit For
            End If
        Next
        open知识点 = New 知识点
        With open知识点
            .ConnstrUserStr = ConnstrUserStr
            ' MdiParent is assigned before Show, so the window opens inside the parent's client
            ' area instead of as a separate top-level window.
            .MdiParent = MdiParent
            .用户试题分类OneselfID = "CX1008101"

            .Show()
        End With
    End Sub
    Private Sub PictureBox数学资知点c2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox数学资知点c2.Click
        Dim open知识点 As 知识点
        For Each open As Form In Me.MdiParent.MdiChildren
            If TypeOf open Is 知识点 Then
                open.Close()
                Exit For
            End If
        Next
        open知识点 = New 知识点
        With open知识点
            .ConnstrUserStr = ConnstrUserStr
            .MdiParent = MdiParent
            .用户试题分类OneselfID = "CX1008102"

            .Show()
        End With
    End Sub
    ''' <summary>
    ''' 英语 here is CX1008105, the same trailing digits it has in c3.
    ''' </summary>
    Private Sub PictureBox英语资知点c2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox英语资知点c2.Click
        Dim open知识点 As 知识点
        For Each open As Form In Me.MdiParent.MdiChildren
            If TypeOf open Is 知识点 Then
                open.Close()
                Exit For
            End If
        Next
        open知识点 = New 知识点
        With open知识点
            .ConnstrUserStr = ConnstrUserStr
            .MdiParent = MdiParent
            .用户试题分类OneselfID = "CX1008105"

            .Show()
        End With
    End Sub
    ''' <summary>
    ''' 政治 is CX1008107 here, so a search for 政治 codes across groups has to match three different
    ''' endings.
    ''' </summary>
    Private Sub PictureBox政治资知点C2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox政治资知点C2.Click
        Dim open知识点 As 知识点
        For Each open As Form In Me.MdiParent.MdiChildren
            If TypeOf open Is 知识点 Then
                open.Close()
                Exit For
            End If
        Next
        open知识点 = New 知识点
        With open知识点
            .ConnstrUserStr = ConnstrUserStr
            .MdiParent = MdiParent
            .用户试题分类OneselfID = "CX1008107"

            .Show()
        End With
    End Sub
    ''' <summary>
    ''' 物理 ends in 103 here and in the c3 group, but in 104 in the x6 group.
    ''' </summary>
    Private Sub PictureBox物理资知点c2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox物理资知点c2.Click
        Dim open知识点 As 知识点
        For Each open As Form In Me.MdiParent.MdiChildren
            If TypeOf open Is 知识点 Then
                open.Close()
                Exit For
            End If
        Next
        open知识点 = New 知识点
        With open知识点
            .ConnstrUserStr = ConnstrUserStr
            .MdiParent = MdiParent
            .用户试题分类OneselfID = "CX1008103"

            .Show()
        End With
    End Sub
    ''' <summary>
    ''' 化学 appears only in the c2 and c3 groups, with 104 in both.
    ''' </summary>
    Private Sub PictureBox化学资知点c2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox化学资知点c2.Click
        Dim open知识点 As 知识点
        For Each open As Form In Me.MdiParent.MdiChildren
            If TypeOf open Is 知识点 Then
                open.Close()
                Exit For
            End If
        Next
        open知识点 = New 知识点
        With open知识点
            .ConnstrUserStr = ConnstrUserStr
            .MdiParent = MdiParent
            .用户试题分类OneselfID = "CX1008104"

            .Show()
        End With
    End Sub
    ''' <summary>
    ''' 历史 ends in 108 here, 106 in the c1 group and 107 in the c3 group.
    ''' </summary>
    Private Sub PictureBox历史资知点c2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox历史资知点c2.Click
        Dim open知识点 As 知识点
        For Each open As Form In Me.MdiParent.MdiChildren
            If TypeOf open Is 知识点 Then
                open.Close()
                Exit For
            End If
        Next
        open知识点 = New 知识点
        With open知识点
            .ConnstrUserStr = ConnstrUserStr
            .MdiParent = MdiParent
            .用户试题分类OneselfID = "CX1008108"

            .Show()
        End With
    End Sub
    ''' <summary>
    ''' 生物 takes 109, the highest ending in this group.
    ''' </summary>
    Private Sub PictureBox生物资知点c2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox生物资知点c2.Click
        Dim open知识点 As 知识点
        For Each open As Form In Me.MdiParent.MdiChildren
            If TypeOf open Is 知识点 Then
                open.Close()
                Exit For
            End If
        Next
        open知识点 = New 知识点
        With open知识点
            .ConnstrUserStr = ConnstrUserStr
            .MdiParent = MdiParent
            .用户试题分类OneselfID = "CX1008109"

            .Show()
        End With
    End Sub
    ''' <summary>
    ''' 地理 here is CX1008106. It has no handler in the c3 group.
    ''' </summary>
    Private Sub PictureBox地理资知点c2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox地理资知点c2.Click
        Dim open知识点 As 知识点
        For Each open As Form In Me.MdiParent.MdiChildren
            If TypeOf open Is 知识点 Then
                open.Close()
                Exit For
            End If
        Next
        open知识点 = New 知识点
        With open知识点
            .ConnstrUserStr = ConnstrUserStr
            .MdiParent = MdiParent
            .用户试题分类OneselfID = "CX1008106"

            .Show()
        End With
    End Sub
#End Region
#Region "模块x5"
    ''' <summary>
    '''  语文资知点c3_Click  </summary>
    Private Sub PictureBox语文资知点c3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox语文资知点c3.Click
        ' The c3 handlers use the CX1009 prefix. Like the x6 and c1 groups, they test 用户表 before
        ' any window is touched.
        If ConnstrUserStr.用户表 Is Nothing Then
            MsgBox("你未登陆")
        Else
            Dim open知识点 As 知识点
            For Each open As Form In Me.MdiParent.MdiChildren
                If TypeOf open Is 知识点 Then
                    open.Close()
                    Exit For
                End If
            Next
            open知识点 = New 知识点
            With open知识点
                .ConnstrUserStr = ConnstrUserStr
                .MdiParent = MdiParent
                .用户试题分类OneselfID = "CX1009101"

                .Show()
            End With
        End If
    End Sub
    ''' <summary>
    ''' 数学 again ends in 102, so this code differs from the c2 one only in the fourth digit.
    ''' </summary>
    Private Sub PictureBox数学资知点c3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox数学资知点c3.Click
        If ConnstrUserStr.用户表 Is Nothing Then
            MsgBox("你未登陆")
        Else
            Dim open知识点 As 知识点
            For Each open As Form In Me.MdiParent.MdiChildren
                If TypeOf open Is 知识点 Then
                    open.Close()
                    Exit For
                End If
            Next
            open知识点 = New 知识点
            ' MdiParent must be read from this form before Show. Once the new window is shown, the
            ' loop on the next click finds it among the parent's children.
            With open知识点
                .ConnstrUserStr = ConnstrUserStr
                .MdiParent = MdiParent
                .用户试题分类OneselfID = "CX1009102"

                .Show()
            End With
        End If
    End Sub
    ''' <summary>
    ''' 英语 is CX1009105, the same ending as in the c2 group.
    ''' </summary>
    Private Sub PictureBox英语资知点c3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox英语资知点c3.Click
        If ConnstrUserStr.用户表 Is Nothing Then
            MsgBox("你未登陆")
        Else
            Dim open知识点 As 知识点
            For Each open As Form In Me.MdiParent.MdiChildren
                If TypeOf open Is 知识点 Then
                    open.Close()
                    Exit For
                End If
            Next
            open知识点 = New 知识点
            With open知识点
                .ConnstrUserStr = ConnstrUserStr
                .MdiParent = MdiParent
                .用户试题分类OneselfID = "CX1009105"

                .Show()
            End With
        End If
    End Sub
    ''' <summary>
    ''' 政治 is CX1009106 here, one below its c2 ending of 107.
    ''' </summary>
    Private Sub PictureBox政治资知点C3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox政治资知点C3.Click
        If ConnstrUserStr.用户表 Is Nothing Then
            MsgBox("你未登陆")
        Else
            Dim open知识点 As 知识点
            For Each open As Form In Me.MdiParent.MdiChildren
                If TypeOf open Is 知识点 Then
                    open.Close()
                    Exit For
                End If
            Next
            open知识点 = New 知识点
            With open知识点
                .ConnstrUserStr = ConnstrUserStr
                .MdiParent = MdiParent
                .用户试题分类OneselfID = "CX1009106"

                .Show()
            End With
        End If
    End Sub
    ''' <summary>
    ''' 物理 keeps 103, matching the c2 group.
    ''' </summary>
    Private Sub PictureBox物理资知点c3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox物理资知点c3.Click
        If ConnstrUserStr.用户表 Is Nothing Then
            MsgBox("你未登陆")
        Else
            Dim open知识点 As 知识点
            For Each open As Form In Me.MdiParent.MdiChildren
                If TypeOf open Is 知识点 Then
                    open.Close()
                    Exit For
                End If
            Next
            open知识点 = New 知识点
            With open知识点
                .ConnstrUserStr = ConnstrUserStr
                .MdiParent = MdiParent
                .用户试题分类OneselfID = "CX1009103"

                .Show()
            End With
        End If
    End Sub
    ''' <summary>
    ''' 化学 ends in 104, matching the c2 group.
    ''' </summary>
    Private Sub PictureBox化学资知点c3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox化学资知点c3.Click
        If ConnstrUserStr.用户表 Is Nothing Then
            MsgBox("你未登陆")
        Else
            Dim open知识点 As 知识点
            For Each open As Form In Me.MdiParent.MdiChildren
                If TypeOf open Is 知识点 Then
                    open.Close()
                    Exit For
                End If
            Next
            open知识点 = New 知识点
            With open知识点
                .ConnstrUserStr = ConnstrUserStr
                .MdiParent = MdiParent
                .用户试题分类OneselfID = "CX1009104"

                .Show()
            End With
        End If
    End Sub
    ''' <summary>
    ''' With this handler the c3 group ends at CX1009107. No handler here uses 108 or 109.
    ''' </summary>
    Private Sub PictureBox历史资知点c3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox历史资知点c3.Click
        If ConnstrUserStr.用户表 Is Nothing Then
            MsgBox("你未登陆")
        Else
            Dim open知识点 As 知识点
            For Each open As Form In Me.MdiParent.MdiChildren
                If TypeOf open Is 知识点 Then
                    open.Close()
                    Exit For
                End If
            Next
            open知识点 = New 知识点
            With open知识点
                .ConnstrUserStr = ConnstrUserStr
                .MdiParent = MdiParent
                .用户试题分类OneselfID = "CX1009107"

                .Show()
            End With
        End If
    End Sub
#End Region
#End Region

#End Region

#End Region

End Class
