Imports System.Management
Public Class ExamSystemRetrunHardware

    ''' <summary>
    ''' Returns the first IPv4 address of the host's DNS address list.
    ''' </summary>
    Public Shared Function GetIP() As String
        GetIP = System.Net.Dns.GetHostName
        GetIP = Array.Find(System.Net.Dns.GetHostEntry(GetIP).AddressList, Function(a) a.AddressFamily = System.Net.Sockets.AddressFamily.InterNetwork).ToString
    End Function

    ''' <summary>
    ''' Reports the first IP-enabled adapter in WMI order; the result is an empty string when none
    ''' is enabled.
    ''' </summary>
    Public Shared Function GetMacAddressNumber() As String
        Dim mc As String = ""
        Dim mo As System.Management.ManagementClass = New System.Management.ManagementClass("Win32_NetworkAdapterConfiguration")
        Dim moc As System.Management.ManagementObjectCollection = mo.GetInstances()
        For Each m As System.Management.ManagementObject In moc
            If CBool(m("IPEnabled")) Then
                mc = m("MacAddress").ToString()
                Exit For
            End If
        Next
        GetMacAddressNumber = mc
    End Function

    ''' <summary>
    ''' Reads only the first processor instance; with no instance the result stays Nothing.
    ''' </summary>
    Public Shared Function getCpu() As String
        Dim st As String = Nothing '返回处理器序列号
        Dim mc As System.Management.ManagementClass = New System.Management.ManagementClass("win32_Processor")
        Dim moc As System.Management.ManagementObjectCollection = mc.GetInstances()
        For Each mo As System.Management.ManagementObject In moc
            st = mo.Properties("Processorid").Value.ToString()
            Exit For
        Next
        Return st
    End Function

    '通过返回的cpu序列号获取其前十位
    Public Shared Function getMNum() As String
        Dim f As String
        Dim tmp As String = getCpu()

        ' Needs at least 10 characters from getCpu; a shorter value or Nothing throws here.
        f = tmp.Substring(0, 10)
        Return f
    End Function

    Public Shared Function GetBIOS() As String
        Dim s As New System.Management.SelectQuery("Win32_bios")
        Dim ss As New System.Management.ManagementObjectSearcher(s)
        GetBIOS = ""
        ' The loop keeps the last instance's value, so the result is empty only when WMI returns
        ' none.
        For Each o As System.Management.ManagementObject In ss.Get()
            GetBIOS = o("version").ToString
        Next
    End Function

    Public Shared Function ComputerSystem() As String
        Dim s As New System.Management.ManagementObjectSearcher("SELECT * FROM Win32_ComputerSystem")
        ComputerSystem = ""
        For Each o As System.Management.ManagementObject In s.Get
            ' Plain assignment starts each instance over, so only the last instance's four lines
            ' remain.
            ComputerSystem = "Manufacturer: " & o("manufacturer").ToString & vbCrLf
            ComputerSystem &= "Model: " & o("model").ToString & vbCrLf
            ComputerSystem &= "System Type: " & o("systemtype").ToString & vbCrLf
            ComputerSystem &= "Total Physical Memory: " & o("totalphysicalmemory").ToString & vbCrLf
        Next
    End Function
    Public Shared Function ProcessEnum() As String
        Dim ManagementObject As New ManagementClass()
        Dim temp As String = ""
        Dim Options As New EnumerationOptions()
        ' Deep enumeration lists subclasses at every level, and the names are joined with no
        ' separator.
        Options.EnumerateDeep = True
        For Each clsObj As ManagementObject In ManagementObject.GetSubclasses(Options)
            temp = temp & clsObj("__Class")

        Next
        ProcessEnum = temp
        Return temp
    End Function

    Public Shared Function SystemComput() As String
        Dim s As New System.Management.ManagementObjectSearcher("SELECT * FROM Win32_OperatingSystem")
        SystemComput = ""
        For Each o As System.Management.ManagementObject In s.Get
            SystemComput = "Name: " & o("name").ToString & vbCrLf
            SystemComput &= "Version: " & o("version").ToString & vbCrLf
            SystemComput &= "Manufacturer: " & o("manufacturer").ToString & vbCrLf
            SystemComput &= "Computer name: " & o("csname").ToString & vbCrLf
            SystemComput &= "Windows Directory: " & o("windowsdirectory").ToString & vbCrLf
        Next
    End Function

    Public Shared Function ProcessorInfor() As String
        Dim QS As New System.Management.SelectQuery("Win32_processor")
        ProcessorInfor = ""
        Dim ss As New System.Management.ManagementObjectSearcher(QS)
        For Each o As System.Management.ManagementObject In ss.Get()
            ProcessorInfor = o("caption").ToString
        Next
    End Function

    Public Shared Function TimeZoneInfor() As String
        Dim QS As New System.Management.SelectQuery("Win32_timezone")
        Dim ss As New System.Management.ManagementObjectSearcher(QS)
        Dim st As String = ""
        For Each o As System.Management.ManagementObject In ss.Get()
            st = o("caption").ToString
        Next
        Return st
    End Function
End Class
