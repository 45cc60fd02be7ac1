' Stand-in for the Windows Scripting Runtime (Scripting.FileSystemObject, COM): its drives, over
' System.IO.DriveInfo. This machine's mounted file systems get drive letters from C: to Z:, in the order the system
' lists them, and GetDrive finds them again from the "X:\" text. Only the members the program calls.
Imports System.Text.RegularExpressions

Namespace Scripting

    Public Enum DriveTypeConst
        UnknownType = 0
        Removable = 1
        Fixed = 2
        Remote = 3
        CDRom = 4
        RamDisk = 5
    End Enum

    Public Class FileSystemObject

        Public ReadOnly Property Drives As IEnumerable
            Get
                Return DriveInfo.GetDrives().Take(24).Select(Function(d, i) New Drive(ChrW(AscW("C"c) + i), d)).ToList()
            End Get
        End Property

        ''' <summary>The drive whose letter starts the given text ("C", "C:" or "C:\").</summary>
        Public Function GetDrive(driveSpec As String) As Drive
            Dim drive = Drives.Cast(Of Drive)().FirstOrDefault(Function(d) d.DriveLetter.Equals(driveSpec.Substring(0, 1), StringComparison.OrdinalIgnoreCase))
            If drive Is Nothing Then Throw New DriveNotFoundException("Drive not found: " & driveSpec)
            Return drive
        End Function

    End Class

    Public Class Drive
        Private ReadOnly info As DriveInfo
        Private ReadOnly device As String = ""
        Private ReadOnly fsType As String = ""

        Friend Sub New(letter As Char, info As DriveInfo)
            DriveLetter = letter
            Me.info = info
            ' /proc/self/mountinfo: "id parent major:minor root mount-point options ... - type source options";
            ' the last line for the mount point (written without a trailing "/", but "/" itself) is the file
            ' system seen there.
            For Each line In File.ReadAllLines("/proc/self/mountinfo")
                Dim f = line.Split(" "c)
                If f.Length > 4 AndAlso f(4).Replace("\040", " ") = info.Name.TrimEnd("/"c).PadRight(1, "/"c) Then
                    device = f(2)
                    fsType = f(Array.IndexOf(f, "-") + 1)
                End If
            Next
        End Sub

        Public ReadOnly Property DriveLetter As String

        Public ReadOnly Property DriveType As DriveTypeConst
            Get
                Select Case info.DriveType
                    Case IO.DriveType.Removable : Return DriveTypeConst.Removable
                    Case IO.DriveType.Fixed : Return DriveTypeConst.Fixed
                    Case IO.DriveType.Network : Return DriveTypeConst.Remote
                    Case IO.DriveType.CDRom : Return DriveTypeConst.CDRom
                    Case IO.DriveType.Ram : Return DriveTypeConst.RamDisk
                    Case Else : Return DriveTypeConst.UnknownType
                End Select
            End Get
        End Property

        Public ReadOnly Property IsReady As Boolean
            Get
                Return info.IsReady
            End Get
        End Property

        Public ReadOnly Property VolumeName As String
            Get
                Return info.VolumeLabel
            End Get
        End Property

        Public ReadOnly Property TotalSize As Long
            Get
                Return info.TotalSize
            End Get
        End Property

        Public ReadOnly Property AvailableSpace As Long
            Get
                Return info.AvailableFreeSpace
            End Get
        End Property

        Public ReadOnly Property FreeSpace As Long
            Get
                Return info.TotalFreeSpace
            End Get
        End Property

        ''' <summary>The file system's type as mounted ("ext4"), else as System.IO names it.</summary>
        Public ReadOnly Property FileSystem As String
            Get
                Return If(fsType <> "", fsType, info.DriveFormat)
            End Get
        End Property

        ''' <summary>The number of the device that holds the file system (major * 2^20 + minor), 0 if unknown.</summary>
        Public ReadOnly Property SerialNumber As Long
            Get
                Dim m = Regex.Match(device, "^(\d+):(\d+)$")
                If Not m.Success Then Return 0
                Return (CLng(m.Groups(1).Value) << 20) + CLng(m.Groups(2).Value)
            End Get
        End Property

    End Class

End Namespace
