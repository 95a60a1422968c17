' Opens a knowledge-point browser for the subject tile that was clicked, and gives the subject
' tiles a hover effect. Each Click handler looks through the windows under this form's MDI parent
' and closes the first EXamUser.知识点 it finds. It then creates a new browser, passes it this form's
' ConnstrUserStr and MdiParent and a fixed category string in 用户试题分类OneselfID, and shows it. The
' handlers differ only in that string, so the tile clicked decides the category. The MouseEnter
' and MouseLeave handlers swap a tile's Image between a subject resource ending in 底 and the plain
' resource, and they keep no state.
Imports ExamSystem.ExamVarites
Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports System.Data.SqlServerCe
Imports Microsoft.Synchronization.Data.SqlServer
Imports Microsoft.Synchronization.Data

Partial Public Class 应用
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Handles binds this method to the tile's Click event. Every Click handler in this class
    ''' repeats the same four steps: close the old browser, create a new one, configure it, and show
    ''' it.
    ''' </summary>
    Private Sub PictureBox物理资知点Gkfx_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox物理资知点Gkfx.Click
        ' The local variable is named GZ2004207 in every handler, whatever ID it receives. Only
        ' the string assigned to 用户试题分类OneselfID selects the category.
        Dim GZ2004207 As EXamUser.知识点

        ' Me.MdiParent must be set before any tile is clicked, or this line throws. MdiChildren
        ' returns an array, so closing a child inside the loop does not disturb the iteration.
        For Each child As Form In Me.MdiParent.MdiChildren
            ' TypeOf matches any 知识点 whatever category it was opened with, so clicking this tile
            ' while another subject's browser is open closes that browser, and a new form with the
            ' ID below opens in its place.
            If TypeOf child Is ExamSystem.EXamUser.知识点 Then
                child.Close()
                ' At most one browser is open, so leaving on the first match is enough; the new
                ' one is created below.
                Exit For
            End If
        Next
        ' A new instance is created on every click instead of reusing the closed one. A modeless
        ' form that has been shown and then closed is disposed, so it cannot be shown again.
        GZ2004207 = New EXamUser.知识点
        With GZ2004207
            ' The connection string is copied from this form, so the browser uses the same
            ' connection settings as the form that opened it.
            .ConnstrUserStr = Me.ConnstrUserStr
            ' Because MdiParent is set before Show, the browser opens inside the parent's client
            ' area as a sibling of this form, not as a separate top-level window.
            .MdiParent = Me.MdiParent
            ' The string is passed as it stands. In this handler it is GZ2004102, and this value
            ' is the only line that changes from one Click handler to the next.
            .用户试题分类OneselfID = "GZ2004102"
            ' Show raises Load, so all three properties are already set if the browser reads them
            ' there. Show is non-modal, so this handler returns while the browser stays open.
            .Show()
        End With
    End Sub

    ''' <summary>
    ''' Same pattern; an open browser is closed and a new one gets this tile's ID.
    ''' </summary>
    Private Sub PictureBox政治资知点Gkfx_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox政治资知点Gkfx.Click
        Dim GZ2004207 As EXamUser.知识点

        ' Close raises FormClosing on the old browser. If that handler cancels, the old browser
        ' stays open and a second one is still created below.
        For Each child As Form In Me.MdiParent.MdiChildren
            If TypeOf child Is ExamSystem.EXamUser.知识点 Then
                child.Close()
                Exit For
            End If
        Next
        ' This runs even when the loop found nothing to close, so the first click opens a browser
        ' in the same way as later clicks.
        GZ2004207 = New EXamUser.知识点
        With GZ2004207
            .ConnstrUserStr = Me.ConnstrUserStr
            .MdiParent = Me.MdiParent
            ' Category for this tile is GZ2004105. The strings of all five handlers bound to Gkfx
            ' tiles begin with GZ20041.
            .用户试题分类OneselfID = "GZ2004105"
            .Show()
        End With
    End Sub

    ''' <summary>
    ''' Same pattern; an already open 知识点 is closed and a new one opens with this ID.
    ''' </summary>
    Private Sub PictureBox英语资知点Gkfx_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox英语资知点Gkfx.Click
        Dim GZ2004207 As EXamUser.知识点

        For Each child As Form In Me.MdiParent.MdiChildren
            If TypeOf child Is ExamSystem.EXamUser.知识点 Then
                child.Close()
                Exit For
            End If
        Next
        GZ2004207 = New EXamUser.知识点
        With GZ2004207
            .ConnstrUserStr = Me.ConnstrUserStr
            .MdiParent = Me.MdiParent
            ' Category for this tile is GZ2004104. A slip in this literal would open a different
            ' category with no error.
            .用户试题分类OneselfID = "GZ2004104"
            .Show()
        End With
    End Sub

    ''' <summary>
    ''' Same pattern; an open browser is closed and a new one gets this tile's ID.
    ''' </summary>
    Private Sub PictureBox数学资知点Gkfx_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox数学资知点Gkfx.Click
        Dim GZ2004207 As EXamUser.知识点

        For Each child As Form In Me.MdiParent.MdiChildren
            If TypeOf child Is ExamSystem.EXamUser.知识点 Then
                child.Close()
                Exit For
            End If
        Next
        GZ2004207 = New EXamUser.知识点
        With GZ2004207
            .ConnstrUserStr = Me.ConnstrUserStr
            .MdiParent = Me.MdiParent
            ' Category for this tile is GZ2004101.
            .用户试题分类OneselfID = "GZ2004101"
            .Show()
        End With
    End Sub

    ''' <summary>
    ''' Same pattern; an already open 知识点 is closed and a new one opens with this ID.
    ''' </summary>
    Private Sub PictureBox语文资知点Gkfx_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox语文资知点Gkfx.Click
        Dim GZ2004207 As EXamUser.知识点

        For Each child As Form In Me.MdiParent.MdiChildren
            If TypeOf child Is ExamSystem.EXamUser.知识点 Then
                child.Close()
                Exit For
            End If
        Next
        GZ2004207 = New EXamUser.知识点
        With GZ2004207
            .ConnstrUserStr = Me.ConnstrUserStr
            .MdiParent = Me.MdiParent
            ' Category for this tile is GZ2004100. The 语文 Gkfx tile has hover handlers further
            ' down as well, and they change only its image.
            .用户试题分类OneselfID = "GZ2004100"
            .Show()
        End With
    End Sub

    ''' <summary>
    ''' The Gkcs handlers follow, with the same close, create, configure and show steps. The strings
    ''' of all nine begin with GZ20042.
    ''' </summary>
    Private Sub PictureBox地理资知点Gkcs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox地理资知点Gkcs.Click
        Dim GZ2004207 As EXamUser.知识点

        ' Me.MdiParent is read again on every click, so the search always uses the parent this
        ' form has at the moment of the click.
        For Each child As Form In Me.MdiParent.MdiChildren
            If TypeOf child Is ExamSystem.EXamUser.知识点 Then
                child.Close()
                Exit For
            End If
        Next
        GZ2004207 = New EXamUser.知识点
        With GZ2004207
            .ConnstrUserStr = Me.ConnstrUserStr
            .MdiParent = Me.MdiParent
            ' Category for the 地理 Gkcs tile is GZ2004206.
            .用户试题分类OneselfID = "GZ2004206"
            .Show()
        End With
    End Sub

    ''' <summary>
    ''' Same pattern; an open browser is closed and a new one gets this tile's ID.
    ''' </summary>
    Private Sub PictureBox生物资知点Gkcs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox生物资知点Gkcs.Click
        Dim GZ2004207 As EXamUser.知识点

        For Each child As Form In Me.MdiParent.MdiChildren
            If TypeOf child Is ExamSystem.EXamUser.知识点 Then
                child.Close()
                Exit For
            End If
        Next
        GZ2004207 = New EXamUser.知识点
        With GZ2004207
            .ConnstrUserStr = Me.ConnstrUserStr
            .MdiParent = Me.MdiParent
            ' Category for this tile is GZ2004205.
            .用户试题分类OneselfID = "GZ2004205"
            .Show()
        End With
    End Sub

    ''' <summary>
    ''' Same pattern; an already open 知识点 is closed and a new one opens with this ID.
    ''' </summary>
    Private Sub PictureBox历史资知点Gkcs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox历史资知点Gkcs.Click
        Dim GZ2004207 As EXamUser.知识点

        For Each child As Form In Me.MdiParent.MdiChildren
            If TypeOf child Is ExamSystem.EXamUser.知识点 Then
                child.Close()
                Exit For
            End If
        Next
        GZ2004207 = New EXamUser.知识点
        With GZ2004207
            .ConnstrUserStr = Me.ConnstrUserStr
            .MdiParent = Me.MdiParent
            ' Category for this tile is GZ2004208.
            .用户试题分类OneselfID = "GZ2004208"
            .Show()
        End With
    End Sub

    ''' <summary>
    ''' Same pattern; an open browser is closed and a new one gets this tile's ID.
    ''' </summary>
    Private Sub PictureBox化学资知点Gkcs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox化学资知点Gkcs.Click
        Dim GZ2004207 As EXamUser.知识点

        For Each child As Form In Me.MdiParent.MdiChildren
            If TypeOf child Is ExamSystem.EXamUser.知识点 Then
                child.Close()
                Exit For
            End If
        Next
        GZ2004207 = New EXamUser.知识点
        With GZ2004207
            .ConnstrUserStr = Me.ConnstrUserStr
            .MdiParent = Me.MdiParent
            ' Category for this tile is GZ2004202.
            .用户试题分类OneselfID = "GZ2004202"
            .Show()
        End With
    End Sub

    ''' <summary>
    ''' This handler has no summary but does the same as its neighbours. It passes GZ2004207, the
    ''' same string used as the local variable's name in every handler.
    ''' </summary>
    Private Sub PictureBox物理资知点Gkcs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox物理资知点Gkcs.Click
        Dim GZ2004207 As EXamUser.知识点

        For Each child As Form In Me.MdiParent.MdiChildren
            If TypeOf child Is ExamSystem.EXamUser.知识点 Then
                child.Close()
                Exit For
            End If
        Next
        GZ2004207 = New EXamUser.知识点
        With GZ2004207
            .ConnstrUserStr = Me.ConnstrUserStr
            .MdiParent = Me.MdiParent
            ' The string value matches the variable name only in this handler. In the others the
            ' name and the value differ.
            .用户试题分类OneselfID = "GZ2004207"
            .Show()
        End With
    End Sub

    ''' <summary>
    ''' Same pattern; an already open 知识点 is closed and a new one opens with this ID.
    ''' </summary>
    Private Sub PictureBox政治资知点Gkcs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox政治资知点Gkcs.Click
        Dim GZ2004207 As EXamUser.知识点

        For Each child As Form In Me.MdiParent.MdiChildren
            If TypeOf child Is ExamSystem.EXamUser.知识点 Then
                child.Close()
                Exit For
            End If
        Next
        GZ2004207 = New EXamUser.知识点
        With GZ2004207
            .ConnstrUserStr = Me.ConnstrUserStr
            .MdiParent = Me.MdiParent
            ' Category for this tile is GZ2004204.
            .用户试题分类OneselfID = "GZ2004204"
            .Show()
        End With
    End Sub

    ''' <summary>
    ''' Same pattern; an open browser is closed and a new one gets this tile's ID.
    ''' </summary>
    Private Sub PictureBox英语资知点Gkcs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox英语资知点Gkcs.Click
        Dim GZ2004207 As EXamUser.知识点

        For Each child As Form In Me.MdiParent.MdiChildren
            If TypeOf child Is ExamSystem.EXamUser.知识点 Then
                child.Close()
                Exit For
            End If
        Next
        GZ2004207 = New EXamUser.知识点
        With GZ2004207
            .ConnstrUserStr = Me.ConnstrUserStr
            .MdiParent = Me.MdiParent
            ' Category for this tile is GZ2004203.
            .用户试题分类OneselfID = "GZ2004203"
            .Show()
        End With
    End Sub

    ''' <summary>
    ''' Same pattern; an already open 知识点 is closed and a new one opens with this ID.
    ''' </summary>
    Private Sub PictureBox数学资知点Gkcs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox数学资知点Gkcs.Click
        Dim GZ2004207 As EXamUser.知识点

        For Each child As Form In Me.MdiParent.MdiChildren
            If TypeOf child Is ExamSystem.EXamUser.知识点 Then
                child.Close()
                Exit For
            End If
        Next
        GZ2004207 = New EXamUser.知识点
        With GZ2004207
            .ConnstrUserStr = Me.ConnstrUserStr
            .MdiParent = Me.MdiParent
            ' Category for this tile is GZ2004201.
            .用户试题分类OneselfID = "GZ2004201"
            .Show()
        End With
    End Sub

    ''' <summary>
    ''' Same pattern; an open browser is closed and a new one gets this tile's ID.
    ''' </summary>
    Private Sub PictureBox语文资知点Gkcs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox语文资知点Gkcs.Click
        Dim GZ2004207 As EXamUser.知识点

        For Each child As Form In Me.MdiParent.MdiChildren
            If TypeOf child Is ExamSystem.EXamUser.知识点 Then
                child.Close()
                Exit For
            End If
        Next
        GZ2004207 = New EXamUser.知识点
        With GZ2004207
            .ConnstrUserStr = Me.ConnstrUserStr
            .MdiParent = Me.MdiParent
            ' Category for this tile is GZ2004200. The 语文 Gkcs tile also has a hover pair further
            ' down.
            .用户试题分类OneselfID = "GZ2004200"
            .Show()
        End With
    End Sub
    ''' <summary>
    ''' The Gksj handlers follow, with the same steps. The strings of all nine begin with GZ20043.
    ''' </summary>
    Private Sub PictureBox地理资知点Gksj_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox地理资知点Gksj.Click
        Dim GZ2004207 As EXamUser.知识点

        ' Only one browser is closed per click, because the loop exits after the first match it
        ' finds.
        For Each child As Form In Me.MdiParent.MdiChildren
            If TypeOf child Is ExamSystem.EXamUser.知识点 Then
                child.Close()
                Exit For
            End If
        Next
        GZ2004207 = New EXamUser.知识点
        With GZ2004207
            .ConnstrUserStr = Me.ConnstrUserStr
            .MdiParent = Me.MdiParent
            ' Category for the 地理 Gksj tile is GZ2004306.
            .用户试题分类OneselfID = "GZ2004306"
            .Show()
        End With
    End Sub

    ''' <summary>
    ''' Same pattern; an open browser is closed and a new one gets this tile's ID.
    ''' </summary>
    Private Sub PictureBox生物资知点Gksj_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox生物资知点Gksj.Click
        Dim GZ2004207 As EXamUser.知识点

        For Each child As Form In Me.MdiParent.MdiChildren
            If TypeOf child Is ExamSystem.EXamUser.知识点 Then
                child.Close()
                Exit For
            End If
        Next
        GZ2004207 = New EXamUser.知识点
        With GZ2004207
            .ConnstrUserStr = Me.ConnstrUserStr
            .MdiParent = Me.MdiParent
            ' Category for this tile is GZ2004305.
            .用户试题分类OneselfID = "GZ2004305"
            .Show()
        End With
    End Sub

    ''' <summary>
    ''' Same pattern; an already open 知识点 is closed and a new one opens with this ID.
    ''' </summary>
    Private Sub PictureBox历史资知点Gksj_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox历史资知点Gksj.Click
        Dim GZ2004207 As EXamUser.知识点

        For Each child As Form In Me.MdiParent.MdiChildren
            If TypeOf child Is ExamSystem.EXamUser.知识点 Then
                child.Close()
                Exit For
            End If
        Next
        GZ2004207 = New EXamUser.知识点
        With GZ2004207
            .ConnstrUserStr = Me.ConnstrUserStr
            .MdiParent = Me.MdiParent
            ' Category for this tile is GZ2004308.
            .用户试题分类OneselfID = "GZ2004308"
            .Show()
        End With
    End Sub

    ''' <summary>
    ''' Same pattern; an open browser is closed and a new one gets this tile's ID.
    ''' </summary>
    Private Sub PictureBox化学资知点Gksj_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox化学资知点Gksj.Click
        Dim GZ2004207 As EXamUser.知识点

        For Each child As Form In Me.MdiParent.MdiChildren
            If TypeOf child Is ExamSystem.EXamUser.知识点 Then
                child.Close()
                Exit For
            End If
        Next
        GZ2004207 = New EXamUser.知识点
        With GZ2004207
            .ConnstrUserStr = Me.ConnstrUserStr
            .MdiParent = Me.MdiParent
            ' Category for this tile is GZ2004302.
            .用户试题分类OneselfID = "GZ2004302"
            .Show()
        End With
    End Sub

    ''' <summary>
    ''' Same pattern; an already open 知识点 is closed and a new one opens with this ID.
    ''' </summary>
    Private Sub PictureBox物理资知点Gksj_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox物理资知点Gksj.Click
        Dim GZ2004207 As EXamUser.知识点

        For Each child As Form In Me.MdiParent.MdiChildren
            If TypeOf child Is ExamSystem.EXamUser.知识点 Then
                child.Close()
                Exit For
            End If
        Next
        GZ2004207 = New EXamUser.知识点
        With GZ2004207
            .ConnstrUserStr = Me.ConnstrUserStr
            .MdiParent = Me.MdiParent
            ' Category for this tile is GZ2004307.
            .用户试题分类OneselfID = "GZ2004307"
            .Show()
        End With
    End Sub

    ''' <summary>
    ''' Same pattern; an open browser is closed and a new one gets this tile's ID.
    ''' </summary>
    Private Sub PictureBox政治资知点Gksj_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox政治资知点Gksj.Click
        Dim GZ2004207 As EXamUser.知识点

        For Each child As Form In Me.MdiParent.MdiChildren
            If TypeOf child Is ExamSystem.EXamUser.知识点 Then
                child.Close()
                Exit For
            End If
        Next
        GZ2004207 = New EXamUser.知识点
        With GZ2004207
            .ConnstrUserStr = Me.ConnstrUserStr
            .MdiParent = Me.MdiParent
            ' Category for this tile is GZ2004304.
            .用户试题分类OneselfID = "GZ2004304"
            .Show()
        End With
    End Sub

    ''' <summary>
    ''' Same pattern; an already open 知识点 is closed and a new one opens with this ID.
    ''' </summary>
    Private Sub PictureBox英语资知点Gksj_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox英语资知点Gksj.Click
        Dim GZ2004207 As EXamUser.知识点

        For Each child As Form In Me.MdiParent.MdiChildren
            If TypeOf child Is ExamSystem.EXamUser.知识点 Then
                child.Close()
                Exit For
            End If
        Next
        GZ2004207 = New EXamUser.知识点
        With GZ2004207
            .ConnstrUserStr = Me.ConnstrUserStr
            .MdiParent = Me.MdiParent
            ' Category for this tile is GZ2004303.
            .用户试题分类OneselfID = "GZ2004303"
            .Show()
        End With
    End Sub

    ''' <summary>
    ''' Same pattern; an open browser is closed and a new one gets this tile's ID.
    ''' </summary>
    Private Sub PictureBox数学资知点Gksj_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox数学资知点Gksj.Click
        Dim GZ2004207 As EXamUser.知识点

        For Each child As Form In Me.MdiParent.MdiChildren
            If TypeOf child Is ExamSystem.EXamUser.知识点 Then
                child.Close()
                Exit For
            End If
        Next
        GZ2004207 = New EXamUser.知识点
        With GZ2004207
            .ConnstrUserStr = Me.ConnstrUserStr
            .MdiParent = Me.MdiParent
            ' Category for this tile is GZ2004301.
            .用户试题分类OneselfID = "GZ2004301"
            .Show()
        End With
    End Sub

    ''' <summary>
    ''' Same pattern; an open browser is closed and a new one gets this tile's ID.
    ''' </summary>
    Private Sub PictureBox语文资知点Gksj_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox语文资知点Gksj.Click
        Dim GZ2004207 As EXamUser.知识点

        For Each child As Form In Me.MdiParent.MdiChildren
            If TypeOf child Is ExamSystem.EXamUser.知识点 Then
                child.Close()
                Exit For
            End If
        Next
        GZ2004207 = New EXamUser.知识点
        With GZ2004207
            .ConnstrUserStr = Me.ConnstrUserStr
            .MdiParent = Me.MdiParent
            ' Category for this tile is GZ2004300. The 语文 Gksj tile also has a hover pair further
            ' down.
            .用户试题分类OneselfID = "GZ2004300"
            .Show()
        End With
    End Sub


    ''' <summary>
    ''' The hover pairs start here. MouseEnter shows the 底 variant and MouseLeave puts back the
    ''' plain image, so a tile looks highlighted only while the pointer is over it.
    ''' </summary>
    Private Sub PictureBox语文资知点x1_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox语文资知点x1.MouseEnter
        ' The control is named directly instead of using sender. Each handler is therefore tied to
        ' one tile, and a new tile needs its own pair of handlers.
        Me.PictureBox语文资知点x1.Image = My.Resources.语文底
    End Sub

    Private Sub PictureBox语文资知点x1_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox语文资知点x1.MouseLeave
        ' This sets 语文 on leave, so after the first hover the tile shows 语文 whatever image it
        ' started with.
        Me.PictureBox语文资知点x1.Image = My.Resources.语文
    End Sub

    ''' <summary>
    ''' Tile x2 uses the same resource pair as x1, so all 语文 tiles share one highlighted look.
    ''' </summary>
    Private Sub PictureBox语文资知点x2_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox语文资知点x2.MouseEnter
        Me.PictureBox语文资知点x2.Image = My.Resources.语文底
    End Sub

    Private Sub PictureBox语文资知点x2_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox语文资知点x2.MouseLeave
        Me.PictureBox语文资知点x2.Image = My.Resources.语文
    End Sub

    ''' <summary>
    ''' The x3 pair works the same way, with only the control changed.
    ''' </summary>
    Private Sub PictureBox语文资知点x3_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox语文资知点x3.MouseEnter
        Me.PictureBox语文资知点x3.Image = My.Resources.语文底
    End Sub

    Private Sub PictureBox语文资知点x3_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox语文资知点x3.MouseLeave
        Me.PictureBox语文资知点x3.Image = My.Resources.语文
    End Sub

    ''' <summary>
    ''' The x4 pair works the same way, with only the control changed.
    ''' </summary>
    Private Sub PictureBox语文资知点x4_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox语文资知点x4.MouseEnter
        Me.PictureBox语文资知点x4.Image = My.Resources.语文底
    End Sub

    Private Sub PictureBox语文资知点x4_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox语文资知点x4.MouseLeave
        Me.PictureBox语文资知点x4.Image = My.Resources.语文
    End Sub

    ''' <summary>
    ''' The x5 pair works the same way, with only the control changed.
    ''' </summary>
    Private Sub PictureBox语文资知点x5_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox语文资知点x5.MouseEnter
        Me.PictureBox语文资知点x5.Image = My.Resources.语文底
    End Sub

    Private Sub PictureBox语文资知点x5_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox语文资知点x5.MouseLeave
        Me.PictureBox语文资知点x5.Image = My.Resources.语文
    End Sub

    ''' <summary>
    ''' The x6 pair works the same way, with only the control changed.
    ''' </summary>
    Private Sub PictureBox语文资知点x6_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox语文资知点x6.MouseEnter
        Me.PictureBox语文资知点x6.Image = My.Resources.语文底
    End Sub

    Private Sub PictureBox语文资知点x6_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox语文资知点x6.MouseLeave
        Me.PictureBox语文资知点x6.Image = My.Resources.语文
    End Sub

    ''' <summary>
    ''' The c1, c2 and c3 tiles get the same swap as the x tiles, with the same 语文底 and 语文
    ''' resources.
    ''' </summary>
    Private Sub PictureBox语文资知点c1_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox语文资知点c1.MouseEnter
        Me.PictureBox语文资知点c1.Image = My.Resources.语文底
    End Sub

    Private Sub PictureBox语文资知点c1_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox语文资知点c1.MouseLeave
        Me.PictureBox语文资知点c1.Image = My.Resources.语文
    End Sub

    Private Sub PictureBox语文资知点c2_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox语文资知点c2.MouseEnter
        Me.PictureBox语文资知点c2.Image = My.Resources.语文底
    End Sub

    Private Sub PictureBox语文资知点c2_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox语文资知点c2.MouseLeave
        Me.PictureBox语文资知点c2.Image = My.Resources.语文
    End Sub

    Private Sub PictureBox语文资知点c3_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox语文资知点c3.MouseEnter
        Me.PictureBox语文资知点c3.Image = My.Resources.语文底
    End Sub

    Private Sub PictureBox语文资知点c3_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox语文资知点c3.MouseLeave
        Me.PictureBox语文资知点c3.Image = My.Resources.语文
    End Sub

    ''' <summary>
    ''' The zkfx, zkcs and zksj tiles get the same swap. Only the control that receives the image
    ''' changes.
    ''' </summary>
    Private Sub PictureBox语文资知点zkfx_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox语文资知点zkfx.MouseEnter
        Me.PictureBox语文资知点zkfx.Image = My.Resources.语文底
    End Sub

    Private Sub PictureBox语文资知点zkfx_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox语文资知点zkfx.MouseLeave
        Me.PictureBox语文资知点zkfx.Image = My.Resources.语文
    End Sub

    Private Sub PictureBox语文资知点zkcs_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox语文资知点zkcs.MouseEnter
        Me.PictureBox语文资知点zkcs.Image = My.Resources.语文底
    End Sub

    Private Sub PictureBox语文资知点zkcs_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox语文资知点zkcs.MouseLeave
        Me.PictureBox语文资知点zkcs.Image = My.Resources.语文
    End Sub

    Private Sub PictureBox语文资知点zksj_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox语文资知点zksj.MouseEnter
        Me.PictureBox语文资知点zksj.Image = My.Resources.语文底
    End Sub

    Private Sub PictureBox语文资知点zksj_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox语文资知点zksj.MouseLeave
        Me.PictureBox语文资知点zksj.Image = My.Resources.语文
    End Sub

    ''' <summary>
    ''' VB names are case-insensitive and Handles binds to the control by name, so this method named
    ''' g1 serves PictureBox语文资知点G1.
    ''' </summary>
    Private Sub PictureBox语文资知点g1_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox语文资知点G1.MouseEnter
        Me.PictureBox语文资知点G1.Image = My.Resources.语文底
    End Sub

    Private Sub PictureBox语文资知点g1_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox语文资知点G1.MouseLeave
        Me.PictureBox语文资知点G1.Image = My.Resources.语文
    End Sub

    ''' <summary>
    ''' Here too the handler name uses g2 and Handles names G2. They refer to the same control.
    ''' </summary>
    Private Sub PictureBox语文资知点g2_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox语文资知点G2.MouseEnter
        Me.PictureBox语文资知点G2.Image = My.Resources.语文底
    End Sub

    Private Sub PictureBox语文资知点g2_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox语文资知点G2.MouseLeave
        Me.PictureBox语文资知点G2.Image = My.Resources.语文
    End Sub

    Private Sub PictureBox语文资知点g3_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox语文资知点G3.MouseEnter
        Me.PictureBox语文资知点G3.Image = My.Resources.语文底
    End Sub

    Private Sub PictureBox语文资知点g3_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox语文资知点G3.MouseLeave
        Me.PictureBox语文资知点G3.Image = My.Resources.语文
    End Sub

    ''' <summary>
    ''' This tile also has the Click handler above that opens GZ2004100. The events run separately,
    ''' so hovering only changes the image and clicking only opens the browser.
    ''' </summary>
    Private Sub PictureBox语文资知点Gkfx_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox语文资知点Gkfx.MouseEnter
        Me.PictureBox语文资知点Gkfx.Image = My.Resources.语文底
    End Sub

    ''' <summary>
    ''' After a click has opened the browser, moving the pointer off the tile still puts back the
    ''' plain image.
    ''' </summary>
    Private Sub PictureBox语文资知点Gkfx_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox语文资知点Gkfx.MouseLeave
        Me.PictureBox语文资知点Gkfx.Image = My.Resources.语文
    End Sub

    ''' <summary>
    ''' This tile's Click handler above opens GZ2004200. This pair changes only its image.
    ''' </summary>
    Private Sub PictureBox语文资知点Gkcs_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox语文资知点Gkcs.MouseEnter
        Me.PictureBox语文资知点Gkcs.Image = My.Resources.语文底
    End Sub

    Private Sub PictureBox语文资知点Gkcs_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox语文资知点Gkcs.MouseLeave
        Me.PictureBox语文资知点Gkcs.Image = My.Resources.语文
    End Sub

    ''' <summary>
    ''' This tile's Click handler above opens GZ2004300. This pair changes only its image.
    ''' </summary>
    Private Sub PictureBox语文资知点Gksj_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox语文资知点Gksj.MouseEnter
        Me.PictureBox语文资知点Gksj.Image = My.Resources.语文底
    End Sub

    Private Sub PictureBox语文资知点Gksj_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox语文资知点Gksj.MouseLeave
        Me.PictureBox语文资知点Gksj.Image = My.Resources.语文
    End Sub

    ''' <summary>
    ''' The 数学 tiles use their own resources, 数学底 and 数学. Giving one of them the 语文 pair would show
    ''' the other subject's image on hover.
    ''' </summary>
    Private Sub PictureBox数学资知点x1_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox数学资知点x1.MouseEnter
        Me.PictureBox数学资知点x1.Image = My.Resources.数学底
    End Sub

    Private Sub PictureBox数学资知点x1_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox数学资知点x1.MouseLeave
        Me.PictureBox数学资知点x1.Image = My.Resources.数学
    End Sub

    ''' <summary>
    ''' The x2 pair works the same way for 数学, with only the control changed.
    ''' </summary>
    Private Sub PictureBox数学资知点x2_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox数学资知点x2.MouseEnter
        Me.PictureBox数学资知点x2.Image = My.Resources.数学底
    End Sub

    Private Sub PictureBox数学资知点x2_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox数学资知点x2.MouseLeave
        Me.PictureBox数学资知点x2.Image = My.Resources.数学
    End Sub

    ''' <summary>
    ''' The x3 pair works the same way for 数学, with only the control changed.
    ''' </summary>
    Private Sub PictureBox数学资知点x3_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox数学资知点x3.MouseEnter
        Me.PictureBox数学资知点x3.Image = My.Resources.数学底
    End Sub

    Private Sub PictureBox数学资知点x3_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox数学资知点x3.MouseLeave
        Me.PictureBox数学资知点x3.Image = My.Resources.数学
    End Sub

    ''' <summary>
    ''' The x4 pair works the same way for 数学, with only the control changed.
    ''' </summary>
    Private Sub PictureBox数学资知点x4_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox数学资知点x4.MouseEnter
        Me.PictureBox数学资知点x4.Image = My.Resources.数学底
    End Sub

    Private Sub PictureBox数学资知点x4_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox数学资知点x4.MouseLeave
        ' This sets 数学 on leave, matching the Enter handler above, so the tile returns to its
        ' plain image.
        Me.PictureBox数学资知点x4.Image = My.Resources.数学
    End Sub

End Class
