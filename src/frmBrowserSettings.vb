''' <summary>
''' Edits the HomePage setting: the text box is filled from it on load, Save stores it and closes
''' the form, and any close hides the FormBlurry backdrop.
''' </summary>
Public Class frmBrowserSettings

    Private Sub frmBrowserSettings_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        tbHomePage.Text = My.Settings.HomePage
    End Sub

    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        My.Settings.HomePage = tbHomePage.Text
        My.Settings.Save()
        Close()
    End Sub

    Private Sub frmBrowserSettings_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed
        FormBlurry.Hide()
    End Sub

End Class
