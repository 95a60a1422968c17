Imports ExamSystem.Variables
Partial Public Class 应用
    Inherits System.Windows.Forms.Form

    '一年级
    Private Function Aective一年级()
        ' Each function in this class repeats the same setup and differs only in the OneselfID
        ' literal in the query and in the SqlDaTaStr value, so a change to the query's shape has
        ' to be made in every copy.
        Dim DataSet1 As New ExamSystem.Dataset.ExamSystemInDeDataDataset
        With DataSet1
            ' Only the local database is queried here: the remote command is set to Nothing and
            ' the connection string is the local one.
            .SqlRemoteCommand = Nothing
            ' count(*) returns 0 rather than null when no row matches, so a level with no active
            ' categories reads as zero.
            .SqlLocalCommand.CommandText = "SELECT count(*)  FROM [用户试题分类] where OneselfID ='CX10011' and 状态 ='有效'"
            ' Every function here uses the same ConnstrUserStr.LocalConnectionString, so all of
            ' the counts come from one local database.
            .SqlConnStr = ConnstrUserStr.LocalConnectionString
            ' For the first three grades, SqlDaTaStr names the same table that the FROM clause
            ' reads.
            .SqlDaTaStr = "用户试题分类"
            ' FormName is built when the function is called, so a change to the form caption
            ' changes it. For example, assembly "A" and caption "B" give "A-->B".
            .FormName = My.Application.Info.AssemblyName & "-->" & Me.Text
        End With
        ' Every call builds a new dataset, and the ScalarQuery result is returned unconverted.
        Return DataSet1.ScalarQuery()
    End Function
    '二年级
    Private Function Aective二年级()
        Dim DataSet1 As New ExamSystem.Dataset.ExamSystemInDeDataDataset
        With DataSet1
            .SqlRemoteCommand = Nothing
            ' Only rows whose 状态 is exactly '有效' are counted. Rows with the same ID but any other
            ' status are left out, and each matching row adds one, so the result can be greater
            ' than 1.
            .SqlLocalCommand.CommandText = "SELECT count(*)  FROM [用户试题分类] where OneselfID ='CX10021' and 状态 ='有效'"
            .SqlConnStr = ConnstrUserStr.LocalConnectionString
            .SqlDaTaStr = "用户试题分类"
            .FormName = My.Application.Info.AssemblyName & "-->" & Me.Text
        End With
        ' The function has no As clause, so it returns Object. A caller that compares the count
        ' with a number relies on Visual Basic's late-bound conversion of whatever ScalarQuery
        ' returns.
        Return DataSet1.ScalarQuery()
    End Function
    '三年级
    Private Function Aective三年级()
        Dim DataSet1 As New ExamSystem.Dataset.ExamSystemInDeDataDataset
        With DataSet1
            .SqlRemoteCommand = Nothing
            ' With n = 3 in the CX100n1 pattern, 三年级 gets the ID CX10031.
            .SqlLocalCommand.CommandText = "SELECT count(*)  FROM [用户试题分类] where OneselfID ='CX10031' and 状态 ='有效'"
            .SqlConnStr = ConnstrUserStr.LocalConnectionString
            .SqlDaTaStr = "用户试题分类"
            .FormName = My.Application.Info.AssemblyName & "-->" & Me.Text
        End With
        ' This is the last grade that sets SqlDaTaStr to the queried table's name. The copies that
        ' follow keep the same query but change only that property.
        Return DataSet1.ScalarQuery()
    End Function
    '四年级
    Private Function Aective四年级()
        Dim DataSet1 As New ExamSystem.Dataset.ExamSystemInDeDataDataset
        With DataSet1
            .SqlRemoteCommand = Nothing
            ' Worked example: if three rows have OneselfID 'CX10041', two with 状态 '有效' and one
            ' with another status, this function returns 2.
            .SqlLocalCommand.CommandText = "SELECT count(*)  FROM [用户试题分类] where OneselfID ='CX10041' and 状态 ='有效'"
            .SqlConnStr = ConnstrUserStr.LocalConnectionString
            ' From this grade on SqlDaTaStr is "系统信息", but the query still reads 用户试题分类 as in the
            ' first three grades.
            .SqlDaTaStr = "系统信息"
            .FormName = My.Application.Info.AssemblyName & "-->" & Me.Text
        End With
        ' Nothing here is cached, so calling this function twice runs the count twice against the
        ' database.
        Return DataSet1.ScalarQuery()
    End Function
    '五年级
    Private Function Aective五年级()
        Dim DataSet1 As New ExamSystem.Dataset.ExamSystemInDeDataDataset
        With DataSet1
            .SqlRemoteCommand = Nothing
            ' With n = 5, 五年级 gets CX10051. The ID is the only part of the command that differs
            ' from 四年级.
            .SqlLocalCommand.CommandText = "SELECT count(*)  FROM [用户试题分类] where OneselfID ='CX10051' and 状态 ='有效'"
            .SqlConnStr = ConnstrUserStr.LocalConnectionString
            .SqlDaTaStr = "系统信息"
            .FormName = My.Application.Info.AssemblyName & "-->" & Me.Text
        End With
        Return DataSet1.ScalarQuery()
    End Function
    '六年级
    Private Function Aective六年级()
        Dim DataSet1 As New ExamSystem.Dataset.ExamSystemInDeDataDataset
        With DataSet1
            .SqlRemoteCommand = Nothing
            ' With n = 6, 六年级 gets CX10061. Only the ID in the WHERE clause ties this function to
            ' its grade.
            .SqlLocalCommand.CommandText = "SELECT count(*)  FROM [用户试题分类] where OneselfID ='CX10061' and 状态 ='有效'"
            .SqlConnStr = ConnstrUserStr.LocalConnectionString
            .SqlDaTaStr = "系统信息"
            .FormName = My.Application.Info.AssemblyName & "-->" & Me.Text
        End With
        Return DataSet1.ScalarQuery()
    End Function
    '七年级
    Private Function Aective七年级()
        Dim DataSet1 As New ExamSystem.Dataset.ExamSystemInDeDataDataset
        With DataSet1
            .SqlRemoteCommand = Nothing
            ' With n = 7, 七年级 gets CX10071. Editing the digit here changes which grade is counted,
            ' and nothing else in the method checks it.
            .SqlLocalCommand.CommandText = "SELECT count(*)  FROM [用户试题分类] where OneselfID ='CX10071' and 状态 ='有效'"
            .SqlConnStr = ConnstrUserStr.LocalConnectionString
            .SqlDaTaStr = "系统信息"
            .FormName = My.Application.Info.AssemblyName & "-->" & Me.Text
        End With
        Return DataSet1.ScalarQuery()
    End Function
    '八年级
    Private Function Aective八年级()
        Dim DataSet1 As New ExamSystem.Dataset.ExamSystemInDeDataDataset
        With DataSet1
            .SqlRemoteCommand = Nothing
            ' With n = 8, 八年级 gets CX10081.
            .SqlLocalCommand.CommandText = "SELECT count(*)  FROM [用户试题分类] where OneselfID ='CX10081' and 状态 ='有效'"
            .SqlConnStr = ConnstrUserStr.LocalConnectionString
            .SqlDaTaStr = "系统信息"
            .FormName = My.Application.Info.AssemblyName & "-->" & Me.Text
        End With
        Return DataSet1.ScalarQuery()
    End Function
    '九年级
    Private Function Aective九年级()
        Dim DataSet1 As New ExamSystem.Dataset.ExamSystemInDeDataDataset
        With DataSet1
            .SqlRemoteCommand = Nothing
            ' The grade IDs follow the pattern CX100n1, where n is the grade from 1 to 9, so 九年级
            ' is CX10091.
            .SqlLocalCommand.CommandText = "SELECT count(*)  FROM [用户试题分类] where OneselfID ='CX10091' and 状态 ='有效'"
            .SqlConnStr = ConnstrUserStr.LocalConnectionString
            .SqlDaTaStr = "系统信息"
            ' FormName is assigned last in every copy, and the ScalarQuery call comes only after
            ' all the properties in the With block have been set.
            .FormName = My.Application.Info.AssemblyName & "-->" & Me.Text
        End With
        Return DataSet1.ScalarQuery()
    End Function
    '中考复习
    Private Function Aective中考复习()
        Dim DataSet1 As New ExamSystem.Dataset.ExamSystemInDeDataDataset
        With DataSet1
            .SqlRemoteCommand = Nothing
            ' The three 中考 entries share the prefix CX1010 and end in 1, 2 and 3 for review, test
            ' and paper. The 高考 entries follow the same scheme under GZ2004.
            .SqlLocalCommand.CommandText = "SELECT count(*)  FROM [用户试题分类] where OneselfID ='CX10101' and 状态 ='有效'"
            .SqlConnStr = ConnstrUserStr.LocalConnectionString
            .SqlDaTaStr = "系统信息"
            .FormName = My.Application.Info.AssemblyName & "-->" & Me.Text
        End With
        Return DataSet1.ScalarQuery()
    End Function
    '中考测试 
    Private Function Aective中考测试()
        Dim DataSet1 As New ExamSystem.Dataset.ExamSystemInDeDataDataset
        With DataSet1
            .SqlRemoteCommand = Nothing
            ' 中考测试 uses the second suffix under CX1010, so its ID is CX10102.
            .SqlLocalCommand.CommandText = "SELECT count(*)  FROM [用户试题分类] where OneselfID ='CX10102' and 状态 ='有效'"
            .SqlConnStr = ConnstrUserStr.LocalConnectionString
            .SqlDaTaStr = "系统信息"
            .FormName = My.Application.Info.AssemblyName & "-->" & Me.Text
        End With
        Return DataSet1.ScalarQuery()
    End Function
    '中考试卷
    Private Function Aective中考试卷()
        Dim DataSet1 As New ExamSystem.Dataset.ExamSystemInDeDataDataset
        With DataSet1
            .SqlRemoteCommand = Nothing
            ' 中考试卷 uses the third suffix, so its ID is CX10103. It is the last of the junior-high
            ' IDs.
            .SqlLocalCommand.CommandText = "SELECT count(*)  FROM [用户试题分类] where OneselfID ='CX10103' and 状态 ='有效'"
            .SqlConnStr = ConnstrUserStr.LocalConnectionString
            .SqlDaTaStr = "系统信息"
            .FormName = My.Application.Info.AssemblyName & "-->" & Me.Text
        End With
        Return DataSet1.ScalarQuery()
    End Function
    '高中一年级
    Private Function Aective高中一年级()
        Dim DataSet1 As New ExamSystem.Dataset.ExamSystemInDeDataDataset
        With DataSet1
            .SqlRemoteCommand = Nothing
            ' The senior-high grades use GZ200n1, with n from 1 to 3.
            .SqlLocalCommand.CommandText = "SELECT count(*)  FROM [用户试题分类] where OneselfID ='GZ20011' and 状态 ='有效'"
            .SqlConnStr = ConnstrUserStr.LocalConnectionString
            .SqlDaTaStr = "系统信息"
            .FormName = My.Application.Info.AssemblyName & "-->" & Me.Text
        End With
        Return DataSet1.ScalarQuery()
    End Function
    '高中二年级
    Private Function Aective高中二年级()
        Dim DataSet1 As New ExamSystem.Dataset.ExamSystemInDeDataDataset
        With DataSet1
            .SqlRemoteCommand = Nothing
            ' With n = 2, 高中二年级 gets GZ20021.
            .SqlLocalCommand.CommandText = "SELECT count(*)  FROM [用户试题分类] where OneselfID ='GZ20021' and 状态 ='有效'"
            .SqlConnStr = ConnstrUserStr.LocalConnectionString
            .SqlDaTaStr = "系统信息"
            .FormName = My.Application.Info.AssemblyName & "-->" & Me.Text
        End With
        Return DataSet1.ScalarQuery()
    End Function
    '高中三年级
    Private Function Aective高中三年级()
        Dim DataSet1 As New ExamSystem.Dataset.ExamSystemInDeDataDataset
        With DataSet1
            .SqlRemoteCommand = Nothing
            ' With n = 3, 高中三年级 gets GZ20031. This is the last ID in the GZ200n1 run.
            .SqlLocalCommand.CommandText = "SELECT count(*)  FROM [用户试题分类] where OneselfID ='GZ20031' and 状态 ='有效'"
            .SqlConnStr = ConnstrUserStr.LocalConnectionString
            .SqlDaTaStr = "系统信息"
            .FormName = My.Application.Info.AssemblyName & "-->" & Me.Text
        End With
        Return DataSet1.ScalarQuery()
    End Function
    '高考复习
    Private Function Aective高考复习()
        Dim DataSet1 As New ExamSystem.Dataset.ExamSystemInDeDataDataset
        With DataSet1
            .SqlRemoteCommand = Nothing
            ' 高考复习 appends 1 to GZ2004, giving GZ20041. It sits right after the third senior-high
            ' grade, as the 中考 block sits after the ninth grade.
            .SqlLocalCommand.CommandText = "SELECT count(*)  FROM [用户试题分类] where OneselfID ='GZ20041' and 状态 ='有效'"
            .SqlConnStr = ConnstrUserStr.LocalConnectionString
            .SqlDaTaStr = "系统信息"
            .FormName = My.Application.Info.AssemblyName & "-->" & Me.Text
        End With
        Return DataSet1.ScalarQuery()
    End Function
    '高考测试
    Private Function Aective高考测试()
        Dim DataSet1 As New ExamSystem.Dataset.ExamSystemInDeDataDataset
        With DataSet1
            .SqlRemoteCommand = Nothing
            ' 高考测试 appends 2 to GZ2004, giving GZ20042.
            .SqlLocalCommand.CommandText = "SELECT count(*)  FROM [用户试题分类] where OneselfID ='GZ20042' and 状态 ='有效'"
            .SqlConnStr = ConnstrUserStr.LocalConnectionString
            .SqlDaTaStr = "系统信息"
            .FormName = My.Application.Info.AssemblyName & "-->" & Me.Text
        End With
        Return DataSet1.ScalarQuery()
    End Function
    '高考试卷
    Private Function Aective高考试卷()
        Dim DataSet1 As New ExamSystem.Dataset.ExamSystemInDeDataDataset
        With DataSet1
            .SqlRemoteCommand = Nothing
            ' 高考试卷 appends 3 to GZ2004, giving GZ20043.
            .SqlLocalCommand.CommandText = "SELECT count(*)  FROM [用户试题分类] where OneselfID ='GZ20043' and 状态 ='有效'"
            .SqlConnStr = ConnstrUserStr.LocalConnectionString
            .SqlDaTaStr = "系统信息"
            .FormName = My.Application.Info.AssemblyName & "-->" & Me.Text
        End With
        ' As in every copy above, a zero from this call means no active row carries this ID, not
        ' that the query failed to run.
        Return DataSet1.ScalarQuery()
    End Function
End Class
