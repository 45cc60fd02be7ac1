''' <summary>
''' The startup form: once shown, it opens the main window Form2 and the membership window Form9, which hides
''' this form when it is shown. Closing Form2 closes this form, which ends the program.
''' </summary>
Public Class DorreVel
    Inherits System.Windows.Forms.Form

    Private Sub DorreVel_Shown(sender As System.Object, e As System.EventArgs) Handles MyBase.Shown
        AddHandler Form2.FormClosed, Sub() Me.Close()
        Form2.Show()
        Form9.Show()
    End Sub
End Class
