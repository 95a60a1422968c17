' Keeps the Authority string in step with a grid of check boxes, one character per permission,
' where "1" means the box is ticked and "0" means it is not. Each CheckedChanged handler writes
' only its own fixed 1-based position through the Mid statement, which overwrites characters in
' place and never changes the string's length, so Authority must already be long enough before any
' box changes. Positions come in blocks of ten: the nine subjects 语文, 数学, 物理, 化学, 英语, 政治, 历史, 地理,
' 生物 take offsets 0 to 8, and a 数据更新 box takes offset 9. The handlers share no state but Authority
' and can fire in any order, because each sets its own character from its box's current state.
Partial Class 权限管理
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' The 八年级 block spans 80 to 89, and 英语 sits at subject offset 4, so its flag lands on 80 + 4 =
    ''' 84; the same offset gives 94, 104, 114, 124, 134, 174 and 184 in the other blocks.
    ''' </summary>
    Private Sub UltraCheckEditor八年级英语_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraCheckEditor八年级英语.CheckedChanged
        If UltraCheckEditor八年级英语.Checked Then
            ' Mid with a length of 1 replaces exactly one character; position 84 is 1-based, so it
            ' is the character at .NET string index 83.
            Mid(Authority, 84, 1) = "1"
        Else
            ' Writing "0" outright instead of flipping the old value means the result depends only
            ' on the box's state, so a repeated event for the same state leaves Authority
            ' unchanged.
            Mid(Authority, 84, 1) = "0"
        End If
    End Sub

    ''' <summary>
    ''' 政治 is subject offset 5, giving 80 + 5 = 85 in the 八年级 block.
    ''' </summary>
    Private Sub UltraCheckEditor八年级政治_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraCheckEditor八年级政治.CheckedChanged
        If UltraCheckEditor八年级政治.Checked Then
            ' Only this one character changes; the flags for the other 八年级 subjects keep whatever
            ' value they already held.
            Mid(Authority, 85, 1) = "1"
        Else
            Mid(Authority, 85, 1) = "0"
        End If
    End Sub

    ''' <summary>
    ''' 历史 is subject offset 6, so the 八年级 flag is 80 + 6 = 86.
    ''' </summary>
    Private Sub UltraCheckEditor八年级历史_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraCheckEditor八年级历史.CheckedChanged
        If UltraCheckEditor八年级历史.Checked Then
            Mid(Authority, 86, 1) = "1"
        Else
            Mid(Authority, 86, 1) = "0"
        End If
    End Sub

    ''' <summary>
    ''' 地理 is subject offset 7, giving 87 here and 97, 107, 117 in the blocks that follow.
    ''' </summary>
    Private Sub UltraCheckEditor八年级地理_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraCheckEditor八年级地理.CheckedChanged
        If UltraCheckEditor八年级地理.Checked Then
            Mid(Authority, 87, 1) = "1"
        Else
            Mid(Authority, 87, 1) = "0"
        End If
    End Sub

    ''' <summary>
    ''' 生物 is the last subject slot at offset 8 (80 + 8 = 88), directly before the block's 数据更新 slot
    ''' at 89.
    ''' </summary>
    Private Sub UltraCheckEditor八年级生物_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraCheckEditor八年级生物.CheckedChanged
        If UltraCheckEditor八年级生物.Checked Then
            Mid(Authority, 88, 1) = "1"
        Else
            Mid(Authority, 88, 1) = "0"
        End If
    End Sub

    ''' <summary>
    ''' The 九年级 block runs from 90 to 99: 语文 at offset 0 gives 90, and UltraCheckEditor九年级数据更新
    ''' closes the block at 99.
    ''' </summary>
    Private Sub UltraCheckEditor九年级语文_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraCheckEditor九年级语文.CheckedChanged
        If UltraCheckEditor九年级语文.Checked Then
            ' The value written is always the single character "1" or "0", and anything that reads
            ' Authority back has to use the same positions to recover each box.
            Mid(Authority, 90, 1) = "1"
        Else
            Mid(Authority, 90, 1) = "0"
        End If
    End Sub

    ''' <summary>
    ''' 数学 is subject offset 1, so 90 + 1 = 91.
    ''' </summary>
    Private Sub UltraCheckEditor九年级数学_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraCheckEditor九年级数学.CheckedChanged
        If UltraCheckEditor九年级数学.Checked Then
            Mid(Authority, 91, 1) = "1"
        Else
            Mid(Authority, 91, 1) = "0"
        End If
    End Sub

    ''' <summary>
    ''' 物理 is subject offset 2, giving 92 in this block and 142 in the 高考复习 block.
    ''' </summary>
    Private Sub UltraCheckEditor九年级物理_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraCheckEditor九年级物理.CheckedChanged
        If UltraCheckEditor九年级物理.Checked Then
            Mid(Authority, 92, 1) = "1"
        Else
            Mid(Authority, 92, 1) = "0"
        End If
    End Sub

    ''' <summary>
    ''' 化学 is subject offset 3, so the 九年级 flag is 93.
    ''' </summary>
    Private Sub UltraCheckEditor九年级化学_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraCheckEditor九年级化学.CheckedChanged
        If UltraCheckEditor九年级化学.Checked Then
            Mid(Authority, 93, 1) = "1"
        Else
            Mid(Authority, 93, 1) = "0"
        End If
    End Sub

    ''' <summary>
    ''' 英语 in the 九年级 block is 90 + 4 = 94.
    ''' </summary>
    Private Sub UltraCheckEditor九年级英语_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraCheckEditor九年级英语.CheckedChanged
        If UltraCheckEditor九年级英语.Checked Then
            Mid(Authority, 94, 1) = "1"
        Else
            Mid(Authority, 94, 1) = "0"
        End If
    End Sub

    ''' <summary>
    ''' 政治 at offset 5 gives 95.
    ''' </summary>
    Private Sub UltraCheckEditor九年级政治_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraCheckEditor九年级政治.CheckedChanged
        If UltraCheckEditor九年级政治.Checked Then
            Mid(Authority, 95, 1) = "1"
        Else
            Mid(Authority, 95, 1) = "0"
        End If
    End Sub

    ''' <summary>
    ''' 历史 at offset 6 gives 96.
    ''' </summary>
    Private Sub UltraCheckEditor九年级历史_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraCheckEditor九年级历史.CheckedChanged
        If UltraCheckEditor九年级历史.Checked Then
            Mid(Authority, 96, 1) = "1"
        Else
            Mid(Authority, 96, 1) = "0"
        End If
    End Sub

    ''' <summary>
    ''' 地理 at offset 7 gives 97.
    ''' </summary>
    Private Sub UltraCheckEditor九年级地理_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraCheckEditor九年级地理.CheckedChanged
        If UltraCheckEditor九年级地理.Checked Then
            Mid(Authority, 97, 1) = "1"
        Else
            Mid(Authority, 97, 1) = "0"
        End If
    End Sub

    ''' <summary>
    ''' 生物 at offset 8 gives 98, the last 九年级 subject flag before the data-update flag at 99.
    ''' </summary>
    Private Sub UltraCheckEditor九年级生物_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraCheckEditor九年级生物.CheckedChanged
        If UltraCheckEditor九年级生物.Checked Then
            Mid(Authority, 98, 1) = "1"
        Else
            Mid(Authority, 98, 1) = "0"
        End If
    End Sub

    ''' <summary>
    ''' The 中考复习 block covers 100 to 109: 语文 at 100, the other subjects at 101 to 108, and the 数据更新
    ''' flag at 109, which UltraCheckEditor中考数据理更新_CheckedChanged sets.
    ''' </summary>
    Private Sub UltraCheckEditor中考复习语文_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraCheckEditor中考复习语文.CheckedChanged
        If UltraCheckEditor中考复习语文.Checked Then
            ' Position 100 is the first three-digit position; Mid counts by characters, so
            ' three-digit positions need no special handling.
            Mid(Authority, 100, 1) = "1"
        Else
            Mid(Authority, 100, 1) = "0"
        End If
    End Sub

    ''' <summary>
    ''' 数学 at offset 1 gives 101.
    ''' </summary>
    Private Sub UltraCheckEditor中考复习数学_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraCheckEditor中考复习数学.CheckedChanged
        If UltraCheckEditor中考复习数学.Checked Then
            Mid(Authority, 101, 1) = "1"
        Else
            Mid(Authority, 101, 1) = "0"
        End If
    End Sub

    ''' <summary>
    ''' 物理 at offset 2 gives 102.
    ''' </summary>
    Private Sub UltraCheckEditor中考复习物理_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraCheckEditor中考复习物理.CheckedChanged
        If UltraCheckEditor中考复习物理.Checked Then
            Mid(Authority, 102, 1) = "1"
        Else
            Mid(Authority, 102, 1) = "0"
        End If
    End Sub

    ''' <summary>
    ''' 化学 at offset 3 gives 103.
    ''' </summary>
    Private Sub UltraCheckEditor中考复习化学_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraCheckEditor中考复习化学.CheckedChanged
        If UltraCheckEditor中考复习化学.Checked Then
            Mid(Authority, 103, 1) = "1"
        Else
            Mid(Authority, 103, 1) = "0"
        End If
    End Sub

    ''' <summary>
    ''' 英语 at offset 4 gives 104.
    ''' </summary>
    Private Sub UltraCheckEditor中考复习英语_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraCheckEditor中考复习英语.CheckedChanged
        If UltraCheckEditor中考复习英语.Checked Then
            Mid(Authority, 104, 1) = "1"
        Else
            Mid(Authority, 104, 1) = "0"
        End If
    End Sub

    ''' <summary>
    ''' 政治 at offset 5 gives 105.
    ''' </summary>
    Private Sub UltraCheckEditor中考复习政治_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraCheckEditor中考复习政治.CheckedChanged
        If UltraCheckEditor中考复习政治.Checked Then
            Mid(Authority, 105, 1) = "1"
        Else
            Mid(Authority, 105, 1) = "0"
        End If
    End Sub

    ''' <summary>
    ''' 历史 at offset 6 gives 106.
    ''' </summary>
    Private Sub UltraCheckEditor中考复习历史_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraCheckEditor中考复习历史.CheckedChanged
        If UltraCheckEditor中考复习历史.Checked Then
            Mid(Authority, 106, 1) = "1"
        Else
            Mid(Authority, 106, 1) = "0"
        End If
    End Sub

    ''' <summary>
    ''' 地理 at offset 7 gives 107.
    ''' </summary>
    Private Sub UltraCheckEditor中考复习地理_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraCheckEditor中考复习地理.CheckedChanged
        If UltraCheckEditor中考复习地理.Checked Then
            Mid(Authority, 107, 1) = "1"
        Else
            Mid(Authority, 107, 1) = "0"
        End If
    End Sub

    ''' <summary>
    ''' 生物 at offset 8 gives 108, just below the 中考复习 数据更新 flag at 109.
    ''' </summary>
    Private Sub UltraCheckEditor中考复习生物_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraCheckEditor中考复习生物.CheckedChanged
        If UltraCheckEditor中考复习生物.Checked Then
            Mid(Authority, 108, 1) = "1"
        Else
            Mid(Authority, 108, 1) = "0"
        End If
    End Sub

    ''' <summary>
    ''' The Handles clause, not the method name, binds this handler to UltraCheckEditor七年级数据更新, so
    ''' renaming the method keeps the binding, but renaming the control breaks it. Position 79 is
    ''' offset 9 of the 70-to-79 block.
    ''' </summary>
    Private Sub UltraCheckEditor七年级数据理更新_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraCheckEditor七年级数据更新.CheckedChanged
        If UltraCheckEditor七年级数据更新.Checked Then
            ' Each 数据更新 flag is stored like a subject flag, one "1" or "0" character; its slot is
            ' the last position of its grade's block of ten.
            Mid(Authority, 79, 1) = "1"
        Else
            Mid(Authority, 79, 1) = "0"
        End If
    End Sub

    ''' <summary>
    ''' Bound to UltraCheckEditor八年级数据更新 through Handles, it writes 89, offset 9 of the 八年级 block
    ''' that starts at 80.
    ''' </summary>
    Private Sub UltraCheckEditor八年级数据理更新_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraCheckEditor八年级数据更新.CheckedChanged
        If UltraCheckEditor八年级数据更新.Checked Then
            Mid(Authority, 89, 1) = "1"
        Else
            Mid(Authority, 89, 1) = "0"
        End If
    End Sub

    ''' <summary>
    ''' Bound to UltraCheckEditor九年级数据更新, it writes 99, the last slot of the 90-to-99 block.
    ''' </summary>
    Private Sub UltraCheckEditor九年级数据理更新_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraCheckEditor九年级数据更新.CheckedChanged
        If UltraCheckEditor九年级数据更新.Checked Then
            Mid(Authority, 99, 1) = "1"
        Else
            Mid(Authority, 99, 1) = "0"
        End If
    End Sub

    ''' <summary>
    ''' Bound to UltraCheckEditor中考复习数据更新, it writes 109, the last slot of the 中考复习 block.
    ''' </summary>
    Private Sub UltraCheckEditor中考数据理更新_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraCheckEditor中考复习数据更新.CheckedChanged
        If UltraCheckEditor中考复习数据更新.Checked Then
            Mid(Authority, 109, 1) = "1"
        Else
            Mid(Authority, 109, 1) = "0"
        End If
    End Sub

    ''' <summary>
    ''' The 中考测试 boxes use the block from 170 to 179, well above the 高考复习 flags at 140 to 142; 语文 is
    ''' offset 0, so 170.
    ''' </summary>
    Private Sub UltraCheckEditor中考测试语文_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraCheckEditor中考测试语文.CheckedChanged
        If UltraCheckEditor中考测试语文.Checked Then
            Mid(Authority, 170, 1) = "1"
        Else
            Mid(Authority, 170, 1) = "0"
        End If
    End Sub

    ''' <summary>
    ''' 数学 at offset 1 gives 171.
    ''' </summary>
    Private Sub UltraCheckEditor中考测试数学_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraCheckEditor中考测试数学.CheckedChanged
        If UltraCheckEditor中考测试数学.Checked Then
            Mid(Authority, 171, 1) = "1"
        Else
            Mid(Authority, 171, 1) = "0"
        End If
    End Sub

    ''' <summary>
    ''' 物理 at offset 2 gives 172.
    ''' </summary>
    Private Sub UltraCheckEditor中考测试物理_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraCheckEditor中考测试物理.CheckedChanged
        If UltraCheckEditor中考测试物理.Checked Then
            Mid(Authority, 172, 1) = "1"
        Else
            Mid(Authority, 172, 1) = "0"
        End If
    End Sub

    ''' <summary>
    ''' 化学 at offset 3 gives 173.
    ''' </summary>
    Private Sub UltraCheckEditor中考测试化学_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraCheckEditor中考测试化学.CheckedChanged
        If UltraCheckEditor中考测试化学.Checked Then
            Mid(Authority, 173, 1) = "1"
        Else
            Mid(Authority, 173, 1) = "0"
        End If
    End Sub

    ''' <summary>
    ''' 英语 at offset 4 gives 174.
    ''' </summary>
    Private Sub UltraCheckEditor中考测试英语_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraCheckEditor中考测试英语.CheckedChanged
        If UltraCheckEditor中考测试英语.Checked Then
            Mid(Authority, 174, 1) = "1"
        Else
            Mid(Authority, 174, 1) = "0"
        End If
    End Sub

    ''' <summary>
    ''' 政治 at offset 5 gives 175.
    ''' </summary>
    Private Sub UltraCheckEditor中考测试政治_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraCheckEditor中考测试政治.CheckedChanged
        If UltraCheckEditor中考测试政治.Checked Then
            Mid(Authority, 175, 1) = "1"
        Else
            Mid(Authority, 175, 1) = "0"
        End If
    End Sub

    ''' <summary>
    ''' 历史 at offset 6 gives 176.
    ''' </summary>
    Private Sub UltraCheckEditor中考测试历史_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraCheckEditor中考测试历史.CheckedChanged
        If UltraCheckEditor中考测试历史.Checked Then
            Mid(Authority, 176, 1) = "1"
        Else
            Mid(Authority, 176, 1) = "0"
        End If
    End Sub

    ''' <summary>
    ''' 地理 at offset 7 gives 177.
    ''' </summary>
    Private Sub UltraCheckEditor中考测试地理_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraCheckEditor中考测试地理.CheckedChanged
        If UltraCheckEditor中考测试地理.Checked Then
            Mid(Authority, 177, 1) = "1"
        Else
            Mid(Authority, 177, 1) = "0"
        End If
    End Sub

    ''' <summary>
    ''' 生物 at offset 8 gives 178.
    ''' </summary>
    Private Sub UltraCheckEditor中考测试生物_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraCheckEditor中考测试生物.CheckedChanged
        If UltraCheckEditor中考测试生物.Checked Then
            Mid(Authority, 178, 1) = "1"
        Else
            Mid(Authority, 178, 1) = "0"
        End If
    End Sub

    ''' <summary>
    ''' The 中考测试 数据更新 flag is offset 9, so 170 + 9 = 179, following the same last-slot rule as 79,
    ''' 89, 99 and 109.
    ''' </summary>
    Private Sub UltraCheckEditor中考测试数据更新_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraCheckEditor中考测试数据更新.CheckedChanged
        If UltraCheckEditor中考测试数据更新.Checked Then
            Mid(Authority, 179, 1) = "1"
        Else
            Mid(Authority, 179, 1) = "0"
        End If
    End Sub

    ''' <summary>
    ''' The 中考试卷 block spans 180 to 189; 语文 at offset 0 gives 180.
    ''' </summary>
    Private Sub UltraCheckEditor中考试卷语文_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraCheckEditor中考试卷语文.CheckedChanged
        If UltraCheckEditor中考试卷语文.Checked Then
            ' The highest position written in this class is 189, so Authority must hold at least
            ' 189 characters before these boxes change; the Mid statement cannot place a character
            ' past the end of the string.
            Mid(Authority, 180, 1) = "1"
        Else
            Mid(Authority, 180, 1) = "0"
        End If
    End Sub

    ''' <summary>
    ''' 数学 at offset 1 gives 181.
    ''' </summary>
    Private Sub UltraCheckEditor中考试卷数学_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraCheckEditor中考试卷数学.CheckedChanged
        If UltraCheckEditor中考试卷数学.Checked Then
            Mid(Authority, 181, 1) = "1"
        Else
            Mid(Authority, 181, 1) = "0"
        End If
    End Sub

    ''' <summary>
    ''' 物理 at offset 2 gives 182.
    ''' </summary>
    Private Sub UltraCheckEditor中考试卷物理_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraCheckEditor中考试卷物理.CheckedChanged
        If UltraCheckEditor中考试卷物理.Checked Then
            Mid(Authority, 182, 1) = "1"
        Else
            Mid(Authority, 182, 1) = "0"
        End If
    End Sub

    ''' <summary>
    ''' 化学 at offset 3 gives 183.
    ''' </summary>
    Private Sub UltraCheckEditor中考试卷化学_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraCheckEditor中考试卷化学.CheckedChanged
        If UltraCheckEditor中考试卷化学.Checked Then
            Mid(Authority, 183, 1) = "1"
        Else
            Mid(Authority, 183, 1) = "0"
        End If
    End Sub

    ''' <summary>
    ''' 英语 at offset 4 gives 184.
    ''' </summary>
    Private Sub UltraCheckEditor中考试卷英语_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraCheckEditor中考试卷英语.CheckedChanged
        If UltraCheckEditor中考试卷英语.Checked Then
            Mid(Authority, 184, 1) = "1"
        Else
            Mid(Authority, 184, 1) = "0"
        End If
    End Sub

    ''' <summary>
    ''' 政治 at offset 5 gives 185.
    ''' </summary>
    Private Sub UltraCheckEditor中考试卷政治_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraCheckEditor中考试卷政治.CheckedChanged
        If UltraCheckEditor中考试卷政治.Checked Then
            Mid(Authority, 185, 1) = "1"
        Else
            Mid(Authority, 185, 1) = "0"
        End If
    End Sub

    ''' <summary>
    ''' 历史 at offset 6 gives 186.
    ''' </summary>
    Private Sub UltraCheckEditor中考试卷历史_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraCheckEditor中考试卷历史.CheckedChanged
        If UltraCheckEditor中考试卷历史.Checked Then
            Mid(Authority, 186, 1) = "1"
        Else
            Mid(Authority, 186, 1) = "0"
        End If
    End Sub

    ''' <summary>
    ''' 地理 at offset 7 gives 187.
    ''' </summary>
    Private Sub UltraCheckEditor中考试卷地理_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraCheckEditor中考试卷地理.CheckedChanged
        If UltraCheckEditor中考试卷地理.Checked Then
            Mid(Authority, 187, 1) = "1"
        Else
            Mid(Authority, 187, 1) = "0"
        End If
    End Sub

    ''' <summary>
    ''' 生物 at offset 8 gives 188.
    ''' </summary>
    Private Sub UltraCheckEditor中考试卷生物_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraCheckEditor中考试卷生物.CheckedChanged
        If UltraCheckEditor中考试卷生物.Checked Then
            Mid(Authority, 188, 1) = "1"
        Else
            Mid(Authority, 188, 1) = "0"
        End If
    End Sub

    ''' <summary>
    ''' The 中考试卷 数据更新 flag is 180 + 9 = 189, the last character any handler here touches.
    ''' </summary>
    Private Sub UltraCheckEditor中考试卷数据更新_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraCheckEditor中考试卷数据更新.CheckedChanged
        If UltraCheckEditor中考试卷数据更新.Checked Then
            Mid(Authority, 189, 1) = "1"
        Else
            Mid(Authority, 189, 1) = "0"
        End If
    End Sub

    ''' <summary>
    ''' The 高一 subjects take 110 to 118, the block right after 中考复习; 语文 at offset 0 gives 110.
    ''' </summary>
    Private Sub UltraCheckEditor高一语文_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraCheckEditor高一语文.CheckedChanged
        If UltraCheckEditor高一语文.Checked Then
            Mid(Authority, 110, 1) = "1"
        Else
            Mid(Authority, 110, 1) = "0"
        End If
    End Sub

    ''' <summary>
    ''' 数学 at offset 1 gives 111.
    ''' </summary>
    Private Sub UltraCheckEditor高一数学_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraCheckEditor高一数学.CheckedChanged
        If UltraCheckEditor高一数学.Checked Then
            Mid(Authority, 111, 1) = "1"
        Else
            Mid(Authority, 111, 1) = "0"
        End If
    End Sub

    ''' <summary>
    ''' 物理 at offset 2 gives 112.
    ''' </summary>
    Private Sub UltraCheckEditor高一物理_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraCheckEditor高一物理.CheckedChanged
        If UltraCheckEditor高一物理.Checked Then
            Mid(Authority, 112, 1) = "1"
        Else
            Mid(Authority, 112, 1) = "0"
        End If
    End Sub

    ''' <summary>
    ''' 化学 at offset 3 gives 113.
    ''' </summary>
    Private Sub UltraCheckEditor高一化学_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraCheckEditor高一化学.CheckedChanged
        If UltraCheckEditor高一化学.Checked Then
            Mid(Authority, 113, 1) = "1"
        Else
            Mid(Authority, 113, 1) = "0"
        End If
    End Sub

    ''' <summary>
    ''' 英语 at offset 4 gives 114.
    ''' </summary>
    Private Sub UltraCheckEditor高一英语_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraCheckEditor高一英语.CheckedChanged
        If UltraCheckEditor高一英语.Checked Then
            Mid(Authority, 114, 1) = "1"
        Else
            Mid(Authority, 114, 1) = "0"
        End If
    End Sub

    ''' <summary>
    ''' 政治 at offset 5 gives 115.
    ''' </summary>
    Private Sub UltraCheckEditor高一政治_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraCheckEditor高一政治.CheckedChanged
        If UltraCheckEditor高一政治.Checked Then
            Mid(Authority, 115, 1) = "1"
        Else
            Mid(Authority, 115, 1) = "0"
        End If
    End Sub

    ''' <summary>
    ''' 历史 at offset 6 gives 116.
    ''' </summary>
    Private Sub UltraCheckEditor高一历史_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraCheckEditor高一历史.CheckedChanged
        If UltraCheckEditor高一历史.Checked Then
            Mid(Authority, 116, 1) = "1"
        Else
            Mid(Authority, 116, 1) = "0"
        End If
    End Sub

    ''' <summary>
    ''' 地理 at offset 7 gives 117.
    ''' </summary>
    Private Sub UltraCheckEditor高一地理_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraCheckEditor高一地理.CheckedChanged
        If UltraCheckEditor高一地理.Checked Then
            Mid(Authority, 117, 1) = "1"
        Else
            Mid(Authority, 117, 1) = "0"
        End If
    End Sub

    ''' <summary>
    ''' 生物 at offset 8 gives 118.
    ''' </summary>
    Private Sub UltraCheckEditor高一生物_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraCheckEditor高一生物.CheckedChanged
        If UltraCheckEditor高一生物.Checked Then
            Mid(Authority, 118, 1) = "1"
        Else
            Mid(Authority, 118, 1) = "0"
        End If
    End Sub

    ''' <summary>
    ''' The 高二 subjects take 120 to 128 in the same order; 语文 gives 120.
    ''' </summary>
    Private Sub UltraCheckEditor高二语文_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraCheckEditor高二语文.CheckedChanged
        If UltraCheckEditor高二语文.Checked Then
            Mid(Authority, 120, 1) = "1"
        Else
            Mid(Authority, 120, 1) = "0"
        End If
    End Sub

    ''' <summary>
    ''' 数学 at offset 1 gives 121.
    ''' </summary>
    Private Sub UltraCheckEditor高二数学_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraCheckEditor高二数学.CheckedChanged
        If UltraCheckEditor高二数学.Checked Then
            Mid(Authority, 121, 1) = "1"
        Else
            Mid(Authority, 121, 1) = "0"
        End If
    End Sub

    ''' <summary>
    ''' 物理 at offset 2 gives 122.
    ''' </summary>
    Private Sub UltraCheckEditor高二物理_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraCheckEditor高二物理.CheckedChanged
        If UltraCheckEditor高二物理.Checked Then
            Mid(Authority, 122, 1) = "1"
        Else
            Mid(Authority, 122, 1) = "0"
        End If
    End Sub

    ''' <summary>
    ''' 化学 at offset 3 gives 123.
    ''' </summary>
    Private Sub UltraCheckEditor高二化学_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraCheckEditor高二化学.CheckedChanged
        If UltraCheckEditor高二化学.Checked Then
            Mid(Authority, 123, 1) = "1"
        Else
            Mid(Authority, 123, 1) = "0"
        End If
    End Sub

    ''' <summary>
    ''' 英语 at offset 4 gives 124.
    ''' </summary>
    Private Sub UltraCheckEditor高二英语_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraCheckEditor高二英语.CheckedChanged
        If UltraCheckEditor高二英语.Checked Then
            Mid(Authority, 124, 1) = "1"
        Else
            Mid(Authority, 124, 1) = "0"
        End If
    End Sub

    ''' <summary>
    ''' 政治 at offset 5 gives 125.
    ''' </summary>
    Private Sub UltraCheckEditor高二政治_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraCheckEditor高二政治.CheckedChanged
        If UltraCheckEditor高二政治.Checked Then
            Mid(Authority, 125, 1) = "1"
        Else
            Mid(Authority, 125, 1) = "0"
        End If
    End Sub

    ''' <summary>
    ''' 历史 at offset 6 gives 126.
    ''' </summary>
    Private Sub UltraCheckEditor高二历史_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraCheckEditor高二历史.CheckedChanged
        If UltraCheckEditor高二历史.Checked Then
            Mid(Authority, 126, 1) = "1"
        Else
            Mid(Authority, 126, 1) = "0"
        End If
    End Sub

    ''' <summary>
    ''' 地理 at offset 7 gives 127.
    ''' </summary>
    Private Sub UltraCheckEditor高二地理_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraCheckEditor高二地理.CheckedChanged
        If UltraCheckEditor高二地理.Checked Then
            Mid(Authority, 127, 1) = "1"
        Else
            Mid(Authority, 127, 1) = "0"
        End If
    End Sub

    ''' <summary>
    ''' 生物 at offset 8 gives 128.
    ''' </summary>
    Private Sub UltraCheckEditor高二生物_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraCheckEditor高二生物.CheckedChanged
        If UltraCheckEditor高二生物.Checked Then
            Mid(Authority, 128, 1) = "1"
        Else
            Mid(Authority, 128, 1) = "0"
        End If
    End Sub

    ''' <summary>
    ''' The 高三 subjects take 130 to 138; 语文 gives 130.
    ''' </summary>
    Private Sub UltraCheckEditor高三语文_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraCheckEditor高三语文.CheckedChanged
        If UltraCheckEditor高三语文.Checked Then
            Mid(Authority, 130, 1) = "1"
        Else
            Mid(Authority, 130, 1) = "0"
        End If
    End Sub

    ''' <summary>
    ''' 数学 at offset 1 gives 131.
    ''' </summary>
    Private Sub UltraCheckEditor高三数学_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraCheckEditor高三数学.CheckedChanged
        If UltraCheckEditor高三数学.Checked Then
            Mid(Authority, 131, 1) = "1"
        Else
            Mid(Authority, 131, 1) = "0"
        End If
    End Sub

    ''' <summary>
    ''' 物理 at offset 2 gives 132.
    ''' </summary>
    Private Sub UltraCheckEditor高三物理_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraCheckEditor高三物理.CheckedChanged
        If UltraCheckEditor高三物理.Checked Then
            Mid(Authority, 132, 1) = "1"
        Else
            Mid(Authority, 132, 1) = "0"
        End If
    End Sub

    ''' <summary>
    ''' 化学 at offset 3 gives 133.
    ''' </summary>
    Private Sub UltraCheckEditor高三化学_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraCheckEditor高三化学.CheckedChanged
        If UltraCheckEditor高三化学.Checked Then
            Mid(Authority, 133, 1) = "1"
        Else
            Mid(Authority, 133, 1) = "0"
        End If
    End Sub

    ''' <summary>
    ''' 英语 at offset 4 gives 134.
    ''' </summary>
    Private Sub UltraCheckEditor高三英语_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraCheckEditor高三英语.CheckedChanged
        If UltraCheckEditor高三英语.Checked Then
            Mid(Authority, 134, 1) = "1"
        Else
            Mid(Authority, 134, 1) = "0"
        End If
    End Sub

    ''' <summary>
    ''' 政治 at offset 5 gives 135.
    ''' </summary>
    Private Sub UltraCheckEditor高三政治_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraCheckEditor高三政治.CheckedChanged
        If UltraCheckEditor高三政治.Checked Then
            Mid(Authority, 135, 1) = "1"
        Else
            Mid(Authority, 135, 1) = "0"
        End If
    End Sub

    ''' <summary>
    ''' 历史 at offset 6 gives 136.
    ''' </summary>
    Private Sub UltraCheckEditor高三历史_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraCheckEditor高三历史.CheckedChanged
        If UltraCheckEditor高三历史.Checked Then
            Mid(Authority, 136, 1) = "1"
        Else
            Mid(Authority, 136, 1) = "0"
        End If
    End Sub

    ''' <summary>
    ''' 地理 at offset 7 gives 137.
    ''' </summary>
    Private Sub UltraCheckEditor高三地理_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraCheckEditor高三地理.CheckedChanged
        If UltraCheckEditor高三地理.Checked Then
            Mid(Authority, 137, 1) = "1"
        Else
            Mid(Authority, 137, 1) = "0"
        End If
    End Sub

    ''' <summary>
    ''' 生物 at offset 8 gives 138.
    ''' </summary>
    Private Sub UltraCheckEditor高三生物_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraCheckEditor高三生物.CheckedChanged
        If UltraCheckEditor高三生物.Checked Then
            Mid(Authority, 138, 1) = "1"
        Else
            Mid(Authority, 138, 1) = "0"
        End If
    End Sub

    ''' <summary>
    ''' The 高考 review block starts at 140. These control names put the subject before 复习, but the
    ''' offsets keep the usual subject order, so 语文 is 140.
    ''' </summary>
    Private Sub UltraCheckEditor高考语文复习_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraCheckEditor高考语文复习.CheckedChanged
        If UltraCheckEditor高考语文复习.Checked Then
            Mid(Authority, 140, 1) = "1"
        Else
            Mid(Authority, 140, 1) = "0"
        End If
    End Sub

    ''' <summary>
    ''' 数学 at offset 1 gives 141.
    ''' </summary>
    Private Sub UltraCheckEditor高考数学复习_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraCheckEditor高考数学复习.CheckedChanged
        If UltraCheckEditor高考数学复习.Checked Then
            Mid(Authority, 141, 1) = "1"
        Else
            Mid(Authority, 141, 1) = "0"
        End If
    End Sub

    ''' <summary>
    ''' 物理 at offset 2 gives 140 + 2 = 142, the highest position written in this class below the
    ''' 中考测试 block at 170.
    ''' </summary>
    Private Sub UltraCheckEditor高考物理复习_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraCheckEditor高考物理复习.CheckedChanged
        If UltraCheckEditor高考物理复习.Checked Then
            ' Like every handler above, this one changes a single character and leaves every other
            ' position in Authority untouched.
            Mid(Authority, 142, 1) = "1"
        Else
            Mid(Authority, 142, 1) = "0"
        End If
    End Sub

End Class
