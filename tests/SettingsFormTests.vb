''' <summary>
''' Tests the settings form against the "titanium"/"preferences"/"homepage" registry setting. Open
''' seeds or removes that setting before showing a fresh form, and Stored reads it back. The tests
''' check what the form loads, that Save writes the text box, and that Cancel leaves the setting
''' unchanged.
''' </summary>
Public Class SettingsFormTests

    Private Function Open(ByVal stored As String) As SettingsForm
        ' Writing a value first guarantees that the key exists, so DeleteSetting has something to
        ' remove and does not raise an error.
        SaveSetting("titanium", "preferences", "homepage", "")
        If stored Is Nothing Then DeleteSetting("titanium", "preferences", "homepage") Else SaveSetting("titanium", "preferences", "homepage", stored)
        Dim form As New SettingsForm()
        form.Show()
        Return form
    End Function

    Private Function Stored() As String
        ' GetSetting returns an empty string when the key is absent.
        Return GetSetting("titanium", "preferences", "homepage")
    End Function

    <Fact()> _
    Public Sub OpeningShowsTheStoredHomePageOrTheDefault()
        Dim form As SettingsForm = Open("http://example.org")
        Assert.Equal("http://example.org", form.Controls("homepageTextBox").Text)
        form.Close()
        ' Nothing deletes the key, so the form must fall back to the default page.
        form = Open(Nothing)
        Assert.Equal("http://wikipedia.org", form.Controls("homepageTextBox").Text)
        form.Close()
    End Sub

    <Fact()> _
    Public Sub SaveStoresTheTextAndCloses()
        Dim form As SettingsForm = Open("http://example.org")
        form.Controls("homepageTextBox").Text = "http://titanium.test"
        CType(form.Controls("saveButton"), Button).PerformClick()
        Assert.Equal("http://titanium.test", Stored())
        Assert.False(form.Visible)
        form = Open("http://example.org")
        ' Saving an empty text is still accepted, and the next new form shows "" rather than the
        ' default.
        form.Controls("homepageTextBox").Text = ""
        CType(form.Controls("saveButton"), Button).PerformClick()
        Assert.False(form.Visible)
        form = New SettingsForm()
        form.Show()
        Assert.Equal("", form.Controls("homepageTextBox").Text)
        form.Close()
    End Sub

    <Fact()> _
    Public Sub CancelClosesAndStoresNothing()
        Dim form As SettingsForm = Open("http://example.org")
        form.Controls("homepageTextBox").Text = "http://titanium.test"
        CType(form.Controls("cancelsettingsButton"), Button).PerformClick()
        ' The edited text is discarded, so the value seeded by Open remains.
        Assert.Equal("http://example.org", Stored())
        Assert.False(form.Visible)
    End Sub
End Class
