' Sets subject icons on the picture boxes of this MDI child form and opens a 知识点 window when a 语文,
' 数学 or 英语 x icon is clicked. LoadPicture fills each subject's boxes from a single resource image
' for that subject, and it has to run before the icons show anything. Each click handler checks
' the login held in ConnstrUserStr, closes an open 知识点 window among the parent's MDI children, and
' then opens a new one with the same ConnstrUserStr and a fixed category ID. Before any icon is
' clicked, the form needs an MdiParent and a ConnstrUserStr that is not Nothing, or the handler
' throws NullReferenceException.
Partial Public Class 应用
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' All boxes of one subject get the same resource, such as 语文 or 数学, so swapping a subject's
    ''' icon means changing one resource and not each line. The set of boxes differs by subject. 语文,
    ''' 数学 and 英语 reach down to x1, x1 and x3, 物理 stops at X4, 历史 at X5, and 化学, 地理, 生物 and 政治 have
    ''' only the G, c and zk/Gk boxes. Boxes not named here keep whatever image they already had.
    ''' </summary>
    Private Sub LoadPicture()
        PictureBox语文资知点G3.Image = My.Resources.语文
        PictureBox语文资知点G2.Image = My.Resources.语文
        PictureBox语文资知点G1.Image = My.Resources.语文
        PictureBox语文资知点c3.Image = My.Resources.语文
        PictureBox语文资知点c2.Image = My.Resources.语文
        PictureBox语文资知点c1.Image = My.Resources.语文
        PictureBox语文资知点x6.Image = My.Resources.语文
        PictureBox语文资知点x6.Image = My.Resources.语文
        PictureBox语文资知点x5.Image = My.Resources.语文
        PictureBox语文资知点x4.Image = My.Resources.语文
        PictureBox语文资知点x3.Image = My.Resources.语文
        PictureBox语文资知点x2.Image = My.Resources.语文
        PictureBox语文资知点x1.Image = My.Resources.语文
        PictureBox语文资知点zkfx.Image = My.Resources.语文
        PictureBox语文资知点zkcs.Image = My.Resources.语文
        PictureBox语文资知点zksj.Image = My.Resources.语文
        PictureBox语文资知点Gkfx.Image = My.Resources.语文
        PictureBox语文资知点Gkcs.Image = My.Resources.语文
        PictureBox语文资知点Gksj.Image = My.Resources.语文


        PictureBox数学资知点G3.Image = My.Resources.数学
        PictureBox数学资知点G2.Image = My.Resources.数学
        PictureBox数学资知点G1.Image = My.Resources.数学
        PictureBox数学资知点c3.Image = My.Resources.数学
        PictureBox数学资知点c2.Image = My.Resources.数学
        PictureBox数学资知点c1.Image = My.Resources.数学
        PictureBox数学资知点x6.Image = My.Resources.数学
        PictureBox数学资知点x6.Image = My.Resources.数学
        PictureBox数学资知点x5.Image = My.Resources.数学
        PictureBox数学资知点x4.Image = My.Resources.数学
        PictureBox数学资知点x3.Image = My.Resources.数学
        PictureBox数学资知点x2.Image = My.Resources.数学
        PictureBox数学资知点x1.Image = My.Resources.数学
        PictureBox数学资知点zkfx.Image = My.Resources.数学
        PictureBox数学资知点zkcs.Image = My.Resources.数学
        PictureBox数学资知点zksj.Image = My.Resources.数学
        PictureBox数学资知点Gkfx.Image = My.Resources.数学
        PictureBox数学资知点Gkcs.Image = My.Resources.数学
        PictureBox数学资知点Gksj.Image = My.Resources.数学


        PictureBox物理资知点G3.Image = My.Resources.物理
        PictureBox物理资知点G2.Image = My.Resources.物理
        PictureBox物理资知点G1.Image = My.Resources.物理
        PictureBox物理资知点c3.Image = My.Resources.物理
        PictureBox物理资知点c2.Image = My.Resources.物理
        PictureBox物理资知点c1.Image = My.Resources.物理
        PictureBox物理资知点x6.Image = My.Resources.物理
        PictureBox物理资知点x6.Image = My.Resources.物理
        ' VB identifiers ignore case, so X5 and x5 name the same control. The capitals here and in
        ' the 化学, 历史 and 政治 groups change nothing, and a new line may use either case.
        PictureBox物理资知点X5.Image = My.Resources.物理
        PictureBox物理资知点X4.Image = My.Resources.物理
        PictureBox物理资知点zkfx.Image = My.Resources.物理
        PictureBox物理资知点zkcs.Image = My.Resources.物理
        PictureBox物理资知点zksj.Image = My.Resources.物理
        PictureBox物理资知点Gkfx.Image = My.Resources.物理
        PictureBox物理资知点Gkcs.Image = My.Resources.物理
        PictureBox物理资知点Gksj.Image = My.Resources.物理

        PictureBox化学资知点G3.Image = My.Resources.化学
        PictureBox化学资知点G2.Image = My.Resources.化学
        PictureBox化学资知点G1.Image = My.Resources.化学
        PictureBox化学资知点c3.Image = My.Resources.化学
        PictureBox化学资知点c2.Image = My.Resources.化学
        PictureBox化学资知点C1.Image = My.Resources.化学
        PictureBox化学资知点zkfx.Image = My.Resources.化学
        PictureBox化学资知点zkcs.Image = My.Resources.化学
        PictureBox化学资知点zksj.Image = My.Resources.化学
        PictureBox化学资知点Gkfx.Image = My.Resources.化学
        PictureBox化学资知点Gkcs.Image = My.Resources.化学
        PictureBox化学资知点Gksj.Image = My.Resources.化学

        PictureBox英语资知点G3.Image = My.Resources.英语
        PictureBox英语资知点G2.Image = My.Resources.英语
        PictureBox英语资知点G1.Image = My.Resources.英语
        PictureBox英语资知点c3.Image = My.Resources.英语
        PictureBox英语资知点c2.Image = My.Resources.英语
        PictureBox英语资知点c1.Image = My.Resources.英语
        PictureBox英语资知点x6.Image = My.Resources.英语
        PictureBox英语资知点x6.Image = My.Resources.英语
        PictureBox英语资知点x5.Image = My.Resources.英语
        PictureBox英语资知点x4.Image = My.Resources.英语
        PictureBox英语资知点x3.Image = My.Resources.英语
        PictureBox英语资知点zkfx.Image = My.Resources.英语
        PictureBox英语资知点zkcs.Image = My.Resources.英语
        PictureBox英语资知点zksj.Image = My.Resources.英语
        PictureBox英语资知点Gkfx.Image = My.Resources.英语
        PictureBox英语资知点Gkcs.Image = My.Resources.英语
        PictureBox英语资知点Gksj.Image = My.Resources.英语

        PictureBox地理资知点G3.Image = My.Resources.地理
        PictureBox地理资知点G2.Image = My.Resources.地理
        PictureBox地理资知点G1.Image = My.Resources.地理
        PictureBox地理资知点c3.Image = My.Resources.地理
        PictureBox地理资知点c2.Image = My.Resources.地理
        PictureBox地理资知点c1.Image = My.Resources.地理
        PictureBox地理资知点zkfx.Image = My.Resources.地理
        PictureBox地理资知点zkcs.Image = My.Resources.地理
        PictureBox地理资知点zksj.Image = My.Resources.地理
        PictureBox地理资知点Gkfx.Image = My.Resources.地理
        PictureBox地理资知点Gkcs.Image = My.Resources.地理
        PictureBox地理资知点Gksj.Image = My.Resources.地理


        PictureBox历史资知点G3.Image = My.Resources.历史
        PictureBox历史资知点G2.Image = My.Resources.历史
        PictureBox历史资知点G1.Image = My.Resources.历史
        PictureBox历史资知点c3.Image = My.Resources.历史
        PictureBox历史资知点c2.Image = My.Resources.历史
        PictureBox历史资知点c1.Image = My.Resources.历史
        PictureBox历史资知点X6.Image = My.Resources.历史
        PictureBox历史资知点X6.Image = My.Resources.历史
        PictureBox历史资知点X5.Image = My.Resources.历史
        PictureBox历史资知点zkfx.Image = My.Resources.历史
        PictureBox历史资知点zkcs.Image = My.Resources.历史
        PictureBox历史资知点zksj.Image = My.Resources.历史
        PictureBox历史资知点Gkfx.Image = My.Resources.历史
        PictureBox历史资知点Gkcs.Image = My.Resources.历史
        PictureBox历史资知点Gksj.Image = My.Resources.历史


        PictureBox生物资知点G3.Image = My.Resources.生物
        PictureBox生物资知点G2.Image = My.Resources.生物
        PictureBox生物资知点G1.Image = My.Resources.生物
        PictureBox生物资知点c3.Image = My.Resources.生物
        PictureBox生物资知点c2.Image = My.Resources.生物
        PictureBox生物资知点c1.Image = My.Resources.生物
        PictureBox生物资知点zkfx.Image = My.Resources.生物
        PictureBox生物资知点zkcs.Image = My.Resources.生物
        PictureBox生物资知点zksj.Image = My.Resources.生物
        PictureBox生物资知点Gkfx.Image = My.Resources.生物
        PictureBox生物资知点Gkcs.Image = My.Resources.生物
        PictureBox生物资知点Gksj.Image = My.Resources.生物

        PictureBox政治资知点G3.Image = My.Resources.政治
        PictureBox政治资知点G2.Image = My.Resources.政治
        PictureBox政治资知点G1.Image = My.Resources.政治
        PictureBox政治资知点C3.Image = My.Resources.政治
        PictureBox政治资知点C2.Image = My.Resources.政治
        PictureBox政治资知点C1.Image = My.Resources.政治
        PictureBox政治资知点zkfx.Image = My.Resources.政治
        PictureBox政治资知点zkcs.Image = My.Resources.政治
        PictureBox政治资知点zksj.Image = My.Resources.政治
        PictureBox政治资知点Gkfx.Image = My.Resources.政治
        PictureBox政治资知点Gkcs.Image = My.Resources.政治
        PictureBox政治资知点Gksj.Image = My.Resources.政治
    End Sub


    ''' <summary>
    ''' Every icon handler below follows the same steps: login check, closing of an open 知识点 window,
    ''' then a new one with this icon's category ID. Changing the flow means changing each copy.
    ''' </summary>
    Private Sub PictureBox数学资知点x1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox数学资知点x1.Click
        ' A 用户表 of Nothing counts as not logged in, and the handler stops before touching any
        ' window. If ConnstrUserStr itself is Nothing, reading 用户表 throws instead of showing the
        ' message.
        If ConnstrUserStr.用户表 Is Nothing Then
            MsgBox("你未登陆")
            Return
        End If
        ' This needs the form to be shown as an MDI child. With MdiParent at Nothing, reading
        ' MdiChildren throws NullReferenceException.
        For Each fm As Form In Me.MdiParent.MdiChildren
            ' The match is on type only, not on 用户试题分类OneselfID. Any open 知识点 window is closed
            ' and a new one opens with this icon's category ID, so only one 知识点 window exists at
            ' a time.
            If TypeOf (fm) Is EXamUser.知识点 Then
                ' Exit For stops at the first match, so one 知识点 window is closed per click.
                ' Because every handler in this file closes before it opens, it leaves at most one
                ' window behind. If more than one was opened some other way, the rest stay open.
                fm.Close()
                Exit For
            End If
        Next
        ' A new 知识点 is always created, even when the closed window had the same category ID.
        ' Clicking the same icon twice therefore reloads the window and does not keep the old one.
        Dim frm As New EXamUser.知识点
        With frm
            ' The new window gets the same ConnstrUserStr that this form holds, so the 知识点 window
            ' runs under the login that was just checked.
            .ConnstrUserStr = ConnstrUserStr
            ' MdiParent is set before Show so the window opens inside the parent frame, not as a
            ' separate top-level window. It also lets the next click's MdiChildren loop find it.
            .MdiParent = Me.MdiParent
            ' The ID is set before Show because Show raises the form's Load event, where the form
            ' can already read 用户试题分类OneselfID. Assigning it after Show would leave it unset at
            ' that point.
            .用户试题分类OneselfID = "CX1001102"
            .Show()
        End With
    End Sub

    ''' <summary>
    ''' This is the same flow as the 数学 x1 handler above, for the 语文 x1 icon. Only the category
    ''' literal differs.
    ''' </summary>
    Private Sub PictureBox语文资知点x1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox语文资知点x1.Click
        If ConnstrUserStr.用户表 Is Nothing Then
            MsgBox("你未登陆")
            Return
        End If
        For Each fm As Form In Me.MdiParent.MdiChildren
            If TypeOf (fm) Is EXamUser.知识点 Then
                fm.Close()
                Exit For
            End If
        Next
        Dim frm As New EXamUser.知识点
        With frm
            .ConnstrUserStr = ConnstrUserStr
            .MdiParent = Me.MdiParent
            ' 语文 x1 passes CX1001101 and 数学 x1 passes CX1001102, so the two share every character
            ' except the last. If a copied handler keeps the old literal, two icons open the same
            ' category.
            .用户试题分类OneselfID = "CX1001101"
            .Show()
        End With
    End Sub

    ''' <summary>
    ''' Example: a 知识点 window opened from 语文 x1 is still showing when this icon is clicked. The loop
    ''' closes it, and a new window opens with CX1002102.
    ''' </summary>
    Private Sub PictureBox数学资知点x2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox数学资知点x2.Click
        If ConnstrUserStr.用户表 Is Nothing Then
            MsgBox("你未登陆")
            Return
        End If
        For Each fm As Form In Me.MdiParent.MdiChildren
            If TypeOf (fm) Is EXamUser.知识点 Then
                fm.Close()
                Exit For
            End If
        Next
        Dim frm As New EXamUser.知识点
        With frm
            .ConnstrUserStr = ConnstrUserStr
            .MdiParent = Me.MdiParent
            ' Within x2 the 数学 literal ends in 102, matching the ending used by 数学 x1.
            .用户试题分类OneselfID = "CX1002102"
            .Show()
        End With
    End Sub

    ''' <summary>
    ''' This handler mirrors the 数学 x2 one for the 语文 x2 icon and runs the same login check and
    ''' single-window close.
    ''' </summary>
    Private Sub PictureBox语文资知点x2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox语文资知点x2.Click
        If ConnstrUserStr.用户表 Is Nothing Then
            MsgBox("你未登陆")
            Return
        End If
        For Each fm As Form In Me.MdiParent.MdiChildren
            If TypeOf (fm) Is EXamUser.知识点 Then
                fm.Close()
                Exit For
            End If
        Next
        Dim frm As New EXamUser.知识点
        With frm
            .ConnstrUserStr = ConnstrUserStr
            .MdiParent = Me.MdiParent
            ' It keeps the 101 ending that 语文 x1 also uses.
            .用户试题分类OneselfID = "CX1002101"
            .Show()
        End With
    End Sub

    ''' <summary>
    ''' 英语 gets handlers only for x3 to x5 in this file, which matches the 英语 boxes LoadPicture
    ''' fills down to x3.
    ''' </summary>
    Private Sub PictureBox英语资知点x3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox英语资知点x3.Click
        If ConnstrUserStr.用户表 Is Nothing Then
            MsgBox("你未登陆")
            Return
        End If
        For Each fm As Form In Me.MdiParent.MdiChildren
            If TypeOf (fm) Is EXamUser.知识点 Then
                fm.Close()
                Exit For
            End If
        Next
        Dim frm As New EXamUser.知识点
        With frm
            .ConnstrUserStr = ConnstrUserStr
            .MdiParent = Me.MdiParent
            ' 英语 literals end in 103, next to 数学 102 and 语文 101 for the same x number. A new 英语
            ' icon should keep that ending so its ID differs from the other subjects at the same
            ' level.
            .用户试题分类OneselfID = "CX1003103"
            .Show()
        End With
    End Sub

    ''' <summary>
    ''' This handler is identical to the other x3 handlers apart from its literal, so any change to
    ''' the shared flow must be repeated here too.
    ''' </summary>
    Private Sub PictureBox数学资知点x3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox数学资知点x3.Click
        If ConnstrUserStr.用户表 Is Nothing Then
            MsgBox("你未登陆")
            Return
        End If
        For Each fm As Form In Me.MdiParent.MdiChildren
            If TypeOf (fm) Is EXamUser.知识点 Then
                fm.Close()
                Exit For
            End If
        Next
        Dim frm As New EXamUser.知识点
        With frm
            .ConnstrUserStr = ConnstrUserStr
            .MdiParent = Me.MdiParent
            ' For 数学 x3, the literal CX1003102 follows the same pattern as x1 (CX1001102) and x2
            ' (CX1002102).
            .用户试题分类OneselfID = "CX1003102"
            .Show()
        End With
    End Sub

    ''' <summary>
    ''' This is the 语文 x3 handler. As with every copy, a missing login returns early and leaves any
    ''' open 知识点 window untouched.
    ''' </summary>
    Private Sub PictureBox语文资知点x3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox语文资知点x3.Click
        If ConnstrUserStr.用户表 Is Nothing Then
            MsgBox("你未登陆")
            Return
        End If
        For Each fm As Form In Me.MdiParent.MdiChildren
            If TypeOf (fm) Is EXamUser.知识点 Then
                fm.Close()
                Exit For
            End If
        Next
        Dim frm As New EXamUser.知识点
        With frm
            .ConnstrUserStr = ConnstrUserStr
            .MdiParent = Me.MdiParent
            ' Here x3 pairs with 1003 in the literal and 101 marks the 语文 column, the same pairing
            ' used by the other 语文 handlers.
            .用户试题分类OneselfID = "CX1003101"
            .Show()
        End With
    End Sub

    ''' <summary>
    ''' This is the 英语 x4 handler, with the same close-then-open steps as the rest.
    ''' </summary>
    Private Sub PictureBox英语资知点x4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox英语资知点x4.Click
        If ConnstrUserStr.用户表 Is Nothing Then
            MsgBox("你未登陆")
            Return
        End If
        For Each fm As Form In Me.MdiParent.MdiChildren
            If TypeOf (fm) Is EXamUser.知识点 Then
                fm.Close()
                Exit For
            End If
        Next
        Dim frm As New EXamUser.知识点
        With frm
            .ConnstrUserStr = ConnstrUserStr
            .MdiParent = Me.MdiParent
            ' The 英语 x4 literal differs from 数学 x4 (CX1004102) only in the final digit.
            .用户试题分类OneselfID = "CX1004103"
            .Show()
        End With
    End Sub

    ''' <summary>
    ''' If this icon is clicked while another x4 window is open, the loop closes that window and
    ''' this one replaces it with CX1004102.
    ''' </summary>
    Private Sub PictureBox数学资知点x4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox数学资知点x4.Click
        If ConnstrUserStr.用户表 Is Nothing Then
            MsgBox("你未登陆")
            Return
        End If
        For Each fm As Form In Me.MdiParent.MdiChildren
            If TypeOf (fm) Is EXamUser.知识点 Then
                fm.Close()
                Exit For
            End If
        Next
        Dim frm As New EXamUser.知识点
        With frm
            .ConnstrUserStr = ConnstrUserStr
            .MdiParent = Me.MdiParent
            .用户试题分类OneselfID = "CX1004102"
            .Show()
        End With
    End Sub
    ''' <summary>
    ''' This is the 语文 x4 handler, which relies on the same MdiParent and ConnstrUserStr
    ''' preconditions as the other handlers.
    ''' </summary>
    Private Sub PictureBox语文资知点x4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox语文资知点x4.Click
        If ConnstrUserStr.用户表 Is Nothing Then
            MsgBox("你未登陆")
            Return
        End If
        For Each fm As Form In Me.MdiParent.MdiChildren
            If TypeOf (fm) Is EXamUser.知识点 Then
                fm.Close()
                Exit For
            End If
        Next
        Dim frm As New EXamUser.知识点
        With frm
            .ConnstrUserStr = ConnstrUserStr
            .MdiParent = Me.MdiParent
            ' It keeps the 101 ending shared by every 语文 handler here.
            .用户试题分类OneselfID = "CX1004101"
            .Show()
        End With
    End Sub

    ''' <summary>
    ''' This is the 英语 x5 handler. The file has no 英语 x1 or x2 handlers, matching the boxes that
    ''' LoadPicture sets for 英语.
    ''' </summary>
    Private Sub PictureBox英语资知点x5_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox英语资知点x5.Click
        If ConnstrUserStr.用户表 Is Nothing Then
            MsgBox("你未登陆")
            Return
        End If
        For Each fm As Form In Me.MdiParent.MdiChildren
            If TypeOf (fm) Is EXamUser.知识点 Then
                fm.Close()
                Exit For
            End If
        Next
        Dim frm As New EXamUser.知识点
        With frm
            .ConnstrUserStr = ConnstrUserStr
            .MdiParent = Me.MdiParent
            ' The 英语 x5 literal CX1005103 differs from 数学 x5's CX1005102 only in the final digit.
            .用户试题分类OneselfID = "CX1005103"
            .Show()
        End With
    End Sub

    ''' <summary>
    ''' 数学 x5 is the last handler here, and no 语文 x5 handler exists in this file even though
    ''' LoadPicture sets an image on PictureBox语文资知点x5.
    ''' </summary>
    Private Sub PictureBox数学资知点x5_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox数学资知点x5.Click
        If ConnstrUserStr.用户表 Is Nothing Then
            MsgBox("你未登陆")
            Return
        End If
        For Each fm As Form In Me.MdiParent.MdiChildren
            If TypeOf (fm) Is EXamUser.知识点 Then
                fm.Close()
                Exit For
            End If
        Next
        Dim frm As New EXamUser.知识点
        With frm
            .ConnstrUserStr = ConnstrUserStr
            .MdiParent = Me.MdiParent
            ' Here x5 pairs with 1005 in the literal and 102 marks the 数学 column, continuing the
            ' 数学 pattern from x1 through x4.
            .用户试题分类OneselfID = "CX1005102"
            .Show()
        End With
    End Sub

End Class
