' Stand-in for WMI, the framework's System.Management (Mono's throws NotImplementedException): the classes and
' members the program calls, answering the WMI classes it asks for from this machine's own data (/proc, /sys,
' /etc/os-release, the PCI ID list and the network interfaces), on x86 and Arm. Every property is a String.
Imports System.Net.NetworkInformation
Imports System.Runtime.InteropServices
Imports System.Text.RegularExpressions

Namespace System.Management

    Public Class SelectQuery
        Public ReadOnly Property ClassName As String

        Public Sub New(className As String)
            Me.ClassName = className
        End Sub
    End Class

    Public Class ManagementObjectSearcher
        Private ReadOnly query As SelectQuery

        Public Sub New(query As SelectQuery)
            Me.query = query
        End Sub

        Public Function [Get]() As ManagementObjectCollection
            Return New ManagementObjectCollection(query.ClassName)
        End Function
    End Class

    Public Class ManagementClass
        Private ReadOnly className As String

        Public Sub New(path As String)
            className = path
        End Sub

        Public Function GetInstances() As ManagementObjectCollection
            Return New ManagementObjectCollection(className)
        End Function
    End Class

    Public Class ManagementObject
        Private ReadOnly values As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)

        ''' <summary>Takes property names and values in turn; a value that is Nothing becomes "".</summary>
        Friend Sub New(ParamArray namesAndValues() As String)
            For i = 0 To namesAndValues.Length - 1 Step 2
                values(namesAndValues(i)) = If(namesAndValues(i + 1), "")
            Next
        End Sub

        ''' <summary>A property by name (any case), as WMI gives it; a name the class lacks throws.</summary>
        Default Public ReadOnly Property Item(propertyName As String) As Object
            Get
                Return values(propertyName)
            End Get
        End Property
    End Class

    ''' <summary>The instances of one WMI class, read from this machine when the collection is made.</summary>
    Public Class ManagementObjectCollection
        Implements IEnumerable

        Private ReadOnly items As New List(Of ManagementObject)

        Friend Sub New(className As String)
            Select Case className.ToLowerInvariant()
                Case "win32_processor" : AddProcessors()
                Case "win32_baseboard"
                    ' Without DMI tables the maker of the PCI host bridge (the chipset) stands for the board's.
                    Dim vendor = Dmi("board_vendor")
                    If vendor = "" Then vendor = PciDevices("0x0600").Select(Function(d) PciName(d, False)).FirstOrDefault()
                    items.Add(New ManagementObject("Manufacturer", vendor))
                Case "win32_computersystem"
                    Dim model = Dmi("product_name")
                    If model = "" Then model = ReadText("/proc/device-tree/model").TrimEnd(ChrW(0))
                    items.Add(New ManagementObject("Manufacturer", Dmi("sys_vendor"), "Model", model, "SystemType", SystemType()))
                Case "win32_operatingsystem"
                    Dim name = Regex.Match(ReadText("/etc/os-release"), "^PRETTY_NAME=""?(.*?)""?$", RegexOptions.Multiline).Groups(1).Value
                    ' The operating system's files live under the root directory.
                    items.Add(New ManagementObject("Caption", name, "WindowsDirectory", "/"))
                Case "win32_networkadapterconfiguration" : AddAdapters()
                Case "win32_sounddevice"
                    ' /proc/asound/cards: " 0 [PCH            ]: HDA-Intel - HDA Intel PCH", then a long name.
                    For Each m As Match In Regex.Matches(ReadText("/proc/asound/cards"), "^\s*\d+\s+\[.*?\]:\s*\S+\s+-\s+(.*)$", RegexOptions.Multiline)
                        items.Add(New ManagementObject("Name", m.Groups(1).Value.Trim()))
                    Next
                Case "win32_videocontroller" : AddVideoControllers()
                Case "win32_keyboard"
                    ' /proc/bus/input/devices: a keyboard has the kbd handler and key repeat (bit 20 of EV).
                    For Each block In ReadText("/proc/bus/input/devices").Split(New String() {vbLf & vbLf}, StringSplitOptions.RemoveEmptyEntries)
                        Dim ev = Regex.Match(block, "^B: EV=([0-9a-f]+)", RegexOptions.Multiline).Groups(1).Value
                        If Regex.IsMatch(block, "^H: Handlers=.*\bkbd\b", RegexOptions.Multiline) AndAlso ev <> "" AndAlso (Convert.ToInt64(ev, 16) And &H100000) <> 0 Then
                            items.Add(New ManagementObject("Name", Regex.Match(block, "^N: Name=""(.*)""", RegexOptions.Multiline).Groups(1).Value))
                        End If
                    Next
                Case Else
                    Throw New NotSupportedException("WMI class " & className & " is not answered by this stand-in")
            End Select
        End Sub

        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return items.GetEnumerator()
        End Function

        ''' <summary>One instance per processor package from /proc/cpuinfo, whose fields differ on x86 and Arm.</summary>
        Private Sub AddProcessors()
            Dim packages As New List(Of String)
            For Each block In ReadText("/proc/cpuinfo").Split(New String() {vbLf & vbLf}, StringSplitOptions.RemoveEmptyEntries)
                Dim f As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
                For Each line In block.Split(ChrW(10))
                    Dim colon = line.IndexOf(":"c)
                    If colon > 0 Then f(line.Substring(0, colon).Trim()) = line.Substring(colon + 1).Trim()
                Next
                Dim package = If(f.ContainsKey("physical id"), f("physical id"), "0")
                If Not f.ContainsKey("processor") OrElse packages.Contains(package) Then Continue For
                packages.Add(package)
                Dim field = Function(name As String) If(f.ContainsKey(name), f(name), "")
                If f.ContainsKey("vendor_id") Then
                    ' x86: "Intel64 Family 6 Model 158 Stepping 10", as Windows gives it.
                    Dim arch = If(Not Environment.Is64BitOperatingSystem, "x86", If(field("vendor_id") = "AuthenticAMD", "AMD64", "Intel64"))
                    items.Add(New ManagementObject(
                        "Caption", arch & " Family " & field("cpu family") & " Model " & field("model") & " Stepping " & field("stepping"),
                        "Name", field("model name"),
                        "Version", "Model " & field("model") & ", Stepping " & field("stepping")))
                Else
                    ' Arm: implementer, architecture, part and revision; a model name only on some kernels.
                    Dim part = field("CPU part").Replace("0x", "").ToUpperInvariant()
                    Dim name = field("model name")
                    If name = "" Then name = "CPU implementer " & field("CPU implementer") & " part " & field("CPU part")
                    items.Add(New ManagementObject(
                        "Caption", "ARMv" & field("CPU architecture") & " Family " & field("CPU architecture") & " Model " & part & " Revision " & field("CPU revision"),
                        "Name", name,
                        "Version", "Model " & part & ", Revision " & field("CPU revision")))
                End If
            Next
        End Sub

        ''' <summary>
        ''' Every interface but the loopback, captioned "[0000000N] " and its description as WMI does (N its
        ''' index), IP-enabled when it is up with an address, MAC address in WMI's colon form.
        ''' </summary>
        Private Sub AddAdapters()
            Dim nics = NetworkInterface.GetAllNetworkInterfaces()
            For i = 0 To nics.Length - 1
                Dim nic = nics(i)
                If nic.NetworkInterfaceType = NetworkInterfaceType.Loopback Then Continue For
                Dim ipEnabled = nic.OperationalStatus = OperationalStatus.Up AndAlso nic.GetIPProperties().UnicastAddresses.Count > 0
                Dim mac = String.Join(":", nic.GetPhysicalAddress().GetAddressBytes().Select(Function(b) b.ToString("X2")))
                items.Add(New ManagementObject("Caption", "[" & i.ToString("D8") & "] " & nic.Description,
                                               "IPEnabled", ipEnabled.ToString(), "MacAddress", mac))
            Next
        End Sub

        ''' <summary>The PCI display controllers by name; on boards without PCI graphics, the DRM cards' drivers.</summary>
        Private Sub AddVideoControllers()
            For Each dev In PciDevices("0x03")
                items.Add(New ManagementObject("Name", PciName(dev, True)))
            Next
            If items.Count > 0 OrElse Not Directory.Exists("/sys/class/drm") Then Return
            For Each card In Directory.GetDirectories("/sys/class/drm", "card*").Where(Function(c) Regex.IsMatch(Path.GetFileName(c), "^card\d+$"))
                Dim driver = Regex.Match(ReadText(card & "/device/uevent"), "^DRIVER=(.*)$", RegexOptions.Multiline).Groups(1).Value
                If driver <> "" Then items.Add(New ManagementObject("Name", driver))
            Next
        End Sub

        Private Shared Function ReadText(file As String) As String
            Try
                Return IO.File.ReadAllText(file)
            Catch ex As Exception When TypeOf ex Is IOException OrElse TypeOf ex Is UnauthorizedAccessException
                Return ""
            End Try
        End Function

        Private Shared Function Dmi(name As String) As String
            Return ReadText("/sys/class/dmi/id/" & name).Trim()
        End Function

        Private Shared Function SystemType() As String
            Select Case RuntimeInformation.OSArchitecture
                Case Architecture.X64 : Return "x64-based PC"
                Case Architecture.X86 : Return "X86-based PC"
                Case Architecture.Arm64 : Return "ARM64-based PC"
                Case Else : Return "ARM-based PC"
            End Select
        End Function

        ''' <summary>The PCI devices whose class code starts with the given text, each as "vendor:device" (hex).</summary>
        Private Shared Function PciDevices(classPrefix As String) As List(Of String)
            Dim found As New List(Of String)
            If Not Directory.Exists("/sys/bus/pci/devices") Then Return found
            For Each dev In Directory.GetDirectories("/sys/bus/pci/devices").OrderBy(Function(d) d)
                If ReadText(dev & "/class").StartsWith(classPrefix) Then
                    found.Add(ReadText(dev & "/vendor").Trim().Substring(2) & ":" & ReadText(dev & "/device").Trim().Substring(2))
                End If
            Next
            Return found
        End Function

        ''' <summary>
        ''' A PCI device's name (or its vendor's) from the system's PCI ID list; without the list, its ID.
        ''' </summary>
        Private Shared Function PciName(id As String, deviceName As Boolean) As String
            Dim ids = id.Split(":"c)
            Dim list = New String() {"/usr/share/misc/pci.ids", "/usr/share/hwdata/pci.ids"}.FirstOrDefault(AddressOf IO.File.Exists)
            If list Is Nothing Then Return "PCI " & id
            Dim vendor As String = Nothing
            For Each line In IO.File.ReadLines(list)
                If vendor Is Nothing Then
                    If line.StartsWith(ids(0) & "  ", StringComparison.OrdinalIgnoreCase) Then
                        vendor = line.Substring(6)
                        If Not deviceName Then Return vendor
                    End If
                ElseIf line.StartsWith(vbTab & ids(1) & "  ", StringComparison.OrdinalIgnoreCase) Then
                    Return line.Substring(7)
                ElseIf line <> "" AndAlso Not line.StartsWith(vbTab) AndAlso Not line.StartsWith("#") Then
                    Exit For
                End If
            Next
            Return If(vendor, "PCI") & " " & id
        End Function
    End Class

End Namespace
