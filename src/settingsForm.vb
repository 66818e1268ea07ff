''' <summary>
''' Shows the saved homepage when the form opens, using a built-in default if none is stored; Save
''' writes the edited text back and closes, while Cancel closes leaving the stored value unchanged.
''' </summary>
Public Class SettingsForm

    Private Sub homepageTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles homepageTextBox.TextChanged

    End Sub

    Private Sub SettingsForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        homepageTextBox.Text = GetSetting("titanium", "preferences", "homepage", "http://wikipedia.org")
    End Sub

    Private Sub saveButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles saveButton.Click
        ' The application, section and key must match those read on load, or the saved homepage is
        ' never picked up.
        SaveSetting("titanium", "preferences", "homepage", homepageTextBox.Text)
        Me.Close()
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub cancelsettingsButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cancelsettingsButton.Click
        Me.Close()
    End Sub
End Class
