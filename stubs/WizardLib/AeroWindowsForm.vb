' Plain stand-in for the maker's wizard library: a Form whose OK and Cancel buttons raise the two
' events that its subclasses handle.
Namespace VelerSoftware.WizardLib
    Public Class AeroWindowsForm
        Inherits Form
        Public Event OnOKButtonClicked(ByVal sender As Object, ByVal e As EventArgs)
        Public Event OnCancelButtonClicked(ByVal sender As Object, ByVal e As EventArgs)
        Public OK_Button As New Button With {.Text = "OK", .Dock = DockStyle.Bottom}
        Public Cancel_Button As New Button With {.Text = "Cancel", .Dock = DockStyle.Bottom}

        Public Sub New()
            AddHandler OK_Button.Click, Sub(sender, e) RaiseEvent OnOKButtonClicked(Me, e)
            AddHandler Cancel_Button.Click, Sub(sender, e) RaiseEvent OnCancelButtonClicked(Me, e)
            Controls.Add(OK_Button)
            Controls.Add(Cancel_Button)
        End Sub
    End Class
End Namespace
