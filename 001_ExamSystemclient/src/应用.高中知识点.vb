' Handles tile clicks that each open a 知识点 MDI child for one fixed category ID string. Every
' handler first checks that ConnstrUserStr.用户表 is set. It then closes the first 知识点 it finds among
' the MDI parent's children and builds a new 知识点 that gets this form's ConnstrUserStr, the same
' MDI parent and a hard-coded ID before it is shown. The handlers keep no state of their own; they
' read only ConnstrUserStr and the parent's child list, so tiles can be clicked in any order once
' this form sits inside an MDI parent.
Imports ExamSystem.EXamUser
Partial Public Class 应用
    Inherits Form

    ''' <summary>
    ''' Tile handlers all follow the same steps: a login check, then closing of an open browser, then
    ''' creation of a new one tagged with this tile's category ID. Only the ID string differs
    ''' between tiles.
    ''' </summary>
    Private Sub PictureBox生物资知点c3_Click(sender As Object, e As EventArgs) Handles PictureBox生物资知点c3.Click
        ' The login check comes before the child search, so a user who is not signed in cannot
        ' close an existing browser either.
        If ConnstrUserStr.用户表 Is Nothing Then MsgBox("你未登陆") : Exit Sub
        ' Me.MdiParent is read without a check, so this form must already be an MDI child when a
        ' tile is clicked. Only the parent's MdiChildren are searched, so a 知识点 shown outside that
        ' parent is never found or closed here.
        For Each mychildformr As Form In Me.MdiParent.MdiChildren
            ' Any open 知识点 child is closed, whichever tile opened it, and a new browser with this
            ' tile's category ID is created below. So at most one 知识点 opened from here exists at
            ' a time.
            If TypeOf mychildformr Is 知识点 Then mychildformr.Close() : Exit For
        Next

        ' A new browser is always created; any 知识点 the loop found has been closed.
        Dim knowledgepoint As New 知识点
        ' Every property is assigned before Show. In WinForms the Load event runs on the first
        ' Show, so values read during loading must already be in place by then.
        With knowledgepoint
            ' Hands the new form this form's ConnstrUserStr, the object whose 用户表 member the login
            ' check above tests.
            .ConnstrUserStr = Me.ConnstrUserStr
            ' MdiParent is set before Show so the form opens inside the parent's client area. It
            ' also places the form in MdiChildren, where the loop of the next tile click will find
            ' it and close it.
            .MdiParent = Me.MdiParent
            ' Unlike the G1 to G3 tiles, which use GZ prefixes, this c3 tile uses a CX prefix. Its
            ' last three digits, 108, match those of the other 生物 tile further down, which uses
            ' GZ2001108.
            .用户试题分类OneselfID = "CX1009108"
            ' Show is non-modal, so the handler returns at once and this form stays usable while
            ' the 知识点 is open.
            .Show()
        End With
    End Sub
    ''' <summary>
    ''' Same steps as the c3 生物 tile. Only the ID differs: CX1009109, whose last three digits match
    ''' the 地理 tiles of the G groups.
    ''' </summary>
    Private Sub PictureBox地理资知点c3_Click(sender As Object, e As EventArgs) Handles PictureBox地理资知点c3.Click
        ' Only the 用户表 member is tested. ConnstrUserStr itself is dereferenced here, so it has to
        ' be assigned before any tile can be clicked.
        If ConnstrUserStr.用户表 Is Nothing Then MsgBox("你未登陆") : Exit Sub
        For Each mychildformr As Form In Me.MdiParent.MdiChildren
            ' Form.Close can be cancelled by the closing form's own FormClosing handling. In that
            ' case the old 知识点 stays open beside the new one created below.
            If TypeOf mychildformr Is 知识点 Then mychildformr.Close() : Exit For
        Next

        Dim knowledgepoint As New 知识点
        With knowledgepoint
            .ConnstrUserStr = Me.ConnstrUserStr
            .MdiParent = Me.MdiParent
            .用户试题分类OneselfID = "CX1009109"
            .Show()
        End With
    End Sub
    ''' <summary>
    ''' The G1 tiles share the prefix GZ2001 and differ in the last three digits, which stay the
    ''' same for a subject across grades in this file.
    ''' </summary>
    Private Sub PictureBox语文资知点G1_Click(sender As Object, e As EventArgs) Handles PictureBox语文资知点G1.Click
        If ConnstrUserStr.用户表 Is Nothing Then MsgBox("你未登陆") : Exit Sub
        ' Clicking the same tile twice closes the form from the first click and opens a fresh one
        ' with the same ID. Anything the user had done in the old form is not carried over.
        For Each mychildformr As Form In Me.MdiParent.MdiChildren
            If TypeOf mychildformr Is 知识点 Then mychildformr.Close() : Exit For
        Next

        Dim knowledgepoint As New 知识点
        With knowledgepoint
            .ConnstrUserStr = Me.ConnstrUserStr
            .MdiParent = Me.MdiParent
            ' Worked mapping for 语文: the G1 tile uses GZ2001101, the G2 tile GZ2002101 and the G3
            ' tile GZ2003101. Only the fourth digit after GZ changes with the G suffix.
            .用户试题分类OneselfID = "GZ2001101"
            .Show()
        End With
    End Sub
    ''' <summary>
    ''' Same steps as the 语文 G1 tile, with ID GZ2001102.
    ''' </summary>
    Private Sub PictureBox数学资知点G1_Click(sender As Object, e As EventArgs) Handles PictureBox数学资知点G1.Click
        If ConnstrUserStr.用户表 Is Nothing Then MsgBox("你未登陆") : Exit Sub
        For Each mychildformr As Form In Me.MdiParent.MdiChildren
            If TypeOf mychildformr Is 知识点 Then mychildformr.Close() : Exit For
        Next

        Dim knowledgepoint As New 知识点
        With knowledgepoint
            .ConnstrUserStr = Me.ConnstrUserStr
            .MdiParent = Me.MdiParent
            ' The digits 102 go with the 数学 tiles in every grade group here.
            .用户试题分类OneselfID = "GZ2001102"
            .Show()
        End With
    End Sub
    Private Sub PictureBox英语资知点G1_Click(sender As Object, e As EventArgs) Handles PictureBox英语资知点G1.Click
        If ConnstrUserStr.用户表 Is Nothing Then MsgBox("你未登陆") : Exit Sub
        For Each mychildformr As Form In Me.MdiParent.MdiChildren
            If TypeOf mychildformr Is 知识点 Then mychildformr.Close() : Exit For
        Next

        Dim knowledgepoint As New 知识点
        With knowledgepoint
            .ConnstrUserStr = Me.ConnstrUserStr
            .MdiParent = Me.MdiParent
            ' The last three digits don't follow the order of the handlers. 英语 takes 105, while 物理
            ' and 化学 further down take 103 and 104.
            .用户试题分类OneselfID = "GZ2001105"
            .Show()
        End With
    End Sub
    Private Sub PictureBox政治资知点G1_Click(sender As Object, e As EventArgs) Handles PictureBox政治资知点G1.Click
        If ConnstrUserStr.用户表 Is Nothing Then MsgBox("你未登陆") : Exit Sub
        For Each mychildformr As Form In Me.MdiParent.MdiChildren
            If TypeOf mychildformr Is 知识点 Then mychildformr.Close() : Exit For
        Next

        Dim knowledgepoint As New 知识点
        With knowledgepoint
            .ConnstrUserStr = Me.ConnstrUserStr
            .MdiParent = Me.MdiParent
            ' 政治 tiles end in 106 in every grade group.
            .用户试题分类OneselfID = "GZ2001106"
            .Show()
        End With
    End Sub
    Private Sub PictureBox物理资知点G1_Click(sender As Object, e As EventArgs) Handles PictureBox物理资知点G1.Click
        If ConnstrUserStr.用户表 Is Nothing Then MsgBox("你未登陆") : Exit Sub
        For Each mychildformr As Form In Me.MdiParent.MdiChildren
            If TypeOf mychildformr Is 知识点 Then mychildformr.Close() : Exit For
        Next

        Dim knowledgepoint As New 知识点
        With knowledgepoint
            .ConnstrUserStr = Me.ConnstrUserStr
            .MdiParent = Me.MdiParent
            ' 物理 takes 103, so in G1 its ID is GZ2001103 even though its handler comes after 英语
            ' and 政治.
            .用户试题分类OneselfID = "GZ2001103"
            .Show()
        End With
    End Sub
    Private Sub PictureBox化学资知点G1_Click(sender As Object, e As EventArgs) Handles PictureBox化学资知点G1.Click
        If ConnstrUserStr.用户表 Is Nothing Then MsgBox("你未登陆") : Exit Sub
        For Each mychildformr As Form In Me.MdiParent.MdiChildren
            If TypeOf mychildformr Is 知识点 Then mychildformr.Close() : Exit For
        Next

        Dim knowledgepoint As New 知识点
        With knowledgepoint
            .ConnstrUserStr = Me.ConnstrUserStr
            .MdiParent = Me.MdiParent
            ' 化学 ends in 104, giving GZ2001104 for G1.
            .用户试题分类OneselfID = "GZ2001104"
            .Show()
        End With
    End Sub
    Private Sub PictureBox历史资知点G1_Click(sender As Object, e As EventArgs) Handles PictureBox历史资知点G1.Click
        If ConnstrUserStr.用户表 Is Nothing Then MsgBox("你未登陆") : Exit Sub
        For Each mychildformr As Form In Me.MdiParent.MdiChildren
            If TypeOf mychildformr Is 知识点 Then mychildformr.Close() : Exit For
        Next

        Dim knowledgepoint As New 知识点
        With knowledgepoint
            .ConnstrUserStr = Me.ConnstrUserStr
            .MdiParent = Me.MdiParent
            ' 历史 ends in 107 in all three grade groups.
            .用户试题分类OneselfID = "GZ2001107"
            .Show()
        End With
    End Sub
    Private Sub PictureBox生物资知点G1_Click(sender As Object, e As EventArgs) Handles PictureBox生物资知点G1.Click
        If ConnstrUserStr.用户表 Is Nothing Then MsgBox("你未登陆") : Exit Sub
        For Each mychildformr As Form In Me.MdiParent.MdiChildren
            If TypeOf mychildformr Is 知识点 Then mychildformr.Close() : Exit For
        Next

        Dim knowledgepoint As New 知识点
        With knowledgepoint
            .ConnstrUserStr = Me.ConnstrUserStr
            .MdiParent = Me.MdiParent
            ' Same last three digits as the c3 生物 tile, but with the G1 prefix: GZ2001108 against
            ' CX1009108.
            .用户试题分类OneselfID = "GZ2001108"
            .Show()
        End With
    End Sub
    Private Sub PictureBox地理资知点G1_Click(sender As Object, e As EventArgs) Handles PictureBox地理资知点G1.Click
        If ConnstrUserStr.用户表 Is Nothing Then MsgBox("你未登陆") : Exit Sub
        For Each mychildformr As Form In Me.MdiParent.MdiChildren
            If TypeOf mychildformr Is 知识点 Then mychildformr.Close() : Exit For
        Next

        Dim knowledgepoint As New 知识点
        With knowledgepoint
            .ConnstrUserStr = Me.ConnstrUserStr
            .MdiParent = Me.MdiParent
            ' The last G1 tile. 地理 ends in 109, as the c3 地理 tile does.
            .用户试题分类OneselfID = "GZ2001109"
            .Show()
        End With
    End Sub

    '------------------------------------  高二
    Private Sub PictureBox语文资知点G2_Click(sender As Object, e As EventArgs) Handles PictureBox语文资知点G2.Click
        ' G2 handlers repeat the G1 steps unchanged. Only the prefix moves from GZ2001 to GZ2002.
        If ConnstrUserStr.用户表 Is Nothing Then MsgBox("你未登陆") : Exit Sub
        For Each mychildformr As Form In Me.MdiParent.MdiChildren
            If TypeOf mychildformr Is 知识点 Then mychildformr.Close() : Exit For
        Next

        Dim knowledgepoint As New 知识点
        With knowledgepoint
            .ConnstrUserStr = Me.ConnstrUserStr
            .MdiParent = Me.MdiParent
            ' Example of the G2 prefix: the 语文 G2 tile gives GZ2002101.
            .用户试题分类OneselfID = "GZ2002101"
            .Show()
        End With
    End Sub
    Private Sub PictureBox数学资知点G2_Click(sender As Object, e As EventArgs) Handles PictureBox数学资知点G2.Click
        If ConnstrUserStr.用户表 Is Nothing Then MsgBox("你未登陆") : Exit Sub
        For Each mychildformr As Form In Me.MdiParent.MdiChildren
            If TypeOf mychildformr Is 知识点 Then mychildformr.Close() : Exit For
        Next

        Dim knowledgepoint As New 知识点
        With knowledgepoint
            .ConnstrUserStr = Me.ConnstrUserStr
            .MdiParent = Me.MdiParent
            ' 数学 G2 keeps the 102 ending under the GZ2002 prefix.
            .用户试题分类OneselfID = "GZ2002102"
            .Show()
        End With
    End Sub
    Private Sub PictureBox英语资知点G2_Click(sender As Object, e As EventArgs) Handles PictureBox英语资知点G2.Click
        If ConnstrUserStr.用户表 Is Nothing Then MsgBox("你未登陆") : Exit Sub
        For Each mychildformr As Form In Me.MdiParent.MdiChildren
            If TypeOf mychildformr Is 知识点 Then mychildformr.Close() : Exit For
        Next

        Dim knowledgepoint As New 知识点
        With knowledgepoint
            .ConnstrUserStr = Me.ConnstrUserStr
            .MdiParent = Me.MdiParent
            ' 英语 G2 keeps 105, so its ID is GZ2002105.
            .用户试题分类OneselfID = "GZ2002105"
            .Show()
        End With
    End Sub
    Private Sub PictureBox政治资知点G2_Click(sender As Object, e As EventArgs) Handles PictureBox政治资知点G2.Click
        If ConnstrUserStr.用户表 Is Nothing Then MsgBox("你未登陆") : Exit Sub
        For Each mychildformr As Form In Me.MdiParent.MdiChildren
            If TypeOf mychildformr Is 知识点 Then mychildformr.Close() : Exit For
        Next

        Dim knowledgepoint As New 知识点
        With knowledgepoint
            .ConnstrUserStr = Me.ConnstrUserStr
            .MdiParent = Me.MdiParent
            ' 政治 G2 keeps 106, so its ID is GZ2002106.
            .用户试题分类OneselfID = "GZ2002106"
            .Show()
        End With
    End Sub
    Private Sub PictureBox物理资知点G2_Click(sender As Object, e As EventArgs) Handles PictureBox物理资知点G2.Click
        If ConnstrUserStr.用户表 Is Nothing Then MsgBox("你未登陆") : Exit Sub
        For Each mychildformr As Form In Me.MdiParent.MdiChildren
            If TypeOf mychildformr Is 知识点 Then mychildformr.Close() : Exit For
        Next

        Dim knowledgepoint As New 知识点
        With knowledgepoint
            .ConnstrUserStr = Me.ConnstrUserStr
            .MdiParent = Me.MdiParent
            ' 物理 G2 keeps 103, so its ID is GZ2002103.
            .用户试题分类OneselfID = "GZ2002103"
            .Show()
        End With
    End Sub
    Private Sub PictureBox化学资知点G2_Click(sender As Object, e As EventArgs) Handles PictureBox化学资知点G2.Click
        If ConnstrUserStr.用户表 Is Nothing Then MsgBox("你未登陆") : Exit Sub
        For Each mychildformr As Form In Me.MdiParent.MdiChildren
            If TypeOf mychildformr Is 知识点 Then mychildformr.Close() : Exit For
        Next

        Dim knowledgepoint As New 知识点
        With knowledgepoint
            .ConnstrUserStr = Me.ConnstrUserStr
            .MdiParent = Me.MdiParent
            ' 化学 G2 keeps 104, so its ID is GZ2002104.
            .用户试题分类OneselfID = "GZ2002104"
            .Show()
        End With
    End Sub
    Private Sub PictureBox生物资知点G2_Click(sender As Object, e As EventArgs) Handles PictureBox生物资知点G2.Click
        ' This handler only performs the login check. When signed in, clicking this tile opens
        ' nothing and does not close an existing browser.
        If ConnstrUserStr.用户表 Is Nothing Then MsgBox("你未登陆") : Exit Sub
    End Sub
    ''' <summary>
    ''' After the 生物 G2 handler, which stops at the login check, this tile again runs the full
    ''' close-then-open sequence.
    ''' </summary>
    Private Sub PictureBox历史资知点G2_Click(sender As Object, e As EventArgs) Handles PictureBox历史资知点G2.Click
        If ConnstrUserStr.用户表 Is Nothing Then MsgBox("你未登陆") : Exit Sub
        For Each mychildformr As Form In Me.MdiParent.MdiChildren
            If TypeOf mychildformr Is 知识点 Then mychildformr.Close() : Exit For
        Next

        Dim knowledgepoint As New 知识点
        With knowledgepoint
            .ConnstrUserStr = Me.ConnstrUserStr
            .MdiParent = Me.MdiParent
            ' 历史 G2 keeps the 107 ending.
            .用户试题分类OneselfID = "GZ2002107"
            .Show()
        End With
    End Sub
    Private Sub PictureBox地理资知点G2_Click(sender As Object, e As EventArgs) Handles PictureBox地理资知点G2.Click
        If ConnstrUserStr.用户表 Is Nothing Then MsgBox("你未登陆") : Exit Sub
        For Each mychildformr As Form In Me.MdiParent.MdiChildren
            If TypeOf mychildformr Is 知识点 Then mychildformr.Close() : Exit For
        Next

        Dim knowledgepoint As New 知识点
        With knowledgepoint
            .ConnstrUserStr = Me.ConnstrUserStr
            .MdiParent = Me.MdiParent
            ' 地理 G2 keeps the 109 ending.
            .用户试题分类OneselfID = "GZ2002109"
            .Show()
        End With
    End Sub

    '------------------------------ 高三

    Private Sub PictureBox语文资知点G3_Click(sender As Object, e As EventArgs) Handles PictureBox语文资知点G3.Click
        ' G3 handlers follow the same sequence with the prefix GZ2003.
        If ConnstrUserStr.用户表 Is Nothing Then MsgBox("你未登陆") : Exit Sub
        For Each mychildformr As Form In Me.MdiParent.MdiChildren
            If TypeOf mychildformr Is 知识点 Then mychildformr.Close() : Exit For
        Next

        Dim knowledgepoint As New 知识点
        With knowledgepoint
            .ConnstrUserStr = Me.ConnstrUserStr
            .MdiParent = Me.MdiParent
            ' 语文 G3 resolves to GZ2003101, completing the 101 series from G1 to G3.
            .用户试题分类OneselfID = "GZ2003101"
            .Show()
        End With
    End Sub

    Private Sub PictureBox数学资知点G3_Click(sender As Object, e As EventArgs) Handles PictureBox数学资知点G3.Click
        If ConnstrUserStr.用户表 Is Nothing Then MsgBox("你未登陆") : Exit Sub
        For Each mychildformr As Form In Me.MdiParent.MdiChildren
            If TypeOf mychildformr Is 知识点 Then mychildformr.Close() : Exit For
        Next

        Dim knowledgepoint As New 知识点
        With knowledgepoint
            .ConnstrUserStr = Me.ConnstrUserStr
            .MdiParent = Me.MdiParent
            ' 数学 G3 uses GZ2003102.
            .用户试题分类OneselfID = "GZ2003102"
            .Show()
        End With
    End Sub

    Private Sub PictureBox英语资知点G3_Click(sender As Object, e As EventArgs) Handles PictureBox英语资知点G3.Click
        If ConnstrUserStr.用户表 Is Nothing Then MsgBox("你未登陆") : Exit Sub
        For Each mychildformr As Form In Me.MdiParent.MdiChildren
            If TypeOf mychildformr Is 知识点 Then mychildformr.Close() : Exit For
        Next

        Dim knowledgepoint As New 知识点
        With knowledgepoint
            .ConnstrUserStr = Me.ConnstrUserStr
            .MdiParent = Me.MdiParent
            ' 英语 G3 uses GZ2003105.
            .用户试题分类OneselfID = "GZ2003105"
            .Show()
        End With
    End Sub

    Private Sub PictureBox政治资知点G3_Click(sender As Object, e As EventArgs) Handles PictureBox政治资知点G3.Click
        If ConnstrUserStr.用户表 Is Nothing Then MsgBox("你未登陆") : Exit Sub
        For Each mychildformr As Form In Me.MdiParent.MdiChildren
            If TypeOf mychildformr Is 知识点 Then mychildformr.Close() : Exit For
        Next

        Dim knowledgepoint As New 知识点
        With knowledgepoint
            .ConnstrUserStr = Me.ConnstrUserStr
            .MdiParent = Me.MdiParent
            ' 政治 G3 uses GZ2003106.
            .用户试题分类OneselfID = "GZ2003106"
            .Show()
        End With
    End Sub

    Private Sub PictureBox物理资知点G3_Click(sender As Object, e As EventArgs) Handles PictureBox物理资知点G3.Click
        If ConnstrUserStr.用户表 Is Nothing Then MsgBox("你未登陆") : Exit Sub
        For Each mychildformr As Form In Me.MdiParent.MdiChildren
            If TypeOf mychildformr Is 知识点 Then mychildformr.Close() : Exit For
        Next

        Dim knowledgepoint As New 知识点
        With knowledgepoint
            .ConnstrUserStr = Me.ConnstrUserStr
            .MdiParent = Me.MdiParent
            ' 物理 G3 uses GZ2003103.
            .用户试题分类OneselfID = "GZ2003103"
            .Show()
        End With
    End Sub

    Private Sub PictureBox化学资知点G3_Click(sender As Object, e As EventArgs) Handles PictureBox化学资知点G3.Click
        If ConnstrUserStr.用户表 Is Nothing Then MsgBox("你未登陆") : Exit Sub
        For Each mychildformr As Form In Me.MdiParent.MdiChildren
            If TypeOf mychildformr Is 知识点 Then mychildformr.Close() : Exit For
        Next

        Dim knowledgepoint As New 知识点
        With knowledgepoint
            .ConnstrUserStr = Me.ConnstrUserStr
            .MdiParent = Me.MdiParent
            ' 化学 G3 uses GZ2003104.
            .用户试题分类OneselfID = "GZ2003104"
            .Show()
        End With
    End Sub

    Private Sub PictureBox历史资知点G3_Click(sender As Object, e As EventArgs) Handles PictureBox历史资知点G3.Click
        ' The login check works as in every other handler. A user who is not signed in sees the
        ' message and no 知识点 is closed or opened.
        If ConnstrUserStr.用户表 Is Nothing Then MsgBox("你未登陆") : Exit Sub
        For Each mychildformr As Form In Me.MdiParent.MdiChildren
            If TypeOf mychildformr Is 知识点 Then mychildformr.Close() : Exit For
        Next

        Dim knowledgepoint As New 知识点
        With knowledgepoint
            .ConnstrUserStr = Me.ConnstrUserStr
            .MdiParent = Me.MdiParent
            ' The last tile of the file. 历史 G3 uses GZ2003107.
            .用户试题分类OneselfID = "GZ2003107"
            .Show()
        End With
    End Sub
End Class
