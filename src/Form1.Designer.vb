Partial Public Class Form1
    Inherits System.Windows.Forms.Form
#Region " Windows Form Designer generated code "

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents tmrColorChange As System.Windows.Forms.Timer
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents ilImages As System.Windows.Forms.ImageList
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents txtComputerName As System.Windows.Forms.TextBox
    Friend WithEvents txtBootMode As System.Windows.Forms.TextBox
    Friend WithEvents txtUserActive As System.Windows.Forms.TextBox
    Friend WithEvents txtMachineName As System.Windows.Forms.TextBox
    Friend WithEvents txtManufacturer As System.Windows.Forms.TextBox
    Friend WithEvents txtModel As System.Windows.Forms.TextBox
    Friend WithEvents txtOSName As System.Windows.Forms.TextBox
    Friend WithEvents txtSysType As System.Windows.Forms.TextBox
    Friend WithEvents txtOSVersion As System.Windows.Forms.TextBox
    Friend WithEvents txtWinDir As System.Windows.Forms.TextBox
    Friend WithEvents txtCpu As System.Windows.Forms.TextBox
    Friend WithEvents txtCpuManf As System.Windows.Forms.TextBox
    Friend WithEvents txtBiosModel As System.Windows.Forms.TextBox
    Friend WithEvents tpSysInfo As System.Windows.Forms.TabPage
    Friend WithEvents tpMemory As System.Windows.Forms.TabPage
    Friend WithEvents txtSysRam As System.Windows.Forms.TextBox
    Friend WithEvents txtAvPhys As System.Windows.Forms.TextBox
    Friend WithEvents txtMemLoad As System.Windows.Forms.TextBox
    Friend WithEvents txtAvPageFile As System.Windows.Forms.TextBox
    Friend WithEvents txtTotVirtMem As System.Windows.Forms.TextBox
    Friend WithEvents txtTotPageFile As System.Windows.Forms.TextBox
    Friend WithEvents txtAvVirtMem As System.Windows.Forms.TextBox
    Friend WithEvents txtMouPresent As System.Windows.Forms.TextBox
    Friend WithEvents txtMouButtons As System.Windows.Forms.TextBox
    Friend WithEvents txtWheelDetected As System.Windows.Forms.TextBox
    Friend WithEvents txtMouButSwap As System.Windows.Forms.TextBox
    Friend WithEvents txtMonsInst As System.Windows.Forms.TextBox
    Friend WithEvents txtMonRes As System.Windows.Forms.TextBox
    Friend WithEvents lstPrinters As System.Windows.Forms.ListBox
    Friend WithEvents txtDefPrinter As System.Windows.Forms.TextBox
    Friend WithEvents tpDriveInfo As System.Windows.Forms.TabPage
    Friend WithEvents lsvDrives As System.Windows.Forms.ListView
    Friend WithEvents lblDriveInfo As System.Windows.Forms.Label
    Friend WithEvents txtDomainName As System.Windows.Forms.TextBox
    Friend WithEvents tpNetworkInfo As System.Windows.Forms.TabPage
    Friend WithEvents txtIsConnected As System.Windows.Forms.TextBox
    Friend WithEvents txtSecured As System.Windows.Forms.TextBox
    Friend WithEvents txtHostName As System.Windows.Forms.TextBox
    Friend WithEvents lstAdapters As System.Windows.Forms.ListBox
    Friend WithEvents txtMacAddress As System.Windows.Forms.TextBox
    Friend WithEvents txtIntIPAddress As System.Windows.Forms.TextBox
    Friend WithEvents txtMnuFontSize As System.Windows.Forms.TextBox
    Friend WithEvents txtMnuFontHeight As System.Windows.Forms.TextBox
    Friend WithEvents txtMnuFontName As System.Windows.Forms.TextBox
    Friend WithEvents txtLang As System.Windows.Forms.TextBox
    Friend WithEvents txtDblCharacter As System.Windows.Forms.TextBox
    Friend WithEvents txtPens As System.Windows.Forms.TextBox
    Friend WithEvents tpHardware As System.Windows.Forms.TabPage
    Friend WithEvents tpMisc As System.Windows.Forms.TabPage
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents lstFonts As System.Windows.Forms.ListBox
    Friend WithEvents TxtFontSample As System.Windows.Forms.TextBox
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents txtSoundCard As System.Windows.Forms.TextBox
    Friend WithEvents lblSoundCard As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents txtVideoCard As System.Windows.Forms.TextBox
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents txtKeyboard As System.Windows.Forms.TextBox
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents txtMotherboard As System.Windows.Forms.TextBox

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ' NOTE: The following procedure is required by the Windows Form Designer
    ' It can be modified using the Windows Form Designer.  
    ' Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.Label3 = New System.Windows.Forms.Label
        Me.txtDblCharacter = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.txtIsConnected = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.txtSecured = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.txtDomainName = New System.Windows.Forms.TextBox
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.tpSysInfo = New System.Windows.Forms.TabPage
        Me.Label50 = New System.Windows.Forms.Label
        Me.txtMotherboard = New System.Windows.Forms.TextBox
        Me.Label46 = New System.Windows.Forms.Label
        Me.txtCpuManf = New System.Windows.Forms.TextBox
        Me.Label45 = New System.Windows.Forms.Label
        Me.txtBiosModel = New System.Windows.Forms.TextBox
        Me.Label30 = New System.Windows.Forms.Label
        Me.txtCpu = New System.Windows.Forms.TextBox
        Me.Label29 = New System.Windows.Forms.Label
        Me.txtWinDir = New System.Windows.Forms.TextBox
        Me.Label28 = New System.Windows.Forms.Label
        Me.txtSysType = New System.Windows.Forms.TextBox
        Me.Label27 = New System.Windows.Forms.Label
        Me.txtOSName = New System.Windows.Forms.TextBox
        Me.Label26 = New System.Windows.Forms.Label
        Me.txtModel = New System.Windows.Forms.TextBox
        Me.Label25 = New System.Windows.Forms.Label
        Me.txtManufacturer = New System.Windows.Forms.TextBox
        Me.Label21 = New System.Windows.Forms.Label
        Me.txtMachineName = New System.Windows.Forms.TextBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.txtOSVersion = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtUserActive = New System.Windows.Forms.TextBox
        Me.txtBootMode = New System.Windows.Forms.TextBox
        Me.txtComputerName = New System.Windows.Forms.TextBox
        Me.tpDriveInfo = New System.Windows.Forms.TabPage
        Me.lsvDrives = New System.Windows.Forms.ListView
        Me.ilImages = New System.Windows.Forms.ImageList(Me.components)
        Me.Label37 = New System.Windows.Forms.Label
        Me.lblDriveInfo = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.tpHardware = New System.Windows.Forms.TabPage
        Me.Label49 = New System.Windows.Forms.Label
        Me.txtKeyboard = New System.Windows.Forms.TextBox
        Me.Label48 = New System.Windows.Forms.Label
        Me.txtVideoCard = New System.Windows.Forms.TextBox
        Me.lblSoundCard = New System.Windows.Forms.Label
        Me.txtSoundCard = New System.Windows.Forms.TextBox
        Me.txtDefPrinter = New System.Windows.Forms.TextBox
        Me.Label33 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.lstPrinters = New System.Windows.Forms.ListBox
        Me.txtMonRes = New System.Windows.Forms.TextBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.txtMonsInst = New System.Windows.Forms.TextBox
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.txtMouButSwap = New System.Windows.Forms.TextBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.txtWheelDetected = New System.Windows.Forms.TextBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.txtMouButtons = New System.Windows.Forms.TextBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.txtMouPresent = New System.Windows.Forms.TextBox
        Me.tpMemory = New System.Windows.Forms.TabPage
        Me.Label44 = New System.Windows.Forms.Label
        Me.txtTotPageFile = New System.Windows.Forms.TextBox
        Me.Label38 = New System.Windows.Forms.Label
        Me.txtTotVirtMem = New System.Windows.Forms.TextBox
        Me.Label39 = New System.Windows.Forms.Label
        Me.txtAvVirtMem = New System.Windows.Forms.TextBox
        Me.Label40 = New System.Windows.Forms.Label
        Me.txtAvPageFile = New System.Windows.Forms.TextBox
        Me.Label41 = New System.Windows.Forms.Label
        Me.txtAvPhys = New System.Windows.Forms.TextBox
        Me.Label42 = New System.Windows.Forms.Label
        Me.txtMemLoad = New System.Windows.Forms.TextBox
        Me.Label43 = New System.Windows.Forms.Label
        Me.txtSysRam = New System.Windows.Forms.TextBox
        Me.tpNetworkInfo = New System.Windows.Forms.TabPage
        Me.Label12 = New System.Windows.Forms.Label
        Me.txtMacAddress = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.lstAdapters = New System.Windows.Forms.ListBox
        Me.Label23 = New System.Windows.Forms.Label
        Me.txtIntIPAddress = New System.Windows.Forms.TextBox
        Me.Label22 = New System.Windows.Forms.Label
        Me.txtHostName = New System.Windows.Forms.TextBox
        Me.tpMisc = New System.Windows.Forms.TabPage
        Me.Label47 = New System.Windows.Forms.Label
        Me.TxtFontSample = New System.Windows.Forms.TextBox
        Me.lstFonts = New System.Windows.Forms.ListBox
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.txtMnuFontHeight = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.txtMnuFontSize = New System.Windows.Forms.TextBox
        Me.Label34 = New System.Windows.Forms.Label
        Me.txtMnuFontName = New System.Windows.Forms.TextBox
        Me.Label19 = New System.Windows.Forms.Label
        Me.txtPens = New System.Windows.Forms.TextBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.txtLang = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.tmrColorChange = New System.Windows.Forms.Timer(Me.components)
        Me.TabControl1.SuspendLayout()
        Me.tpSysInfo.SuspendLayout()
        Me.tpDriveInfo.SuspendLayout()
        Me.tpHardware.SuspendLayout()
        Me.tpMemory.SuspendLayout()
        Me.tpNetworkInfo.SuspendLayout()
        Me.tpMisc.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label3.Location = New System.Drawing.Point(13, 152)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(202, 18)
        Me.Label3.TabIndex = 15
        Me.Label3.Text = "Double-Byte Character Set"
        '
        'txtDblCharacter
        '
        Me.txtDblCharacter.BackColor = System.Drawing.SystemColors.Menu
        Me.txtDblCharacter.Location = New System.Drawing.Point(13, 168)
        Me.txtDblCharacter.Name = "txtDblCharacter"
        Me.txtDblCharacter.ReadOnly = True
        Me.txtDblCharacter.Size = New System.Drawing.Size(210, 20)
        Me.txtDblCharacter.TabIndex = 14
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label4.Location = New System.Drawing.Point(16, 48)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(156, 18)
        Me.Label4.TabIndex = 17
        Me.Label4.Text = "Connected To Network"
        '
        'txtIsConnected
        '
        Me.txtIsConnected.BackColor = System.Drawing.SystemColors.Menu
        Me.txtIsConnected.Location = New System.Drawing.Point(16, 64)
        Me.txtIsConnected.Name = "txtIsConnected"
        Me.txtIsConnected.ReadOnly = True
        Me.txtIsConnected.Size = New System.Drawing.Size(156, 20)
        Me.txtIsConnected.TabIndex = 16
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label7.Location = New System.Drawing.Point(16, 88)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(156, 17)
        Me.Label7.TabIndex = 23
        Me.Label7.Text = "Is Security Present"
        '
        'txtSecured
        '
        Me.txtSecured.BackColor = System.Drawing.SystemColors.Menu
        Me.txtSecured.Location = New System.Drawing.Point(16, 104)
        Me.txtSecured.Name = "txtSecured"
        Me.txtSecured.ReadOnly = True
        Me.txtSecured.Size = New System.Drawing.Size(156, 20)
        Me.txtSecured.TabIndex = 22
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label8.Location = New System.Drawing.Point(16, 8)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(156, 17)
        Me.Label8.TabIndex = 25
        Me.Label8.Text = "Domain Name"
        '
        'txtDomainName
        '
        Me.txtDomainName.BackColor = System.Drawing.SystemColors.Menu
        Me.txtDomainName.Location = New System.Drawing.Point(16, 24)
        Me.txtDomainName.Name = "txtDomainName"
        Me.txtDomainName.ReadOnly = True
        Me.txtDomainName.Size = New System.Drawing.Size(156, 20)
        Me.txtDomainName.TabIndex = 24
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.tpSysInfo)
        Me.TabControl1.Controls.Add(Me.tpDriveInfo)
        Me.TabControl1.Controls.Add(Me.tpHardware)
        Me.TabControl1.Controls.Add(Me.tpMemory)
        Me.TabControl1.Controls.Add(Me.tpNetworkInfo)
        Me.TabControl1.Controls.Add(Me.tpMisc)
        Me.TabControl1.Location = New System.Drawing.Point(1, 56)
        Me.TabControl1.Margin = New System.Windows.Forms.Padding(0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(507, 247)
        Me.TabControl1.TabIndex = 28
        '
        'tpSysInfo
        '
        Me.tpSysInfo.BackColor = System.Drawing.Color.Transparent
        Me.tpSysInfo.BackgroundImage = CType(resources.GetObject("tpSysInfo.BackgroundImage"), System.Drawing.Image)
        Me.tpSysInfo.Controls.Add(Me.Label50)
        Me.tpSysInfo.Controls.Add(Me.txtMotherboard)
        Me.tpSysInfo.Controls.Add(Me.Label46)
        Me.tpSysInfo.Controls.Add(Me.txtCpuManf)
        Me.tpSysInfo.Controls.Add(Me.Label45)
        Me.tpSysInfo.Controls.Add(Me.txtBiosModel)
        Me.tpSysInfo.Controls.Add(Me.Label30)
        Me.tpSysInfo.Controls.Add(Me.txtCpu)
        Me.tpSysInfo.Controls.Add(Me.Label29)
        Me.tpSysInfo.Controls.Add(Me.txtWinDir)
        Me.tpSysInfo.Controls.Add(Me.Label28)
        Me.tpSysInfo.Controls.Add(Me.txtSysType)
        Me.tpSysInfo.Controls.Add(Me.Label27)
        Me.tpSysInfo.Controls.Add(Me.txtOSName)
        Me.tpSysInfo.Controls.Add(Me.Label26)
        Me.tpSysInfo.Controls.Add(Me.txtModel)
        Me.tpSysInfo.Controls.Add(Me.Label25)
        Me.tpSysInfo.Controls.Add(Me.txtManufacturer)
        Me.tpSysInfo.Controls.Add(Me.Label21)
        Me.tpSysInfo.Controls.Add(Me.txtMachineName)
        Me.tpSysInfo.Controls.Add(Me.Label18)
        Me.tpSysInfo.Controls.Add(Me.txtOSVersion)
        Me.tpSysInfo.Controls.Add(Me.Label9)
        Me.tpSysInfo.Controls.Add(Me.Label2)
        Me.tpSysInfo.Controls.Add(Me.Label1)
        Me.tpSysInfo.Controls.Add(Me.txtUserActive)
        Me.tpSysInfo.Controls.Add(Me.txtBootMode)
        Me.tpSysInfo.Controls.Add(Me.txtComputerName)
        Me.tpSysInfo.Location = New System.Drawing.Point(4, 22)
        Me.tpSysInfo.Name = "tpSysInfo"
        Me.tpSysInfo.Size = New System.Drawing.Size(499, 221)
        Me.tpSysInfo.TabIndex = 9
        Me.tpSysInfo.Text = "System Info"
        '
        'Label50
        '
        Me.Label50.BackColor = System.Drawing.Color.Transparent
        Me.Label50.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label50.Location = New System.Drawing.Point(283, 168)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(200, 17)
        Me.Label50.TabIndex = 68
        Me.Label50.Text = "Motherboard Manufacturer"
        '
        'txtMotherboard
        '
        Me.txtMotherboard.Location = New System.Drawing.Point(283, 184)
        Me.txtMotherboard.Multiline = True
        Me.txtMotherboard.Name = "txtMotherboard"
        Me.txtMotherboard.Size = New System.Drawing.Size(200, 20)
        Me.txtMotherboard.TabIndex = 67
        '
        'Label46
        '
        Me.Label46.BackColor = System.Drawing.Color.Transparent
        Me.Label46.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label46.Location = New System.Drawing.Point(283, 89)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(160, 17)
        Me.Label46.TabIndex = 66
        Me.Label46.Text = "Processor  (Maufacturer)"
        '
        'txtCpuManf
        '
        Me.txtCpuManf.Location = New System.Drawing.Point(283, 105)
        Me.txtCpuManf.Multiline = True
        Me.txtCpuManf.Name = "txtCpuManf"
        Me.txtCpuManf.Size = New System.Drawing.Size(200, 20)
        Me.txtCpuManf.TabIndex = 65
        '
        'Label45
        '
        Me.Label45.BackColor = System.Drawing.Color.Transparent
        Me.Label45.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label45.Location = New System.Drawing.Point(283, 128)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(128, 17)
        Me.Label45.TabIndex = 64
        Me.Label45.Text = "Bios  (Model)"
        '
        'txtBiosModel
        '
        Me.txtBiosModel.Location = New System.Drawing.Point(283, 144)
        Me.txtBiosModel.Multiline = True
        Me.txtBiosModel.Name = "txtBiosModel"
        Me.txtBiosModel.Size = New System.Drawing.Size(200, 20)
        Me.txtBiosModel.TabIndex = 63
        '
        'Label30
        '
        Me.Label30.BackColor = System.Drawing.Color.Transparent
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label30.Location = New System.Drawing.Point(283, 48)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(112, 17)
        Me.Label30.TabIndex = 62
        Me.Label30.Text = "Processor  (CPU)"
        '
        'txtCpu
        '
        Me.txtCpu.Location = New System.Drawing.Point(283, 64)
        Me.txtCpu.Name = "txtCpu"
        Me.txtCpu.Size = New System.Drawing.Size(200, 20)
        Me.txtCpu.TabIndex = 61
        '
        'Label29
        '
        Me.Label29.BackColor = System.Drawing.Color.Transparent
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label29.Location = New System.Drawing.Point(283, 8)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(112, 17)
        Me.Label29.TabIndex = 60
        Me.Label29.Text = "Windows Directory"
        '
        'txtWinDir
        '
        Me.txtWinDir.Location = New System.Drawing.Point(283, 24)
        Me.txtWinDir.Name = "txtWinDir"
        Me.txtWinDir.Size = New System.Drawing.Size(200, 20)
        Me.txtWinDir.TabIndex = 59
        '
        'Label28
        '
        Me.Label28.BackColor = System.Drawing.Color.Transparent
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label28.Location = New System.Drawing.Point(128, 128)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(96, 17)
        Me.Label28.TabIndex = 58
        Me.Label28.Text = "System Type"
        '
        'txtSysType
        '
        Me.txtSysType.Location = New System.Drawing.Point(128, 144)
        Me.txtSysType.Name = "txtSysType"
        Me.txtSysType.Size = New System.Drawing.Size(135, 20)
        Me.txtSysType.TabIndex = 57
        '
        'Label27
        '
        Me.Label27.BackColor = System.Drawing.Color.Transparent
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label27.Location = New System.Drawing.Point(128, 89)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(96, 17)
        Me.Label27.TabIndex = 56
        Me.Label27.Text = "OS Name"
        '
        'txtOSName
        '
        Me.txtOSName.Location = New System.Drawing.Point(128, 105)
        Me.txtOSName.Name = "txtOSName"
        Me.txtOSName.Size = New System.Drawing.Size(135, 20)
        Me.txtOSName.TabIndex = 55
        '
        'Label26
        '
        Me.Label26.BackColor = System.Drawing.Color.Transparent
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label26.Location = New System.Drawing.Point(128, 48)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(96, 17)
        Me.Label26.TabIndex = 54
        Me.Label26.Text = "Model"
        '
        'txtModel
        '
        Me.txtModel.Location = New System.Drawing.Point(128, 64)
        Me.txtModel.Name = "txtModel"
        Me.txtModel.Size = New System.Drawing.Size(135, 20)
        Me.txtModel.TabIndex = 53
        '
        'Label25
        '
        Me.Label25.BackColor = System.Drawing.Color.Transparent
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label25.Location = New System.Drawing.Point(128, 8)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(96, 17)
        Me.Label25.TabIndex = 52
        Me.Label25.Text = "Manufacturer"
        '
        'txtManufacturer
        '
        Me.txtManufacturer.Location = New System.Drawing.Point(128, 24)
        Me.txtManufacturer.Name = "txtManufacturer"
        Me.txtManufacturer.Size = New System.Drawing.Size(135, 20)
        Me.txtManufacturer.TabIndex = 51
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.Color.Transparent
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label21.Location = New System.Drawing.Point(8, 128)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(96, 17)
        Me.Label21.TabIndex = 50
        Me.Label21.Text = "Machine Name"
        '
        'txtMachineName
        '
        Me.txtMachineName.Location = New System.Drawing.Point(8, 144)
        Me.txtMachineName.Name = "txtMachineName"
        Me.txtMachineName.Size = New System.Drawing.Size(100, 20)
        Me.txtMachineName.TabIndex = 49
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label18.Location = New System.Drawing.Point(8, 168)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(176, 17)
        Me.Label18.TabIndex = 48
        Me.Label18.Text = "Operating System Version"
        '
        'txtOSVersion
        '
        Me.txtOSVersion.Location = New System.Drawing.Point(8, 184)
        Me.txtOSVersion.Name = "txtOSVersion"
        Me.txtOSVersion.Size = New System.Drawing.Size(255, 20)
        Me.txtOSVersion.TabIndex = 47
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label9.Location = New System.Drawing.Point(8, 88)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(104, 17)
        Me.Label9.TabIndex = 46
        Me.Label9.Text = "User Interactive"
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label2.Location = New System.Drawing.Point(8, 48)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(104, 17)
        Me.Label2.TabIndex = 45
        Me.Label2.Text = "Boot Mode"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label1.Location = New System.Drawing.Point(8, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(114, 17)
        Me.Label1.TabIndex = 44
        Me.Label1.Text = "Computer Name"
        '
        'txtUserActive
        '
        Me.txtUserActive.Location = New System.Drawing.Point(8, 104)
        Me.txtUserActive.Name = "txtUserActive"
        Me.txtUserActive.Size = New System.Drawing.Size(100, 20)
        Me.txtUserActive.TabIndex = 2
        '
        'txtBootMode
        '
        Me.txtBootMode.Location = New System.Drawing.Point(8, 64)
        Me.txtBootMode.Name = "txtBootMode"
        Me.txtBootMode.Size = New System.Drawing.Size(100, 20)
        Me.txtBootMode.TabIndex = 1
        '
        'txtComputerName
        '
        Me.txtComputerName.Location = New System.Drawing.Point(8, 24)
        Me.txtComputerName.Name = "txtComputerName"
        Me.txtComputerName.Size = New System.Drawing.Size(100, 20)
        Me.txtComputerName.TabIndex = 0
        '
        'tpDriveInfo
        '
        Me.tpDriveInfo.BackgroundImage = CType(resources.GetObject("tpDriveInfo.BackgroundImage"), System.Drawing.Image)
        Me.tpDriveInfo.Controls.Add(Me.lsvDrives)
        Me.tpDriveInfo.Controls.Add(Me.Label37)
        Me.tpDriveInfo.Controls.Add(Me.lblDriveInfo)
        Me.tpDriveInfo.Controls.Add(Me.Label31)
        Me.tpDriveInfo.Location = New System.Drawing.Point(4, 22)
        Me.tpDriveInfo.Name = "tpDriveInfo"
        Me.tpDriveInfo.Size = New System.Drawing.Size(499, 221)
        Me.tpDriveInfo.TabIndex = 7
        Me.tpDriveInfo.Text = "Drive Info"
        '
        'lsvDrives
        '
        Me.lsvDrives.Location = New System.Drawing.Point(30, 40)
        Me.lsvDrives.Name = "lsvDrives"
        Me.lsvDrives.Size = New System.Drawing.Size(184, 160)
        Me.lsvDrives.SmallImageList = Me.ilImages
        Me.lsvDrives.TabIndex = 21
        Me.lsvDrives.UseCompatibleStateImageBehavior = False
        Me.lsvDrives.View = System.Windows.Forms.View.SmallIcon
        '
        'ilImages
        '
        Me.ilImages.ImageStream = CType(resources.GetObject("ilImages.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ilImages.TransparentColor = System.Drawing.Color.Transparent
        Me.ilImages.Images.SetKeyName(0, "")
        Me.ilImages.Images.SetKeyName(1, "")
        Me.ilImages.Images.SetKeyName(2, "")
        Me.ilImages.Images.SetKeyName(3, "")
        Me.ilImages.Images.SetKeyName(4, "")
        Me.ilImages.Images.SetKeyName(5, "")
        '
        'Label37
        '
        Me.Label37.BackColor = System.Drawing.Color.Transparent
        Me.Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label37.Location = New System.Drawing.Point(243, 16)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(224, 17)
        Me.Label37.TabIndex = 19
        Me.Label37.Text = "Selected Drive Statistics"
        '
        'lblDriveInfo
        '
        Me.lblDriveInfo.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.lblDriveInfo.Location = New System.Drawing.Point(245, 40)
        Me.lblDriveInfo.Name = "lblDriveInfo"
        Me.lblDriveInfo.Size = New System.Drawing.Size(232, 160)
        Me.lblDriveInfo.TabIndex = 18
        '
        'Label31
        '
        Me.Label31.BackColor = System.Drawing.Color.Transparent
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label31.Location = New System.Drawing.Point(29, 16)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(184, 17)
        Me.Label31.TabIndex = 17
        Me.Label31.Text = "Select Drive to show Statistics"
        '
        'tpHardware
        '
        Me.tpHardware.BackgroundImage = CType(resources.GetObject("tpHardware.BackgroundImage"), System.Drawing.Image)
        Me.tpHardware.Controls.Add(Me.Label49)
        Me.tpHardware.Controls.Add(Me.txtKeyboard)
        Me.tpHardware.Controls.Add(Me.Label48)
        Me.tpHardware.Controls.Add(Me.txtVideoCard)
        Me.tpHardware.Controls.Add(Me.lblSoundCard)
        Me.tpHardware.Controls.Add(Me.txtSoundCard)
        Me.tpHardware.Controls.Add(Me.txtDefPrinter)
        Me.tpHardware.Controls.Add(Me.Label33)
        Me.tpHardware.Controls.Add(Me.Label32)
        Me.tpHardware.Controls.Add(Me.lstPrinters)
        Me.tpHardware.Controls.Add(Me.txtMonRes)
        Me.tpHardware.Controls.Add(Me.Label13)
        Me.tpHardware.Controls.Add(Me.txtMonsInst)
        Me.tpHardware.Controls.Add(Me.Label35)
        Me.tpHardware.Controls.Add(Me.Label24)
        Me.tpHardware.Controls.Add(Me.txtMouButSwap)
        Me.tpHardware.Controls.Add(Me.Label14)
        Me.tpHardware.Controls.Add(Me.txtWheelDetected)
        Me.tpHardware.Controls.Add(Me.Label15)
        Me.tpHardware.Controls.Add(Me.txtMouButtons)
        Me.tpHardware.Controls.Add(Me.Label16)
        Me.tpHardware.Controls.Add(Me.txtMouPresent)
        Me.tpHardware.Location = New System.Drawing.Point(4, 22)
        Me.tpHardware.Name = "tpHardware"
        Me.tpHardware.Size = New System.Drawing.Size(499, 221)
        Me.tpHardware.TabIndex = 4
        Me.tpHardware.Text = "Hardware"
        '
        'Label49
        '
        Me.Label49.BackColor = System.Drawing.Color.Transparent
        Me.Label49.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label49.Location = New System.Drawing.Point(204, 136)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(144, 17)
        Me.Label49.TabIndex = 43
        Me.Label49.Text = "KeyBoard"
        '
        'txtKeyboard
        '
        Me.txtKeyboard.BackColor = System.Drawing.SystemColors.Menu
        Me.txtKeyboard.Location = New System.Drawing.Point(204, 152)
        Me.txtKeyboard.Multiline = True
        Me.txtKeyboard.Name = "txtKeyboard"
        Me.txtKeyboard.ReadOnly = True
        Me.txtKeyboard.Size = New System.Drawing.Size(264, 20)
        Me.txtKeyboard.TabIndex = 42
        '
        'Label48
        '
        Me.Label48.BackColor = System.Drawing.Color.Transparent
        Me.Label48.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label48.Location = New System.Drawing.Point(204, 176)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(144, 17)
        Me.Label48.TabIndex = 41
        Me.Label48.Text = "Video Card Name"
        '
        'txtVideoCard
        '
        Me.txtVideoCard.BackColor = System.Drawing.SystemColors.Menu
        Me.txtVideoCard.Location = New System.Drawing.Point(204, 192)
        Me.txtVideoCard.Name = "txtVideoCard"
        Me.txtVideoCard.ReadOnly = True
        Me.txtVideoCard.Size = New System.Drawing.Size(264, 20)
        Me.txtVideoCard.TabIndex = 40
        '
        'lblSoundCard
        '
        Me.lblSoundCard.BackColor = System.Drawing.Color.Transparent
        Me.lblSoundCard.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSoundCard.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.lblSoundCard.Location = New System.Drawing.Point(30, 176)
        Me.lblSoundCard.Name = "lblSoundCard"
        Me.lblSoundCard.Size = New System.Drawing.Size(160, 17)
        Me.lblSoundCard.TabIndex = 39
        Me.lblSoundCard.Text = "Souncard Installed"
        '
        'txtSoundCard
        '
        Me.txtSoundCard.BackColor = System.Drawing.SystemColors.Menu
        Me.txtSoundCard.Location = New System.Drawing.Point(30, 192)
        Me.txtSoundCard.Name = "txtSoundCard"
        Me.txtSoundCard.ReadOnly = True
        Me.txtSoundCard.Size = New System.Drawing.Size(144, 20)
        Me.txtSoundCard.TabIndex = 38
        '
        'txtDefPrinter
        '
        Me.txtDefPrinter.BackColor = System.Drawing.SystemColors.Menu
        Me.txtDefPrinter.Location = New System.Drawing.Point(204, 112)
        Me.txtDefPrinter.Name = "txtDefPrinter"
        Me.txtDefPrinter.ReadOnly = True
        Me.txtDefPrinter.Size = New System.Drawing.Size(264, 20)
        Me.txtDefPrinter.TabIndex = 37
        '
        'Label33
        '
        Me.Label33.BackColor = System.Drawing.Color.Transparent
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label33.Location = New System.Drawing.Point(204, 96)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(112, 16)
        Me.Label33.TabIndex = 36
        Me.Label33.Text = "Default Printer"
        '
        'Label32
        '
        Me.Label32.BackColor = System.Drawing.Color.Transparent
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label32.Location = New System.Drawing.Point(204, 48)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(112, 18)
        Me.Label32.TabIndex = 35
        Me.Label32.Text = "Printers Installed"
        '
        'lstPrinters
        '
        Me.lstPrinters.Location = New System.Drawing.Point(204, 64)
        Me.lstPrinters.Name = "lstPrinters"
        Me.lstPrinters.Size = New System.Drawing.Size(264, 30)
        Me.lstPrinters.TabIndex = 34
        '
        'txtMonRes
        '
        Me.txtMonRes.BackColor = System.Drawing.SystemColors.Menu
        Me.txtMonRes.Location = New System.Drawing.Point(332, 24)
        Me.txtMonRes.Name = "txtMonRes"
        Me.txtMonRes.ReadOnly = True
        Me.txtMonRes.Size = New System.Drawing.Size(136, 20)
        Me.txtMonRes.TabIndex = 32
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label13.Location = New System.Drawing.Point(204, 8)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(112, 18)
        Me.Label13.TabIndex = 31
        Me.Label13.Text = "Monitors Installed"
        '
        'txtMonsInst
        '
        Me.txtMonsInst.BackColor = System.Drawing.SystemColors.Menu
        Me.txtMonsInst.Location = New System.Drawing.Point(204, 24)
        Me.txtMonsInst.Name = "txtMonsInst"
        Me.txtMonsInst.ReadOnly = True
        Me.txtMonsInst.Size = New System.Drawing.Size(104, 20)
        Me.txtMonsInst.TabIndex = 30
        '
        'Label35
        '
        Me.Label35.BackColor = System.Drawing.Color.Transparent
        Me.Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label35.Location = New System.Drawing.Point(332, 8)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(120, 18)
        Me.Label35.TabIndex = 33
        Me.Label35.Text = "Monitor Resolution"
        '
        'Label24
        '
        Me.Label24.BackColor = System.Drawing.Color.Transparent
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label24.Location = New System.Drawing.Point(30, 136)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(152, 17)
        Me.Label24.TabIndex = 27
        Me.Label24.Text = "Mouse Buttons Swapped"
        '
        'txtMouButSwap
        '
        Me.txtMouButSwap.BackColor = System.Drawing.SystemColors.Menu
        Me.txtMouButSwap.Location = New System.Drawing.Point(30, 152)
        Me.txtMouButSwap.Name = "txtMouButSwap"
        Me.txtMouButSwap.ReadOnly = True
        Me.txtMouButSwap.Size = New System.Drawing.Size(144, 20)
        Me.txtMouButSwap.TabIndex = 26
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label14.Location = New System.Drawing.Point(30, 96)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(152, 17)
        Me.Label14.TabIndex = 25
        Me.Label14.Text = "Mouse Wheel Detected"
        '
        'txtWheelDetected
        '
        Me.txtWheelDetected.BackColor = System.Drawing.SystemColors.Menu
        Me.txtWheelDetected.Location = New System.Drawing.Point(30, 112)
        Me.txtWheelDetected.Name = "txtWheelDetected"
        Me.txtWheelDetected.ReadOnly = True
        Me.txtWheelDetected.Size = New System.Drawing.Size(144, 20)
        Me.txtWheelDetected.TabIndex = 24
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label15.Location = New System.Drawing.Point(30, 48)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(152, 17)
        Me.Label15.TabIndex = 23
        Me.Label15.Text = "Mouse Buttons"
        '
        'txtMouButtons
        '
        Me.txtMouButtons.BackColor = System.Drawing.SystemColors.Menu
        Me.txtMouButtons.Location = New System.Drawing.Point(30, 64)
        Me.txtMouButtons.Name = "txtMouButtons"
        Me.txtMouButtons.ReadOnly = True
        Me.txtMouButtons.Size = New System.Drawing.Size(144, 20)
        Me.txtMouButtons.TabIndex = 22
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label16.Location = New System.Drawing.Point(30, 8)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(152, 17)
        Me.Label16.TabIndex = 21
        Me.Label16.Text = "Mouse Present"
        '
        'txtMouPresent
        '
        Me.txtMouPresent.BackColor = System.Drawing.SystemColors.Menu
        Me.txtMouPresent.Location = New System.Drawing.Point(30, 24)
        Me.txtMouPresent.Name = "txtMouPresent"
        Me.txtMouPresent.ReadOnly = True
        Me.txtMouPresent.Size = New System.Drawing.Size(144, 20)
        Me.txtMouPresent.TabIndex = 20
        '
        'tpMemory
        '
        Me.tpMemory.BackgroundImage = CType(resources.GetObject("tpMemory.BackgroundImage"), System.Drawing.Image)
        Me.tpMemory.Controls.Add(Me.Label44)
        Me.tpMemory.Controls.Add(Me.txtTotPageFile)
        Me.tpMemory.Controls.Add(Me.Label38)
        Me.tpMemory.Controls.Add(Me.txtTotVirtMem)
        Me.tpMemory.Controls.Add(Me.Label39)
        Me.tpMemory.Controls.Add(Me.txtAvVirtMem)
        Me.tpMemory.Controls.Add(Me.Label40)
        Me.tpMemory.Controls.Add(Me.txtAvPageFile)
        Me.tpMemory.Controls.Add(Me.Label41)
        Me.tpMemory.Controls.Add(Me.txtAvPhys)
        Me.tpMemory.Controls.Add(Me.Label42)
        Me.tpMemory.Controls.Add(Me.txtMemLoad)
        Me.tpMemory.Controls.Add(Me.Label43)
        Me.tpMemory.Controls.Add(Me.txtSysRam)
        Me.tpMemory.Location = New System.Drawing.Point(4, 22)
        Me.tpMemory.Name = "tpMemory"
        Me.tpMemory.Size = New System.Drawing.Size(499, 221)
        Me.tpMemory.TabIndex = 8
        Me.tpMemory.Text = "Memory"
        '
        'Label44
        '
        Me.Label44.BackColor = System.Drawing.Color.Transparent
        Me.Label44.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label44.Location = New System.Drawing.Point(330, 64)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(112, 17)
        Me.Label44.TabIndex = 55
        Me.Label44.Text = "Total PageFile"
        '
        'txtTotPageFile
        '
        Me.txtTotPageFile.BackColor = System.Drawing.SystemColors.Menu
        Me.txtTotPageFile.Location = New System.Drawing.Point(330, 80)
        Me.txtTotPageFile.Name = "txtTotPageFile"
        Me.txtTotPageFile.ReadOnly = True
        Me.txtTotPageFile.Size = New System.Drawing.Size(151, 20)
        Me.txtTotPageFile.TabIndex = 54
        '
        'Label38
        '
        Me.Label38.BackColor = System.Drawing.Color.Transparent
        Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label38.Location = New System.Drawing.Point(168, 16)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(112, 17)
        Me.Label38.TabIndex = 53
        Me.Label38.Text = "Total Virtual Mem."
        '
        'txtTotVirtMem
        '
        Me.txtTotVirtMem.BackColor = System.Drawing.SystemColors.Menu
        Me.txtTotVirtMem.Location = New System.Drawing.Point(168, 32)
        Me.txtTotVirtMem.Name = "txtTotVirtMem"
        Me.txtTotVirtMem.ReadOnly = True
        Me.txtTotVirtMem.Size = New System.Drawing.Size(136, 20)
        Me.txtTotVirtMem.TabIndex = 52
        '
        'Label39
        '
        Me.Label39.BackColor = System.Drawing.Color.Transparent
        Me.Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label39.Location = New System.Drawing.Point(331, 16)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(136, 17)
        Me.Label39.TabIndex = 51
        Me.Label39.Text = "Available Virtual Mem"
        '
        'txtAvVirtMem
        '
        Me.txtAvVirtMem.BackColor = System.Drawing.SystemColors.Menu
        Me.txtAvVirtMem.Location = New System.Drawing.Point(331, 32)
        Me.txtAvVirtMem.Name = "txtAvVirtMem"
        Me.txtAvVirtMem.ReadOnly = True
        Me.txtAvVirtMem.Size = New System.Drawing.Size(150, 20)
        Me.txtAvVirtMem.TabIndex = 50
        '
        'Label40
        '
        Me.Label40.BackColor = System.Drawing.Color.Transparent
        Me.Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label40.Location = New System.Drawing.Point(167, 64)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(120, 17)
        Me.Label40.TabIndex = 49
        Me.Label40.Text = "Available Page File"
        '
        'txtAvPageFile
        '
        Me.txtAvPageFile.BackColor = System.Drawing.SystemColors.Menu
        Me.txtAvPageFile.Location = New System.Drawing.Point(167, 80)
        Me.txtAvPageFile.Name = "txtAvPageFile"
        Me.txtAvPageFile.ReadOnly = True
        Me.txtAvPageFile.Size = New System.Drawing.Size(136, 20)
        Me.txtAvPageFile.TabIndex = 48
        '
        'Label41
        '
        Me.Label41.BackColor = System.Drawing.Color.Transparent
        Me.Label41.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label41.Location = New System.Drawing.Point(14, 64)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(112, 17)
        Me.Label41.TabIndex = 47
        Me.Label41.Text = "Available Physical Memory"
        '
        'txtAvPhys
        '
        Me.txtAvPhys.BackColor = System.Drawing.SystemColors.Menu
        Me.txtAvPhys.Location = New System.Drawing.Point(14, 80)
        Me.txtAvPhys.Name = "txtAvPhys"
        Me.txtAvPhys.ReadOnly = True
        Me.txtAvPhys.Size = New System.Drawing.Size(127, 20)
        Me.txtAvPhys.TabIndex = 46
        '
        'Label42
        '
        Me.Label42.BackColor = System.Drawing.Color.Transparent
        Me.Label42.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label42.Location = New System.Drawing.Point(14, 112)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(112, 17)
        Me.Label42.TabIndex = 45
        Me.Label42.Text = "Memory Load"
        '
        'txtMemLoad
        '
        Me.txtMemLoad.BackColor = System.Drawing.SystemColors.Menu
        Me.txtMemLoad.Location = New System.Drawing.Point(14, 128)
        Me.txtMemLoad.Name = "txtMemLoad"
        Me.txtMemLoad.ReadOnly = True
        Me.txtMemLoad.Size = New System.Drawing.Size(127, 20)
        Me.txtMemLoad.TabIndex = 44
        '
        'Label43
        '
        Me.Label43.BackColor = System.Drawing.Color.Transparent
        Me.Label43.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label43.Location = New System.Drawing.Point(14, 16)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(112, 17)
        Me.Label43.TabIndex = 43
        Me.Label43.Text = "System Ram"
        '
        'txtSysRam
        '
        Me.txtSysRam.BackColor = System.Drawing.SystemColors.Menu
        Me.txtSysRam.Location = New System.Drawing.Point(14, 32)
        Me.txtSysRam.Name = "txtSysRam"
        Me.txtSysRam.ReadOnly = True
        Me.txtSysRam.Size = New System.Drawing.Size(127, 20)
        Me.txtSysRam.TabIndex = 42
        '
        'tpNetworkInfo
        '
        Me.tpNetworkInfo.BackgroundImage = CType(resources.GetObject("tpNetworkInfo.BackgroundImage"), System.Drawing.Image)
        Me.tpNetworkInfo.Controls.Add(Me.Label12)
        Me.tpNetworkInfo.Controls.Add(Me.txtMacAddress)
        Me.tpNetworkInfo.Controls.Add(Me.Label11)
        Me.tpNetworkInfo.Controls.Add(Me.lstAdapters)
        Me.tpNetworkInfo.Controls.Add(Me.Label23)
        Me.tpNetworkInfo.Controls.Add(Me.txtIntIPAddress)
        Me.tpNetworkInfo.Controls.Add(Me.Label22)
        Me.tpNetworkInfo.Controls.Add(Me.txtHostName)
        Me.tpNetworkInfo.Controls.Add(Me.Label8)
        Me.tpNetworkInfo.Controls.Add(Me.txtDomainName)
        Me.tpNetworkInfo.Controls.Add(Me.Label4)
        Me.tpNetworkInfo.Controls.Add(Me.txtIsConnected)
        Me.tpNetworkInfo.Controls.Add(Me.txtSecured)
        Me.tpNetworkInfo.Controls.Add(Me.Label7)
        Me.tpNetworkInfo.Location = New System.Drawing.Point(4, 22)
        Me.tpNetworkInfo.Name = "tpNetworkInfo"
        Me.tpNetworkInfo.Size = New System.Drawing.Size(499, 221)
        Me.tpNetworkInfo.TabIndex = 1
        Me.tpNetworkInfo.Text = "Network Info"
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label12.Location = New System.Drawing.Point(196, 88)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(136, 17)
        Me.Label12.TabIndex = 33
        Me.Label12.Text = "Mac Address"
        '
        'txtMacAddress
        '
        Me.txtMacAddress.BackColor = System.Drawing.SystemColors.Menu
        Me.txtMacAddress.Location = New System.Drawing.Point(196, 104)
        Me.txtMacAddress.Name = "txtMacAddress"
        Me.txtMacAddress.ReadOnly = True
        Me.txtMacAddress.Size = New System.Drawing.Size(280, 20)
        Me.txtMacAddress.TabIndex = 32
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label11.Location = New System.Drawing.Point(196, 8)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(136, 17)
        Me.Label11.TabIndex = 31
        Me.Label11.Text = "Network Adapters"
        '
        'lstAdapters
        '
        Me.lstAdapters.Location = New System.Drawing.Point(196, 24)
        Me.lstAdapters.Name = "lstAdapters"
        Me.lstAdapters.Size = New System.Drawing.Size(280, 56)
        Me.lstAdapters.TabIndex = 30
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.Color.Transparent
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label23.Location = New System.Drawing.Point(196, 128)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(156, 17)
        Me.Label23.TabIndex = 29
        Me.Label23.Text = "Internal Ip Address"
        '
        'txtIntIPAddress
        '
        Me.txtIntIPAddress.BackColor = System.Drawing.SystemColors.Menu
        Me.txtIntIPAddress.Location = New System.Drawing.Point(196, 144)
        Me.txtIntIPAddress.Name = "txtIntIPAddress"
        Me.txtIntIPAddress.ReadOnly = True
        Me.txtIntIPAddress.Size = New System.Drawing.Size(280, 20)
        Me.txtIntIPAddress.TabIndex = 28
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.Color.Transparent
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label22.Location = New System.Drawing.Point(16, 128)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(148, 17)
        Me.Label22.TabIndex = 27
        Me.Label22.Text = "Hostname"
        '
        'txtHostName
        '
        Me.txtHostName.BackColor = System.Drawing.SystemColors.Menu
        Me.txtHostName.Location = New System.Drawing.Point(16, 144)
        Me.txtHostName.Name = "txtHostName"
        Me.txtHostName.ReadOnly = True
        Me.txtHostName.Size = New System.Drawing.Size(156, 20)
        Me.txtHostName.TabIndex = 26
        '
        'tpMisc
        '
        Me.tpMisc.BackgroundImage = CType(resources.GetObject("tpMisc.BackgroundImage"), System.Drawing.Image)
        Me.tpMisc.Controls.Add(Me.Label47)
        Me.tpMisc.Controls.Add(Me.TxtFontSample)
        Me.tpMisc.Controls.Add(Me.lstFonts)
        Me.tpMisc.Controls.Add(Me.Label20)
        Me.tpMisc.Controls.Add(Me.Label5)
        Me.tpMisc.Controls.Add(Me.txtMnuFontHeight)
        Me.tpMisc.Controls.Add(Me.Label6)
        Me.tpMisc.Controls.Add(Me.txtMnuFontSize)
        Me.tpMisc.Controls.Add(Me.Label34)
        Me.tpMisc.Controls.Add(Me.txtMnuFontName)
        Me.tpMisc.Controls.Add(Me.Label19)
        Me.tpMisc.Controls.Add(Me.txtPens)
        Me.tpMisc.Controls.Add(Me.Label17)
        Me.tpMisc.Controls.Add(Me.txtLang)
        Me.tpMisc.Controls.Add(Me.Label3)
        Me.tpMisc.Controls.Add(Me.txtDblCharacter)
        Me.tpMisc.Location = New System.Drawing.Point(4, 22)
        Me.tpMisc.Name = "tpMisc"
        Me.tpMisc.Size = New System.Drawing.Size(499, 221)
        Me.tpMisc.TabIndex = 5
        Me.tpMisc.Text = "Misc."
        '
        'Label47
        '
        Me.Label47.BackColor = System.Drawing.Color.Transparent
        Me.Label47.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label47.Location = New System.Drawing.Point(417, 56)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(64, 17)
        Me.Label47.TabIndex = 39
        Me.Label47.Text = "Font Test"
        '
        'TxtFontSample
        '
        Me.TxtFontSample.BackColor = System.Drawing.SystemColors.Window
        Me.TxtFontSample.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtFontSample.Location = New System.Drawing.Point(417, 72)
        Me.TxtFontSample.Multiline = True
        Me.TxtFontSample.Name = "TxtFontSample"
        Me.TxtFontSample.ReadOnly = True
        Me.TxtFontSample.Size = New System.Drawing.Size(72, 69)
        Me.TxtFontSample.TabIndex = 38
        Me.TxtFontSample.Text = "Sample"
        '
        'lstFonts
        '
        Me.lstFonts.HorizontalScrollbar = True
        Me.lstFonts.Location = New System.Drawing.Point(177, 72)
        Me.lstFonts.Name = "lstFonts"
        Me.lstFonts.Size = New System.Drawing.Size(240, 69)
        Me.lstFonts.TabIndex = 37
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.Color.Transparent
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label20.Location = New System.Drawing.Point(177, 56)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(224, 17)
        Me.Label20.TabIndex = 36
        Me.Label20.Text = "Installed System Fonts     "
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label5.Location = New System.Drawing.Point(13, 104)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(154, 17)
        Me.Label5.TabIndex = 35
        Me.Label5.Text = "Menu Font Height"
        '
        'txtMnuFontHeight
        '
        Me.txtMnuFontHeight.BackColor = System.Drawing.SystemColors.Menu
        Me.txtMnuFontHeight.Location = New System.Drawing.Point(13, 120)
        Me.txtMnuFontHeight.Name = "txtMnuFontHeight"
        Me.txtMnuFontHeight.ReadOnly = True
        Me.txtMnuFontHeight.Size = New System.Drawing.Size(154, 20)
        Me.txtMnuFontHeight.TabIndex = 34
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label6.Location = New System.Drawing.Point(13, 56)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(154, 17)
        Me.Label6.TabIndex = 33
        Me.Label6.Text = "Menu Font Size"
        '
        'txtMnuFontSize
        '
        Me.txtMnuFontSize.BackColor = System.Drawing.SystemColors.Menu
        Me.txtMnuFontSize.Location = New System.Drawing.Point(13, 72)
        Me.txtMnuFontSize.Name = "txtMnuFontSize"
        Me.txtMnuFontSize.ReadOnly = True
        Me.txtMnuFontSize.Size = New System.Drawing.Size(154, 20)
        Me.txtMnuFontSize.TabIndex = 32
        '
        'Label34
        '
        Me.Label34.BackColor = System.Drawing.Color.Transparent
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label34.Location = New System.Drawing.Point(13, 16)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(154, 17)
        Me.Label34.TabIndex = 31
        Me.Label34.Text = "Menu Font Name"
        '
        'txtMnuFontName
        '
        Me.txtMnuFontName.BackColor = System.Drawing.SystemColors.Menu
        Me.txtMnuFontName.Location = New System.Drawing.Point(13, 32)
        Me.txtMnuFontName.Name = "txtMnuFontName"
        Me.txtMnuFontName.ReadOnly = True
        Me.txtMnuFontName.Size = New System.Drawing.Size(154, 20)
        Me.txtMnuFontName.TabIndex = 30
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label19.Location = New System.Drawing.Point(241, 152)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(160, 18)
        Me.Label19.TabIndex = 25
        Me.Label19.Text = "Pen Computing extensions installed"
        '
        'txtPens
        '
        Me.txtPens.BackColor = System.Drawing.SystemColors.Menu
        Me.txtPens.Location = New System.Drawing.Point(241, 168)
        Me.txtPens.Name = "txtPens"
        Me.txtPens.ReadOnly = True
        Me.txtPens.Size = New System.Drawing.Size(168, 20)
        Me.txtPens.TabIndex = 24
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label17.Location = New System.Drawing.Point(177, 16)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(248, 16)
        Me.Label17.TabIndex = 23
        Me.Label17.Text = "Hebrew and Arabic languages supported"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'txtLang
        '
        Me.txtLang.BackColor = System.Drawing.SystemColors.Menu
        Me.txtLang.Location = New System.Drawing.Point(177, 32)
        Me.txtLang.Name = "txtLang"
        Me.txtLang.ReadOnly = True
        Me.txtLang.Size = New System.Drawing.Size(240, 20)
        Me.txtLang.TabIndex = 22
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.SeaShell
        Me.Label10.Location = New System.Drawing.Point(5, 8)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(503, 40)
        Me.Label10.TabIndex = 29
        Me.Label10.Text = "System Information Center"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tmrColorChange
        '
        Me.tmrColorChange.Interval = 350
        '
        'Form1
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(512, 302)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.TabControl1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximumSize = New System.Drawing.Size(528, 340)
        Me.Name = "Form1"
        Me.Text = "Bull Security"
        Me.TabControl1.ResumeLayout(False)
        Me.tpSysInfo.ResumeLayout(False)
        Me.tpSysInfo.PerformLayout()
        Me.tpDriveInfo.ResumeLayout(False)
        Me.tpHardware.ResumeLayout(False)
        Me.tpHardware.PerformLayout()
        Me.tpMemory.ResumeLayout(False)
        Me.tpMemory.PerformLayout()
        Me.tpNetworkInfo.ResumeLayout(False)
        Me.tpNetworkInfo.PerformLayout()
        Me.tpMisc.ResumeLayout(False)
        Me.tpMisc.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

#End Region
End Class
