' Fills a Windows Forms window with system information about the local machine. At load it reads
' values from clsSystemInf and clsCompInfo, runs WMI queries, calls kernel32 for memory status and
' asks DNS for the host name and address. The other tabs fill themselves the first time their tab
' page handle is created: drives, network adapters, hardware and fonts. Selection handlers on the
' lists then refresh the detail fields: drive details, the MAC address and the font sample. Each
' WMI query writes into a single text box, so when several instances come back, the last one's
' value is what stays shown.
Imports System
Imports System.Runtime.InteropServices
Imports System.Xml.XPath
Imports System.Management
Imports Microsoft.Win32
Imports System.Math
Imports System.Drawing.Printing
Imports System.Net
Imports System.Drawing.Text
Imports System.Security.Permissions
Imports System.IO
Imports Dorrevel.DriveInfo
Imports Dorrevel.DriveInfo.CDrive
Public Class Form1
#Region " Form Level Declarations "

    ''' <summary>
    ''' Created with the form. Form1_Load reads every general-tab value except the Environment and
    ''' DNS ones from this object.
    ''' </summary>
    Dim objSysInfo As New clsSystemInf
    ''' <summary>
    ''' Filled in place by GetMemory on each call. The kernel32 call writes straight into this field
    ''' through ByRef.
    ''' </summary>
    Private objmemInfo As MEMORYSTATUS

    ''' <summary>
    ''' The declared name is GlobalMemoryStatus, but the Alias binds it to GlobalMemoryStatusEx.
    ''' That is why the structure below must use the Ex layout with 64-bit sizes.
    ''' </summary>
    Private Declare Sub GlobalMemoryStatus Lib "kernel32" Alias "GlobalMemoryStatusEx" (ByRef lpBuffer As MEMORYSTATUS)
    Private Declare Function waveOutGetNumDevs Lib "winmm.dll" () As Integer

    ''' <summary>
    ''' The field order and widths (two 32-bit fields, then 64-bit sizes) follow the kernel32
    ''' MEMORYSTATUSEX layout that GlobalMemoryStatusEx fills by reference, in 32-bit and 64-bit
    ''' processes alike. Reordering the fields shifts every reading.
    ''' </summary>
    Private Structure MEMORYSTATUS
        Dim dwLength As Integer
        Dim dwMemoryLoad As Integer
        Dim dwTotalPhys As ULong
        Dim dwAvailPhys As ULong
        Dim dwTotalPageFile As ULong
        Dim dwAvailPageFile As ULong
        Dim dwTotalVirtual As ULong
        Dim dwAvailVirtual As ULong
        Dim dwAvailExtendedVirtual As ULong
    End Structure

    ''' <summary>
    ''' Number of tmrColorChange ticks seen since the form was created.
    ''' </summary>
    Dim intTick As Integer
    Private lngj As Long
    Public retVal As Integer
    Private retData As String = Space(128)

    ''' <summary>
    ''' These values match the image indexes 0 to 5 in ilImages, which the drive list gives each
    ''' drive. Keep both in step when an icon is added.
    ''' </summary>
    Private Enum IconIndex As Integer
        UnKnown = 0
        Removable = 1
        FixedDrive = 2
        Remote = 3
        CDRom = 4
        RamDisk = 5
    End Enum

#End Region
#Region " Constructor "
    ''' <summary>
    ''' InitializeComponent creates every control and hooks up the Handles clauses. It must run
    ''' before any handler or load code touches a text box or list.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub
#End Region
#Region " CPU function "
    ''' <summary>
    ''' Reads processor data from WMI Win32_Processor. On a machine reporting several processors,
    ''' each pass overwrites the same three boxes. DoEvents lets the window repaint between
    ''' instances. The processor "version" property goes into txtBiosModel.
    ''' </summary>
    Public Sub CPU()
        Dim Query = New SelectQuery("Win32_processor")
        Dim Search = New ManagementObjectSearcher(Query)

        For Each info As ManagementObject In Search.Get
            System.Windows.Forms.Application.DoEvents()
            Me.txtCpu.Text = info("caption").ToString & vbCrLf
            Me.txtCpuManf.Text = info("name").ToString.TrimStart & vbCrLf
            Me.txtBiosModel.Text = info("version").ToString & vbCrLf
        Next
    End Sub
