' Shows where the current database file lives and how big it is, and lets the user replace or
' reset it. Load sets up the resource manager and fills the path and size boxes, and picking a
' .sdf file is what enables import. Import stores the current size in FileSize, asks for
' confirmation in a message box built from resource strings, copies the chosen file over the path
' in the path box, and exits the application. Reset clears the temp folder and exits the same way.
Imports Infragistics.Win
Imports Infragistics.Win.UltraMessageBox
Imports System.Resources
Public Class 数据库管理
    Public ConnstrUserStr As New ExamSystem.Variables.ExamSystemConnUser
    Dim crakdata As New ExamSystem.Dataset.ExamSystemInDeDataDataset
    Dim messageinfo As New UltraMessageBoxInfo
    Dim FileSize As String
    Dim rm As ResourceManager
    Private Sub 数据库管理_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' This must run before either confirmation function, since both read all their texts from
        ' this resource manager.
        rm = My.Resources.SetDataBaseResource.ResourceManager
        Call DatabaseInfor()
        ' Import stays disabled until a file is picked in the browse dialog.
        UltraButton导入数据库.Enabled = False
    End Sub
    Private Sub DatabaseInfor()
        Dim Databasepath As String = ConnstrUserStr.DatabasePath
        ' The boxes are filled only when the file exists, and import later copies to whatever text
        ' the path box holds.
        If System.IO.File.Exists(Databasepath) Then
            UltraTextEditor数据库路径.Text = Databasepath
            UltraTextEditor数据库大小.Text = ExamSystem.Function.ExamSystemFileOperation.RetrunFileSize(Databasepath)
        Else
            MsgBox("")
        End If
    End Sub

    Private Sub UltraButton重置数据库_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraButton重置数据库.Click
        ' If the delete throws, a busy message appears and the application keeps running, so Exit
        ' is reached only after a successful delete.
        Try
            Call ExamSystem.Function.ExamSystemFileOperation.DeleteDirFile(ConnstrUserStr.TempPath, False)
            MsgBox("重起软件！！")
            Application.Exit()
        Catch ex As Exception
            MsgBox("数据库正忙，请稍后再得置.....")
        End Try
    End Sub

    Private Sub UltraButton浏览数据库_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraButton浏览数据库.Click
        Dim theDialog As New OpenFileDialog
        theDialog.InitialDirectory = "d:\\"
        theDialog.Filter = "数据库文件|*.sdf"
        theDialog.RestoreDirectory = True
        theDialog.FilterIndex = 1
        If theDialog.ShowDialog() = Windows.Forms.DialogResult.OK Then
            UltraTextEditor导入数据库地址.Text = theDialog.FileName
            UltraButton导入数据库.Enabled = True
        End If
    End Sub

    Private Sub UltraButton导入数据库_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraButton导入数据库.Click
        ' The size is read before the prompt because the confirmation formats FileSize into its
        ' content text.
        FileSize = ExamSystem.Function.ExamSystemFileOperation.RetrunFileSize(ConnstrUserStr.DatabasePath)
        If messageinfo是否覆盖文件() = Windows.Forms.DialogResult.Yes Then
            Try
                ' True allows an existing target file to be overwritten, and a failed copy returns
                ' before the temp folder is hidden or the application exits.
                System.IO.File.Copy(UltraTextEditor导入数据库地址.Text, UltraTextEditor数据库路径.Text, True)
            Catch ex As Exception
                MsgBox("数据库正忙，请稍后再导入.....")
                Exit Sub
            End Try
            Call ExamSystem.Function.ExamSystemFileOperation.DirectoryHide(ConnstrUserStr.TempPath)
            MsgBox("导入数据库成功，重起软件！！！")
            Application.Exit()
        End If
    End Sub
    ''' <summary>
    ''' Fills the shared messageinfo using the delete resource keys and returns the button pressed,
    ''' Yes or No.
    ''' </summary>
    Public Function messageinfo是否删除文件()
        Dim ret As System.Windows.Forms.DialogResult
        With messageinfo
            .Caption = rm.GetString("CaptionTextDel")
            .Header = rm.GetString("HeaderTextDEL")
            .Icon = System.Windows.Forms.MessageBoxIcon.Question
            .TextFormatted = String.Format(rm.GetString("ContentTextDEL"), FileSize)
            .Buttons = System.Windows.Forms.MessageBoxButtons.YesNo
            .FooterAppearance.Image = ImageListMessageBox.Images("info.png")
            .FooterFormatted = rm.GetString("FooterTextDEL")
        End With
        ret = UltraMessageBoxManager.ShowMessageBox(messageinfo)
        Return ret
    End Function
    ''' <summary>
    ''' Every property is set again on each call because messageinfo is shared at form level, and
    ''' the import handler acts only on Yes.
    ''' </summary>
    Public Function messageinfo是否覆盖文件()
        Dim ret As System.Windows.Forms.DialogResult
        With messageinfo
            .Caption = rm.GetString("CaptionText")
            .Header = rm.GetString("HeaderText")
            .Icon = System.Windows.Forms.MessageBoxIcon.Question
            .TextFormatted = String.Format(rm.GetString("ContentText"), FileSize)
            .Buttons = System.Windows.Forms.MessageBoxButtons.YesNo
            .FooterAppearance.Image = ImageListMessageBox.Images("info.png")
            .FooterFormatted = rm.GetString("FooterText")
        End With
        ret = UltraMessageBoxManager.ShowMessageBox(messageinfo)
        Return ret
    End Function
End Class
