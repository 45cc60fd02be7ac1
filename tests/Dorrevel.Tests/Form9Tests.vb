Imports System.Net.NetworkInformation

Public Class Form9Tests
    ''' <summary>
    ''' PhysicalAddress.ToString gives the first listed adapter's address as hex digits without
    ''' separators. The member rows below are stored under that value.
    ''' </summary>
    Private Shared ReadOnly Mac As String = NetworkInterface.GetAllNetworkInterfaces()(0).GetPhysicalAddress().ToString()

    Private Shared Function Opened(form As Form) As Form
        form.Show()
        Ui.Pump()
        Return form
    End Function

    <Fact>
    Public Sub MemberRowFillsCompanyAndOptionMessage()
        ' The tables are emptied first, so only these rows exist. The member row points to company
        ' 7 through comp_id and to the info row through its option value "gold".
        Ui.Sql("DELETE FROM member; DELETE FROM company; DELETE FROM info;" &
               "INSERT INTO member (mac, p_name, comp_id, opption) VALUES ('" & Mac & "', 'Bull_Security', '7', 'gold');" &
               "INSERT INTO company (id, name, phone, email, website) VALUES ('7', 'Acme', '555-0100', 'help@acme.example', 'acme.example');" &
               "INSERT INTO info (value_op, e_in) VALUES ('gold', 'Your gold plan is active');")
        Ui.Run(Sub()
                   Dim f As Dorrevel.Form9 = Opened(New Dorrevel.Form9())
                   Assert.Equal("Acme", f.Label27.Text)
                   Assert.Equal("555-0100", f.Label29.Text)
                   Assert.Equal("help@acme.example", f.Label21.Text)
                   Assert.Equal("acme.example", f.Label15.Text)
                   Assert.Equal("Your gold plan is active", f.Label1.Text)
                   f.Close()
               End Sub)
    End Sub

    <Fact>
    Public Sub WithoutMemberRowKeepsDesignerEmailAndWebsiteAndEmptiesNameAndPhone()
        ' The rows are the same as before except the member's product name, so the form finds no
        ' member row of its own.
        Ui.Sql("DELETE FROM member; DELETE FROM company; DELETE FROM info;" &
               "INSERT INTO member (mac, p_name, comp_id, opption) VALUES ('" & Mac & "', 'Other_Product', '7', 'gold');" &
               "INSERT INTO company (id, name, phone, email, website) VALUES ('7', 'Acme', '555-0100', 'help@acme.example', 'acme.example');")
        Ui.Run(Sub()
                   ' This Form9 is never shown, so it keeps its design-time label texts for
                   ' comparison.
                   Dim designer As New Dorrevel.Form9()
                   Dim f As Dorrevel.Form9 = Opened(New Dorrevel.Form9())
                   ' Without a match, company name and phone are emptied, while email and website
                   ' keep their designed text.
                   Assert.Equal("", f.Label27.Text)
                   Assert.Equal("", f.Label29.Text)
                   Assert.Equal(designer.Label21.Text, f.Label21.Text)
                   Assert.Equal(designer.Label15.Text, f.Label15.Text)
                   f.Close()
                   designer.Dispose()
               End Sub)
    End Sub
End Class
