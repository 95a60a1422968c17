' Lets the user pick an application style file and lists the 分类省份 table. On load, each file in the
' StyleLibrary folder under the startup path becomes a tree node, and the table is bound to a grid
' and a combo. Activating a node, or pressing the restore button, writes a file name to the
' StyleLibraryFile value under CurrentConfig\ExamSystem\students. It then asks
' GetStyleLibrary.GetIsl for the style to hand to StyleManager.Load. The cancel button writes an
' empty name and applies nothing now.
Imports Infragistics.Win
Imports Infragistics.Win.Misc
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win.AppStyling
Imports ExamSystem.Variables
Imports ExamSystem.Dataset
Imports Infragistics.Win.UltraWinTree

Public Class 系统风格
    Public ConnstrUserStr As New ExamSystemConnUser
    Dim crakdata As New ExamSystemInDeDataDataset
    Private Sub 系统风格_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        LoadNodes(Nothing)
        GetDataSet难度()
    End Sub
    ''' <summary>
    ''' Clears the tree before adding so repeated calls don't duplicate nodes; ParentNode is not
    ''' used. If the folder is missing, GetFiles throws during form load.
    ''' </summary>
    Private Sub LoadNodes(ByVal ParentNode As UltraTreeNode)
        Dim i As Integer
        Dim fol As New System.IO.DirectoryInfo(Application.StartupPath & "\StyleLibrary\")
        Dim newNode As UltraTreeNode
        UltraTreeStyle.Nodes.Clear()
        For Each f As System.IO.FileInfo In fol.GetFiles
            Dim str As String = f.Name
            Dim strName As String = f.Name
            Dim strKey As String = f.Name
            ' The bare file name is both text and key, so keys stay unique within one folder;
            ' AfterActivate writes this key to the registry.
            newNode = UltraTreeStyle.Nodes.Add(strName, str)
            newNode.DataKey = strKey
            i = i + 1
        Next
    End Sub
    
    ''' <summary>
    ''' crakdata is configured with local-only settings before RetrunDataSet runs; the grid and
    ''' combo share the one returned DataSet.
    ''' </summary>
    Private Sub GetDataSet难度()
        Dim TempDataSet As New System.Data.DataSet
        With crakdata
            '难度版本
            .SqlRemoteCommand = Nothing
            .SqlLocalCommand.CommandText = "SELECT * FROM  [分类省份]"
            .SqlConnStr = ConnstrUserStr.LocalConnectionString
            .SqlDaTaStr = "分类省份"
            .FormName = My.Application.Info.AssemblyName & "-->" & Me.Text
        End With
        TempDataSet = crakdata.RetrunDataSet
        UltraGrid.DataSource = TempDataSet
        UltraCombo1.DataSource = TempDataSet
        UltraCombo1.DisplayMember = "省份"
        ' The combo shows 省份 and yields the row's id as its value.
        UltraCombo1.ValueMember = "id"
    End Sub

    Private Sub UltraButton恢复默认_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraButton恢复默认.Click
        Dim CurrentReg As Microsoft.Win32.RegistryKey
        CurrentReg = My.Computer.Registry.CurrentConfig

        Dim RegDesktopPath As Microsoft.Win32.RegistryKey
        ' Opening with write access, or creating the key when absent, ensures SetValue below has a
        ' writable key.
        RegDesktopPath = CurrentReg.OpenSubKey("ExamSystem\students", True)
        If RegDesktopPath Is Nothing Then
            RegDesktopPath = CurrentReg.CreateSubKey("ExamSystem\students")
        End If
        RegDesktopPath.SetValue("StyleLibraryFile", "IG.isl")
        RegDesktopPath.Close()
        Dim UseStyleLibrary As String
        Dim LoadStyleLibraryMethod As New GetStyleLibrary
        ' GetIsl runs after the registry write, so the order matters if it reads that value.
        UseStyleLibrary = LoadStyleLibraryMethod.GetIsl
        StyleManager.Load(UseStyleLibrary)
    End Sub

    Private Sub UltraTreeStyle_AfterActivate(sender As Object, e As Infragistics.Win.UltraWinTree.NodeEventArgs) Handles UltraTreeStyle.AfterActivate
        ' Any failure, such as a registry error or a bad style file, shows its text in
        ' UltraTextEditor1 rather than propagating.
        Try
            Dim CurrentReg As Microsoft.Win32.RegistryKey
            CurrentReg = My.Computer.Registry.CurrentConfig

            Dim RegDesktopPath As Microsoft.Win32.RegistryKey
            RegDesktopPath = CurrentReg.OpenSubKey("ExamSystem\students", True)
            If RegDesktopPath Is Nothing Then
                RegDesktopPath = CurrentReg.CreateSubKey("ExamSystem\students")
            End If
            RegDesktopPath.SetValue("StyleLibraryFile", e.TreeNode.Key)
            UltraFormattedTextEditor1.Text = e.TreeNode.Key
            UltraTextEditor1.Text = e.TreeNode.Key
            Dim UseStyleLibrary As String
            Dim LoadStyleLibraryMethod As New GetStyleLibrary
            UseStyleLibrary = LoadStyleLibraryMethod.GetIsl
            StyleManager.Load(UseStyleLibrary)
        Catch ex As Exception
            UltraTextEditor1.Text = ex.ToString
        End Try
    End Sub


    Private Sub UltraTreeStyle_AfterSelect(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinTree.SelectEventArgs) Handles UltraTreeStyle.AfterSelect

    End Sub

    Private Sub UltraButton取消风格_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraButton取消风格.Click
        Dim CurrentReg As Microsoft.Win32.RegistryKey
        CurrentReg = My.Computer.Registry.CurrentConfig

        Dim RegDesktopPath As Microsoft.Win32.RegistryKey
        RegDesktopPath = CurrentReg.OpenSubKey("ExamSystem\students", True)
        If RegDesktopPath Is Nothing Then
            RegDesktopPath = CurrentReg.CreateSubKey("ExamSystem\students")
        End If
        ' Unlike the other handlers, nothing is reloaded here, so the current style stays until
        ' the next login.
        RegDesktopPath.SetValue("StyleLibraryFile", "")
        MsgBox("风格取消成功,重新登陆生效！")
    End Sub
End Class
