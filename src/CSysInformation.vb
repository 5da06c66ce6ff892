Imports System.Management
Imports System.Net.NetworkInformation
Imports Microsoft.Win32
''' <summary>
''' Gathers the values that MainForm shows. Each value is read from the machine when it is asked for.
''' </summary>
Public Class CSysInformation

#Region "System info"
    Public ReadOnly Property ComputerName() As String
        Get
            Return SystemInformation.ComputerName
        End Get
    End Property

    Public ReadOnly Property MachineName() As String
        Get
            Return Environment.MachineName
        End Get
    End Property

    Public ReadOnly Property UserName() As String
        Get
            Return Environment.UserName
        End Get
    End Property

    Public ReadOnly Property OSName() As String
        Get
            Return My.Computer.Info.OSFullName
        End Get
    End Property

    Public ReadOnly Property OSVersion() As String
        Get
            Return My.Computer.Info.OSVersion
        End Get
    End Property

    Public ReadOnly Property OSServicePack() As String
        Get
            ' Environment.OSVersion.ServicePack is an empty string when no service pack is
            ' installed, so the report line then ends right after its label.
            Return Environment.OSVersion.ServicePack
        End Get
    End Property

    Public ReadOnly Property WinDir() As String
        Get
            ' GetEnvironmentVariable returns Nothing when windir is not set, and string
            ' concatenation turns that into empty text in the saved report.
            Return Environment.GetEnvironmentVariable("windir")
        End Get
    End Property

    Public ReadOnly Property Manufacturer() As String
        Get
            ' Every read runs a new WMI query through WmiValue; SaveAllSYSTEMInformation reads
            ' five such properties, so one save runs five queries.
            Return WmiValue("Win32_ComputerSystem", "Manufacturer")
        End Get
    End Property

    Public ReadOnly Property Model() As String
        Get
            Return WmiValue("Win32_ComputerSystem", "Model")
        End Get
    End Property

    Public ReadOnly Property SysType() As String
        Get
            Return WmiValue("Win32_ComputerSystem", "SystemType")
        End Get
    End Property

    Public ReadOnly Property Cpu() As String
        Get
            ' Only the first Win32_Processor instance is used, so on a machine with several
            ' processor sockets the first one's name stands for all of them.
            Return WmiValue("Win32_Processor", "Name")
        End Get
    End Property

    Public ReadOnly Property CpuManufacturer() As String
        Get
            Return WmiValue("Win32_Processor", "Manufacturer")
        End Get
    End Property

    Public ReadOnly Property ScreenResolution() As String
        Get
            ' Only the primary screen is reported, as the width and height of its full bounds in
            ' pixels, e.g. "1920 x 1080".
            Return Screen.PrimaryScreen.Bounds.Width & " x " & Screen.PrimaryScreen.Bounds.Height
        End Get
    End Property

    'The named property of the first instance of a WMI class.
    Private Function WmiValue(ByVal WmiClass As String, ByVal PropertyName As String) As String
        ' The WQL text is built by concatenation and selects all properties of every instance;
        ' WmiClass comes only from the fixed class names in this region.
        Dim searcher As New ManagementObjectSearcher("SELECT * FROM " & WmiClass)
        For Each mo As ManagementObject In searcher.Get()
            ' Returning inside the first iteration means later instances are never read; CStr
            ' turns a null WMI property into Nothing rather than an empty string.
            Return CStr(mo(PropertyName))
        Next
        ' Reached only when the query yields no instance; callers pass the Nothing on, and
        ' concatenation in the saved report shows it as empty text.
        Return Nothing
    End Function
#End Region

#Region "Drive info"
    Public ReadOnly Property AllDriveInformation() As String
        Get
            ' Each drive adds a block of CRLF-terminated lines and then one blank line, e.g.
            ' "Drive: C:\" and "Type: Fixed", followed by the four detail lines when the drive is
            ' ready.
            Dim info As String = ""
            For Each drive As IO.DriveInfo In IO.DriveInfo.GetDrives()
                info &= "Drive: " & drive.Name & vbCrLf & "Type: " & drive.DriveType.ToString() & vbCrLf
                ' VolumeLabel, DriveFormat and the sizes throw IOException for a drive that is not
                ' ready, such as an empty optical drive, so those drives get only their name and
                ' type.
                If drive.IsReady Then
                    ' Sizes stay raw byte counts rather than going through Megabytes;
                    ' TotalFreeSpace counts all free bytes and ignores the per-user quotas that
                    ' AvailableFreeSpace would apply.
                    info &= "Label: " & drive.VolumeLabel & vbCrLf & _
                            "File system: " & drive.DriveFormat & vbCrLf & _
                            "Total size: " & drive.TotalSize & " bytes" & vbCrLf & _
                            "Free space: " & drive.TotalFreeSpace & " bytes" & vbCrLf
                End If
                info &= vbCrLf
            Next
            Return info
        End Get
    End Property
#End Region

#Region "Memory info"
    Public ReadOnly Property SystemRam() As String
        Get
            Return Megabytes(My.Computer.Info.TotalPhysicalMemory)
        End Get
    End Property

    Public ReadOnly Property AvailablePhysicalMemory() As String
        Get
            Return Megabytes(My.Computer.Info.AvailablePhysicalMemory)
        End Get
    End Property

    Public ReadOnly Property TotalVirtualMemory() As String
        Get
            Return Megabytes(My.Computer.Info.TotalVirtualMemory)
        End Get
    End Property

    Public ReadOnly Property AvailableVirtualMemory() As String
        Get
            Return Megabytes(My.Computer.Info.AvailableVirtualMemory)
        End Get
    End Property

    Public ReadOnly Property MemoryLoad() As String
        Get
            Dim total As ULong = My.Computer.Info.TotalPhysicalMemory
            ' Gives the percent of physical memory in use, rounded down; \ binds looser than *, so
            ' this is ((total - available) * 100) \ total. With 8589934592 total and 2147483648
            ' available it gives 6442450944 * 100 \ 8589934592 = 75, shown as "75 %". Total and
            ' available are read at different moments.
            Return (total - My.Computer.Info.AvailablePhysicalMemory) * 100 \ total & " %"
        End Get
    End Property

    Private Function Megabytes(ByVal Bytes As ULong) As String
        ' Integer division by 1048576 (1024 * 1024) rounds down: 3758096384 bytes gives "3584 MB",
        ' and anything under 1048576 bytes gives "0 MB".
        Return Bytes \ 1048576 & " MB"
    End Function
#End Region

#Region "Network info"
    Public ReadOnly Property DomainName() As String
        Get
            Return IPGlobalProperties.GetIPGlobalProperties().DomainName
        End Get
    End Property

    Public ReadOnly Property HostName() As String
        Get
            Return IPGlobalProperties.GetIPGlobalProperties().HostName
        End Get
    End Property

    Public ReadOnly Property IsConnected() As Boolean
        Get
            ' True when any interface other than loopback or tunnel is up; it does not test
            ' whether any outside host can be reached.
            Return NetworkInterface.GetIsNetworkAvailable()
        End Get
    End Property

    'The first IPv4 address of an adapter other than the loopback.
    Public ReadOnly Property IntIPAddress() As String
        Get
            ' Interfaces come in GetAllNetworkInterfaces order and their operational status is not
            ' checked, so the address of an adapter that is down can be returned; IPv6 addresses
            ' are skipped.
            For Each nic As NetworkInterface In NetworkInterface.GetAllNetworkInterfaces()
                If nic.NetworkInterfaceType <> NetworkInterfaceType.Loopback Then
                    For Each address As UnicastIPAddressInformation In nic.GetIPProperties().UnicastAddresses
                        If address.Address.AddressFamily = Net.Sockets.AddressFamily.InterNetwork Then Return address.Address.ToString()
                    Next
                End If
            Next
            ' Reached only when no non-loopback adapter has an IPv4 address.
            Return ""
        End Get
    End Property

    ''' <summary>
    ''' Names come in GetAllNetworkInterfaces order, loopback included; MacAddress and DHCP take
    ''' these names back and look each adapter up again.
    ''' </summary>
    Public Function GetNetworkAdapters() As List(Of String)
        Dim names As New List(Of String)
        For Each nic As NetworkInterface In NetworkInterface.GetAllNetworkInterfaces()
            names.Add(nic.Name)
        Next
        Return names
    End Function

    'The MAC address of the named adapter.
    Default Public ReadOnly Property MacAddress(ByVal AdapterName As String) As String
        Get
            ' As the default property, this is what Me(name) calls in SaveAllSYSTEMInformation.
            ' PhysicalAddress.ToString gives hex digits with no separators, e.g. "001A2B3C4D5E",
            ' and an empty string for an adapter without a hardware address. A name that matches
            ' no adapter makes Adapter return Nothing, and this line then throws
            ' NullReferenceException.
            Return Adapter(AdapterName).GetPhysicalAddress().ToString()
        End Get
    End Property

    Public Function DHCP(ByVal AdapterName As String) As Boolean
        ' Uses the same lookup as MacAddress, so an unknown name throws here as well.
        Return Adapter(AdapterName).GetIPProperties().GetIPv4Properties().IsDhcpEnabled
    End Function

    Private Function Adapter(ByVal AdapterName As String) As NetworkInterface
        For Each nic As NetworkInterface In NetworkInterface.GetAllNetworkInterfaces()
            ' The first adapter with an equal name wins; each call enumerates all interfaces
            ' again, so a save runs two enumerations per adapter.
            If nic.Name = AdapterName Then Return nic
        Next
        Return Nothing
    End Function
#End Region

#Region "Installed programs"
    Public Function ProgramList() As List(Of String)
        Dim programs As New List(Of String)
        ' The trailing backslash lets Uninstall & name form each product's subkey path.
        Const Uninstall As String = "SOFTWARE\Microsoft\Windows\CurrentVersion\Uninstall\"
        ' Registry.LocalMachine follows registry redirection, so a 32-bit process on 64-bit
        ' Windows lists only the 32-bit uninstall entries.
        For Each name As String In SubKeyNames(Uninstall)
            Dim displayName As Object = Registry.LocalMachine.OpenSubKey(Uninstall & name).GetValue("DisplayName")
            ' Entries without a DisplayName value are skipped; the list keeps subkey order, and
            ' duplicate names are kept.
            If displayName IsNot Nothing Then programs.Add(displayName.ToString())
        Next
        Return programs
    End Function

    Public Function GetAllVersionOfMicrosoftNETFramework() As List(Of String)
        Dim versions As New List(Of String)
        For Each name As String In SubKeyNames("SOFTWARE\Microsoft\NET Framework Setup\NDP")
            ' Only subkeys named like "v4" or "v2.0.50727" count; others such as "CDF" are
            ' dropped, and nested keys such as "v4\Full" are not enumerated.
            If name.StartsWith("v") Then versions.Add(name)
        Next
        Return versions
    End Function

    Public Function GetAllVersionOfAdobeAcrobatReader() As List(Of String)
        ' Each subkey name is taken as-is as a version; a missing key gives an empty list.
        Return New List(Of String)(SubKeyNames("SOFTWARE\Adobe\Acrobat Reader"))
    End Function

    Public ReadOnly Property IEVersion() As String
        Get
            ' Registry.GetValue gives Nothing when the key is missing and the "" default when the
            ' key exists without a Version value.
            Return CStr(Registry.GetValue("HKEY_LOCAL_MACHINE\SOFTWARE\Microsoft\Internet Explorer", "Version", ""))
        End Get
    End Property

    'The subkey names of a HKEY_LOCAL_MACHINE key; none when the key is absent.
    Private Function SubKeyNames(ByVal KeyName As String) As String()
        Dim key As RegistryKey = Registry.LocalMachine.OpenSubKey(KeyName)
        ' The empty array lets every caller loop without checking for Nothing.
        If key Is Nothing Then Return New String() {}
        Return key.GetSubKeyNames()
    End Function
#End Region

#Region "Save"
    Public Sub SaveAllApplicationInformation(ByVal FileName As String)
        ' StreamWriter(FileName) creates or overwrites the file; Using closes and flushes it even
        ' when a registry read throws halfway.
        Using sw As New IO.StreamWriter(FileName)
            sw.WriteLine("The version of .NET Framework Installed")
            For Each version As String In GetAllVersionOfMicrosoftNETFramework()
                sw.WriteLine(version)
            Next
            ' A blank line separates the sections; the last list ends the file without one.
            sw.WriteLine()
            sw.WriteLine("The version of Adobe Acrobat Reader Installed")
            For Each version As String In GetAllVersionOfAdobeAcrobatReader()
                sw.WriteLine(version)
            Next
            sw.WriteLine()
            sw.WriteLine("Internet Explorer version")
            sw.WriteLine(IEVersion)
            sw.WriteLine()
            sw.WriteLine("Applications Installed")
            For Each program As String In ProgramList()
                sw.WriteLine(program)
            Next
        End Using
    End Sub

    Public Sub SaveAllSYSTEMInformation(ByVal FileName As String)
        ' Each value is read just when its line is written, so a read that throws ends the report
        ' after the lines already written.
        Using sw As New IO.StreamWriter(FileName)
            sw.WriteLine("System info")
            sw.WriteLine("Username: " & UserName)
            sw.WriteLine("Computer Name: " & ComputerName)
            sw.WriteLine("Machine Name: " & MachineName)
            sw.WriteLine("Manufacturer: " & Manufacturer)
            sw.WriteLine("Model: " & Model)
            sw.WriteLine("System Type: " & SysType)
            sw.WriteLine("OS Name: " & OSName)
            sw.WriteLine("Operating System Version: " & OSVersion)
            sw.WriteLine("Operating System Service Pack: " & OSServicePack)
            sw.WriteLine("Windows Directory: " & WinDir)
            sw.WriteLine("Processor (CPU): " & Cpu)
            sw.WriteLine("Processor (Manufacturer): " & CpuManufacturer)
            sw.WriteLine("Screen Resolution: " & ScreenResolution)
            sw.WriteLine()
            sw.WriteLine("Drive info")
            ' AllDriveInformation already ends each drive with a blank line; WriteLine adds one
            ' more line break after it.
            sw.WriteLine(AllDriveInformation)
            sw.WriteLine("Memory info")
            sw.WriteLine("System Ram: " & SystemRam)
            sw.WriteLine("Available Physical Memory: " & AvailablePhysicalMemory)
            sw.WriteLine("Total Virtual Memory: " & TotalVirtualMemory)
            sw.WriteLine("Available Virtual Memory: " & AvailableVirtualMemory)
            sw.WriteLine("Memory Load: " & MemoryLoad)
            sw.WriteLine()
            sw.WriteLine("Network info")
            sw.WriteLine("Domain Name: " & DomainName)
            ' A Boolean concatenates as "True" or "False".
            sw.WriteLine("Connected To Network: " & IsConnected)
            sw.WriteLine("Hostname: " & HostName)
            sw.WriteLine("Internal Ip Address: " & IntIPAddress)
            ' Writes one three-line block per adapter, loopback included, in GetNetworkAdapters
            ' order.
            For Each name As String In GetNetworkAdapters()
                sw.WriteLine("Network Adapter: " & name)
                sw.WriteLine("Mac Address: " & Me(name))
                sw.WriteLine("Using DHCP: " & DHCP(name))
            Next
        End Using
    End Sub
#End Region
End Class
