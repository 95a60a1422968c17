' Holds the click handlers of 应用 that each open an EXamUser.知识点 browser for one fixed question
' category. Every handler takes the same path. It scans the sibling windows under this form's MDI
' parent and closes the first 知识点 it finds. It then creates a new browser, gives it this form's
' ConnstrUserStr and the same MDI parent, sets 用户试题分类OneselfID to a literal category ID and shows
' it. The MDI parent's child list is the shared state that keeps one browser open across all
' entries, so this form must itself be an MDI child before any picture box is clicked.
Partial Public Class 应用
    Inherits Form


    ''' <summary>
    ''' Opens the knowledge-point browser for the category in 用户试题分类OneselfID, closing any one
    ''' already open first. This entry and the 地理 G3 entry refuse to open anything until a user is
    ''' logged in. The other entries skip that check.
    ''' </summary>
    Private Sub PictureBox生物资知点G3_Click(sender As Object, e As EventArgs) Handles PictureBox生物资知点G3.Click
        ' This is checked first, so a logged-out click neither closes an existing browser nor
        ' creates a new one.
        If ConnstrUserStr.用户表 Is Nothing Then
            MsgBox("你未登陆")
            Exit Sub
        End If
        For Each mdi As Form In MdiParent.MdiChildren
            ' The match is by type only, not by category. At most one 知识点 window is kept open. If
            ' one exists, it is closed, whatever 用户试题分类OneselfID it was opened with, and a new
            ' one opens below with the category of this click.
            If TypeOf mdi Is EXamUser.知识点 Then
                ' Close can be cancelled by a FormClosing handler on that window, and this handler
                ' does not check the result. In that case the old browser stays open and a second
                ' one still opens below.
                mdi.Close()
                ' Leaving here ends only the loop; the new browser is created below.
                Exit For
            End If
        Next

        ' This is always reached after the loop; any 知识点 window found there has been closed.
        With New EXamUser.知识点
            ' The browser gets the value of this form's ConnstrUserStr, the same member whose 用户表
            ' was tested above.
            .ConnstrUserStr = ConnstrUserStr
            ' Setting MdiParent puts the browser into MdiParent.MdiChildren, which is what lets
            ' the next click's loop find and close it. Without it the browser would be a top-level
            ' window that the type check never sees.
            .MdiParent = MdiParent
            ' The category is a fixed literal and nothing derives it from the section or subject,
            ' so changing what this entry opens means editing this string.
            .用户试题分类OneselfID = "GZ2003108"

            ' Show is non-modal, so the handler returns at once. The three properties are assigned
            ' before it, so they are already in place when the form first loads.
            .Show()
        End With
    End Sub

    ''' <summary>
    ''' Same flow as the 生物 G3 entry, including the login check; only the category literal differs.
    ''' </summary>
    Private Sub PictureBox地理资知点G3_Click(sender As Object, e As EventArgs) Handles PictureBox地理资知点G3.Click
        ' This tests the same 用户表 member as the 生物 G3 entry, so both G3 entries become usable at
        ' the same moment.
        If ConnstrUserStr.用户表 Is Nothing Then
            MsgBox("你未登陆")
            Exit Sub
        End If
        ' If MdiParent is Nothing, reading MdiChildren here throws before any window is closed or
        ' opened.
        For Each mdi As Form In MdiParent.MdiChildren
            If TypeOf mdi Is EXamUser.知识点 Then
                mdi.Close()
                ' Only the first 知识点 in MdiChildren order is closed. If two are already open, one
                ' of them survives and a third joins it.
                Exit For
            End If
        Next

        With New EXamUser.知识点
            .ConnstrUserStr = ConnstrUserStr
            .MdiParent = MdiParent
            ' Example: with a CX1010101 browser open, a click here closes it and opens a new one
            ' whose 用户试题分类OneselfID is GZ2003109.
            .用户试题分类OneselfID = "GZ2003109"

            .Show()
        End With
    End Sub

    ''' <summary>
    ''' The zkfx entries open a browser even while ConnstrUserStr.用户表 is Nothing, and they still
    ''' pass ConnstrUserStr to it.
    ''' </summary>
    Private Sub PictureBox地理资知点zkfx_Click(sender As Object, e As EventArgs) Handles PictureBox地理资知点zkfx.Click
        ' If the MDI parent has no children, or none of type 知识点, the loop finishes without
        ' closing anything and a browser opens below.
        For Each mdi As Form In MdiParent.MdiChildren
            If TypeOf mdi Is EXamUser.知识点 Then
                mdi.Close()
                Exit For
            End If
        Next

        With New EXamUser.知识点
            .ConnstrUserStr = ConnstrUserStr
            .MdiParent = MdiParent
            ' Example: clicking this twice closes the first CX1010107 browser and opens a fresh
            ' one with the same ID, instead of reusing the open window.
            .用户试题分类OneselfID = "CX1010107"

            .Show()
        End With
    End Sub

    ''' <summary>
    ''' Same close-then-open sequence as the entry above; only the category literal differs.
    ''' </summary>
    Private Sub PictureBox生物资知点zkfx_Click(sender As Object, e As EventArgs) Handles PictureBox生物资知点zkfx.Click
        For Each mdi As Form In MdiParent.MdiChildren
            If TypeOf mdi Is EXamUser.知识点 Then
                mdi.Close()
                Exit For
            End If
        Next

        ' A new instance is made on every click, so no state in the closed browser carries over to
        ' this one.
        With New EXamUser.知识点
            .ConnstrUserStr = ConnstrUserStr
            .MdiParent = MdiParent
            .用户试题分类OneselfID = "CX1010106"

            .Show()
        End With
    End Sub

    ''' <summary>
    ''' The loop matches by type, so this entry also closes a browser opened by any G3, zkcs, zksj
    ''' or Gkfx entry.
    ''' </summary>
    Private Sub PictureBox历史资知点zkfx_Click(sender As Object, e As EventArgs) Handles PictureBox历史资知点zkfx.Click
        For Each mdi As Form In MdiParent.MdiChildren
            If TypeOf mdi Is EXamUser.知识点 Then
                mdi.Close()
                Exit For
            End If
        Next

        ' The With block holds the new browser only for the assignments and Show, and no field
        ' keeps a reference to it. Later clicks find it only through MdiParent.MdiChildren.
        With New EXamUser.知识点
            .ConnstrUserStr = ConnstrUserStr
            .MdiParent = MdiParent
            .用户试题分类OneselfID = "CX1010108"

            .Show()
        End With
    End Sub

    ''' <summary>
    ''' Example: with a GZ2004103 browser open, a click here closes it and opens CX1010103. Clicking
    ''' that Gkfx entry again swaps back.
    ''' </summary>
    Private Sub PictureBox化学资知点zkfx_Click(sender As Object, e As EventArgs) Handles PictureBox化学资知点zkfx.Click
        For Each mdi As Form In MdiParent.MdiChildren
            If TypeOf mdi Is EXamUser.知识点 Then
                mdi.Close()
                Exit For
            End If
        Next

        ' The browser is created only after the loop. If the order were reversed, the loop would
        ' find and close the window it had just created.
        With New EXamUser.知识点
            .ConnstrUserStr = ConnstrUserStr
            .MdiParent = MdiParent
            .用户试题分类OneselfID = "CX1010103"

            .Show()
        End With
    End Sub

    Private Sub PictureBox物理资知点zkfx_Click(sender As Object, e As EventArgs) Handles PictureBox物理资知点zkfx.Click
        For Each mdi As Form In MdiParent.MdiChildren
            If TypeOf mdi Is EXamUser.知识点 Then
                mdi.Close()
                Exit For
            End If
        Next

        With New EXamUser.知识点
            .ConnstrUserStr = ConnstrUserStr
            .MdiParent = MdiParent
            ' Example: with no browser open, the loop closes nothing and the new window shows
            ' category CX1010102.
            .用户试题分类OneselfID = "CX1010102"

            .Show()
        End With
    End Sub

    ''' <summary>
    ''' The old browser is closed before the new one is built, so if building the new one throws, no
    ''' browser is left open.
    ''' </summary>
    Private Sub PictureBox政治资知点zkfx_Click(sender As Object, e As EventArgs) Handles PictureBox政治资知点zkfx.Click
        For Each mdi As Form In MdiParent.MdiChildren
            If TypeOf mdi Is EXamUser.知识点 Then
                mdi.Close()
                Exit For
            End If
        Next

        With New EXamUser.知识点
            .ConnstrUserStr = ConnstrUserStr
            .MdiParent = MdiParent
            .用户试题分类OneselfID = "CX1010105"

            .Show()
        End With
    End Sub

    ''' <summary>
    ''' Example: with the 英语 zkcs browser (CX1010204) open, a click here closes it and opens
    ''' CX1010104.
    ''' </summary>
    Private Sub PictureBox英语资知点zkfx_Click(sender As Object, e As EventArgs) Handles PictureBox英语资知点zkfx.Click
        For Each mdi As Form In MdiParent.MdiChildren
            If TypeOf mdi Is EXamUser.知识点 Then
                mdi.Close()
                Exit For
            End If
        Next

        With New EXamUser.知识点
            .ConnstrUserStr = ConnstrUserStr
            .MdiParent = MdiParent
            .用户试题分类OneselfID = "CX1010104"

            .Show()
        End With
    End Sub

    ''' <summary>
    ''' Because Exit For follows Close, the loop never goes on over the child list once a window has
    ''' been closed.
    ''' </summary>
    Private Sub PictureBox数学资知点zkfx_Click(sender As Object, e As EventArgs) Handles PictureBox数学资知点zkfx.Click
        For Each mdi As Form In MdiParent.MdiChildren
            If TypeOf mdi Is EXamUser.知识点 Then
                mdi.Close()
                Exit For
            End If
        Next

        With New EXamUser.知识点
            .ConnstrUserStr = ConnstrUserStr
            .MdiParent = MdiParent
            .用户试题分类OneselfID = "CX1010101"

            .Show()
        End With
    End Sub

    ''' <summary>
    ''' Last zkfx entry. Each handler has its own copy of these steps, so a change to the
    ''' single-window rule must be made in every handler separately.
    ''' </summary>
    Private Sub PictureBox语文资知点zkfx_Click(sender As Object, e As EventArgs) Handles PictureBox语文资知点zkfx.Click
        For Each mdi As Form In MdiParent.MdiChildren
            If TypeOf mdi Is EXamUser.知识点 Then
                mdi.Close()
                Exit For
            End If
        Next

        With New EXamUser.知识点
            .ConnstrUserStr = ConnstrUserStr
            .MdiParent = MdiParent
            .用户试题分类OneselfID = "CX1010100"

            .Show()
        End With
    End Sub
    ''' <summary>
    ''' The zkcs entries repeat the zkfx pattern with their own category IDs. Because of the
    ''' single-window rule, switching between subjects here closes whatever browser is already open
    ''' and opens one for the new subject.
    ''' </summary>
    Private Sub PictureBox地理资知点zkcs_Click(sender As Object, e As EventArgs) Handles PictureBox地理资知点zkcs.Click
        ' The loop also closes a browser this same entry opened with the same ID, so repeated
        ' clicks always rebuild the window.
        For Each mdi As Form In MdiParent.MdiChildren
            If TypeOf mdi Is EXamUser.知识点 Then
                mdi.Close()
                Exit For
            End If
        Next

        With New EXamUser.知识点
            .ConnstrUserStr = ConnstrUserStr
            .MdiParent = MdiParent
            ' Example: switching from 地理 zkfx (CX1010107) to here closes that browser and opens
            ' one with CX1010208.
            .用户试题分类OneselfID = "CX1010208"

            .Show()
        End With
    End Sub

    ''' <summary>
    ''' Same steps as the entry above, with its own literal.
    ''' </summary>
    Private Sub PictureBox生物资知点zkcs_Click(sender As Object, e As EventArgs) Handles PictureBox生物资知点zkcs.Click
        For Each mdi As Form In MdiParent.MdiChildren
            If TypeOf mdi Is EXamUser.知识点 Then
                mdi.Close()
                Exit For
            End If
        Next

        With New EXamUser.知识点
            .ConnstrUserStr = ConnstrUserStr
            .MdiParent = MdiParent
            .用户试题分类OneselfID = "CX1010207"

            .Show()
        End With
    End Sub

    ''' <summary>
    ''' Opening here replaces any 知识点 browser, whichever entry or section opened it.
    ''' </summary>
    Private Sub PictureBox历史资知点zkcs_Click(sender As Object, e As EventArgs) Handles PictureBox历史资知点zkcs.Click
        For Each mdi As Form In MdiParent.MdiChildren
            If TypeOf mdi Is EXamUser.知识点 Then
                mdi.Close()
                Exit For
            End If
        Next

        With New EXamUser.知识点
            .ConnstrUserStr = ConnstrUserStr
            .MdiParent = MdiParent
            .用户试题分类OneselfID = "CX1010206"

            .Show()
        End With
    End Sub

    Private Sub PictureBox化学资知点zkcs_Click(sender As Object, e As EventArgs) Handles PictureBox化学资知点zkcs.Click
        For Each mdi As Form In MdiParent.MdiChildren
            If TypeOf mdi Is EXamUser.知识点 Then
                mdi.Close()
                Exit For
            End If
        Next

        With New EXamUser.知识点
            .ConnstrUserStr = ConnstrUserStr
            .MdiParent = MdiParent
            .用户试题分类OneselfID = "CX1010203"

            .Show()
        End With
    End Sub

    ''' <summary>
    ''' No login check; the browser opens with whatever ConnstrUserStr currently holds.
    ''' </summary>
    Private Sub PictureBox物理资知点zkcs_Click(sender As Object, e As EventArgs) Handles PictureBox物理资知点zkcs.Click
        For Each mdi As Form In MdiParent.MdiChildren
            If TypeOf mdi Is EXamUser.知识点 Then
                mdi.Close()
                Exit For
            End If
        Next

        With New EXamUser.知识点
            .ConnstrUserStr = ConnstrUserStr
            .MdiParent = MdiParent
            .用户试题分类OneselfID = "CX1010202"

            .Show()
        End With
    End Sub

    Private Sub PictureBox政治资知点zkcs_Click(sender As Object, e As EventArgs) Handles PictureBox政治资知点zkcs.Click
        For Each mdi As Form In MdiParent.MdiChildren
            If TypeOf mdi Is EXamUser.知识点 Then
                mdi.Close()
                Exit For
            End If
        Next

        With New EXamUser.知识点
            .ConnstrUserStr = ConnstrUserStr
            .MdiParent = MdiParent
            .用户试题分类OneselfID = "CX1010205"

            .Show()
        End With
    End Sub

    ''' <summary>
    ''' Same close-then-open sequence; only the literal set below differs.
    ''' </summary>
    Private Sub PictureBox英语资知点zkcs_Click(sender As Object, e As EventArgs) Handles PictureBox英语资知点zkcs.Click
        For Each mdi As Form In MdiParent.MdiChildren
            If TypeOf mdi Is EXamUser.知识点 Then
                mdi.Close()
                Exit For
            End If
        Next

        With New EXamUser.知识点
            .ConnstrUserStr = ConnstrUserStr
            .MdiParent = MdiParent
            .用户试题分类OneselfID = "CX1010204"

            .Show()
        End With
    End Sub

    Private Sub PictureBox数学资知点zkcs_Click(sender As Object, e As EventArgs) Handles PictureBox数学资知点zkcs.Click
        For Each mdi As Form In MdiParent.MdiChildren
            If TypeOf mdi Is EXamUser.知识点 Then
                mdi.Close()
                Exit For
            End If

        Next

        With New EXamUser.知识点
            .ConnstrUserStr = ConnstrUserStr
            .MdiParent = MdiParent
            .用户试题分类OneselfID = "CX1010201"

            .Show()
        End With
    End Sub

    ''' <summary>
    ''' Last zkcs entry. It keeps the same order: close first, then create, assign and show.
    ''' </summary>
    Private Sub PictureBox语文资知点zkcs_Click(sender As Object, e As EventArgs) Handles PictureBox语文资知点zkcs.Click
        For Each mdi As Form In MdiParent.MdiChildren
            If TypeOf mdi Is EXamUser.知识点 Then
                mdi.Close()
                Exit For
            End If
        Next

        With New EXamUser.知识点
            .ConnstrUserStr = ConnstrUserStr
            .MdiParent = MdiParent
            .用户试题分类OneselfID = "CX1010200"

            .Show()
        End With
    End Sub
    ''' <summary>
    ''' The zksj entries repeat the same steps without a login check, with literals beginning
    ''' CX10103.
    ''' </summary>
    Private Sub PictureBox地理资知点zksj_Click(sender As Object, e As EventArgs) Handles PictureBox地理资知点zksj.Click
        For Each mdi As Form In MdiParent.MdiChildren
            If TypeOf mdi Is EXamUser.知识点 Then
                mdi.Close()
                Exit For
            End If
        Next

        With New EXamUser.知识点
            .ConnstrUserStr = ConnstrUserStr
            .MdiParent = MdiParent
            ' Example: with a 地理 zkcs browser (CX1010208) open, a click here closes it and opens
            ' one with CX1010307.
            .用户试题分类OneselfID = "CX1010307"

            .Show()
        End With
    End Sub

    Private Sub PictureBox生物资知点zksj_Click(sender As Object, e As EventArgs) Handles PictureBox生物资知点zksj.Click
        For Each mdi As Form In MdiParent.MdiChildren
            If TypeOf mdi Is EXamUser.知识点 Then
                mdi.Close()
                Exit For
            End If
        Next

        With New EXamUser.知识点
            .ConnstrUserStr = ConnstrUserStr
            .MdiParent = MdiParent
            .用户试题分类OneselfID = "CX1010306"

            .Show()
        End With
    End Sub

    ''' <summary>
    ''' Same pattern; the one browser open after this click carries CX1010308.
    ''' </summary>
    Private Sub PictureBox历史资知点zksj_Click(sender As Object, e As EventArgs) Handles PictureBox历史资知点zksj.Click
        For Each mdi As Form In MdiParent.MdiChildren
            If TypeOf mdi Is EXamUser.知识点 Then
                mdi.Close()
                Exit For
            End If
        Next

        With New EXamUser.知识点
            .ConnstrUserStr = ConnstrUserStr
            .MdiParent = MdiParent
            .用户试题分类OneselfID = "CX1010308"

            .Show()
        End With
    End Sub

    Private Sub PictureBox化学资知点zksj_Click(sender As Object, e As EventArgs) Handles PictureBox化学资知点zksj.Click
        For Each mdi As Form In MdiParent.MdiChildren
            If TypeOf mdi Is EXamUser.知识点 Then
                mdi.Close()
                Exit For
            End If
        Next

        With New EXamUser.知识点
            .ConnstrUserStr = ConnstrUserStr
            .MdiParent = MdiParent
            .用户试题分类OneselfID = "CX1010303"

            .Show()
        End With
    End Sub

    ''' <summary>
    ''' If this form has been detached from its MDI parent, the loop line throws, as in every other
    ''' entry.
    ''' </summary>
    Private Sub PictureBox物理资知点zksj_Click(sender As Object, e As EventArgs) Handles PictureBox物理资知点zksj.Click
        For Each mdi As Form In MdiParent.MdiChildren
            If TypeOf mdi Is EXamUser.知识点 Then
                mdi.Close()
                Exit For
            End If
        Next

        With New EXamUser.知识点
            .ConnstrUserStr = ConnstrUserStr
            .MdiParent = MdiParent
            .用户试题分类OneselfID = "CX1010302"

            .Show()
        End With
    End Sub

    Private Sub PictureBox政治资知点zksj_Click(sender As Object, e As EventArgs) Handles PictureBox政治资知点zksj.Click
        For Each mdi As Form In MdiParent.MdiChildren
            If TypeOf mdi Is EXamUser.知识点 Then
                mdi.Close()
                Exit For
            End If
        Next

        With New EXamUser.知识点
            .ConnstrUserStr = ConnstrUserStr
            .MdiParent = MdiParent
            .用户试题分类OneselfID = "CX1010305"

            .Show()
        End With
    End Sub

    ''' <summary>
    ''' Same close-then-open steps; only the literal differs.
    ''' </summary>
    Private Sub PictureBox英语资知点zksj_Click(sender As Object, e As EventArgs) Handles PictureBox英语资知点zksj.Click
        For Each mdi As Form In MdiParent.MdiChildren
            If TypeOf mdi Is EXamUser.知识点 Then
                mdi.Close()
                Exit For
            End If
        Next

        With New EXamUser.知识点
            .ConnstrUserStr = ConnstrUserStr
            .MdiParent = MdiParent
            .用户试题分类OneselfID = "CX1010304"

            .Show()
        End With
    End Sub

    Private Sub PictureBox数学资知点zksj_Click(sender As Object, e As EventArgs) Handles PictureBox数学资知点zksj.Click
        For Each mdi As Form In MdiParent.MdiChildren
            If TypeOf mdi Is EXamUser.知识点 Then
                mdi.Close()
                Exit For
            End If
        Next

        With New EXamUser.知识点
            .ConnstrUserStr = ConnstrUserStr
            .MdiParent = MdiParent
            .用户试题分类OneselfID = "CX1010301"

            .Show()
        End With
    End Sub

    ''' <summary>
    ''' Last zksj entry; it follows the same steps as the others.
    ''' </summary>
    Private Sub PictureBox语文资知点zksj_Click(sender As Object, e As EventArgs) Handles PictureBox语文资知点zksj.Click
        For Each mdi As Form In MdiParent.MdiChildren
            If TypeOf mdi Is EXamUser.知识点 Then
                mdi.Close()
                Exit For
            End If
        Next

        With New EXamUser.知识点
            .ConnstrUserStr = ConnstrUserStr
            .MdiParent = MdiParent
            .用户试题分类OneselfID = "CX1010300"

            .Show()
        End With
    End Sub
    ''' <summary>
    ''' The Gkfx entries use the same steps and, unlike the two G3 entries, run without a login
    ''' check.
    ''' </summary>
    Private Sub PictureBox地理资知点Gkfx_Click(sender As Object, e As EventArgs) Handles PictureBox地理资知点Gkfx.Click
        For Each mdi As Form In MdiParent.MdiChildren
            If TypeOf mdi Is EXamUser.知识点 Then
                mdi.Close()
                Exit For
            End If
        Next

        With New EXamUser.知识点
            .ConnstrUserStr = ConnstrUserStr
            .MdiParent = MdiParent
            ' Example: with a GZ2003109 browser open, a click here closes it and opens one with
            ' GZ2004107.
            .用户试题分类OneselfID = "GZ2004107"

            .Show()
        End With
    End Sub

    Private Sub PictureBox生物资知点Gkfx_Click(sender As Object, e As EventArgs) Handles PictureBox生物资知点Gkfx.Click
        For Each mdi As Form In MdiParent.MdiChildren
            If TypeOf mdi Is EXamUser.知识点 Then
                mdi.Close()
                Exit For
            End If
        Next

        With New EXamUser.知识点
            .ConnstrUserStr = ConnstrUserStr
            .MdiParent = MdiParent
            .用户试题分类OneselfID = "GZ2004106"

            .Show()
        End With
    End Sub

    ''' <summary>
    ''' Same pattern; after this click the open browser carries GZ2004108.
    ''' </summary>
    Private Sub PictureBox历史资知点Gkfx_Click(sender As Object, e As EventArgs) Handles PictureBox历史资知点Gkfx.Click
        For Each mdi As Form In MdiParent.MdiChildren
            If TypeOf mdi Is EXamUser.知识点 Then
                mdi.Close()
                Exit For
            End If
        Next

        With New EXamUser.知识点
            .ConnstrUserStr = ConnstrUserStr
            .MdiParent = MdiParent
            .用户试题分类OneselfID = "GZ2004108"

            .Show()
        End With
    End Sub

    ''' <summary>
    ''' Last handler in the class. Like every entry, it closes at most one existing browser and then
    ''' opens exactly one new one per click.
    ''' </summary>
    Private Sub PictureBox化学资知点Gkfx_Click(sender As Object, e As EventArgs) Handles PictureBox化学资知点Gkfx.Click
        For Each mdi As Form In MdiParent.MdiChildren
            If TypeOf mdi Is EXamUser.知识点 Then
                mdi.Close()
                Exit For
            End If
        Next

        With New EXamUser.知识点
            .ConnstrUserStr = ConnstrUserStr
            .MdiParent = MdiParent
            .用户试题分类OneselfID = "GZ2004103"

            .Show()
        End With
    End Sub
End Class
