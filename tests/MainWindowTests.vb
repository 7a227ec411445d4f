''' <summary>
''' Drives the main window through its default instance and checks what reaches the current browser
''' aws, the address box and the settings window's lists. Each test calls Start first and then shows
''' tabs, so its Load handler runs with the settings of that moment. Navigate sets aws.Source, and
''' the AddressChanged handler then fills TextBoxX1 and the History list. Settings that Navigate
''' reads, such as the engine flags, are set through the settings window's controls before the call.
''' </summary>
Public Class MainWindowTests

    <Fact>
    Public Sub AddressBoxOpensAnAddressAndSearchesWordsOnTheChosenEngine()
        Start()
        Forms.tabs.Show()
        Forms.tabs.Navigate("http://www.example.org/page")
        ' Uri.TryCreate accepts an absolute address, so Navigate passes it through unchanged and
        ' adds no search prefix.
        Assert.Equal("http://www.example.org/page", Forms.tabs.aws.Source.AbsoluteUri)

        ' Bing is chosen; creating the next settings window checks Google in its designer and sets it too.
        Forms.webrunapplicationsettings.RadioButton2.Checked = True
        ' Setting a default instance to Nothing drops it, so the next access builds a new window,
        ' and its designer code runs again.
        Forms.webrunapplicationsettings = Nothing
        Forms.webrunapplicationsettings.CreateControl()
        Assert.True(Settings.google)
        Forms.tabs.Navigate("cats and dogs")
        ' Navigate never tests google: Google is only the starting prefix, so a True bing wins.
        ' EscapeDataString turns each space into %20.
        Assert.Equal("http://www.bing.com/search?q=cats%20and%20dogs", Forms.tabs.aws.Source.AbsoluteUri)
    End Sub

    <Fact>
    Public Sub EachOpenedAddressIsShownAndAddedToHistory()
        Start()
        Forms.tabs.Show()
        Forms.tabs.Navigate("http://www.example.org/")
        Assert.Equal("http://www.example.org/", Forms.tabs.TextBoxX1.Text)
        Dim history As ListBox.ObjectCollection = Forms.webrunapplicationsettings.ListBox2.Items
        ' AddressChanged appends to ListBox2, so the newest history entry is the last item.
        Assert.Equal("http://www.example.org/", history(history.Count - 1))
    End Sub

    <Fact>
    Public Sub SelectingATabMakesItsBrowserCurrent()
        Start()
        Forms.tabs.Show()
        Forms.tabs.Navigate("http://www.example.org/")
        Dim settingsWindow = Forms.webrunapplicationsettings
        settingsWindow.Show()
        settingsWindow.ListBox2.SelectedIndex = 0
        settingsWindow.TabControl1.SelectedTab = settingsWindow.TabPage3
        settingsWindow.ButtonX6.PerformClick()
        ' History item 0 is the address just opened; ButtonX6 on the History page is expected to
        ' open it in a selected tab titled History.
        Assert.Equal("History", Forms.tabs.TabControl1.SelectedTab.Text)

        ' The typed text must be replaced: SelectedIndexChanged makes the tab's first control aws
        ' and rewrites TextBoxX1 from its Source.
        Forms.tabs.TextBoxX1.Text = "typed"
        Forms.tabs.TabControl1.SelectedIndex = 0
        Assert.Same(Forms.tabs.TabPage1.Controls(0), Forms.tabs.aws)
        Assert.Equal("http://www.example.org/", Forms.tabs.TextBoxX1.Text)
    End Sub

    <Fact>
    Public Sub TabMenuOpensSettingsAddsBookmarksAndShares()
        Start()
        Forms.tabs.Show()
        Forms.tabs.Navigate("http://www.example.org/")

        ' The bookmark handler adds aws.Source only when it is not Nothing, so exactly one entry
        ' appears here.
        Forms.tabs.AddToBookmarksToolStripMenuItem.PerformClick()
        Assert.Equal(New Object() {"http://www.example.org/"}, Forms.webrunapplicationsettings.ListBox1.Items.Cast(Of Object).ToArray())

        Forms.tabs.SettingsToolStripMenuItem.PerformClick()
        Assert.True(Forms.webrunapplicationsettings.Visible)

        Forms.tabs.ShareToFacebookToolStripMenuItem.PerformClick()
        Assert.True(Forms.sharebox.Visible)
    End Sub

    <Fact>
    Public Sub StartOpensTheHomePageAndTheSettingsWindowOnTheFirstRun()
        Start()
        ' The home page is saved before tabs is first touched, so Load sees it; Uri adds the
        ' trailing slash to the bare host.
        Settings.homepage = "http://www.example.com"
        Settings.Save()
        Forms.tabs.Show()
        Assert.Equal("http://www.example.com/", Forms.tabs.aws.Source.AbsoluteUri)
        Assert.True(Forms.webrunapplicationsettings.Visible)

        ' Dropping both instances lets the next Show run Load again. In VB, = Nothing on a String
        ' is also true for "", so the empty home page skips Navigate.
        Forms.tabs = Nothing
        Forms.webrunapplicationsettings = Nothing
        Settings.homepage = ""
        Settings.firstrun2 = False
        Forms.tabs.Show()
        Assert.Null(Forms.tabs.aws.Source)
        Assert.False(Forms.webrunapplicationsettings.Visible)
    End Sub

    <Fact>
    Public Sub ListsSavedWithOkComeBackInTheNextSettingsWindow()
        Start()
        Dim settingsWindow = NewSettingsWindow()
        settingsWindow.ListBox1.Items.Add("http://www.example.org/saved")
        settingsWindow.ListBox2.Items.AddRange(New Object() {"http://one.example/", "http://two.example/"})
        settingsWindow.TabControl1.SelectedTab = settingsWindow.TabPage2
        ' ButtonX12 on the Bookmarks page is the OK that saves both lists; the next window must
        ' load them back in the same order.
        settingsWindow.ButtonX12.PerformClick()

        settingsWindow = NewSettingsWindow()
        Assert.Equal(New Object() {"http://www.example.org/saved"}, settingsWindow.ListBox1.Items.Cast(Of Object).ToArray())
        Assert.Equal(New Object() {"http://one.example/", "http://two.example/"}, settingsWindow.ListBox2.Items.Cast(Of Object).ToArray())
    End Sub

End Class
