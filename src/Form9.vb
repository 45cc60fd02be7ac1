' On load, the form reads this machine's network address and finds the member row for it. It then
' uses that member's comp_id and opption values to fetch company contact details and an info text.
' Label3 and Label4 carry those keys between queries, so the member query must run first. Two
' buttons open web pages.
Imports MySql.Data.MySqlClient

Imports System.Net.NetworkInformation

Public Class Form9

    ''' <summary>
    ''' One connection serves all three adapters, and Fill opens and closes it when it is closed.
    ''' </summary>
    Dim myconn As New MySqlConnection("server=db.example; port=3306;User Id=<db_user>;Password=<db_password>;Database=app_db;")


    Private Sub Button6_Click(sender As System.Object, e As System.EventArgs) Handles Button6.Click
        Process.Start("http://www.vendor.example/info_cleaner.php")
    End Sub
    Function getMacAddress()
        Dim nics() As NetworkInterface = NetworkInterface.GetAllNetworkInterfaces

        ' Only the first interface is used, and its address comes out as hex digits with no
        ' separators; an empty interface list makes this index throw.
        Return nics(0).GetPhysicalAddress().ToString

    End Function
    Private Sub Form9_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Label2.Text = getMacAddress()
        Dim da As New MySqlDataAdapter("select * from member where  mac=@mac and p_name='Bull_Security'", myconn)
        da.SelectCommand.Parameters.AddWithValue("@mac", Label2.Text)

        Dim dt As New DataTable
        da.Fill(dt)

        ' With no matching row, Label3 and Label4 keep their earlier text, and the next two
        ' queries still use that text as keys.
        If dt.Rows.Count > 0 Then
            Label3.Text = dt.Rows(0).Item("comp_id")
            Label4.Text = dt.Rows(0).Item("opption")


        Else
        End If

        'the system info in database...==============================================================
        Dim da1 As New MySqlDataAdapter("SELECT * FROM `company` WHERE `id`=@id", myconn)
        da1.SelectCommand.Parameters.AddWithValue("@id", Label3.Text)

        Dim bt As New DataTable
        da1.Fill(bt)

        If bt.Rows.Count > 0 Then
            Label27.Text = bt.Rows(0).Item("name")
            Label29.Text = bt.Rows(0).Item("phone")
            Label21.Text = bt.Rows(0).Item("email")
            Label15.Text = bt.Rows(0).Item("website")


        Else
            ' Only name and phone are cleared here, so the email and website labels keep their
            ' earlier text.
            Label27.Text = ""
            Label29.Text = ""
        End If


        'the system info in database...==============================================================
        Dim da11 As New MySqlDataAdapter("SELECT * FROM `info` WHERE `value_op`=@value_op", myconn)
        da11.SelectCommand.Parameters.AddWithValue("@value_op", Label4.Text)

        Dim bt1 As New DataTable
        da11.Fill(bt1)

        If bt1.Rows.Count > 0 Then
            Label1.Text = bt1.Rows(0).Item("e_in")


        Else

        End If
    End Sub

    Private Sub Form9_Shown(sender As Object, e As System.EventArgs) Handles Me.Shown
        Me.BringToFront()
        Me.Activate()
        DorreVel.Hide()
    End Sub
    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        Process.Start("http://vendor.example/blogsecurity.html")
    End Sub
End Class
