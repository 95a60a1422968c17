Imports System.Reflection
Imports System.Windows.Forms
Imports Microsoft.Win32
Imports ExamSystem.Function

' 006's WinRar packs a document into "<name>.rar" with the archive name as password and unpacks it
' to the drive root, through WinRAR: here the stand-in stubs/WinRAR/WinRAR, which the registry names.
Public Class WinRarTests
    Implements IDisposable

    Private ReadOnly Root As String = Path.Combine(Path.GetTempPath(), "WinRarTests" & Guid.NewGuid.ToString("N"))
    Private ReadOnly RarTemp As String = Path.Combine(Root, "rar") & Path.DirectorySeparatorChar
    Private ReadOnly OfficeTemp As String = Path.Combine(Root, "office") & Path.DirectorySeparatorChar

    Public Sub New()
        ' GetRegWinRARPath reads WinRAR's App Paths entry; point it at the stand-in in this repo.
        Dim Dir As DirectoryInfo = New DirectoryInfo(AppDomain.CurrentDomain.BaseDirectory)
        Do Until File.Exists(Path.Combine(Dir.FullName, "stubs", "WinRAR", "WinRAR"))
            Dir = Dir.Parent
        Loop
        Using Key As RegistryKey = Registry.LocalMachine.CreateSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\App Paths\WinRAR.exe")
            Key.SetValue("", Path.Combine(Dir.FullName, "stubs", "WinRAR", "WinRAR"))
        End Using
        Directory.CreateDirectory(RarTemp)
        Directory.CreateDirectory(OfficeTemp)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Directory.Delete(Root, True)
    End Sub

    ''' <summary>Packs OfficeTemp\Exam1.doc into RarTemp\Exam1.rar (which empties OfficeTemp) and returns the document's bytes.</summary>
    Private Function Pack() As Byte()
        Dim Data(4095) As Byte
        Call New Random(12).NextBytes(Data)
        File.WriteAllBytes(OfficeTemp & "Exam1.doc", Data)
        Call New WinRar().WrarCompression(RarTemp, OfficeTemp, OfficeTemp & "Exam1.doc")
        Return Data
    End Function

    <Fact>
    Public Sub PackedDocumentComesBackByteForByte()
        Dim Data As Byte() = Pack()
        Dim WordFile As String = New WinRar().WrarDecompression(RarTemp, OfficeTemp, "Exam1.rar", "DOC文档")
        Assert.Equal(OfficeTemp & "Exam1.doc", WordFile)
        Assert.Equal(Data, File.ReadAllBytes(WordFile))
    End Sub

    <Fact>
    Public Sub WrongArchiveNameIsReported()
        Pack()
        Dim Shown As String = ShownMessage(Sub() Call New WinRar().WrarDecompression(RarTemp, OfficeTemp, "Exam2.rar", "DOC文档"))
        Assert.Equal("解缩文件不存在！！", Shown)
        Assert.Empty(Directory.GetFiles(OfficeTemp))
    End Sub

    <Fact>
    Public Sub ArchiveRenamedAfterPackingDoesNotOpen()
        ' The password is the archive's name, so under another name the archive stays shut.
        Pack()
        File.Move(RarTemp & "Exam1.rar", RarTemp & "Exam2.rar")
        Call New WinRar().WrarDecompression(RarTemp, OfficeTemp, "Exam2.rar", "DOC文档")
        Assert.Empty(Directory.GetFiles(OfficeTemp))
    End Sub

    ''' <summary>Runs Job, closing the message box it shows on this thread; returns the box's text
    ''' (Mono's message box form keeps it in msgbox_text).</summary>
    Private Function ShownMessage(ByVal Job As Action) As String
        Dim Shown As String = Nothing
        Using Tick As New Timer With {.Interval = 100}
            AddHandler Tick.Tick, Sub()
                                      For Each Box As Form In Application.OpenForms
                                          If Box.GetType.Name = "MessageBoxForm" AndAlso Not Box.InvokeRequired Then
                                              Shown = Box.GetType.GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(Box)
                                              Box.Close()
                                              Exit For
                                          End If
                                      Next
                                  End Sub
            Tick.Start()
            Job()
        End Using
        Return Shown
    End Function

End Class