#End Region
#Region " GetMotherboard "
    ''' <summary>
    ''' Shows the board maker from WMI Win32_BaseBoard. As with CPU, the last instance returned is
    ''' the one left in the box.
    ''' </summary>
    Private Sub GetMotherboard()
        Dim Query = New SelectQuery("Win32_BaseBoard")
        Dim Search = New ManagementObjectSearcher(Query)
        Dim info As ManagementObject

        For Each info In Search.Get
            System.Windows.Forms.Application.DoEvents()
            Me.txtMotherboard.Text = info("Manufacturer").ToString & vbCrLf
        Next
    End Sub
#End Region
#Region " Drive Info code "
    ''' <summary>
    ''' Runs when the drive tab page first gets a window handle, so drives are listed only once that
    ''' page is created. Each drive from the Scripting FileSystemObject becomes an item such as
    ''' "C:\". Its icon is the IconIndex of the matching kind, since each of the six DriveTypeConst
    ''' cases maps to the same-named index.
    ''' </summary>
    Private Sub tpDriveInfo_HandleCreated(ByVal sender As Object, ByVal e As System.EventArgs) Handles tpDriveInfo.HandleCreated
        Dim dr As Scripting.Drive
        Dim enm As IEnumerator

        Cursor = Cursors.WaitCursor
        Dim fs As New Scripting.FileSystemObject

        enm = fs.Drives.GetEnumerator
        Do While enm.MoveNext
            dr = enm.Current
            Select Case dr.DriveType
                Case Scripting.DriveTypeConst.CDRom
                    lsvDrives.Items.Add(dr.DriveLetter & ":\", IconIndex.CDRom)
                Case Scripting.DriveTypeConst.Fixed
                    lsvDrives.Items.Add(dr.DriveLetter & ":\", IconIndex.FixedDrive)
                Case Scripting.DriveTypeConst.Remote
                    lsvDrives.Items.Add(dr.DriveLetter & ":\", IconIndex.Remote)
                Case Scripting.DriveTypeConst.Removable
                    lsvDrives.Items.Add(dr.DriveLetter & ":\", IconIndex.Removable)
                Case Scripting.DriveTypeConst.RamDisk
                    lsvDrives.Items.Add(dr.DriveLetter & ":\", IconIndex.RamDisk)
                Case Scripting.DriveTypeConst.UnknownType
                    lsvDrives.Items.Add(dr.DriveLetter & ":\", IconIndex.UnKnown)
            End Select
        Loop

        Cursor = Cursors.Default

    End Sub

    ''' <summary>
    ''' Rebuilds the detail text for the selected drive. Clearing the selection also raises this
    ''' event, which the count check turns away. The item text, for example "D:\", is handed back to
    ''' FileSystemObject.GetDrive to get a fresh Drive object. For a drive that is not ready, only
    ''' its type is read; volume, size and serial are read only when IsReady is true.
    ''' </summary>
    Private Sub lsvDrives_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lsvDrives.SelectedIndexChanged
        Dim fs As New Scripting.FileSystemObject
        Dim dr As Scripting.Drive
        Dim x As Integer
        Dim txt As String
        Dim usedSpace As Double

        If Me.lsvDrives.SelectedIndices.Count <= 0 Then Return
        x = Me.lsvDrives.SelectedIndices(0)

        If x >= 0 Then
            dr = fs.GetDrive(lsvDrives.SelectedItems(0).Text)
        End If

        Cursor = Cursors.WaitCursor

        txt = ""
        If dr.IsReady Then
            txt = txt & "Dive Is Ready" & vbCrLf
            txt = txt & "Drive Type:      " & dr.DriveType.ToString & vbCrLf
            txt = txt & "Volume Name:     " & dr.VolumeName & vbCrLf
            txt = txt & "Total Size:      " & ConvertFreeBytes(dr.TotalSize) & " " & vbCrLf
            txt = txt & "Available Space: " & ConvertFreeBytes(dr.AvailableSpace) & " " & vbCrLf
            ' Used space comes from FreeSpace, while the line above shows AvailableSpace, which
            ' can be smaller when per-user quotas apply. So Available plus Used need not add up to
            ' Total. For example, Total 100 GB and Free 40 GB give Used 60 GB, even if Available
            ' shows 30 GB.
            usedSpace = CDbl(dr.TotalSize) - CDbl(dr.FreeSpace)
            txt = txt & "Used Space:      " & ConvertFreeBytes(usedSpace) & " " & vbCrLf
            txt = txt & "File System:     " & dr.FileSystem & vbCrLf
            txt = txt & "Serial Number:   " & dr.SerialNumber & vbCrLf
        Else
            txt = txt & "Drive Not Ready" & vbCrLf
            txt = txt & "Drive Type:      " & dr.DriveType.ToString & vbCrLf
        End If
        Cursor = Cursors.Default

        Me.lblDriveInfo.Text = txt
    End Sub
#End Region
#Region " GetMemoryInfo "
    ''' <summary>
    ''' Refreshes the memory boxes from one GlobalMemoryStatusEx snapshot. Totals are turned into
    ''' text either by ConvertFreeBytes or by dividing by 1048576. Availability figures are shown as
    ''' whole percentages.
    ''' </summary>
    Private Sub GetMemory()
        ' GlobalMemoryStatusEx fills nothing unless dwLength holds the structure's size.
        objmemInfo.dwLength = Marshal.SizeOf(objmemInfo)
        GlobalMemoryStatus(objmemInfo)

        txtSysRam.Text = ConvertFreeBytes(objmemInfo.dwTotalPhys)

        ' The OS already reports dwMemoryLoad as a percentage from 0 to 100, so it is shown
        ' without any arithmetic.
        txtMemLoad.Text = objmemInfo.dwMemoryLoad & " %"

        ' The / operator yields a Double, so the ratio is not truncated. For example, 268435456
        ' available of 1073741824 total gives 25 %. A zero total gives NaN or Infinity, which
        ' cannot convert to Decimal.
        Dim decAvailPhys As Decimal = (objmemInfo.dwAvailPhys / objmemInfo.dwTotalPhys) * 100
        ' Math.Round on a Decimal with zero digits rounds halves to the even neighbour. So 24.5
        ' shows as 24 and 25.5 shows as 26.
        decAvailPhys = Math.Round(decAvailPhys, 0)
        txtAvPhys.Text = decAvailPhys & " %"


        ' Dividing by 1048576 (2^20) turns bytes into megabytes. For example, 2147483648 bytes
        ' gives 2048. The Double overload of Math.Round also rounds halves to even.
        txtTotVirtMem.Text = Math.Round(objmemInfo.dwTotalVirtual / 1048576).ToString

        ' The virtual figures describe this process's user address space, not the machine's
        ' memory. The ratio is worked out the same way as the physical one above.
        Dim decAvailVirtual As Decimal = (objmemInfo.dwAvailVirtual / objmemInfo.dwTotalVirtual) * 100
        decAvailVirtual = Math.Round(decAvailVirtual, 0)
        txtAvVirtMem.Text = decAvailVirtual & " %"

        ' Same percent computation for the page file. A zero total here would fail the Decimal
        ' conversion, just as noted for physical memory.
        Dim decAvailPageFile As Decimal = (objmemInfo.dwAvailPageFile / objmemInfo.dwTotalPageFile) * 100
        decAvailPageFile = Math.Round(decAvailPageFile, 0)
        txtAvPageFile.Text = decAvailPageFile & " %"

        txtTotPageFile.Text = Math.Round(objmemInfo.dwTotalPageFile / 1048576).ToString
    End Sub
#End Region
#Region " GetAdapters "
    ''' <summary>
    ''' Lists only configurations whose IPEnabled is true. Substring(11) drops the first 11
    ''' characters of each Caption, and a caption shorter than that throws. GetMACAddress trims
    ''' captions the same way, so that list text and lookup text compare equal.
    ''' </summary>
    Private Sub FillNetworkAdapters()
        Dim mc As New ManagementClass("Win32_NetworkAdapterConfiguration")
        Dim objMO As ManagementObject
        Dim objMOC As ManagementObjectCollection = mc.GetInstances()
        Dim sAdapter As String

        For Each objMO In objMOC
            If CType(objMO.Item("IPEnabled"), Boolean) Then

                sAdapter = objMO.Item("Caption").ToString.Substring(11)
                lstAdapters.Items.Add(sAdapter)

            End If
        Next objMO
    End Sub

    ''' <summary>
    ''' Runs the WMI query again and returns the MacAddress of the first IP-enabled configuration
    ''' whose trimmed caption equals Adapter. If two adapters trim to the same text, the first one's
    ''' address is returned. If none matches, the function reaches End Function and returns Nothing.
    ''' </summary>
    Private Function GetMACAddress(ByVal Adapter As String) As String
        Dim mc As New ManagementClass("Win32_NetworkAdapterConfiguration")
        Dim objMO As ManagementObject
        Dim objMOC As ManagementObjectCollection = mc.GetInstances()

        For Each objMO In objMOC
            If CType(objMO.Item("IPEnabled"), Boolean) Then

                Dim sCaption As String
                sCaption = objMO.Item("Caption").ToString.Substring(11)

                If sCaption = Adapter Then _
                    Return objMO.Item("MacAddress").ToString

            End If
        Next objMO

    End Function

    Private Sub tpNetworkInfo_HandleCreated(ByVal sender As Object, ByVal e As System.EventArgs) Handles tpNetworkInfo.HandleCreated
        'Fill lstAdapters with available network adapters.
        FillNetworkAdapters()
        ' With no IP-enabled adapter in the list nothing is selected. Setting SelectedIndex also
        ' raises lstAdapters_SelectedIndexChanged.
        If lstAdapters.Items.Count > 0 Then
            lstAdapters.SelectedIndex = 0
            txtMacAddress.Text = GetMACAddress(lstAdapters.SelectedItem.ToString)
        End If
    End Sub

    ''' <summary>
    ''' Each change of selection runs a fresh WMI query through GetMACAddress, rather than reading
    ''' any cached data.
    ''' </summary>
    Private Sub lstAdapters_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstAdapters.SelectedIndexChanged
        txtMacAddress.Text = GetMACAddress(lstAdapters.SelectedItem.ToString)
    End Sub
#End Region
#Region " Getprinters "
    ''' <summary>
    ''' A new PrintDocument starts with the system default printer in its PrinterSettings. Its name
    ''' is compared with each installed printer name as the list is filled.
    ''' </summary>
    Private Sub GetPrinters()
        Dim oPD As New System.Drawing.Printing.PrintDocument
        Dim sDefPrinter As String = oPD.PrinterSettings.PrinterName
        Dim sPrinter As String

        For Each sPrinter In System.Drawing.Printing.PrinterSettings.InstalledPrinters
            Me.lstPrinters.Items.Add(sPrinter)
            ' The default printer is found by matching its name. If no name matches, nothing is
            ' selected, SelectedItem below is Nothing and no name is shown.
            If sPrinter = sDefPrinter Then Me.lstPrinters.SelectedIndex = Me.lstPrinters.Items.IndexOf(sPrinter)
        Next
        Me.txtDefPrinter.Text = "Default printer  -  " + CStr(Me.lstPrinters.SelectedItem)
    End Sub
#End Region
#Region " Hardware "
    ''' <summary>
    ''' Fills the hardware tab once its page handle exists, in this order: printers, sound, video
    ''' and keyboard. None of these calls depends on another's result.
    ''' </summary>
    Private Sub tpHardware_HandleCreated(ByVal sender As Object, ByVal e As System.EventArgs) Handles tpHardware.HandleCreated
        GetPrinters()
        GetSoundCard()
        GetVideoCard()
        GetKeyBoard()
    End Sub
#End Region
#Region " Get sound card "
    ''' <summary>
    ''' Shows the WMI Win32_SoundDevice name, with leading spaces removed. With several devices, the
    ''' last one is left in the box.
    ''' </summary>
    Private Sub GetSoundCard()
        Dim Query = New SelectQuery("Win32_SoundDevice")
        Dim Search = New ManagementObjectSearcher(Query)
        Dim info As ManagementObject

        For Each info In Search.Get
            System.Windows.Forms.Application.DoEvents()
            Me.txtSoundCard.Text = info("name").ToString.TrimStart & vbCrLf
        Next
    End Sub
#End Region
#Region " Get video card "
    ''' <summary>
    ''' Shows the WMI Win32_VideoController name. When more than one controller is reported, the
    ''' last one wins.
    ''' </summary>
    Private Sub GetVideoCard()
        Dim Query = New SelectQuery("Win32_VideoController")
        Dim Search = New ManagementObjectSearcher(Query)
        Dim info As ManagementObject

        For Each info In Search.Get
            System.Windows.Forms.Application.DoEvents()
            Me.txtVideoCard.Text = info("name").ToString.TrimStart & vbCrLf
        Next
    End Sub
#End Region
#Region " Get keyboard "
    ''' <summary>
    ''' Shows the WMI Win32_Keyboard name. Several keyboards leave only the last name shown.
    ''' </summary>
    Private Sub GetKeyBoard()
        Dim Query = New SelectQuery("Win32_KeyBoard")
        Dim Search = New ManagementObjectSearcher(Query)
        Dim info As ManagementObject

        For Each info In Search.Get
            System.Windows.Forms.Application.DoEvents()
            Me.txtKeyboard.Text = info("name").ToString.TrimStart & vbCrLf
        Next
    End Sub
#End Region
#Region " Misc "
    ''' <summary>
    ''' Lists every installed font family by name. Clearing first keeps the list from doubling if
    ''' the page's handle is ever created again.
    ''' </summary>
    Private Sub tpMisc_HandleCreated(ByVal sender As Object, ByVal e As System.EventArgs) Handles tpMisc.HandleCreated
        Cursor = Cursors.WaitCursor

        Dim fonts As New InstalledFontCollection
        Dim font As FontFamily

        Me.lstFonts.Items.Clear()
        For Each font In fonts.Families
            Me.lstFonts.Items.Add(font.Name)
        Next

        ' Setting the index raises lstFonts_SelectedIndexChanged, so the first family's sample is
        ' drawn straight away.
        lstFonts.SelectedIndex = 0

        Cursor = Cursors.Default

    End Sub

    ''' <summary>
    ''' Applies the selected family at a fixed 10 points to TxtFontSample. If nothing is selected,
    ''' it falls back to Times New Roman. If the Font constructor throws, the exception is swallowed
    ''' and the sample keeps its previous font.
    ''' </summary>
    Private Sub ShowFontSample()
        Dim fontSize As Single

        Try
            fontSize = 10
        Catch ex As Exception
        End Try
        Dim fontName As String = "Times New Roman"
        If Not Me.lstFonts.SelectedItem Is Nothing Then _
            fontName = Me.lstFonts.SelectedItem.ToString

        Dim font As Font

        Try
            font = New Font(fontName, fontSize, FontStyle.Regular)
            Me.TxtFontSample.Font = font
        Catch ex As Exception
        End Try
    End Sub

    Private Sub lstFonts_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstFonts.SelectedIndexChanged
        ShowFontSample()
    End Sub
#End Region
#Region " tmrColorChange tick "
    Private Sub tmrColorChange_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrColorChange.Tick
        intTick += 1
        If Me.intTick Mod 2 = 0 Then
            Return
        End If
    End Sub
#End Region
#Region " About Tab "
    Private Sub tpAbout_HandleCreated(ByVal sender As Object, ByVal e As EventArgs)
        'this will run our ticker. 
        tmrColorChange.Enabled = True
        tmrColorChange.Start()
    End Sub

    ''' <summary>
    ''' Disabling before Dispose stops further Tick events from reaching tmrColorChange_Tick. Once
    ''' the timer is disposed, it cannot be started again.
    ''' </summary>
    Private Sub tbAbout_HandleDestroyed(ByVal sender As Object, ByVal e As EventArgs)
        'cleanup our timer when we destroy the form, or that tabpage
        tmrColorChange.Enabled = False
        tmrColorChange.Dispose()
    End Sub
#End Region
#Region " Links "
    ''' <summary>
    ''' Process.Start with an address hands it to the shell, which opens it in the default browser.
    ''' </summary>
    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Process.Start("http://www.productsite.example/")
    End Sub
    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        Process.Start("http://forum.example/index.php?sid=SESSION_ID")
    End Sub
#End Region
#Region " Form load "
    ''' <summary>
    ''' Fills the general tab before the form is first shown. The wait cursor covers the WMI,
    ''' kernel32 and DNS calls, which run one after another on the UI thread.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Computer Name
        Cursor = Cursors.WaitCursor
        txtComputerName.Text = objSysInfo.ComputerName
        ' Boot Mode
        txtBootMode.Text = objSysInfo.BootMode
        ' Double-Byte Character (DBCS)
        txtDblCharacter.Text = objSysInfo.DBCSEnabled().ToString
        ' Connected to the network
        txtIsConnected.Text = objSysInfo.isConnectedToNetwork().ToString
        ' Monitors Installed
        txtMonsInst.Text = objSysInfo.MonitorCount().ToString
        ' Monitor Resolution
        txtMonRes.Text = objSysInfo.PrimaryMonitorSize
        ' Is Security Present
        txtSecured.Text = objSysInfo.Secure().ToString
        ' Domain Name
        txtDomainName.Text = objSysInfo.UserDomainName
        ' User Interactive
        txtUserActive.Text = objSysInfo.UserInteractive().ToString
        ' Menu Font Name
        txtMnuFontName.Text = objSysInfo.MenuFontName()
        ' Menu Font Size
        txtMnuFontSize.Text = objSysInfo.MenuFontSize().ToString
        ' Menu Font Height
        txtMnuFontHeight.Text = objSysInfo.MenuHeight().ToString
        ' Mouse Wheel Detected 
        txtWheelDetected.Text = objSysInfo.MouseWheelPresent().ToString
        ' Mouse Buttons
        txtMouButtons.Text = objSysInfo.MouseButtons().ToString
        ' Mouse Present
        txtMouPresent.Text = objSysInfo.MousePresent().ToString
        ' Hebrew and Arabic languages?
        txtLang.Text = objSysInfo.MidEastEnabled().ToString

        txtOSVersion.Text = Environment.OSVersion.ToString
        txtMachineName.Text = Environment.MachineName
        ' Pen Computing extensions intstalled?
        txtPens.Text = objSysInfo.PenWindows().ToString

        ' Get several items of info in one call
        Dim objCompInfo As New clsCompInfo

        txtManufacturer.Text = objCompInfo.Manufacturer
        txtModel.Text = objCompInfo.Model
        txtOSName.Text = objCompInfo.OsName
        txtSysType.Text = objCompInfo.SystemType
        txtWinDir.Text = objCompInfo.WindowsDirectory
        ' CPU, GetMemory and GetMotherboard write to separate boxes, so their order only affects
        ' when each box fills.
        CPU()
        GetMemory()
        GetMotherboard()
        txtHostName.Text = Dns.GetHostName
        ' Resolves the host name just read, and shows only the first entry of AddressList. An
        ' empty address list would throw here before the cursor is reset.
        txtIntIPAddress.Text = Dns.GetHostByName(txtHostName.Text).AddressList(0).ToString
        txtMouButSwap.Text = SystemInformation.MouseButtonsSwapped.ToString
        Cursor = Cursors.Default
    End Sub
#End Region
#Region " Button Exit "
    ''' <summary>
    ''' Shows the default instance of Form2. Nothing in this handler closes Form1.
    ''' </summary>
    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Form2.Show()
    End Sub
#End Region
End Class
