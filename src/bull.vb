Imports System.IO
Imports MySql.Data.MySqlClient
Imports MySql.Data
Imports System.Management
Imports System.Security.Cryptography
Imports System.Security
Imports System.Security.AccessControl
Imports Microsoft.Win32

Partial Public Class Form2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Plan arithmetic state set by Button13: sday is today's day of the month, tdy the plan length
    ''' in days, td their sum and tday that sum minus the current day, so tday equals tdy (day 15
    ''' with a 365-day plan gives td 380 and tday 365).
    ''' </summary>
    Dim tdy As Integer
    Dim td As Integer
    Dim sday As Integer
    Dim tday As Integer

    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    ''' <summary>
    ''' These labels and text boxes hold the registration values that Button13 fills in and then
    ''' sends as query parameters, so their Text is the data written to the member row.
    ''' </summary>
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox11 As System.Windows.Forms.TextBox
    Friend WithEvents Label267 As System.Windows.Forms.Label
    Friend WithEvents Label266 As System.Windows.Forms.Label
    Friend WithEvents Label265 As System.Windows.Forms.Label
    Friend WithEvents Label264 As System.Windows.Forms.Label
    Friend WithEvents Label263 As System.Windows.Forms.Label
    Friend WithEvents Label252 As System.Windows.Forms.Label
    Friend WithEvents Label268 As System.Windows.Forms.Label
    Friend WithEvents Label270 As System.Windows.Forms.Label
    Friend WithEvents Label279 As System.Windows.Forms.Label


    Private Sub GroupBox7_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles GroupBox7.MouseHover
        ' Transparent lets the form's background show through the group box while the pointer
        ' rests on it.
        GroupBox7.BackColor = System.Drawing.Color.Transparent

    End Sub

    Private Sub GroupBox6_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles GroupBox6.MouseHover
        GroupBox6.BackColor = System.Drawing.Color.Transparent
    End Sub

    Private Sub GroupBox3_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles GroupBox3.MouseHover
        GroupBox3.BackColor = System.Drawing.Color.Transparent

    End Sub

    Private Sub GroupBox4_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles GroupBox4.MouseHover
        GroupBox4.BackColor = System.Drawing.Color.Transparent
    End Sub

    Private Sub GroupBox5_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles GroupBox5.MouseHover
        GroupBox5.BackColor = System.Drawing.Color.Transparent
    End Sub


    Private Sub Button2_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button2.MouseHover
        Button2.BackColor = System.Drawing.Color.Transparent
    End Sub

    Private Sub Button3_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button3.MouseHover
        Button3.BackColor = System.Drawing.Color.Transparent
    End Sub


    Private Sub Button5_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        ' Shows the default instance of Form1 on top of this one.
        Form1.Show()
    End Sub


    ''' <summary>
    ''' Returns the hardware address of the first interface GetAllNetworkInterfaces lists, as hex
    ''' digits with no separators; it throws IndexOutOfRangeException if the machine reports no
    ''' interfaces.
    ''' </summary>
    Public Function getMacAddresss() As Object
        Dim nics As System.Net.NetworkInformation.NetworkInterface() = System.Net.NetworkInformation.NetworkInterface.GetAllNetworkInterfaces()


        Return nics(0).GetPhysicalAddress().ToString()

    End Function
    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
        ' The MAC shown here is later both the WHERE key of the UPDATE and the query value sent to
        ' the registration page, so it must be filled before either step.
        Label252.Text = GetMACAddress()
        Dim ex = TextBox7.Text
        Dim acc As String
        Dim rr As New Random()
        Dim rr1 As New Random()
        Dim rr2 As New Random()
        Dim rr3 As New Random()

        Dim rr4 As New Random()
        Dim rr5 As New Random()

        Dim day As String
        Dim plan_name1 As String
        Dim plan_name2 As String
        Dim plan_name3 As String
        Dim Plan_day As String
        ' Turns the key typed in TextBox7 into a plan length in days: two keys give 30, two give
        ' 365, two give 730, two give 1825, and any other text falls back to 30. Three keys also
        ' set plan_name variables that this method does not read again.
        Select Case ex
            Case "*****"
                Plan_day = "30"
            Case "30abf"
                Plan_day = "30"
            Case "3cepi"

                Plan_day = "365"

            Case "Fdg3e"
                Plan_day = "730"
            Case "Mvzie"
                Plan_day = "1825"
            Case "Fghi7"
                plan_name1 = "Fghi7"
                Plan_day = "365"
            Case "zACD1"
                plan_name2 = "zACD1"
                Plan_day = "730"
            Case "Pdf14"
                plan_name3 = "Pdf14"
                Plan_day = "1825"

            Case Else
                Plan_day = "30"
        End Select
        sday = Date.Now.Day
        ' Plan_day is always one of the numeric strings above, so the implicit string-to-Integer
        ' conversion succeeds here and in AddDays below.
        tdy = Plan_day
        TextBox11.Text = tdy
        td = sday + tdy
        tday = td - Date.Now.Day


        ' Each assignment replaces the previous one, so only rr5's draw reaches Label263: a number
        ' from 1 to 90289, since Next excludes its upper bound.
        acc = rr.Next(5, 11)
        acc = rr1.Next(1, 100)
        acc = rr2.Next(1, 1100)
        acc = rr3.Next(1, 22300)
        acc = rr4.Next(1, 110330)
        acc = rr5.Next(1, 90290)
        Label263.Text = acc
        Dim dt As Date
        dt = DateTime.Now
        Label264.Text = dt
        Label265.Text = "no_sale"
        ' altdt is always two months from now, independent of the plan, while e_date below is now
        ' plus the plan's days ("730" gives a date 730 days ahead).
        Label279.Text = (Format(Date.Now.AddMonths(2), "MM/dd/yyyy"))
        day = Format(Date.Now.AddDays(Plan_day), "MM/dd/yyyy")

        Label266.Text = day
        Label270.Text = System.Net.Dns.GetHostName().ToString()
        ' The IP stored is the first address DNS returns for this machine's own host name.
        Label268.Text = System.Net.Dns.GetHostByName(Label270.Text).AddressList(0).ToString()

        ' The connection must be open before ExecuteNonQuery; it is opened outside the Try, so a
        ' failure to connect is not caught here.
        myconn.Open()
        Dim cmd As New MySqlCommand
        Dim str As String

        Try

            ' The update only touches the member row whose mac matches Label252, so no row changes
            ' unless a row with this machine's MAC already exists.
            str = "UPDATE `member` SET `firstname`=@firstname,`lastname`=@lastname, `email`=@email, `phone`=@phone ,`version`=@version, `ip`=@ip, `p_name`=@p_name, `plan_day`=@plan_day , `s_date`=@s_date, `e_date`=@e_date,  `acc`=@acc, `opption`=@opption , `se_key`=@se_key, `comp_id`=@comp_id,`altdt`=@altdt  WHERE mac=@mac"
            cmd.Connection = myconn
            cmd.CommandText = str
            cmd.Parameters.AddWithValue("@firstname", TextBox2.Text)
            cmd.Parameters.AddWithValue("@lastname", TextBox9.Text)
            cmd.Parameters.AddWithValue("@email", TextBox3.Text)
            cmd.Parameters.AddWithValue("@phone", TextBox4.Text)
            cmd.Parameters.AddWithValue("@version", ComboBox1.Text)
            cmd.Parameters.AddWithValue("@ip", Label268.Text)
            cmd.Parameters.AddWithValue("@p_name", TextBox10.Text)
            cmd.Parameters.AddWithValue("@plan_day", TextBox11.Text)
            cmd.Parameters.AddWithValue("@s_date", Label264.Text)
            cmd.Parameters.AddWithValue("@e_date", Label266.Text)
            cmd.Parameters.AddWithValue("@acc", Label263.Text)
            cmd.Parameters.AddWithValue("@opption", Label265.Text)
            cmd.Parameters.AddWithValue("@se_key", TextBox7.Text)
            cmd.Parameters.AddWithValue("@comp_id", Label267.Text)
            cmd.Parameters.AddWithValue("@altdt", Label279.Text)
            cmd.Parameters.AddWithValue("@mac", Label252.Text)
            cmd.Parameters.AddWithValue("@id", Label28.Text)
            ' Any exception from the update is caught and discarded, so the registration page
            ' below opens whether or not the row was written.
            cmd.ExecuteNonQuery()
        Catch ex2 As Exception

        End Try
        ' Opens the registration page in the default browser with the MAC appended as the mac
        ' query value.
        System.Diagnostics.Process.Start("http://vendor-site.example/register.php?mac=" & Label252.Text & "")
    End Sub


    ''' <summary>
    ''' ComboBox1 needs no handling on change because Button13 reads its Text directly as the
    ''' version.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged


    End Sub

    Private Sub Button6_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        ' Process.Start with a web address hands it to the shell, which opens it in the default
        ' browser.
        System.Diagnostics.Process.Start("http://www.vendor-site.example/upgrade_cleaner.php")
    End Sub

    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        System.Diagnostics.Process.Start("http://www.vendor-site.example/info_cleaner.php")

    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        ' Button7, Button8, Button9 and Button12 all open the same information page.
        System.Diagnostics.Process.Start("http://www.vendor-site.example/info_cleaner.php")


    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        System.Diagnostics.Process.Start("http://www.vendor-site.example/info_cleaner.php")


    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        System.Diagnostics.Process.Start("http://www.vendor-site.example/info_cleaner.php")


    End Sub


    ''' <summary>
    ''' Has no Handles clause, so it runs only if wired elsewhere.
    ''' </summary>
    Private Sub Label263_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub


    Private Sub Label252_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        ' Each button's Enabled comes from checkRegistry, called once with False and once with
        ' True; the timer is started before readSP and loadGrid run.
        btnDisable.Enabled = checkRegistry(False)
        btnRestore.Enabled = checkRegistry(True)
        Timer1.Enabled = True
        readSP()
        loadGrid()
    End Sub

    ''' <summary>
    ''' A TabControl whose BackColor can be set and read back like any other control.
    ''' </summary>
    Public Class MyTabControl
        Inherits TabControl

        Private _BackColor As Color


        ''' <summary>
        ''' The setter only stores the value in _BackColor and never passes it to the base
        ''' TabControl, so Get returns the last value set, or Color.Empty before any set.
        ''' </summary>
        Public Overrides Property BackColor() As Color
            Get
                Return _BackColor
            End Get
            Set(
              ByVal value As Color)
                _BackColor = value

            End Set
        End Property
    End Class
    ''' <summary>
    ''' Pairs a startup program's path with a flag saying whether it is active.
    ''' </summary>
    Structure StartupPrograms
        Dim path As String
        Dim active As Boolean
    End Structure
End Class

Partial Public Class form3
    ''' <summary>
    ''' The count is read from Form2's default instance once, when form3 is constructed, so later
    ''' changes to NumericUpDown1 do not affect an existing form3.
    ''' </summary>
    Dim secondsLeft As Integer = Convert.ToInt32(Form2.NumericUpDown1.Value)

    Private Sub Form3_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Label1.Text = secondsLeft

    End Sub

    ''' <summary>
    ''' Counts down one per tick and closes on the first tick that finds zero: starting from 3 the
    ''' label shows 2, 1, 0 and the fourth tick closes the form.
    ''' </summary>
    Private Sub Timer1_Tick(sender As System.Object, e As System.EventArgs) Handles Timer1.Tick

        If secondsLeft > 0 Then
            secondsLeft = secondsLeft - 1
            Label1.Text = secondsLeft

        Else
            Me.Close()
        End If


    End Sub
End Class
