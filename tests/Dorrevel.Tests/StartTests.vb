''' <summary>
''' After start-up, Form2 and Form9 must both be visible, while the start form handed back by the
''' start call stays hidden.
''' </summary>
Public Class StartTests
    <Fact>
    Public Sub StartShowsMainWindowAndMembershipWindowWithStartFormHidden()
        Ui.Run(Sub()
                   Dim main = Ui.Start()
                   Assert.True(Global.Dorrevel.My.MyProject.Forms.Form2.Visible)
                   Assert.True(Global.Dorrevel.My.MyProject.Forms.Form9.Visible)
                   Assert.False(main.Visible)
               End Sub)
    End Sub
End Class
