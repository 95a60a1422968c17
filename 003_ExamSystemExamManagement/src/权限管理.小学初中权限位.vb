' Keeps the form's check editors in step with Authority, a string in which each grade-and-subject
' permission owns one character position. A "1" at a position means the box is checked and a "0"
' means it is not. Positions come in blocks of ten per grade: grade n uses positions n*10 through
' n*10+9. Offsets 0 to 8 hold the subjects 语文, 数学, 物理, 化学, 英语, 政治, 历史, 地理 and 生物, and offset 9
' holds the data-update flag. ReadAuthority高中 copies positions 110 to 149 from Authority into the
' senior-high editors, and each CheckedChanged handler writes one editor's state back to its own
' position, so Authority is the only state shared between reading and writing. Two
' InitializeLayout handlers hide most columns of the user grid and the purchase grid.
Partial Class 权限管理
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills every senior-high editor from Authority, using 高一 as block 11 (positions 110 to 119),
    ''' 高二 as block 12, 高三 as block 13 and the 高考 review set as block 14. Each Mid call returns one
    ''' character, and VB converts it to Boolean by its numeric value: "1" becomes True and "0"
    ''' becomes False. A position past the end of Authority yields an empty string, which cannot
    ''' convert, so Authority must be at least 149 characters long before this runs.
    ''' </summary>
    Private Sub ReadAuthority高中()
        ' 高一语文 sits at offset 0 of block 11, so 11*10+0 = 110.
        Me.UltraCheckEditor高一语文.Checked = Mid(Authority, 110, 1)
        Me.UltraCheckEditor高一数学.Checked = Mid(Authority, 111, 1)
        Me.UltraCheckEditor高一物理.Checked = Mid(Authority, 112, 1)
        Me.UltraCheckEditor高一化学.Checked = Mid(Authority, 113, 1)
        ' 英语 is offset 4, so 110+4 = 114; the same offset picks 英语 in every other block.
        Me.UltraCheckEditor高一英语.Checked = Mid(Authority, 114, 1)
        Me.UltraCheckEditor高一政治.Checked = Mid(Authority, 115, 1)
        Me.UltraCheckEditor高一历史.Checked = Mid(Authority, 116, 1)
        Me.UltraCheckEditor高一地理.Checked = Mid(Authority, 117, 1)
        Me.UltraCheckEditor高一生物.Checked = Mid(Authority, 118, 1)

        ' Second block, 120 to 128. For example, 高二化学 is 120+3 = 123.
        Me.UltraCheckEditor高二语文.Checked = Mid(Authority, 120, 1)
        Me.UltraCheckEditor高二数学.Checked = Mid(Authority, 121, 1)
        Me.UltraCheckEditor高二物理.Checked = Mid(Authority, 122, 1)
        Me.UltraCheckEditor高二化学.Checked = Mid(Authority, 123, 1)
        Me.UltraCheckEditor高二英语.Checked = Mid(Authority, 124, 1)
        Me.UltraCheckEditor高二政治.Checked = Mid(Authority, 125, 1)
        Me.UltraCheckEditor高二历史.Checked = Mid(Authority, 126, 1)
        Me.UltraCheckEditor高二地理.Checked = Mid(Authority, 127, 1)
        Me.UltraCheckEditor高二生物.Checked = Mid(Authority, 128, 1)

        ' Third block, 130 to 138. For example, 高三英语 is 130+4 = 134.
        Me.UltraCheckEditor高三语文.Checked = Mid(Authority, 130, 1)
        Me.UltraCheckEditor高三数学.Checked = Mid(Authority, 131, 1)
        Me.UltraCheckEditor高三物理.Checked = Mid(Authority, 132, 1)
        Me.UltraCheckEditor高三化学.Checked = Mid(Authority, 133, 1)
        Me.UltraCheckEditor高三英语.Checked = Mid(Authority, 134, 1)
        Me.UltraCheckEditor高三政治.Checked = Mid(Authority, 135, 1)
        Me.UltraCheckEditor高三历史.Checked = Mid(Authority, 136, 1)
        Me.UltraCheckEditor高三地理.Checked = Mid(Authority, 137, 1)
        Me.UltraCheckEditor高三生物.Checked = Mid(Authority, 138, 1)

        ' The review editors use block 14 with the same subject offsets, so 高考生物复习 is 140+8 = 148.
        Me.UltraCheckEditor高考语文复习.Checked = Mid(Authority, 140, 1)
        Me.UltraCheckEditor高考数学复习.Checked = Mid(Authority, 141, 1)
        Me.UltraCheckEditor高考物理复习.Checked = Mid(Authority, 142, 1)
        Me.UltraCheckEditor高考化学复习.Checked = Mid(Authority, 143, 1)
        Me.UltraCheckEditor高考英语复习.Checked = Mid(Authority, 144, 1)
        Me.UltraCheckEditor高考政治复习.Checked = Mid(Authority, 145, 1)
        Me.UltraCheckEditor高考历史复习.Checked = Mid(Authority, 146, 1)
        Me.UltraCheckEditor高考地理复习.Checked = Mid(Authority, 147, 1)
        Me.UltraCheckEditor高考生物复习.Checked = Mid(Authority, 148, 1)

        ' The data-update flags take offset 9 of each block: 119, 129, 139 and 149. They are read
        ' after the subjects, but each line reads its own position, so the order of these
        ' assignments does not change the result.
        Me.UltraCheckEditor高一数据更新.Checked = Mid(Authority, 119, 1)
        Me.UltraCheckEditor高二数据更新.Checked = Mid(Authority, 129, 1)
        Me.UltraCheckEditor高三数据更新.Checked = Mid(Authority, 139, 1)
        ' Position 149 is the highest one this method reads, which is what sets the 149-character
        ' minimum length.
        Me.UltraCheckEditor高考复习数据更新.Checked = Mid(Authority, 149, 1)
    End Sub


    ''' <summary>
    ''' Runs when the user grid's layout is first built and hides every listed column of the top
    ''' band (Bands(0)). Each column is addressed by its key name, so a key renamed in the bound
    ''' data must be renamed here too. Columns not listed here stay visible.
    ''' </summary>
    Private Sub UltraGrid用户信息_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles UltraGrid用户信息.InitializeLayout
        UltraGrid用户信息.DisplayLayout.Bands(0).Columns("OneselfID").Hidden = True
        UltraGrid用户信息.DisplayLayout.Bands(0).Columns("校名OneselfID").Hidden = True
        UltraGrid用户信息.DisplayLayout.Bands(0).Columns("校名").Hidden = True
        UltraGrid用户信息.DisplayLayout.Bands(0).Columns("年级").Hidden = True
        UltraGrid用户信息.DisplayLayout.Bands(0).Columns("班级").Hidden = True
        UltraGrid用户信息.DisplayLayout.Bands(0).Columns("文件名").Hidden = True
        UltraGrid用户信息.DisplayLayout.Bands(0).Columns("头像").Hidden = True
        UltraGrid用户信息.DisplayLayout.Bands(0).Columns("性别").Hidden = True
        UltraGrid用户信息.DisplayLayout.Bands(0).Columns("身份证号").Hidden = True
        ' Password, machine code, registration code and the raw 权限 string are hidden together with
        ' the other detail fields, so none of them shows in the list.
        UltraGrid用户信息.DisplayLayout.Bands(0).Columns("用户密码").Hidden = True
        UltraGrid用户信息.DisplayLayout.Bands(0).Columns("机器码").Hidden = True
        UltraGrid用户信息.DisplayLayout.Bands(0).Columns("注册码").Hidden = True
        UltraGrid用户信息.DisplayLayout.Bands(0).Columns("权限").Hidden = True
        UltraGrid用户信息.DisplayLayout.Bands(0).Columns("电话").Hidden = True
        UltraGrid用户信息.DisplayLayout.Bands(0).Columns("手机").Hidden = True
        UltraGrid用户信息.DisplayLayout.Bands(0).Columns("QQ号").Hidden = True
        UltraGrid用户信息.DisplayLayout.Bands(0).Columns("Email").Hidden = True
        UltraGrid用户信息.DisplayLayout.Bands(0).Columns("缴费代码").Hidden = True
        UltraGrid用户信息.DisplayLayout.Bands(0).Columns("缴费方式").Hidden = True
        UltraGrid用户信息.DisplayLayout.Bands(0).Columns("注册日期").Hidden = True
        UltraGrid用户信息.DisplayLayout.Bands(0).Columns("用户性质").Hidden = True
        UltraGrid用户信息.DisplayLayout.Bands(0).Columns("录入积分").Hidden = True
        UltraGrid用户信息.DisplayLayout.Bands(0).Columns("推广积分").Hidden = True
        UltraGrid用户信息.DisplayLayout.Bands(0).Columns("用户积分").Hidden = True
        UltraGrid用户信息.DisplayLayout.Bands(0).Columns("推广代码").Hidden = True
        UltraGrid用户信息.DisplayLayout.Bands(0).Columns("数据库升级日期").Hidden = True
        UltraGrid用户信息.DisplayLayout.Bands(0).Columns("上次登陆日期").Hidden = True
        UltraGrid用户信息.DisplayLayout.Bands(0).Columns("支付方式").Hidden = True
        UltraGrid用户信息.DisplayLayout.Bands(0).Columns("账号").Hidden = True
        UltraGrid用户信息.DisplayLayout.Bands(0).Columns("开户名").Hidden = True
        UltraGrid用户信息.DisplayLayout.Bands(0).Columns("支付备注").Hidden = True
    End Sub


    ''' <summary>
    ''' Hides the purchase grid's own ID column and the three ID columns that point to a user, a
    ''' subject and a grade, leaving the remaining columns visible.
    ''' </summary>
    Private Sub UltraGrid购买模块_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles UltraGrid购买模块.InitializeLayout
        UltraGrid购买模块.DisplayLayout.Bands(0).Columns("OneselfID").Hidden = True
        UltraGrid购买模块.DisplayLayout.Bands(0).Columns("用户OneselfID").Hidden = True
        UltraGrid购买模块.DisplayLayout.Bands(0).Columns("科目OneselfID").Hidden = True
        UltraGrid购买模块.DisplayLayout.Bands(0).Columns("年级OneselfID").Hidden = True
    End Sub

    ''' <summary>
    ''' Every handler below follows one pattern. It overwrites exactly one character of Authority
    ''' with "1" when its editor is checked and "0" otherwise. The Mid statement replaces characters
    ''' in place, so Authority keeps its length and every other position keeps its value. Grade 1
    ''' uses block 1 (positions 10 to 19), and 语文 is offset 0, so its position is 10.
    ''' </summary>
    Private Sub UltraCheckEditor一年级语文_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles UltraCheckEditor一年级语文.CheckedChanged
        If Me.UltraCheckEditor一年级语文.Checked = True Then
            Mid(Authority, 10, 1) = "1"
        Else
            Mid(Authority, 10, 1) = "0"
        End If
    End Sub

    ''' <summary>
    ''' 数学 is offset 1, so grade 1 math writes position 11.
    ''' </summary>
    Private Sub UltraCheckEditor一年级数学_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles UltraCheckEditor一年级数学.CheckedChanged
        If Me.UltraCheckEditor一年级数学.Checked = True Then
            Mid(Authority, 11, 1) = "1"
        Else
            Mid(Authority, 11, 1) = "0"
        End If
    End Sub


    ''' <summary>
    ''' 英语 is offset 4, so this writes 14. Positions 12 and 13 (the 物理 and 化学 offsets) have no
    ''' handler for grade 1.
    ''' </summary>
    Private Sub UltraCheckEditor一年级英语_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles UltraCheckEditor一年级英语.CheckedChanged
        If Me.UltraCheckEditor一年级英语.Checked = True Then
            Mid(Authority, 14, 1) = "1"
        Else
            Mid(Authority, 14, 1) = "0"
        End If
    End Sub

    ''' <summary>
    ''' Grade 2 is block 2 (positions 20 to 29): 语文 is at 20, 数学 at 21 and 英语 at 24.
    ''' </summary>
    Private Sub UltraCheckEditor二年级语文_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles UltraCheckEditor二年级语文.CheckedChanged
        If Me.UltraCheckEditor二年级语文.Checked = True Then
            Mid(Authority, 20, 1) = "1"
        Else
            Mid(Authority, 20, 1) = "0"
        End If
    End Sub


    Private Sub UltraCheckEditor二年级数学_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles UltraCheckEditor二年级数学.CheckedChanged
        If Me.UltraCheckEditor二年级数学.Checked = True Then
            Mid(Authority, 21, 1) = "1"
        Else
            Mid(Authority, 21, 1) = "0"
        End If
    End Sub

    Private Sub UltraCheckEditor二年级英语_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles UltraCheckEditor二年级英语.CheckedChanged
        If Me.UltraCheckEditor二年级英语.Checked = True Then
            Mid(Authority, 24, 1) = "1"
        Else
            Mid(Authority, 24, 1) = "0"
        End If
    End Sub

    ''' <summary>
    ''' Grade 3 is block 3: 语文 writes 30, 数学 writes 31 and 英语 writes 34.
    ''' </summary>
    Private Sub UltraCheckEditor三年级语文_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles UltraCheckEditor三年级语文.CheckedChanged
        If Me.UltraCheckEditor三年级语文.Checked = True Then
            Mid(Authority, 30, 1) = "1"
        Else
            Mid(Authority, 30, 1) = "0"
        End If
    End Sub


    Private Sub UltraCheckEditor三年级数学_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles UltraCheckEditor三年级数学.CheckedChanged
        If Me.UltraCheckEditor三年级数学.Checked = True Then
            Mid(Authority, 31, 1) = "1"
        Else
            Mid(Authority, 31, 1) = "0"
        End If
    End Sub

    Private Sub UltraCheckEditor三年级英语_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles UltraCheckEditor三年级英语.CheckedChanged
        If Me.UltraCheckEditor三年级英语.Checked = True Then
            Mid(Authority, 34, 1) = "1"
        Else
            Mid(Authority, 34, 1) = "0"
        End If
    End Sub

    ''' <summary>
    ''' Grade 4 is block 4 (positions 40 to 49). From this grade on, 物理 at offset 2 also has a
    ''' handler.
    ''' </summary>
    Private Sub UltraCheckEditor四年级语文_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles UltraCheckEditor四年级语文.CheckedChanged
        If Me.UltraCheckEditor四年级语文.Checked = True Then
            Mid(Authority, 40, 1) = "1"
        Else
            Mid(Authority, 40, 1) = "0"
        End If
    End Sub

    Private Sub UltraCheckEditor四年级数学_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles UltraCheckEditor四年级数学.CheckedChanged
        If Me.UltraCheckEditor四年级数学.Checked = True Then
            Mid(Authority, 41, 1) = "1"
        Else
            Mid(Authority, 41, 1) = "0"
        End If
    End Sub

    ''' <summary>
    ''' 物理 offset 2 in block 4 gives 40+2 = 42.
    ''' </summary>
    Private Sub UltraCheckEditor四年级物理_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles UltraCheckEditor四年级物理.CheckedChanged
        If Me.UltraCheckEditor四年级物理.Checked = True Then
            Mid(Authority, 42, 1) = "1"
        Else
            Mid(Authority, 42, 1) = "0"
        End If
    End Sub


    ''' <summary>
    ''' 英语 offset 4 in block 4 gives 44.
    ''' </summary>
    Private Sub UltraCheckEditor四年级英语_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles UltraCheckEditor四年级英语.CheckedChanged
        If Me.UltraCheckEditor四年级英语.Checked = True Then
            Mid(Authority, 44, 1) = "1"
        Else
            Mid(Authority, 44, 1) = "0"
        End If
    End Sub


    ''' <summary>
    ''' Grade 5 is block 5, so 语文 writes 50.
    ''' </summary>
    Private Sub UltraCheckEditor五年级语文_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles UltraCheckEditor五年级语文.CheckedChanged
        If Me.UltraCheckEditor五年级语文.Checked = True Then
            Mid(Authority, 50, 1) = "1"
        Else
            Mid(Authority, 50, 1) = "0"
        End If
    End Sub

    Private Sub UltraCheckEditor五年级数学_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles UltraCheckEditor五年级数学.CheckedChanged
        If Me.UltraCheckEditor五年级数学.Checked = True Then
            Mid(Authority, 51, 1) = "1"
        Else
            Mid(Authority, 51, 1) = "0"
        End If
    End Sub

    ''' <summary>
    ''' 物理 in grade 5 is 50+2 = 52.
    ''' </summary>
    Private Sub UltraCheckEditor五年级物理_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles UltraCheckEditor五年级物理.CheckedChanged
        If Me.UltraCheckEditor五年级物理.Checked = True Then
            Mid(Authority, 52, 1) = "1"
        Else
            Mid(Authority, 52, 1) = "0"
        End If
    End Sub

    Private Sub UltraCheckEditor五年级英语_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles UltraCheckEditor五年级英语.CheckedChanged
        If Me.UltraCheckEditor五年级英语.Checked = True Then
            Mid(Authority, 54, 1) = "1"
        Else
            Mid(Authority, 54, 1) = "0"
        End If
    End Sub

    ''' <summary>
    ''' 历史 is offset 6, so this writes 56. Offset 5 (position 55) has no handler in this grade.
    ''' </summary>
    Private Sub UltraCheckEditor五年级历史_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles UltraCheckEditor五年级历史.CheckedChanged
        If Me.UltraCheckEditor五年级历史.Checked = True Then
            Mid(Authority, 56, 1) = "1"
        Else
            Mid(Authority, 56, 1) = "0"
        End If
    End Sub

    ''' <summary>
    ''' Grade 6 is block 6 (positions 60 to 69), and 语文 writes 60.
    ''' </summary>
    Private Sub UltraCheckEditor六年级语文_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles UltraCheckEditor六年级语文.CheckedChanged
        If Me.UltraCheckEditor六年级语文.Checked = True Then
            Mid(Authority, 60, 1) = "1"
        Else
            Mid(Authority, 60, 1) = "0"
        End If
    End Sub

    Private Sub UltraCheckEditor六年级数学_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles UltraCheckEditor六年级数学.CheckedChanged
        If Me.UltraCheckEditor六年级数学.Checked = True Then
            Mid(Authority, 61, 1) = "1"
        Else
            Mid(Authority, 61, 1) = "0"
        End If
    End Sub

    ''' <summary>
    ''' Grade 6 physics is 60+2 = 62.
    ''' </summary>
    Private Sub UltraCheckEditor六年级物理_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles UltraCheckEditor六年级物理.CheckedChanged
        If Me.UltraCheckEditor六年级物理.Checked = True Then
            Mid(Authority, 62, 1) = "1"
        Else
            Mid(Authority, 62, 1) = "0"
        End If
    End Sub

    Private Sub UltraCheckEditor六年级英语_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles UltraCheckEditor六年级英语.CheckedChanged
        If Me.UltraCheckEditor六年级英语.Checked = True Then
            Mid(Authority, 64, 1) = "1"
        Else
            Mid(Authority, 64, 1) = "0"
        End If
    End Sub

    ''' <summary>
    ''' Grade 6 history is 60+6 = 66.
    ''' </summary>
    Private Sub UltraCheckEditor六年级历史_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles UltraCheckEditor六年级历史.CheckedChanged
        If Me.UltraCheckEditor六年级历史.Checked = True Then
            Mid(Authority, 66, 1) = "1"
        Else
            Mid(Authority, 66, 1) = "0"
        End If
    End Sub

    ''' <summary>
    ''' The data-update flag is offset 9 of each block, so grade 1 writes 19. The grade 2 to grade 6
    ''' handlers below write 29, 39, 49, 59 and 69.
    ''' </summary>
    Private Sub UltraCheckEditor一年级数据理更新_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles UltraCheckEditor一年级数据理更新.CheckedChanged
        If Me.UltraCheckEditor一年级数据理更新.Checked = True Then
            Mid(Authority, 19, 1) = "1"
        Else
            Mid(Authority, 19, 1) = "0"
        End If
    End Sub

    ''' <summary>
    ''' Grade 2 flag, position 20+9 = 29.
    ''' </summary>
    Private Sub UltraCheckEditor二年级数据理更新_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles UltraCheckEditor二年级数据理更新.CheckedChanged
        If Me.UltraCheckEditor二年级数据理更新.Checked = True Then
            Mid(Authority, 29, 1) = "1"
        Else
            Mid(Authority, 29, 1) = "0"
        End If
    End Sub

    Private Sub UltraCheckEditor三年级数据理更新_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles UltraCheckEditor三年级数据理更新.CheckedChanged
        If Me.UltraCheckEditor三年级数据理更新.Checked = True Then
            Mid(Authority, 39, 1) = "1"
        Else
            Mid(Authority, 39, 1) = "0"
        End If
    End Sub

    ''' <summary>
    ''' Grade 4 flag, position 40+9 = 49.
    ''' </summary>
    Private Sub UltraCheckEditor四年级数据理更新_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles UltraCheckEditor四年级数据理更新.CheckedChanged
        If Me.UltraCheckEditor四年级数据理更新.Checked = True Then
            Mid(Authority, 49, 1) = "1"
        Else
            Mid(Authority, 49, 1) = "0"
        End If
    End Sub

    Private Sub UltraCheckEditor五年级数据理更新_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles UltraCheckEditor五年级数据理更新.CheckedChanged
        If Me.UltraCheckEditor五年级数据理更新.Checked = True Then
            Mid(Authority, 59, 1) = "1"
        Else
            Mid(Authority, 59, 1) = "0"
        End If
    End Sub

    ''' <summary>
    ''' Grade 6 flag, position 60+9 = 69, the last position of the primary blocks.
    ''' </summary>
    Private Sub UltraCheckEditor六年级数据理更新_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles UltraCheckEditor六年级数据理更新.CheckedChanged
        If Me.UltraCheckEditor六年级数据理更新.Checked = True Then
            Mid(Authority, 69, 1) = "1"
        Else
            Mid(Authority, 69, 1) = "0"
        End If
    End Sub

    ''' <summary>
    ''' Grade 7 is block 7 (positions 70 to 79). Its handlers use offsets 0 through 8, so every
    ''' subject offset is written for this grade.
    ''' </summary>
    Private Sub UltraCheckEditor七年级语文_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles UltraCheckEditor七年级语文.CheckedChanged
        If Me.UltraCheckEditor七年级语文.Checked = True Then
            Mid(Authority, 70, 1) = "1"
        Else
            Mid(Authority, 70, 1) = "0"
        End If
    End Sub


    Private Sub UltraCheckEditor七年级数学_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles UltraCheckEditor七年级数学.CheckedChanged
        If Me.UltraCheckEditor七年级数学.Checked = True Then
            Mid(Authority, 71, 1) = "1"
        Else
            Mid(Authority, 71, 1) = "0"
        End If
    End Sub

    ''' <summary>
    ''' 物理 offset 2 gives 72.
    ''' </summary>
    Private Sub UltraCheckEditor七年级物理_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles UltraCheckEditor七年级物理.CheckedChanged
        If Me.UltraCheckEditor七年级物理.Checked = True Then
            Mid(Authority, 72, 1) = "1"
        Else
            Mid(Authority, 72, 1) = "0"
        End If
    End Sub


    ''' <summary>
    ''' 化学 offset 3 gives 70+3 = 73.
    ''' </summary>
    Private Sub UltraCheckEditor七年级化学_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles UltraCheckEditor七年级化学.CheckedChanged
        If Me.UltraCheckEditor七年级化学.Checked = True Then
            Mid(Authority, 73, 1) = "1"
        Else
            Mid(Authority, 73, 1) = "0"
        End If
    End Sub


    Private Sub UltraCheckEditor七年级英语_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles UltraCheckEditor七年级英语.CheckedChanged
        If Me.UltraCheckEditor七年级英语.Checked = True Then
            Mid(Authority, 74, 1) = "1"
        Else
            Mid(Authority, 74, 1) = "0"
        End If
    End Sub


    ''' <summary>
    ''' 政治 offset 5 gives 75.
    ''' </summary>
    Private Sub UltraCheckEditor七年级政治_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles UltraCheckEditor七年级政治.CheckedChanged
        If Me.UltraCheckEditor七年级政治.Checked = True Then
            Mid(Authority, 75, 1) = "1"
        Else
            Mid(Authority, 75, 1) = "0"
        End If
    End Sub


    Private Sub UltraCheckEditor七年级历史_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles UltraCheckEditor七年级历史.CheckedChanged
        If Me.UltraCheckEditor七年级历史.Checked = True Then
            Mid(Authority, 76, 1) = "1"
        Else
            Mid(Authority, 76, 1) = "0"
        End If
    End Sub

    ''' <summary>
    ''' 地理 offset 7 gives 77.
    ''' </summary>
    Private Sub UltraCheckEditor七年级地理_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles UltraCheckEditor七年级地理.CheckedChanged
        If Me.UltraCheckEditor七年级地理.Checked = True Then
            Mid(Authority, 77, 1) = "1"
        Else
            Mid(Authority, 77, 1) = "0"
        End If
    End Sub


    ''' <summary>
    ''' 生物 is offset 8, the last subject slot, so it writes 78. Offset 9 (position 79) is the
    ''' block's data-update flag.
    ''' </summary>
    Private Sub UltraCheckEditor七年级生物_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles UltraCheckEditor七年级生物.CheckedChanged
        If Me.UltraCheckEditor七年级生物.Checked = True Then
            Mid(Authority, 78, 1) = "1"
        Else
            Mid(Authority, 78, 1) = "0"
        End If
    End Sub


    ''' <summary>
    ''' Grade 8 is block 8 (positions 80 to 89), and 语文 writes 80.
    ''' </summary>
    Private Sub UltraCheckEditor八年级语文_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles UltraCheckEditor八年级语文.CheckedChanged
        If Me.UltraCheckEditor八年级语文.Checked = True Then
            Mid(Authority, 80, 1) = "1"
        Else
            Mid(Authority, 80, 1) = "0"
        End If
    End Sub

    Private Sub UltraCheckEditor八年级数学_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles UltraCheckEditor八年级数学.CheckedChanged
        If Me.UltraCheckEditor八年级数学.Checked = True Then
            Mid(Authority, 81, 1) = "1"
        Else
            Mid(Authority, 81, 1) = "0"
        End If
    End Sub

    ''' <summary>
    ''' 物理 in grade 8 is 80+2 = 82.
    ''' </summary>
    Private Sub UltraCheckEditor八年级物理_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles UltraCheckEditor八年级物理.CheckedChanged
        If Me.UltraCheckEditor八年级物理.Checked = True Then
            Mid(Authority, 82, 1) = "1"
        Else
            Mid(Authority, 82, 1) = "0"
        End If
    End Sub


    ''' <summary>
    ''' 化学 offset 3 in block 8 gives 83. To add another grade-8 subject, use the position 80 plus
    ''' the subject's offset, and read from the same position wherever the editor is filled.
    ''' </summary>
    Private Sub UltraCheckEditor八年级化学_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles UltraCheckEditor八年级化学.CheckedChanged
        If Me.UltraCheckEditor八年级化学.Checked = True Then
            Mid(Authority, 83, 1) = "1"
        Else
            Mid(Authority, 83, 1) = "0"
        End If
    End Sub

End Class
