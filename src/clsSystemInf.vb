''' <summary>
''' The system information the first page of Form1 shows, each a reading of SystemInformation.
''' </summary>
Public Class clsSystemInf

    ''' <summary>
    ''' Every property reads SystemInformation again on each get, so values such as monitor count or
    ''' network state reflect the moment of reading rather than when the object was created.
    ''' </summary>
    Public ReadOnly Property ComputerName() As String
        Get
            Return SystemInformation.ComputerName
        End Get
    End Property

    ' Returned as text, since it goes straight into a text box.
    Public ReadOnly Property BootMode() As String
        Get
            ' ToString gives the enum member's name, such as Normal, FailSafe or
            ' FailSafeWithNetwork.
            Return SystemInformation.BootMode.ToString
        End Get
    End Property

    Public ReadOnly Property DBCSEnabled() As Boolean
        Get
            Return SystemInformation.DbcsEnabled
        End Get
    End Property

    Public ReadOnly Property isConnectedToNetwork() As Boolean
        Get
            ' True when a network connection is present, as SystemInformation reports it; it does
            ' not test whether any particular host can be reached.
            Return SystemInformation.Network
        End Get
    End Property

    Public ReadOnly Property MonitorCount() As Integer
        Get
            Return SystemInformation.MonitorCount
        End Get
    End Property

    ' The resolution as text, for example "1280 x 1024".
    Public ReadOnly Property PrimaryMonitorSize() As String
        Get
            ' The & operator turns each integer into text, so a 1920 by 1080 screen gives "1920 x
            ' 1080".
            Return SystemInformation.PrimaryMonitorSize.Width & " x " & SystemInformation.PrimaryMonitorSize.Height
        End Get
    End Property

    Public ReadOnly Property Secure() As Boolean
        Get
            Return SystemInformation.Secure
        End Get
    End Property

    Public ReadOnly Property UserDomainName() As String
        Get
            Return SystemInformation.UserDomainName
        End Get
    End Property

    Public ReadOnly Property UserInteractive() As Boolean
        Get
            Return SystemInformation.UserInteractive
        End Get
    End Property

    Public ReadOnly Property MenuFontName() As String
        Get
            ' The name and the size come from the same MenuFont, but each property reads it
            ' separately.
            Return SystemInformation.MenuFont.Name
        End Get
    End Property

    Public ReadOnly Property MenuFontSize() As Single
        Get
            Return SystemInformation.MenuFont.Size
        End Get
    End Property

    Public ReadOnly Property MenuHeight() As Integer
        Get
            Return SystemInformation.MenuHeight
        End Get
    End Property

    Public ReadOnly Property MouseWheelPresent() As Boolean
        Get
            Return SystemInformation.MouseWheelPresent
        End Get
    End Property

    Public ReadOnly Property MouseButtons() As Integer
        Get
            ' The count of buttons SystemInformation reports, for example 3 for a two-button mouse
            ' with a clickable wheel.
            Return SystemInformation.MouseButtons
        End Get
    End Property

    Public ReadOnly Property MousePresent() As Boolean
        Get
            Return SystemInformation.MousePresent
        End Get
    End Property

    Public ReadOnly Property MidEastEnabled() As Boolean
        Get
            ' Reports whether the system supports Hebrew and Arabic languages.
            Return SystemInformation.MidEastEnabled
        End Get
    End Property

    Public ReadOnly Property PenWindows() As Boolean
        Get
            Return SystemInformation.PenWindows
        End Get
    End Property

End Class
