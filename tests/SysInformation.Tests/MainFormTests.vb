Imports System.Net.NetworkInformation
Imports Microsoft.VisualBasic.Devices
Imports Microsoft.Win32

Public Class MainFormTests
    ''' <summary>
    ''' This is the same path that ProgramList reads, so the keys created below are the ones the
    ''' Installed programs tab lists.
    ''' </summary>
    Private Const Uninstall As String = "SOFTWARE\Microsoft\Windows\CurrentVersion\Uninstall\"
    Private Const IEVersion As String = "11.0.9600.18860"

    Shared Sub New()
        ' Mono keeps HKEY_LOCAL_MACHINE in files under MONO_REGISTRY_PATH: the tests' keys go into a new folder,
        ' set before the first use of the registry. There is no Adobe key.
        Environment.SetEnvironmentVariable("MONO_REGISTRY_PATH", IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName()))
        ' Zeta is created before Alpha, yet the program test expects Alpha Tools first, so it
        ' relies on subkey names coming back sorted by name; KB2345678 has no DisplayName and must
        ' not appear.
        Registry.LocalMachine.CreateSubKey(Uninstall & "Zeta").SetValue("DisplayName", "Zeta Editor")
        Registry.LocalMachine.CreateSubKey(Uninstall & "Alpha").SetValue("DisplayName", "Alpha Tools")
        Registry.LocalMachine.CreateSubKey(Uninstall & "KB2345678").SetValue("Comments", "An update")
        ' These make two version keys starting with "v" and one, CDF, that
        ' GetAllVersionOfMicrosoftNETFramework must drop; Full sits one level deeper under v4 and
        ' so is not listed.
        Registry.LocalMachine.CreateSubKey("SOFTWARE\Microsoft\NET Framework Setup\NDP\v4\Full").SetValue("Release", 528040)
        Registry.LocalMachine.CreateSubKey("SOFTWARE\Microsoft\NET Framework Setup\NDP\v2.0.50727").SetValue("Install", 1)
        Registry.LocalMachine.CreateSubKey("SOFTWARE\Microsoft\NET Framework Setup\NDP\CDF").SetValue("Install", 1)
        Registry.LocalMachine.CreateSubKey("SOFTWARE\Microsoft\Internet Explorer").SetValue("Version", IEVersion)
    End Sub

    ''' <summary>
    ''' Show raises the form's Load event, so whatever the form fills in on load is in place before
    ''' the asserts.
    ''' </summary>
    Private Shared Function ShownForm() As MainForm
        Dim form As New MainForm
        form.Show()
        Return form
    End Function

    Private Shared Function Box(ByVal form As Form, ByVal name As String) As Control
        ' Nested containers such as tab pages are searched too; a name that no control has throws
        ' IndexOutOfRangeException on (0).
        Return form.Controls.Find(name, True)(0)
    End Function

    Private Shared Function Items(ByVal form As Form, ByVal name As String) As String()
        Return CType(Box(form, name), ListBox).Items.Cast(Of String)().ToArray()
    End Function

    ' What a Save item writes into a new temporary file.
    Private Shared Function Saved(ByVal save As Action(Of String)) As String
        ' GetTempFileName creates an empty file, which the save method then overwrites.
        Dim file As String = IO.Path.GetTempFileName()
        save(file)
        Dim text As String = IO.File.ReadAllText(file)
        IO.File.Delete(file)
        Return text
    End Function

    ' The first processor's field of /proc/cpuinfo.
    Private Shared Function CpuInfo(ByVal field As String) As String
        ' Takes the first line that begins with the field name and returns its value after the
        ' first colon; this parses the same file that the WMI stub reads for Win32_Processor.
        Dim line As String = IO.File.ReadAllLines("/proc/cpuinfo").First(Function(l) l.StartsWith(field))
        Return line.Substring(line.IndexOf(":"c) + 1).Trim()
    End Function

    <Fact>
    Public Sub SystemInfoTabShowsThisMachine()
        Using form As MainForm = ShownForm()
            Assert.Equal(SystemInformation.ComputerName, Box(form, "txtComputerName").Text)
            Assert.Equal(Environment.MachineName, Box(form, "txtMachineName").Text)
            Assert.Equal(Environment.UserName, Box(form, "txtUserName").Text)
            Assert.Equal(New ComputerInfo().OSFullName, Box(form, "txtOSName").Text)
            Assert.Equal(CpuInfo("model name"), Box(form, "txtCpu").Text)
            Assert.Equal(CpuInfo("vendor_id"), Box(form, "txtCpuManf").Text)
            Assert.Equal(Screen.PrimaryScreen.Bounds.Width & " x " & Screen.PrimaryScreen.Bounds.Height, Box(form, "txtScreenResolution").Text)
        End Using
    End Sub

    <Fact>
    Public Sub DriveInfoTabListsEachDrive()
        Using form As MainForm = ShownForm()
            Dim text As String = Box(form, "txtDriveInfo").Text
            For Each drive As IO.DriveInfo In IO.DriveInfo.GetDrives()
                Assert.Contains("Drive: " & drive.Name & vbCrLf, text)
            Next
            ' Assumes the root drive is ready, so its block carries the file system and size lines
            ' in this order.
            Dim root As New IO.DriveInfo("/")
            Assert.Contains("File system: " & root.DriveFormat & vbCrLf & "Total size: " & root.TotalSize & " bytes", text)
        End Using
    End Sub

    <Fact>
    Public Sub MemoryInfoTabShowsMegabytesAndLoad()
        Using form As MainForm = ShownForm()
            Dim info As New ComputerInfo()
            Assert.Equal(info.TotalPhysicalMemory \ 1048576 & " MB", Box(form, "txtSysRam").Text)
            Assert.Equal(info.TotalVirtualMemory \ 1048576 & " MB", Box(form, "txtTotVirtMem").Text)
            Assert.EndsWith(" MB", Box(form, "txtAvPhys").Text)
            Assert.EndsWith(" MB", Box(form, "txtAvVirtMem").Text)
            ' The load is worked out differently from MemoryLoad: with total 1000 and available
            ' 333 the form gives 667 * 100 \ 1000 = 66, while this gives 100 - 33300 \ 1000 = 67;
            ' the range of 5 either way absorbs that rounding and any change in memory use between
            ' reads.
            Dim used As Integer = CInt(100 - info.AvailablePhysicalMemory * 100 \ info.TotalPhysicalMemory)
            Assert.InRange(CInt(Box(form, "txtMemLoad").Text.Replace(" %", "")), used - 5, used + 5)
        End Using
    End Sub

    <Fact>
    Public Sub NetworkInfoTabShowsTheSelectedAdapter()
        Dim nics As NetworkInterface() = NetworkInterface.GetAllNetworkInterfaces()
        Using form As MainForm = ShownForm()
            Assert.Equal(IPGlobalProperties.GetIPGlobalProperties().HostName, Box(form, "txtHostName").Text)
            Assert.Equal(NetworkInterface.GetIsNetworkAvailable().ToString(), Box(form, "txtIsConnected").Text)
            ' Passes when the box shows any non-loopback IPv4 address; on a machine with none, the
            ' box's "" is not in the empty set and the assert fails.
            Assert.Contains(Box(form, "txtIntIPAddress").Text, From nic In nics Where nic.NetworkInterfaceType <> NetworkInterfaceType.Loopback
                                                                From a In nic.GetIPProperties().UnicastAddresses
                                                                Where a.Address.AddressFamily = Net.Sockets.AddressFamily.InterNetwork
                                                                Select address = a.Address.ToString())
            Assert.Equal(nics.Select(Function(nic) nic.Name), Items(form, "lstAdapters"))
            ' Needs at least two adapters; the asserts expect selecting an entry to refill the MAC
            ' and DHCP boxes for the adapter at that index in nics.
            For Each index As Integer In {0, 1}
                CType(Box(form, "lstAdapters"), ListBox).SelectedIndex = index
                Assert.Equal(nics(index).GetPhysicalAddress().ToString(), Box(form, "txtMacAddress").Text)
                Assert.Equal(nics(index).GetIPProperties().GetIPv4Properties().IsDhcpEnabled.ToString(), Box(form, "txtUsingDHCP").Text)
            Next
        End Using
    End Sub

    <Fact>
    Public Sub InstalledProgramsTabReadsTheRegistry()
        Using form As MainForm = ShownForm()
            Assert.Equal({"Alpha Tools", "Zeta Editor"}, Items(form, "lbPrograms"))
            ' OrderBy keeps the check independent of the order the list box holds; CDF must be
            ' absent.
            Assert.Equal({"v2.0.50727", "v4"}, Items(form, "lbFramework").OrderBy(Function(v) v))
            ' No Adobe key was created, so SubKeyNames yields nothing.
            Assert.Empty(Items(form, "lbAdobe"))
            Assert.Equal(IEVersion, Box(form, "txtIEVersion").Text)
        End Using
    End Sub

    <Fact>
    Public Sub ExitClosesTheWindow()
        Dim form As MainForm = ShownForm()
        ' Items looks up menu items by their Name; a shown form that is closed gets disposed,
        ' which is what IsDisposed checks.
        CType(form.MainMenuStrip.Items("ApplicationToolStripMenuItem"), ToolStripMenuItem).DropDownItems("ExitToolStripMenuItem").PerformClick()
        Assert.True(form.IsDisposed)
    End Sub

    <Fact>
    Public Sub SaveAllApplicationInformationWritesTheProgramsTab()
        ' AddressOf binds the method to the new instance, and Saved passes it a temporary path.
        Dim text As String = Saved(AddressOf New CSysInformation().SaveAllApplicationInformation)
        For Each shown As String In {"Zeta Editor", "Alpha Tools", "v2.0.50727", "v4", IEVersion, "Applications Installed", "Internet Explorer version"}
            Assert.Contains(shown, text)
        Next
        ' CDF exists under NDP but does not start with "v".
        Assert.DoesNotContain("CDF", text)
    End Sub

    <Fact>
    Public Sub SaveAllSystemInformationWritesEachTab()
        Dim text As String = Saved(AddressOf New CSysInformation().SaveAllSYSTEMInformation)
        Assert.Contains("Computer Name: " & SystemInformation.ComputerName, text)
        Assert.Contains("Processor (CPU): " & CpuInfo("model name"), text)
        Assert.Contains("Drive: /", text)
        Assert.Contains("System Ram: " & New ComputerInfo().TotalPhysicalMemory \ 1048576 & " MB", text)
        For Each nic As NetworkInterface In NetworkInterface.GetAllNetworkInterfaces()
            ' WriteLine ends lines with Environment.NewLine, unlike the vbCrLf inside the drive
            ' block; the Boolean concatenates as "True" or "False", just as it does in
            ' SaveAllSYSTEMInformation.
            Assert.Contains("Network Adapter: " & nic.Name & Environment.NewLine & "Mac Address: " & nic.GetPhysicalAddress().ToString() & Environment.NewLine & _
                            "Using DHCP: " & nic.GetIPProperties().GetIPv4Properties().IsDhcpEnabled, text)
        Next
    End Sub
End Class
