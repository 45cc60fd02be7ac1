Imports System.Reflection

Public Class LayoutTests
    ''' <summary>
    ''' Every visible child must lie inside the parent's client area, no two may overlap, and each
    ''' button, check box or radio button must have text. Skip(i + 1) compares each pair once.
    ''' </summary>
    Private Shared Sub AssertApart(parent As Control)
        Dim shown = parent.Controls.Cast(Of Control)().Where(Function(c) c.Visible).ToList()
        For i = 0 To shown.Count - 1
            Dim c = shown(i)
            Assert.True(parent.ClientRectangle.Contains(c.Bounds), c.Name & " lies outside " & parent.Name)
            If TypeOf c Is ButtonBase Then Assert.NotEqual("", c.Text)
            For Each other In shown.Skip(i + 1)
                Assert.False(c.Bounds.IntersectsWith(other.Bounds), c.Name & " overlaps " & other.Name)
            Next
            ' Controls inside panels and group boxes are checked the same way, against their own
            ' container.
            If TypeOf c Is Panel OrElse TypeOf c Is GroupBox Then AssertApart(c)
        Next
    End Sub

    <Fact>
    Public Sub EveryTabShowsItsControlsApartAndEveryButtonTabAndMenuItemHasText()
        Ui.Run(Sub()
                   Ui.Start()
                   Dim f = Global.Dorrevel.My.MyProject.Forms.Form2
                   ' Pages are selected one by one, because only the shown page's controls count
                   ' as visible to AssertApart.
                   For Each page As TabPage In f.TabControl1.TabPages
                       f.TabControl1.SelectedTab = page
                       Ui.Pump(100)
                       Assert.NotEqual("", page.Text)
                       AssertApart(page)
                   Next
                   ' Form2's menu items are held in its non-public instance fields. Any field
                   ' holding a ToolStripMenuItem must have non-empty text.
                   For Each field In GetType(Dorrevel.Form2).GetFields(BindingFlags.NonPublic Or BindingFlags.Instance)
                       Dim item = TryCast(field.GetValue(f), ToolStripMenuItem)
                       If item IsNot Nothing Then Assert.NotEqual("", item.Text)
                   Next
               End Sub)
    End Sub
End Class
