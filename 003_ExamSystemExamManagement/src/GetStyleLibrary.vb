' Builds paths into a style library: GetIsl reads a file name from the StyleLibraryFile value of
' the current-config key ExamSystem\students, keeps it in islFileName, and joins it to the
' StyleLibrary folder under the startup directory.
Imports Microsoft.Win32
Imports ExamSystem
Imports System.IO

Public Class GetStyleLibrary
    Dim islFileName As String
    Private Shared ReadOnly Property styleLibraryPath() As String
        Get
            Dim localFolder As String = Application.StartupPath
            Dim installerFolderKey As String = localFolder + "\StyleLibrary\"
            ' The key name is the whole startup path plus \StyleLibrary\, opened under
            ' HKEY_CLASSES_ROOT; its default value, read with GetValue(Nothing), gets
            ' \StyleLibrary\ appended, and an absent key makes the property return Nothing.
            Dim installerRegistry As RegistryKey = Registry.ClassesRoot.OpenSubKey(installerFolderKey)
            Dim installerFolder As String = Nothing
            If (Not installerRegistry Is Nothing) Then
                installerFolder = CType(installerRegistry.GetValue(Nothing), String) + "\StyleLibrary\"
                installerRegistry.Close()
            End If
            Return installerFolder
        End Get
    End Property
    ''' <summary>
    ''' 获得试图文件全路径
    ''' </summary>
    ''' <returns>全路径</returns>
    Function GetIsl() As String
        Dim base As RegistryKey = My.Computer.Registry.CurrentConfig
        Dim excent As RegistryKey = base.OpenSubKey("ExamSystem\students", False)
        islFileName = CType(excent.GetValue("StyleLibraryFile"), String)
        excent.Close()
        Return Path.Combine(Application.StartupPath + "\StyleLibrary\", islFileName)

    End Function
End Class
