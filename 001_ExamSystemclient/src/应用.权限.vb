' Decides which tabs of UltraTabControl, and which picture boxes inside them, the user loaded into
' 用户表 can see. Setauthority copies the 权限 column of the table's first row into authority, where
' each character is read as a flag, then handles eighteen tab blocks one after another. Each block
' first requires its own Aective function to return 1, then requires at least one of its flags to
' be 1. A tab that passes both checks shows or hides each of its picture boxes from that box's own
' flag. The tens part of a 1-based position selects the tab and the units digit selects the
' subject box, and since the blocks share only authority, their order does not change the result.
Imports System.Data.OleDb
Imports ExamSystem.Dataset
Imports ExamSystem.variables.ConnstrUserStr

Partial Public Class 应用
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Reads the permission string once and applies it to all eighteen tab blocks in turn. Apart
    ''' from the controls, the only thing it writes is authority. Calling it again after 用户表 changes
    ''' reapplies every tab. Picture boxes inside a tab that ends up hidden keep the Show or Hide
    ''' state they already had, because the hidden branches change only the tab itself.
    ''' </summary>
    Private Sub Setauthority()
        ' With no table, nothing changes and every tab and picture box keeps its current
        ' visibility. The guard covers only a missing table, not an empty one. The next line reads
        ' row 0 directly, so a caller must make sure at least one row is loaded before calling.
        If 用户表 Is Nothing Then Exit Sub
        ' The 权限 value of the first row becomes the flag string for the whole method, and any
        ' later rows are ignored. Mid counts from 1, so Mid(authority, 10, 1) is the tenth
        ' character. Each character read is compared with the number 1, which makes Visual Basic
        ' convert it to a number: '1' passes and '0' fails. Every position that is read should
        ' therefore hold a digit.
        authority = 用户表.Rows(0).Item("权限")
        ' A tab is considered only when its Aective function returns exactly 1. Any other result
        ' hides the tab whatever the flags say. Each block calls its own function once, and this
        ' first call covers the first-grade tab.
        If Aective一年级() = 1 Then
            ' The tab needs at least one of its flags to be 1. Visual Basic's Or does not
            ' short-circuit, so all three positions are read even when the first one is already 1.
            ' Position 14 can make the tab visible on its own, although no picture box in this
            ' block follows it.
            If Mid(authority, 10, 1) = 1 Or Mid(authority, 11, 1) = 1 Or Mid(authority, 14, 1) = 1 Then
                ' From here on the tab is visible, so the boxes below decide which entries inside
                ' it the user sees.
                Me.UltraTabControl.Tabs("一年级").Visible = True

                ' Position 10 pairs with the 语文 box and position 11 with the 数学 box. Each box is
                ' explicitly shown or hidden, so a box left visible by an earlier call is turned
                ' off when its flag is now 0.
                If Mid(authority, 10, 1) = 1 Then
                    PictureBox语文资知点x1.Show()

                Else
                    PictureBox语文资知点x1.Hide()

                End If

                ' Position 11 is read again here, separately from the combined test above, so this
                ' box follows its own flag only.
                If Mid(authority, 11, 1) = 1 Then
                    PictureBox数学资知点x1.Show()

                Else
                    PictureBox数学资知点x1.Hide()

                End If

            Else
                ' Reached when Aective一年级 returned 1 but none of positions 10, 11 and 14 is 1.
                ' Only the tab is hidden; the two boxes keep their previous state until a later
                ' call lets this tab through both checks.
                Me.UltraTabControl.Tabs("一年级").Visible = False
            End If
        Else
            ' Reached when Aective一年级 does not return 1. The flags of this block are not read at
            ' all in that case.
            Me.UltraTabControl.Tabs("一年级").Visible = False
        End If
        '======================================================================

        If Aective二年级() = 1 Then
            ' The second grade uses the same layout shifted by ten: positions 20, 21 and 24. As in
            ' the first grade, position 24 affects only the tab and drives no box.
            If Mid(authority, 20, 1) = 1 Or Mid(authority, 21, 1) = 1 Or Mid(authority, 24, 1) = 1 Then
                Me.UltraTabControl.Tabs("二年级").Visible = True

                ' Worked example: if characters 20, 21 and 24 are '0', '1' and '0', the tab shows
                ' because of 21. The x2 语文 box is then hidden and the x2 数学 box is shown.
                If Mid(authority, 20, 1) = 1 Then
                    PictureBox语文资知点x2.Show()

                Else
                    PictureBox语文资知点x2.Hide()

                End If

                If Mid(authority, 21, 1) = 1 Then
                    PictureBox数学资知点x2.Show()

                Else
                    PictureBox数学资知点x2.Hide()

                End If

            Else
                ' The flags were all 0 for this tab, so it is hidden and the x2 boxes are left
                ' untouched.
                Me.UltraTabControl.Tabs("二年级").Visible = False
            End If
        Else
            ' Aective二年级 did not return 1, so the tab is hidden without reading positions 20 to
            ' 24.
            Me.UltraTabControl.Tabs("二年级").Visible = False
        End If
        '======================================================================

        If Aective三年级() = 1 Then
            ' The third grade is the first block where units digit 4 also drives a box. Positions
            ' 30, 31 and 34 map to the 语文, 数学 and 英语 boxes, in that order.
            If Mid(authority, 30, 1) = 1 Or Mid(authority, 31, 1) = 1 Or Mid(authority, 34, 1) = 1 Then
                Me.UltraTabControl.Tabs("三年级").Visible = True

                ' Worked example: if characters 30, 31 and 34 are '0', '1' and '0', the tab shows.
                ' Only PictureBox数学资知点x3 is shown, and the 语文 and 英语 boxes are hidden.
                If Mid(authority, 30, 1) = 1 Then
                    PictureBox语文资知点x3.Show()

                Else
                    PictureBox语文资知点x3.Hide()

                End If

                If Mid(authority, 31, 1) = 1 Then
                    PictureBox数学资知点x3.Show()

                Else
                    PictureBox数学资知点x3.Hide()

                End If

                ' Units digit 4 pairs with the 英语 box, and every later block keeps this pairing.
                If Mid(authority, 34, 1) = 1 Then
                    PictureBox英语资知点x3.Show()

                Else
                    PictureBox英语资知点x3.Hide()

                End If

            Else
                ' None of 30, 31 or 34 is 1, so only the tab is hidden.
                Me.UltraTabControl.Tabs("三年级").Visible = False
            End If
        Else
            Me.UltraTabControl.Tabs("三年级").Visible = False
        End If
        '======================================================================

        If Aective四年级() = 1 Then
            ' The fourth grade adds position 42 for the 物理 box. Position 43 is not read, so its
            ' value has no effect on this tab.
            If Mid(authority, 40, 1) = 1 Or Mid(authority, 41, 1) = 1 Or Mid(authority, 42, 1) = 1 Or Mid(authority, 44, 1) = 1 Then
                Me.UltraTabControl.Tabs("四年级").Visible = True
                ' Each box is set from a single character, so any mix of the four flags is
                ' possible. For example, '1' at 42 alone shows the tab with only the 物理 box.
                If Mid(authority, 40, 1) = 1 Then
                    PictureBox语文资知点x4.Show()
                Else
                    PictureBox语文资知点x4.Hide()
                End If

                If Mid(authority, 41, 1) = 1 Then
                    PictureBox数学资知点x4.Show()
                Else
                    PictureBox数学资知点x4.Hide()
                End If

                ' Units digit 2 pairs with the 物理 box here and in every later block that has one.
                If Mid(authority, 42, 1) = 1 Then
                    PictureBox物理资知点X4.Show()
                Else
                    PictureBox物理资知点X4.Hide()
                End If

                If Mid(authority, 44, 1) = 1 Then
                    PictureBox英语资知点x4.Show()
                Else
                    PictureBox英语资知点x4.Hide()
                End If
            Else
                ' All four of 40, 41, 42 and 44 are 0, so the tab is hidden and its boxes keep
                ' their earlier state.
                Me.UltraTabControl.Tabs("四年级").Visible = False
            End If
        Else
            Me.UltraTabControl.Tabs("四年级").Visible = False
        End If
        '======================================================================

        If Aective五年级() = 1 Then
            ' The fifth grade reads 50, 51, 52, 54 and 56. Positions 53 and 55 are skipped, so
            ' exactly five boxes follow the flags.
            If Mid(authority, 50, 1) = 1 Or Mid(authority, 51, 1) = 1 Or Mid(authority, 52, 1) = 1 Or Mid(authority, 54, 1) = 1 Or Mid(authority, 56, 1) = 1 Then
                Me.UltraTabControl.Tabs("五年级").Visible = True

                ' Worked example: if characters 50 to 56 read '1000001', both 50 and 56 are 1. The
                ' tab shows with the 语文 and 历史 boxes, and the other three boxes are hidden.
                If Mid(authority, 50, 1) = 1 Then
                    PictureBox语文资知点x5.Show()
                Else
                    PictureBox语文资知点x5.Hide()
                End If
                If Mid(authority, 51, 1) = 1 Then
                    PictureBox数学资知点x5.Show()
                Else
                    PictureBox数学资知点x5.Hide()
                End If
                If Mid(authority, 52, 1) = 1 Then
                    PictureBox物理资知点X5.Show()
                Else
                    PictureBox物理资知点X5.Hide()
                End If
                If Mid(authority, 54, 1) = 1 Then
                    PictureBox英语资知点x5.Show()
                Else
                    PictureBox英语资知点x5.Hide()
                End If
                ' Units digit 6 pairs with the 历史 box here and in every later block.
                If Mid(authority, 56, 1) = 1 Then
                    PictureBox历史资知点X5.Show()
                Else
                    PictureBox历史资知点X5.Hide()
                End If
            Else
                ' None of the five flags is 1, so only the tab is hidden.
                Me.UltraTabControl.Tabs("五年级").Visible = False
            End If
        Else
            Me.UltraTabControl.Tabs("五年级").Visible = False
        End If
        '======================================================================

        If Aective六年级() = 1 Then
            ' The sixth grade repeats the fifth-grade pattern at 60 to 66, with the same five
            ' subjects and with 63 and 65 skipped.
            If Mid(authority, 60, 1) = 1 Or Mid(authority, 61, 1) = 1 Or Mid(authority, 62, 1) = 1 Or Mid(authority, 64, 1) = 1 Or Mid(authority, 66, 1) = 1 Then
                Me.UltraTabControl.Tabs("六年级").Visible = True

                ' The boxes below use the x6 names, and each is still shown or hidden from exactly
                ' one character.
                If Mid(authority, 60, 1) = 1 Then
                    PictureBox语文资知点x6.Show()

                Else
                    PictureBox语文资知点x6.Hide()
                End If
                If Mid(authority, 61, 1) = 1 Then

                    PictureBox数学资知点x6.Show()
                Else
                    PictureBox数学资知点x6.Hide()

                End If
                If Mid(authority, 62, 1) = 1 Then

                    PictureBox物理资知点x6.Show()
                Else
                    PictureBox物理资知点x6.Hide()

                End If
                If Mid(authority, 64, 1) = 1 Then

                    PictureBox英语资知点x6.Show()
                Else
                    PictureBox英语资知点x6.Hide()

                End If
                If Mid(authority, 66, 1) = 1 Then

                    PictureBox历史资知点X6.Show()
                Else
                    PictureBox历史资知点X6.Hide()

                End If
            Else
                ' All five tested flags are 0, so the tab is hidden and the x6 boxes are not
                ' changed.
                Me.UltraTabControl.Tabs("六年级").Visible = False
            End If
        Else
            Me.UltraTabControl.Tabs("六年级").Visible = False
        End If
        '======================================================================

        If Aective七年级() = 1 Then
            ' From this block on, units digits 0 to 8 are all used, one per subject box. Digit 9
            ' is never read, so any position ending in 9, like positions 1 to 9, has no effect
            ' anywhere in this method.
            If Mid(authority, 70, 1) = 1 Or Mid(authority, 71, 1) = 1 Or Mid(authority, 72, 1) = 1 Or Mid(authority, 73, 1) = 1 Or Mid(authority, 74, 1) = 1 Or Mid(authority, 75, 1) = 1 Or Mid(authority, 76, 1) = 1 Or Mid(authority, 77, 1) = 1 Or Mid(authority, 78, 1) = 1 Then
                Me.UltraTabControl.Tabs("七年级").Visible = True

                ' Worked example: if only character 78 is '1' among 70 to 78, the tab shows. Only
                ' the 生物 c1 box is visible, and the other eight boxes are hidden.
                If Mid(authority, 70, 1) = 1 Then
                    PictureBox语文资知点c1.Show()
                Else
                    PictureBox语文资知点c1.Hide()
                End If
                If Mid(authority, 71, 1) = 1 Then

                    PictureBox数学资知点c1.Show()
                Else
                    PictureBox数学资知点c1.Hide()

                End If
                If Mid(authority, 72, 1) = 1 Then

                    PictureBox物理资知点c1.Show()
                Else
                    PictureBox物理资知点c1.Hide()

                End If
                ' Units digit 3 pairs with 化学, 5 with 政治, 7 with 地理 and 8 with 生物. Together with
                ' 0, 1, 2, 4 and 6 above, this completes the nine-subject row that every later
                ' block repeats.
                If Mid(authority, 73, 1) = 1 Then

                    PictureBox化学资知点C1.Show()
                Else
                    PictureBox化学资知点C1.Hide()

                End If
                If Mid(authority, 74, 1) = 1 Then

                    PictureBox英语资知点c1.Show()
                Else
                    PictureBox英语资知点c1.Hide()

                End If
                If Mid(authority, 75, 1) = 1 Then

                    PictureBox政治资知点C1.Show()
                Else
                    PictureBox政治资知点C1.Hide()

                End If
                If Mid(authority, 76, 1) = 1 Then
                    PictureBox历史资知点c1.Show()
                Else
                    PictureBox历史资知点c1.Hide()

                End If
                If Mid(authority, 77, 1) = 1 Then

                    PictureBox地理资知点c1.Show()
                Else
                    PictureBox地理资知点c1.Hide()

                End If
                If Mid(authority, 78, 1) = 1 Then
                    PictureBox生物资知点c1.Show()
                Else
                    PictureBox生物资知点c1.Hide()

                End If
            Else
                ' All nine flags from 70 to 78 are 0, so the tab is hidden and its nine boxes keep
                ' their previous state.
                Me.UltraTabControl.Tabs("七年级").Visible = False
            End If
        Else
            Me.UltraTabControl.Tabs("七年级").Visible = False
        End If
        '======================================================================

        If Aective八年级() = 1 Then
            ' The eighth grade uses positions 80 to 88 in the same subject order as the seventh
            ' grade, applied to the c2 boxes.
            If Mid(authority, 80, 1) = 1 Or Mid(authority, 81, 1) = 1 Or Mid(authority, 82, 1) = 1 Or Mid(authority, 83, 1) = 1 Or Mid(authority, 84, 1) = 1 Or Mid(authority, 85, 1) = 1 Or Mid(authority, 86, 1) = 1 Or Mid(authority, 87, 1) = 1 Or Mid(authority, 88, 1) = 1 Then
                Me.UltraTabControl.Tabs("八年级").Visible = True

                ' As in every block, a box's flag is read twice: once in the combined test and
                ' once here.
                If Mid(authority, 80, 1) = 1 Then
                    PictureBox语文资知点c2.Show()
                Else
                    PictureBox语文资知点c2.Hide()
                End If
                If Mid(authority, 81, 1) = 1 Then

                    PictureBox数学资知点c2.Show()
                Else
                    PictureBox数学资知点c2.Hide()

                End If
                If Mid(authority, 82, 1) = 1 Then

                    PictureBox物理资知点c2.Show()
                Else
                    PictureBox物理资知点c2.Hide()

                End If
                If Mid(authority, 83, 1) = 1 Then

                    PictureBox化学资知点c2.Show()
                Else
                    PictureBox化学资知点c2.Hide()

                End If
                If Mid(authority, 84, 1) = 1 Then

                    PictureBox英语资知点c2.Show()
                Else
                    PictureBox英语资知点c2.Hide()

                End If
                If Mid(authority, 85, 1) = 1 Then

                    PictureBox政治资知点C2.Show()
                Else
                    PictureBox政治资知点C2.Hide()

                End If
                If Mid(authority, 86, 1) = 1 Then
                    PictureBox历史资知点c2.Show()
                Else
                    PictureBox历史资知点c2.Hide()

                End If
                If Mid(authority, 87, 1) = 1 Then

                    PictureBox地理资知点c2.Show()
                Else
                    PictureBox地理资知点c2.Hide()

                End If
                If Mid(authority, 88, 1) = 1 Then
                    PictureBox生物资知点c2.Show()
                Else
                    PictureBox生物资知点c2.Hide()

                End If
            Else
                ' No flag from 80 to 88 is 1, so the tab is hidden.
                Me.UltraTabControl.Tabs("八年级").Visible = False
            End If
        Else
            Me.UltraTabControl.Tabs("八年级").Visible = False
        End If
        '======================================================================

        If Aective九年级() = 1 Then
            ' The ninth grade uses positions 90 to 98 for the c3 boxes.
            If Mid(authority, 90, 1) = 1 Or Mid(authority, 91, 1) = 1 Or Mid(authority, 92, 1) = 1 Or Mid(authority, 93, 1) = 1 Or Mid(authority, 94, 1) = 1 Or Mid(authority, 95, 1) = 1 Or Mid(authority, 96, 1) = 1 Or Mid(authority, 97, 1) = 1 Or Mid(authority, 98, 1) = 1 Then
                Me.UltraTabControl.Tabs("九年级").Visible = True

                ' Worked example: if characters 90 to 98 read '110000000', the tab shows. The 语文
                ' and 数学 c3 boxes are visible, and the other seven are hidden.
                If Mid(authority, 90, 1) = 1 Then
                    PictureBox语文资知点c3.Show()
                Else
                    PictureBox语文资知点c3.Hide()
                End If
                If Mid(authority, 91, 1) = 1 Then

                    PictureBox数学资知点c3.Show()
                Else
                    PictureBox数学资知点c3.Hide()

                End If
                If Mid(authority, 92, 1) = 1 Then

                    PictureBox物理资知点c3.Show()
                Else
                    PictureBox物理资知点c3.Hide()

                End If
                If Mid(authority, 93, 1) = 1 Then

                    PictureBox化学资知点c3.Show()
                Else
                    PictureBox化学资知点c3.Hide()

                End If
                If Mid(authority, 94, 1) = 1 Then

                    PictureBox英语资知点c3.Show()
                Else
                    PictureBox英语资知点c3.Hide()

                End If
                If Mid(authority, 95, 1) = 1 Then

                    PictureBox政治资知点C3.Show()
                Else
                    PictureBox政治资知点C3.Hide()

                End If
                If Mid(authority, 96, 1) = 1 Then
                    PictureBox历史资知点c3.Show()
                Else
                    PictureBox历史资知点c3.Hide()

                End If
                If Mid(authority, 97, 1) = 1 Then

                    PictureBox地理资知点c3.Show()
                Else
                    PictureBox地理资知点c3.Hide()

                End If
                If Mid(authority, 98, 1) = 1 Then
                    PictureBox生物资知点c3.Show()
                Else
                    PictureBox生物资知点c3.Hide()

                End If
            Else
                ' No flag from 90 to 98 is 1, so the tab is hidden and the c3 boxes are left as
                ' they were.
                Me.UltraTabControl.Tabs("九年级").Visible = False
            End If
        Else
            Me.UltraTabControl.Tabs("九年级").Visible = False
        End If
        '======================================================================

        If Aective高中一年级() = 1 Then
            ' This block starts at 110, not 100. Positions 100 to 108 are read later by the 中考复习
            ' block, so the order of blocks in the code does not follow the order of positions.
            If Mid(authority, 110, 1) = 1 Or Mid(authority, 111, 1) = 1 Or Mid(authority, 112, 1) = 1 Or Mid(authority, 113, 1) = 1 Or Mid(authority, 114, 1) = 1 Or Mid(authority, 115, 1) = 1 Or Mid(authority, 116, 1) = 1 Or Mid(authority, 117, 1) = 1 Or Mid(authority, 118, 1) = 1 Then
                Me.UltraTabControl.Tabs("高中一年级").Visible = True

                ' Positions 110 to 118 map to the G1 boxes in the fixed subject order, starting
                ' from 语文 at units digit 0.
                If Mid(authority, 110, 1) = 1 Then
                    PictureBox语文资知点G1.Show()
                Else
                    PictureBox语文资知点G1.Hide()
                End If
                If Mid(authority, 111, 1) = 1 Then

                    PictureBox数学资知点G1.Show()
                Else
                    PictureBox数学资知点G1.Hide()

                End If
                If Mid(authority, 112, 1) = 1 Then

                    PictureBox物理资知点G1.Show()
                Else
                    PictureBox物理资知点G1.Hide()

                End If
                If Mid(authority, 113, 1) = 1 Then

                    PictureBox化学资知点G1.Show()
                Else
                    PictureBox化学资知点G1.Hide()

                End If
                If Mid(authority, 114, 1) = 1 Then

                    PictureBox英语资知点G1.Show()
                Else
                    PictureBox英语资知点G1.Hide()

                End If
                If Mid(authority, 115, 1) = 1 Then

                    PictureBox政治资知点G1.Show()
                Else
                    PictureBox政治资知点G1.Hide()

                End If
                If Mid(authority, 116, 1) = 1 Then
                    PictureBox历史资知点G1.Show()
                Else
                    PictureBox历史资知点G1.Hide()

                End If
                If Mid(authority, 117, 1) = 1 Then

                    PictureBox地理资知点G1.Show()
                Else
                    PictureBox地理资知点G1.Hide()

                End If
                If Mid(authority, 118, 1) = 1 Then
                    PictureBox生物资知点G1.Show()
                Else
                    PictureBox生物资知点G1.Hide()
                End If
            Else
                ' No flag from 110 to 118 is 1, so only the tab is hidden.
                Me.UltraTabControl.Tabs("高中一年级").Visible = False
            End If
        Else
            Me.UltraTabControl.Tabs("高中一年级").Visible = False
        End If
        '======================================================================

        If Aective高中二年级() = 1 Then
            ' The second high-school year uses positions 120 to 128 for the G2 boxes.
            If Mid(authority, 120, 1) = 1 Or Mid(authority, 121, 1) = 1 Or Mid(authority, 122, 1) = 1 Or Mid(authority, 123, 1) = 1 Or Mid(authority, 124, 1) = 1 Or Mid(authority, 125, 1) = 1 Or Mid(authority, 126, 1) = 1 Or Mid(authority, 127, 1) = 1 Or Mid(authority, 128, 1) = 1 Then
                Me.UltraTabControl.Tabs("高中二年级").Visible = True

                If Mid(authority, 120, 1) = 1 Then
                    PictureBox语文资知点G2.Show()
                Else
                    PictureBox语文资知点G2.Hide()
                End If
                If Mid(authority, 121, 1) = 1 Then

                    PictureBox数学资知点G2.Show()
                Else
                    PictureBox数学资知点G2.Hide()

                End If
                If Mid(authority, 122, 1) = 1 Then

                    PictureBox物理资知点G2.Show()
                Else
                    PictureBox物理资知点G2.Hide()

                End If
                If Mid(authority, 123, 1) = 1 Then

                    PictureBox化学资知点G2.Show()
                Else
                    PictureBox化学资知点G2.Hide()

                End If
                If Mid(authority, 124, 1) = 1 Then

                    PictureBox英语资知点G2.Show()
                Else
                    PictureBox英语资知点G2.Hide()

                End If
                If Mid(authority, 125, 1) = 1 Then

                    PictureBox政治资知点G2.Show()
                Else
                    PictureBox政治资知点G2.Hide()

                End If
                If Mid(authority, 126, 1) = 1 Then
                    PictureBox历史资知点G2.Show()
                Else
                    PictureBox历史资知点G2.Hide()

                End If
                If Mid(authority, 127, 1) = 1 Then

                    PictureBox地理资知点G2.Show()
                Else
                    PictureBox地理资知点G2.Hide()

                End If
                If Mid(authority, 128, 1) = 1 Then
                    PictureBox生物资知点G2.Show()
                Else
                    PictureBox生物资知点G2.Hide()

                End If
            Else
                ' None of 120 to 128 is 1, so the tab is hidden.
                Me.UltraTabControl.Tabs("高中二年级").Visible = False
            End If
        Else
            Me.UltraTabControl.Tabs("高中二年级").Visible = False
        End If
        '======================================================================

        If Aective高中三年级() = 1 Then
            ' The third high-school year uses positions 130 to 138 for the G3 boxes.
            If Mid(authority, 130, 1) = 1 Or Mid(authority, 131, 1) = 1 Or Mid(authority, 132, 1) = 1 Or Mid(authority, 133, 1) = 1 Or Mid(authority, 134, 1) = 1 Or Mid(authority, 135, 1) = 1 Or Mid(authority, 136, 1) = 1 Or Mid(authority, 137, 1) = 1 Or Mid(authority, 138, 1) = 1 Then
                Me.UltraTabControl.Tabs("高中三年级").Visible = True

                If Mid(authority, 130, 1) = 1 Then
                    PictureBox语文资知点G3.Show()
                Else
                    PictureBox语文资知点G3.Hide()
                End If
                If Mid(authority, 131, 1) = 1 Then

                    PictureBox数学资知点G3.Show()
                Else
                    PictureBox数学资知点G3.Hide()

                End If
                If Mid(authority, 132, 1) = 1 Then

                    PictureBox物理资知点G3.Show()
                Else
                    PictureBox物理资知点G3.Hide()

                End If
                If Mid(authority, 133, 1) = 1 Then

                    PictureBox化学资知点G3.Show()
                Else
                    PictureBox化学资知点G3.Hide()

                End If
                If Mid(authority, 134, 1) = 1 Then

                    PictureBox英语资知点G3.Show()
                Else
                    PictureBox英语资知点G3.Hide()

                End If
                If Mid(authority, 135, 1) = 1 Then

                    PictureBox政治资知点G3.Show()
                Else
                    PictureBox政治资知点G3.Hide()

                End If
                If Mid(authority, 136, 1) = 1 Then
                    PictureBox历史资知点G3.Show()
                Else
                    PictureBox历史资知点G3.Hide()

                End If
                If Mid(authority, 137, 1) = 1 Then

                    PictureBox地理资知点G3.Show()
                Else
                    PictureBox地理资知点G3.Hide()

                End If
                If Mid(authority, 138, 1) = 1 Then
                    PictureBox生物资知点G3.Show()
                Else
                    PictureBox生物资知点G3.Hide()

                End If
            Else
                ' No flag in 130 to 138 is set, so the tab is hidden and the G3 boxes keep their
                ' earlier state.
                Me.UltraTabControl.Tabs("高中三年级").Visible = False
            End If
        Else
            Me.UltraTabControl.Tabs("高中三年级").Visible = False
        End If
        '======================================================================

        If Aective高考复习() = 1 Then
            ' Positions 140 to 148 feed the 高考复习 tab and its Gkfx boxes.
            If Mid(authority, 140, 1) = 1 Or Mid(authority, 141, 1) = 1 Or Mid(authority, 142, 1) = 1 Or Mid(authority, 143, 1) = 1 Or Mid(authority, 144, 1) = 1 Or Mid(authority, 145, 1) = 1 Or Mid(authority, 146, 1) = 1 Or Mid(authority, 147, 1) = 1 Or Mid(authority, 148, 1) = 1 Then
                Me.UltraTabControl.Tabs("高考复习").Visible = True

                ' Worked example: if character 144 is '1' and the rest of 140 to 148 are '0', the
                ' tab shows with only the 英语 Gkfx box visible.
                If Mid(authority, 140, 1) = 1 Then
                    PictureBox语文资知点Gkfx.Show()
                Else
                    PictureBox语文资知点Gkfx.Hide()
                End If
                If Mid(authority, 141, 1) = 1 Then

                    PictureBox数学资知点Gkfx.Show()
                Else
                    PictureBox数学资知点Gkfx.Hide()

                End If
                If Mid(authority, 142, 1) = 1 Then

                    PictureBox物理资知点Gkfx.Show()
                Else
                    PictureBox物理资知点Gkfx.Hide()

                End If
                If Mid(authority, 143, 1) = 1 Then

                    PictureBox化学资知点Gkfx.Show()
                Else
                    PictureBox化学资知点Gkfx.Hide()

                End If
                If Mid(authority, 144, 1) = 1 Then

                    PictureBox英语资知点Gkfx.Show()
                Else
                    PictureBox英语资知点Gkfx.Hide()

                End If
                If Mid(authority, 145, 1) = 1 Then

                    PictureBox政治资知点Gkfx.Show()
                Else
                    PictureBox政治资知点Gkfx.Hide()

                End If
                If Mid(authority, 146, 1) = 1 Then
                    PictureBox历史资知点Gkfx.Show()
                Else
                    PictureBox历史资知点Gkfx.Hide()

                End If
                If Mid(authority, 147, 1) = 1 Then

                    PictureBox地理资知点Gkfx.Show()
                Else
                    PictureBox地理资知点Gkfx.Hide()

                End If
                If Mid(authority, 148, 1) = 1 Then
                    PictureBox生物资知点Gkfx.Show()
                Else
                    PictureBox生物资知点Gkfx.Hide()

                End If
            Else
                ' No flag in 140 to 148 is set, so only the tab is hidden.
                Me.UltraTabControl.Tabs("高考复习").Visible = False
            End If
        Else
            Me.UltraTabControl.Tabs("高考复习").Visible = False
        End If
        '======================================================================

        If Aective高考测试() = 1 Then
            ' Nine offsets at 150-158.
            If Mid(authority, 150, 1) = 1 Or Mid(authority, 151, 1) = 1 Or Mid(authority, 152, 1) = 1 Or Mid(authority, 153, 1) = 1 Or Mid(authority, 154, 1) = 1 Or Mid(authority, 155, 1) = 1 Or Mid(authority, 156, 1) = 1 Or Mid(authority, 157, 1) = 1 Or Mid(authority, 158, 1) = 1 Then
                ' The boxes here end in Gkcs and keep the same nine-subject order as the other
                ' full blocks.
                Me.UltraTabControl.Tabs("高考测试").Visible = True
                If Mid(authority, 150, 1) = 1 Then
                    PictureBox语文资知点Gkcs.Show()
                Else
                    PictureBox语文资知点Gkcs.Hide()
                End If
                If Mid(authority, 151, 1) = 1 Then

                    PictureBox数学资知点Gkcs.Show()
                Else
                    PictureBox数学资知点Gkcs.Hide()

                End If
                If Mid(authority, 152, 1) = 1 Then

                    PictureBox物理资知点Gkcs.Show()
                Else
                    PictureBox物理资知点Gkcs.Hide()

                End If
                If Mid(authority, 153, 1) = 1 Then

                    PictureBox化学资知点Gkcs.Show()
                Else
                    PictureBox化学资知点Gkcs.Hide()

                End If
                If Mid(authority, 154, 1) = 1 Then

                    PictureBox英语资知点Gkcs.Show()
                Else
                    PictureBox英语资知点Gkcs.Hide()

                End If
                If Mid(authority, 155, 1) = 1 Then

                    PictureBox政治资知点Gkcs.Show()
                Else
                    PictureBox政治资知点Gkcs.Hide()

                End If
                If Mid(authority, 156, 1) = 1 Then
                    PictureBox历史资知点Gkcs.Show()
                Else
                    PictureBox历史资知点Gkcs.Hide()

                End If
                If Mid(authority, 157, 1) = 1 Then

                    PictureBox地理资知点Gkcs.Show()
                Else
                    PictureBox地理资知点Gkcs.Hide()

                End If
                If Mid(authority, 158, 1) = 1 Then
                    PictureBox生物资知点Gkcs.Show()
                Else
                    PictureBox生物资知点Gkcs.Hide()

                End If
            Else
                ' None of the nine flags is 1, so the tab is hidden and the Gkcs boxes keep their
                ' previous state.
                Me.UltraTabControl.Tabs("高考测试").Visible = False
            End If
        Else
            Me.UltraTabControl.Tabs("高考测试").Visible = False
        End If
        '======================================================================

        If Aective高考试卷() = 1 Then
            ' Positions 160 to 168 feed the 高考试卷 tab and its Gksj boxes.
            If Mid(authority, 160, 1) = 1 Or Mid(authority, 161, 1) = 1 Or Mid(authority, 162, 1) = 1 Or Mid(authority, 163, 1) = 1 Or Mid(authority, 164, 1) = 1 Or Mid(authority, 165, 1) = 1 Or Mid(authority, 166, 1) = 1 Or Mid(authority, 167, 1) = 1 Or Mid(authority, 168, 1) = 1 Then
                Me.UltraTabControl.Tabs("高考试卷").Visible = True
                If Mid(authority, 160, 1) = 1 Then
                    PictureBox语文资知点Gksj.Show()
                Else
                    PictureBox语文资知点Gksj.Hide()
                End If
                If Mid(authority, 161, 1) = 1 Then

                    PictureBox数学资知点Gksj.Show()
                Else
                    PictureBox数学资知点Gksj.Hide()

                End If
                If Mid(authority, 162, 1) = 1 Then

                    PictureBox物理资知点Gksj.Show()
                Else
                    PictureBox物理资知点Gksj.Hide()

                End If
                If Mid(authority, 163, 1) = 1 Then

                    PictureBox化学资知点Gksj.Show()
                Else
                    PictureBox化学资知点Gksj.Hide()

                End If
                If Mid(authority, 164, 1) = 1 Then

                    PictureBox英语资知点Gksj.Show()
                Else
                    PictureBox英语资知点Gksj.Hide()

                End If
                If Mid(authority, 165, 1) = 1 Then

                    PictureBox政治资知点Gksj.Show()
                Else
                    PictureBox政治资知点Gksj.Hide()

                End If
                If Mid(authority, 166, 1) = 1 Then
                    PictureBox历史资知点Gksj.Show()
                Else
                    PictureBox历史资知点Gksj.Hide()

                End If
                If Mid(authority, 167, 1) = 1 Then

                    PictureBox地理资知点Gksj.Show()
                Else
                    PictureBox地理资知点Gksj.Hide()

                End If
                If Mid(authority, 168, 1) = 1 Then
                    PictureBox生物资知点Gksj.Show()
                Else
                    PictureBox生物资知点Gksj.Hide()

                End If
            Else
                ' No flag in 160 to 168 is set, so only the tab is hidden.
                Me.UltraTabControl.Tabs("高考试卷").Visible = False
            End If
        Else
            Me.UltraTabControl.Tabs("高考试卷").Visible = False
        End If
        '======================================================================

        If Aective中考复习() = 1 Then
            ' This block reads 100 to 108, the range between the ninth-grade and first high-school
            ' blocks. Its Aective check is separate from both, so it can show this tab while they
            ' stay hidden.
            If Mid(authority, 100, 1) = 1 Or Mid(authority, 101, 1) = 1 Or Mid(authority, 102, 1) = 1 Or Mid(authority, 103, 1) = 1 Or Mid(authority, 104, 1) = 1 Or Mid(authority, 105, 1) = 1 Or Mid(authority, 106, 1) = 1 Or Mid(authority, 107, 1) = 1 Or Mid(authority, 108, 1) = 1 Then
                Me.UltraTabControl.Tabs("中考复习").Visible = True

                ' Worked example: if characters 100 to 108 read '000000011', the tab shows. Only
                ' the 地理 and 生物 zkfx boxes are visible.
                If Mid(authority, 100, 1) = 1 Then
                    PictureBox语文资知点zkfx.Show()
                Else
                    PictureBox语文资知点zkfx.Hide()
                End If
                If Mid(authority, 101, 1) = 1 Then

                    PictureBox数学资知点zkfx.Show()
                Else
                    PictureBox数学资知点zkfx.Hide()

                End If
                If Mid(authority, 102, 1) = 1 Then

                    PictureBox物理资知点zkfx.Show()
                Else
                    PictureBox物理资知点zkfx.Hide()

                End If
                If Mid(authority, 103, 1) = 1 Then

                    PictureBox化学资知点zkfx.Show()
                Else
                    PictureBox化学资知点zkfx.Hide()

                End If
                If Mid(authority, 104, 1) = 1 Then

                    PictureBox英语资知点zkfx.Show()
                Else
                    PictureBox英语资知点zkfx.Hide()

                End If
                If Mid(authority, 105, 1) = 1 Then

                    PictureBox政治资知点zkfx.Show()
                Else
                    PictureBox政治资知点zkfx.Hide()

                End If
                If Mid(authority, 106, 1) = 1 Then
                    PictureBox历史资知点zkfx.Show()
                Else
                    PictureBox历史资知点zkfx.Hide()

                End If
                If Mid(authority, 107, 1) = 1 Then

                    PictureBox地理资知点zkfx.Show()
                Else
                    PictureBox地理资知点zkfx.Hide()

                End If
                If Mid(authority, 108, 1) = 1 Then
                    PictureBox生物资知点zkfx.Show()
                Else
                    PictureBox生物资知点zkfx.Hide()

                End If
            Else
                ' No flag in 100 to 108 is 1, so the tab is hidden and the zkfx boxes are not
                ' touched.
                Me.UltraTabControl.Tabs("中考复习").Visible = False
            End If
        Else
            Me.UltraTabControl.Tabs("中考复习").Visible = False
        End If
        '======================================================================

        If Aective中考测试() = 1 Then
            ' Positions 170 to 178 feed the 中考测试 tab and its zkcs boxes.
            If Mid(authority, 170, 1) = 1 Or Mid(authority, 171, 1) = 1 Or Mid(authority, 172, 1) = 1 Or Mid(authority, 173, 1) = 1 Or Mid(authority, 174, 1) = 1 Or Mid(authority, 175, 1) = 1 Or Mid(authority, 176, 1) = 1 Or Mid(authority, 177, 1) = 1 Or Mid(authority, 178, 1) = 1 Then
                Me.UltraTabControl.Tabs("中考测试").Visible = True
                If Mid(authority, 170, 1) = 1 Then
                    PictureBox语文资知点zkcs.Show()
                Else
                    PictureBox语文资知点zkcs.Hide()
                End If
                If Mid(authority, 171, 1) = 1 Then

                    PictureBox数学资知点zkcs.Show()
                Else
                    PictureBox数学资知点zkcs.Hide()

                End If
                If Mid(authority, 172, 1) = 1 Then

                    PictureBox物理资知点zkcs.Show()
                Else
                    PictureBox物理资知点zkcs.Hide()

                End If
                If Mid(authority, 173, 1) = 1 Then

                    PictureBox化学资知点zkcs.Show()
                Else
                    PictureBox化学资知点zkcs.Hide()

                End If
                If Mid(authority, 174, 1) = 1 Then

                    PictureBox英语资知点zkcs.Show()
                Else
                    PictureBox英语资知点zkcs.Hide()

                End If
                If Mid(authority, 175, 1) = 1 Then

                    PictureBox政治资知点zkcs.Show()
                Else
                    PictureBox政治资知点zkcs.Hide()

                End If
                If Mid(authority, 176, 1) = 1 Then
                    PictureBox历史资知点zkcs.Show()
                Else
                    PictureBox历史资知点zkcs.Hide()

                End If
                If Mid(authority, 177, 1) = 1 Then

                    PictureBox地理资知点zkcs.Show()
                Else
                    PictureBox地理资知点zkcs.Hide()

                End If
                If Mid(authority, 178, 1) = 1 Then
                    PictureBox生物资知点zkcs.Show()
                Else
                    PictureBox生物资知点zkcs.Hide()

                End If
            Else
                ' All nine flags from 170 to 178 are 0, so only the tab is hidden.
                Me.UltraTabControl.Tabs("中考测试").Visible = False
            End If
        Else
            Me.UltraTabControl.Tabs("中考测试").Visible = False
        End If
        '======================================================================

        If Aective中考试卷() = 1 Then
            ' This is the final block, and its highest position, 188, is the longest string length
            ' any tab needs.
            If Mid(authority, 180, 1) = 1 Or Mid(authority, 181, 1) = 1 Or Mid(authority, 182, 1) = 1 Or Mid(authority, 183, 1) = 1 Or Mid(authority, 184, 1) = 1 Or Mid(authority, 185, 1) = 1 Or Mid(authority, 186, 1) = 1 Or Mid(authority, 187, 1) = 1 Or Mid(authority, 188, 1) = 1 Then
                ' Worked example: if characters 180 to 188 read '000100000', the tab shows. Only
                ' the 化学 zksj box is visible, and the other eight boxes are hidden.
                Me.UltraTabControl.Tabs("中考试卷").Visible = True

                If Mid(authority, 180, 1) = 1 Then
                    PictureBox语文资知点zksj.Show()
                Else
                    PictureBox语文资知点zksj.Hide()
                End If
                If Mid(authority, 181, 1) = 1 Then

                    PictureBox数学资知点zksj.Show()
                Else
                    PictureBox数学资知点zksj.Hide()

                End If
                If Mid(authority, 182, 1) = 1 Then

                    PictureBox物理资知点zksj.Show()
                Else
                    PictureBox物理资知点zksj.Hide()

                End If
                If Mid(authority, 183, 1) = 1 Then

                    PictureBox化学资知点zksj.Show()
                Else
                    PictureBox化学资知点zksj.Hide()

                End If
                If Mid(authority, 184, 1) = 1 Then

                    PictureBox英语资知点zksj.Show()
                Else
                    PictureBox英语资知点zksj.Hide()

                End If
                If Mid(authority, 185, 1) = 1 Then

                    PictureBox政治资知点zksj.Show()
                Else
                    PictureBox政治资知点zksj.Hide()

                End If
                If Mid(authority, 186, 1) = 1 Then
                    PictureBox历史资知点zksj.Show()
                Else
                    PictureBox历史资知点zksj.Hide()

                End If
                If Mid(authority, 187, 1) = 1 Then

                    PictureBox地理资知点zksj.Show()
                Else
                    PictureBox地理资知点zksj.Hide()

                End If
                If Mid(authority, 188, 1) = 1 Then
                    PictureBox生物资知点zksj.Show()
                Else
                    PictureBox生物资知点zksj.Hide()

                End If
            Else
                ' No flag in 180 to 188 is set, so the tab is hidden and its boxes keep their
                ' earlier state.
                Me.UltraTabControl.Tabs("中考试卷").Visible = False
            End If
        Else
            ' Aective中考试卷 did not return 1, so the last tab is hidden without reading positions
            ' 180 to 188, and the method ends.
            Me.UltraTabControl.Tabs("中考试卷").Visible = False
        End If
        '======================================================================
    End Sub
End Class
