Imports System.Management

''' <summary>
''' Several items of computer and operating system information, read in one go from WMI
''' (Win32_ComputerSystem and Win32_OperatingSystem) when the object is created.
''' </summary>
Public Class clsCompInfo

    Private mManufacturer As String = ""
    Private mModel As String = ""
    Private mSystemType As String = ""
    Private mOsName As String = ""
    Private mWindowsDirectory As String = ""

    ''' <summary>
    ''' The constructor runs two WMI queries and copies the values into fields, and the properties
    ''' only return those fields. If a query returns several instances, each one overwrites the
    ''' last, so the last instance's values remain. If a query returns none, those fields keep "".
    ''' </summary>
    Public Sub New()
        Dim info As ManagementObject

        ' Win32_ComputerSystem supplies the maker, the model and the system type, read by property
        ' name with the indexer.
        For Each info In New ManagementObjectSearcher(New SelectQuery("Win32_ComputerSystem")).Get
            mManufacturer = info("Manufacturer").ToString
            mModel = info("Model").ToString
            mSystemType = info("SystemType").ToString
        Next
        For Each info In New ManagementObjectSearcher(New SelectQuery("Win32_OperatingSystem")).Get
            ' Caption is the operating system's display name, which the OsName property returns.
            mOsName = info("Caption").ToString
            mWindowsDirectory = info("WindowsDirectory").ToString
        Next
    End Sub

    Public ReadOnly Property Manufacturer() As String
        Get
            Return mManufacturer
        End Get
    End Property

    Public ReadOnly Property Model() As String
        Get
            Return mModel
        End Get
    End Property

    Public ReadOnly Property OsName() As String
        Get
            Return mOsName
        End Get
    End Property

    Public ReadOnly Property SystemType() As String
        Get
            Return mSystemType
        End Get
    End Property

    Public ReadOnly Property WindowsDirectory() As String
        Get
            Return mWindowsDirectory
        End Get
    End Property

End Class
