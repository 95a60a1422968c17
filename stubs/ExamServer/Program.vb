' Stands in for the exam system's remote server (IIS hosting the WCF Data Service ServiceExamSystem of
' 008 over SQL Server): one console program, one SQLite store. Start: mono ExamServer.exe [prefix] [store] [sync address]
' (without arguments the settings in ExamServer.exe.config). It runs until it is stopped.
Imports System.Configuration
Imports System.Threading

Public Module Program

    Public Sub Main(ByVal args As String())
        Dim prefix As String = If(args.Length > 0, args(0), ConfigurationManager.AppSettings("LoginServicePrefix"))
        Dim store As String = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, If(args.Length > 1, args(1), ConfigurationManager.AppSettings("StorePath")))
        Dim login As New LoginService(prefix, ExamStore.Open(store))
        login.Start()
        Console.WriteLine("LoginService at " & prefix & " on " & store)
        Dim syncAddress As String = If(args.Length > 2, args(2), ConfigurationManager.AppSettings("SyncServiceAddress"))
        Call New SyncService(store).Start(syncAddress)
        Console.WriteLine("SyncService at " & syncAddress)
        Thread.Sleep(Timeout.Infinite)
    End Sub

End Module
