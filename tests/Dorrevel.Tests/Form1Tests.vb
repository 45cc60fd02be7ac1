Imports System.Drawing.Text
Imports System.Net
Imports System.Net.NetworkInformation
Imports Dorrevel.DriveInfo.CDrive

''' <summary>
''' Form1 is reached the way a user reaches it. Each test opens it, optionally on a named page,
''' compares what it shows with what the machine reports, and then closes it.
''' </summary>
Public Class Form1Tests

    ''' <summary>Opens the system information window as the user does, with Form2's Button5, on the given page.</summary>
    Private Shared Function Opened(Optional page As String = Nothing) As Dorrevel.Form1
        Ui.Start()
        ' Button5 is searched for through every nested container of Form2, and the first match is
        ' used. The index throws if no control has that name.
        Dim button5 = CType(Global.Dorrevel.My.MyProject.Forms.Form2.Controls.Find("Button5", True)(0), Button)
        ' The page that holds the button is selected first, so the button is on the shown page
        ' when it is clicked. Its parent is taken to be a TabPage.
        Global.Dorrevel.My.MyProject.Forms.Form2.TabControl1.SelectedTab = button5.Parent
        button5.PerformClick()
        Ui.Pump()
        Dim f = Global.Dorrevel.My.MyProject.Forms.Form1
        Assert.True(f.Visible)
        If page IsNot Nothing Then
            ' page is a TabPage's Name, looked up among the tab control's children, for example
            ' "tpMemory".
            f.TabControl1.SelectedTab = CType(f.TabControl1.Controls(page), TabPage)
            Ui.Pump()
        End If
        Return f
    End Function

    Private Shared Function MemInfo(key As String) As Long
        ' The colon after key keeps a key from matching a longer one that starts the same way.
        Dim line = File.ReadAllLines("/proc/meminfo").First(Function(l) l.StartsWith(key & ":"))
        ' A line reads like "MemTotal:   16384 kB". Splitting on spaces without empty entries
        ' leaves the number at index 1, and multiplying kB by 1024 gives bytes, so that line
        ' yields 16777216.
        Return CLng(line.Split({" "c}, StringSplitOptions.RemoveEmptyEntries)(1)) * 1024
    End Function

    <Fact>
    Public Sub SystemInfoPageShowsThisMachine()
        Ui.Run(Sub()
                   Dim f = Opened()
                   ' FirstOrDefault is used because /proc/cpuinfo may have no "model name" line.
                   ' The CPU-maker check below is then skipped.
                   Dim cpuName = File.ReadAllLines("/proc/cpuinfo").FirstOrDefault(Function(l) l.StartsWith("model name"))
                   ' "PRETTY_NAME=" is 12 characters, so Substring(12) leaves the quoted value and
                   ' Trim drops the quotes: PRETTY_NAME="Some OS" gives Some OS.
                   Dim osName = File.ReadAllLines("/etc/os-release").First(Function(l) l.StartsWith("PRETTY_NAME=")).Substring(12).Trim(""""c)
                   Assert.Equal(Environment.MachineName, f.txtComputerName.Text)
                   Assert.Equal(osName, f.txtOSName.Text)
                   ' The expected text is what follows the first colon, trimmed, with a CR LF
                   ' appended.
                   If cpuName IsNot Nothing Then Assert.Equal(cpuName.Split(":"c)(1).Trim() & vbCrLf, f.txtCpuManf.Text)
                   Assert.Matches("Family \d+ Model", f.txtCpu.Text)
                   Assert.Equal(Dns.GetHostName(), f.txtHostName.Text)
                   ' IPAddress.Parse throws on text that is not an address, so the parse itself is
                   ' the real check.
                   Assert.NotNull(IPAddress.Parse(f.txtIntIPAddress.Text))
                   ' Once the page has loaded, the form's cursor must be back to the default.
                   Assert.Equal(Cursors.Default, f.Cursor)
                   f.Close()
               End Sub)
    End Sub

    <Fact>
    Public Sub DrivePageListsRootAsCAndShowsItsStatistics()
        Ui.Run(Sub()
                   Dim f = Opened("tpDriveInfo")
                   Dim root As New System.IO.DriveInfo("/")
                   ' The root file system must appear in the drive list as C:\. First throws if it
                   ' does not.
                   Dim c = f.lsvDrives.Items.Cast(Of ListViewItem)().First(Function(i) i.Text = "C:\")
                   Assert.Equal(2, c.ImageIndex)
                   ' Selecting the item is what fills lblDriveInfo with the drive's details.
                   c.Selected = True
                   Ui.Pump()
                   Assert.StartsWith("Dive Is Ready" & vbCrLf & "Drive Type:      Fixed" & vbCrLf, f.lblDriveInfo.Text)
                   ' The total is formatted with the same ConvertFreeBytes, so the figures match
                   ' exactly. Used space changes between readings, so only its caption is checked.
                   Assert.Contains("Total Size:      " & ConvertFreeBytes(root.TotalSize) & " " & vbCrLf, f.lblDriveInfo.Text)
                   Assert.Contains("Used Space:      ", f.lblDriveInfo.Text)
                   f.Close()
               End Sub)
    End Sub

    <Fact>
    Public Sub HardwarePageListsPrintersWithTheDefaultSelected()
        Ui.Run(Sub()
                   Dim f = Opened("tpHardware")
                   ' The machine must have a printer named PDF, and it must be the default:
                   ' listed, selected and named in the default-printer box.
                   Assert.Contains("PDF", f.lstPrinters.Items.Cast(Of String)())
                   Assert.Equal("PDF", f.lstPrinters.SelectedItem)
                   Assert.Equal("Default printer  -  PDF", f.txtDefPrinter.Text)
                   f.Close()
               End Sub)
    End Sub

    <Fact>
    Public Sub MemoryPageShowsThisMachinesFiguresPast2GB()
        Ui.Run(Sub()
                   Dim f = Opened("tpMemory")
                   Dim total = MemInfo("MemTotal"), avail = MemInfo("MemAvailable")
                   ' For example, 8 GiB total and 6 GiB available give a load of 25 and an
                   ' available share of 75. The form may differ by 2 points because memory moves
                   ' between readings.
                   Dim load = (total - avail) * 100 / total, availPercent = avail / total * 100
                   Assert.Equal(ConvertFreeBytes(total), f.txtSysRam.Text)
                   Assert.InRange(CDbl(f.txtMemLoad.Text.Replace(" %", "")), load - 2, load + 2)
                   Assert.InRange(CDbl(f.txtAvPhys.Text.Replace(" %", "")), availPercent - 2, availPercent + 2)
                   ' The page-file total is RAM plus swap in MB, rounded. For example, 8 GiB of
                   ' RAM and 2 GiB of swap give 10240.
                   Assert.Equal(Math.Round((total + MemInfo("SwapTotal")) / 1048576).ToString, f.txtTotPageFile.Text)
                   ' This 64-bit process has far more than 2 GB of address space.
                   Assert.True(CLng(f.txtTotVirtMem.Text) > 2048)
                   ' The available virtual memory must be a whole percentage from 1 to 100.
                   Assert.InRange(CInt(f.txtAvVirtMem.Text.Replace(" %", "")), 1, 100)
                   f.Close()
               End Sub)
    End Sub

    <Fact>
    Public Sub NetworkPageListsAdaptersAndShowsTheFirstOnesMac()
        Ui.Run(Sub()
                   Dim f = Opened("tpNetworkInfo")
                   ' The adapters expected are those that are up, are not loopback and have at
                   ' least one unicast address, kept in the order the system lists them.
                   Dim up = NetworkInterface.GetAllNetworkInterfaces().Where(Function(n) n.NetworkInterfaceType <> NetworkInterfaceType.Loopback AndAlso n.OperationalStatus = OperationalStatus.Up AndAlso n.GetIPProperties().UnicastAddresses.Count > 0).ToList()
                   Assert.Equal(up.Select(Function(n) n.Description), f.lstAdapters.Items.Cast(Of String)())
                   Assert.Equal(0, f.lstAdapters.SelectedIndex)
                   ' The MAC is expected as uppercase hex pairs joined by colons, so bytes 0, 26,
                   ' 43 begin "00:1A:2B".
                   Assert.Equal(String.Join(":", up(0).GetPhysicalAddress().GetAddressBytes().Select(Function(b) b.ToString("X2"))), f.txtMacAddress.Text)
                   f.Close()
               End Sub)
    End Sub

    <Fact>
    Public Sub MiscPageListsInstalledFontsAndShowsTheFirstAsSample()
        Ui.Run(Sub()
                   Dim f = Opened("tpMisc")
                   ' The list must hold exactly the installed font families, in the order the
                   ' collection gives them.
                   Dim families = New InstalledFontCollection().Families.Select(Function(ff) ff.Name).ToList()
                   Assert.Equal(families, f.lstFonts.Items.Cast(Of String)())
                   Assert.Equal(0, f.lstFonts.SelectedIndex)
                   Assert.Equal(families(0), f.TxtFontSample.Font.Name)
                   f.Close()
               End Sub)
    End Sub

    <Fact>
    Public Sub ConvertFreeBytesStepsUpBy1024ToTB()
        ' Each unit step divides by 1024 and TB is the last unit. So 1023 stays in bytes and 2 *
        ' 1024^5 shows as 2048 TB.
        Assert.Equal("0 Bytes", ConvertFreeBytes(0))
        Assert.Equal("1023 Bytes", ConvertFreeBytes(1023))
        Assert.Equal("1 KB", ConvertFreeBytes(1024))
        ' 1572864 is 1.5 * 1048576. The expected text is built with &, so its decimal separator
        ' follows the current culture, as the function's output would.
        Assert.Equal(1.5 & " MB", ConvertFreeBytes(1572864))
        ' 500 GiB minus 120 GiB gives 380 GB.
        Assert.Equal("380 GB", ConvertFreeBytes(500.0 * 1024 ^ 3 - 120.0 * 1024 ^ 3))
        Assert.Equal("1 TB", ConvertFreeBytes(1024.0 ^ 4))
        Assert.Equal("2048 TB", ConvertFreeBytes(2 * 1024.0 ^ 5))
    End Sub

End Class
