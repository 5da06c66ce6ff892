' Fills the form's text boxes and lists once, at load time, from a single CSysInformation object.
' Changing the selected adapter then refreshes the two adapter-specific boxes. The save menu items
' pass a path chosen by the user to that same object, and the exit item closes the form.
Imports System.Management
Imports System.Net.NetworkInformation
Public Class MainForm
    ''' <summary>
    ''' All handlers share this one instance, which is created with the form and so exists before
    ''' Load runs.
    ''' </summary>
    Dim SysInfo As New CSysInformation
    Private Sub MainForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Make all form assignmnets.
        txtComputerName.Text = SysInfo.ComputerName
        txtCpu.Text = SysInfo.Cpu
        txtCpuManf.Text = SysInfo.CpuManufacturer
        txtMachineName.Text = SysInfo.MachineName
        txtManufacturer.Text = SysInfo.Manufacturer
        txtModel.Text = SysInfo.Model
        txtOSName.Text = SysInfo.OSName
        txtOSVersion.Text = SysInfo.OSVersion
        txtSysType.Text = SysInfo.SysType
        txtWinDir.Text = SysInfo.WinDir
        txtUserName.Text = SysInfo.UserName
        txtScreenResolution.Text = SysInfo.ScreenResolution
        txtOSSP.Text = SysInfo.OSServicePack
        txtDriveInfo.Text = SysInfo.AllDriveInformation
        txtSysRam.Text = SysInfo.SystemRam
        txtTotVirtMem.Text = SysInfo.TotalVirtualMemory
        txtMemLoad.Text = SysInfo.MemoryLoad
        txtAvVirtMem.Text = SysInfo.AvailableVirtualMemory
        txtAvPhys.Text = SysInfo.AvailablePhysicalMemory
        txtDomainName.Text = SysInfo.DomainName
        txtIsConnected.Text = SysInfo.IsConnected
        txtHostName.Text = SysInfo.HostName
        txtIntIPAddress.Text = SysInfo.IntIPAddress
        txtIEVersion.Text = SysInfo.IEVersion

        lstAdapters.Items.Clear()

        Dim str As String
        'load up the network adapters.
        For Each str In SysInfo.GetNetworkAdapters
            lstAdapters.Items.Add(str)
        Next

        ' Selecting index 0 raises SelectedIndexChanged, so the MAC and DHCP boxes are filled for
        ' the first adapter without any user action. This assumes the list is not empty.
        lstAdapters.SelectedIndex = 0

        For Each str In SysInfo.ProgramList
            lbPrograms.Items.Add(str)
        Next

        ' Setting Sorted after the loop sorts the items already added and keeps any later
        ' additions in order.
        lbPrograms.Sorted = True

        For Each str In SysInfo.GetAllVersionOfMicrosoftNETFramework
            lbFramework.Items.Add(str)
        Next

        For Each str In SysInfo.GetAllVersionOfAdobeAcrobatReader
            lbAdobe.Items.Add(str)
        Next
    End Sub

    Private Sub lstAdapters_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstAdapters.SelectedIndexChanged
        'populate the textboxes with the selected adapters information.
        txtMacAddress.Text = SysInfo(lstAdapters.SelectedItem.ToString)
        txtUsingDHCP.Text = SysInfo.DHCP(lstAdapters.SelectedItem.ToString)
    End Sub

    Private Sub SaveallapplicationinformationToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveallapplicationinformationToolStripMenuItem.Click
        Dim sfd As New SaveFileDialog
        ' The save call runs only when the dialog returns OK, so cancelling skips it.
        If sfd.ShowDialog = Windows.Forms.DialogResult.OK Then
            SysInfo.SaveAllApplicationInformation(sfd.FileName)
        End If
    End Sub

    Private Sub SaveallsysteminformationToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveallsysteminformationToolStripMenuItem.Click
        Dim sfd As New SaveFileDialog
        ' Same pattern as the application save, but this one calls the system-information save
        ' method.
        If sfd.ShowDialog = Windows.Forms.DialogResult.OK Then
            SysInfo.SaveAllSYSTEMInformation(sfd.FileName)
        End If
    End Sub

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()
    End Sub
End Class
