''' <summary>
''' Help dialog opened by the Focuser help button; on load it shows the application's assembly
''' version in Label2 as the build.
''' </summary>
Public Class HelpForm

    Private Sub Contact_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Contact.Click

    End Sub

    Private Sub HelpForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Label2.Text = "BUILD: " & My.Application.Info.Version.ToString()
    End Sub
End Class
