''' <summary>
''' Fills the dialog's caption and labels from the application's assembly information when it loads,
''' putting "About" before the title in the caption and "Version" before the version number; the OK
''' button closes it.
''' </summary>
Public Class AboutBox

    Private Sub AboutBox_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = "About " + My.Application.Info.Title
        labelTitle.Text = My.Application.Info.Title
        labelVersion.Text = "Version " + My.Application.Info.Version.ToString()
        labelCopyright.Text = My.Application.Info.Copyright
        labelCompanyName.Text = My.Application.Info.CompanyName
        labelDescription.Text = My.Application.Info.Description
    End Sub

    Private Sub okButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles okButton.Click
        Me.Close()
    End Sub

End Class
