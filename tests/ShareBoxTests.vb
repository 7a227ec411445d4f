''' <summary>
''' Checks the share box over the main window: it takes the current address, opens a Facebook tab,
''' copies on a click and closes with ButtonX2.
''' </summary>
Public Class ShareBoxTests

    <Fact>
    Public Sub ShareBoxSharesTheCurrentAddressAndOpensFacebook()
        Start()
        Forms.tabs.Show()
        Forms.tabs.Navigate("http://www.example.org/shared")
        Dim box = Forms.sharebox
        box.Show()
        Assert.Equal("http://www.example.org/shared", box.TextBoxX1.Text)
        Dim page = Forms.tabs.TabControl1.SelectedTab
        Assert.Equal("Share To Facebook", page.Text)
        Assert.Equal("http://www.facebook.com/", CType(page.Controls(0), Awesomium.Windows.Forms.WebControl).Source.AbsoluteUri)

        Clipboard.Clear()
        ' A TextBox click has no public trigger, so Raise calls OnClick; the click must copy the
        ' text to the clipboard and show Label3.
        Raise(box.TextBoxX1, "Click")
        Assert.Equal("http://www.example.org/shared", Clipboard.GetText())
        Assert.True(box.Label3.Visible)

        box.ButtonX2.PerformClick()
        Assert.True(box.IsDisposed)
    End Sub

End Class
