''' <summary>
''' Checks the settings window through the same default instance that tabs and sharebox reach. Most
''' tests call NewSettingsWindow twice, so a value saved by one window must come back through a
''' fresh one; this is how saving to My.Settings, bookmarks.txt and history.txt is tested.
''' PerformClick acts only when the button can be selected, which needs its tab page to be the
''' visible one, so each test selects that page first.
''' </summary>
Public Class SettingsWindowTests

    <Fact>
    Public Sub GeneralOkSavesTheHomePageWithThePrefixHidesAndEndsTheFirstRun()
        Start()
        Dim settingsWindow = Forms.webrunapplicationsettings
        For Each typedAndSaved As (Typed As String, Saved As String) In {("example.com", "http://www.example.com"), ("https://example.net", "https://example.net"), ("http://www.site.org", "http://www.site.org"), ("", "")}
            settingsWindow.Show()
            settingsWindow.TextBoxX1.Text = typedAndSaved.Typed
            settingsWindow.ButtonX2.PerformClick()
            Assert.False(settingsWindow.Visible)
            ' Reload reads back the stored values, so the checks see what OK saved and not only
            ' memory. With firstrun2 False, tabs_Load no longer opens this window.
            Settings.Reload()
            Assert.Equal(typedAndSaved.Saved, Settings.homepage)
            Assert.False(Settings.firstrun2)
        Next
    End Sub

    <Fact>
    Public Sub HomePageSavedWithOkIsInTheNextSettingsWindow()
        Start()
        For Each typed In {"example.com", "example.org"}
            Dim settingsWindow = NewSettingsWindow()
            settingsWindow.TextBoxX1.Text = typed
            settingsWindow.ButtonX2.PerformClick()
            Assert.Equal("http://www." & typed, NewSettingsWindow().TextBoxX1.Text)
        Next
    End Sub

    <Fact>
    Public Sub UseCurrentPageCopiesTheMainWindowsAddress()
        Start()
        Forms.tabs.Show()
        Forms.tabs.Navigate("http://www.example.org/current")
        Dim settingsWindow = NewSettingsWindow()
        ' ButtonX1 is expected to copy the main window's current aws.Source into the home page
        ' box.
        settingsWindow.ButtonX1.PerformClick()
        Assert.Equal("http://www.example.org/current", settingsWindow.TextBoxX1.Text)
    End Sub

    <Fact>
    Public Sub BookmarkSearchAndDoubleClickOpenInANewTab()
        Start()
        Forms.tabs.Show()
        For Each doubleClick In {False, True}
            Dim settingsWindow = NewSettingsWindow()
            settingsWindow.TabControl1.SelectedTab = settingsWindow.TabPage2
            settingsWindow.ListBox1.Items.Add("http://www.example.org/mark")
            settingsWindow.ListBox1.SelectedIndex = 0
            ' DoubleClick has no public trigger, so Raise calls OnDoubleClick. The test expects
            ' both rounds to behave alike.
            If doubleClick Then Raise(settingsWindow.ListBox1, "DoubleClick") Else settingsWindow.ButtonX7.PerformClick()

            ' The new page must be selected, titled Bookmarks, and have aws as its first control,
            ' so the address lands in the new browser and the window hides.
            Dim page = Forms.tabs.TabControl1.SelectedTab
            Assert.Equal("Bookmarks", page.Text)
            Assert.Same(page.Controls(0), Forms.tabs.aws)
            Assert.Equal("http://www.example.org/mark", Forms.tabs.aws.Source.AbsoluteUri)
            Assert.False(settingsWindow.Visible)
        Next
    End Sub

    <Fact>
    Public Sub BookmarkSearchAndDoubleClickOpenInTheSameTabAndClose()
        Start()
        Forms.tabs.Show()
        ' This is the first browser, kept so the rounds can show that the same-tab choice reuses
        ' it instead of adding a page.
        Dim current = Forms.tabs.aws
        For Each doubleClick In {False, True}
            Dim settingsWindow = NewSettingsWindow()
            settingsWindow.TabControl1.SelectedTab = settingsWindow.TabPage6
            ' RadioButton7 is the same-tab choice on TabPage6; Bookmarks is then selected so
            ' ButtonX7 can be clicked.
            settingsWindow.RadioButton7.Checked = True
            settingsWindow.TabControl1.SelectedTab = settingsWindow.TabPage2
            ' The True or False suffix makes each round's address distinct, so the check proves
            ' the second round navigated again.
            settingsWindow.ListBox1.Items.Add("http://www.example.org/same" & doubleClick.ToString)
            settingsWindow.ListBox1.SelectedIndex = 0
            If doubleClick Then Raise(settingsWindow.ListBox1, "DoubleClick") Else settingsWindow.ButtonX7.PerformClick()

            ' A TabCount of 1 shows that no page was added. Here the window is disposed rather
            ' than hidden, which is why each round takes a fresh one.
            Assert.Equal(1, Forms.tabs.TabControl1.TabCount)
            Assert.Same(current, Forms.tabs.aws)
            Assert.Equal("http://www.example.org/same" & doubleClick.ToString, current.Source.AbsoluteUri)
            Assert.True(settingsWindow.IsDisposed)
        Next
    End Sub

    <Fact>
    Public Sub SearchWithNothingSelectedOpensNothing()
        Start()
        Forms.tabs.Show()
        Dim settingsWindow = NewSettingsWindow()
        settingsWindow.ListBox1.Items.Add("http://www.example.org/")
        settingsWindow.TabControl1.SelectedTab = settingsWindow.TabPage2
        settingsWindow.ButtonX7.PerformClick()
        ' No Navigate has run since Start, so Source stays Nothing when nothing is selected,
        ' whichever tab choice is set.
        Assert.Null(Forms.tabs.aws.Source)

        settingsWindow.RadioButton7.Checked = True
        settingsWindow.ButtonX7.PerformClick()
        Assert.Null(Forms.tabs.aws.Source)
        ' With nothing opened, the window must stay visible in the same-tab mode too, instead of
        ' closing.
        Assert.True(settingsWindow.Visible)
    End Sub

    <Fact>
    Public Sub HistorySearchAndDoubleClickOpenInAHistoryTab()
        Start()
        Forms.tabs.Show()
        For Each doubleClick In {False, True}
            Dim settingsWindow = NewSettingsWindow()
            settingsWindow.TabControl1.SelectedTab = settingsWindow.TabPage3
            settingsWindow.ListBox2.Items.Add("http://www.example.org/past")
            settingsWindow.ListBox2.SelectedIndex = 0
            If doubleClick Then Raise(settingsWindow.ListBox2, "DoubleClick") Else settingsWindow.ButtonX6.PerformClick()

            ' The History path always opens a tab titled History, whether the trigger is ButtonX6
            ' or a double click.
            Assert.Equal("History", Forms.tabs.TabControl1.SelectedTab.Text)
            Assert.Equal("http://www.example.org/past", Forms.tabs.aws.Source.AbsoluteUri)
            Assert.False(settingsWindow.Visible)
        Next
    End Sub

    <Fact>
    Public Sub RemoveTakesTheSelectedItemAndClearShowsThePlaceholder()
        Start()
        Dim settingsWindow = NewSettingsWindow()
        ' Each tuple pairs a list page with its Remove and Clear buttons and the label shown when
        ' that list is empty.
        For Each page As (Tab As TabPage, List As ListBox, RemoveButton As Button, ClearButton As Button, Placeholder As Label) In
                {(settingsWindow.TabPage2, settingsWindow.ListBox1, settingsWindow.ButtonX14, settingsWindow.ButtonX9, settingsWindow.Label7),
                 (settingsWindow.TabPage3, settingsWindow.ListBox2, settingsWindow.ButtonX15, settingsWindow.ButtonX5, settingsWindow.Label8)}
            settingsWindow.TabControl1.SelectedTab = page.Tab
            page.List.Items.AddRange(New Object() {"http://a.example/", "http://b.example/", "http://c.example/"})
            ' Removing index 1 takes b and leaves a and c in their order.
            page.List.SelectedIndex = 1
            page.RemoveButton.PerformClick()
            Assert.Equal(New Object() {"http://a.example/", "http://c.example/"}, page.List.Items.Cast(Of Object).ToArray())

            ' The placeholder may hide only after the message loop runs, so WaitFor pumps it for
            ' up to two seconds instead of asserting at once.
            Assert.True(WaitFor(Function() Not page.Placeholder.Visible))
            page.ClearButton.PerformClick()
            Assert.Equal(0, page.List.Items.Count)
            Assert.True(page.Placeholder.Visible)
        Next
        ' Label7's placeholder text is checked after the loop, once the Bookmarks list has been
        ' cleared.
        Assert.Equal("No bookmarks added!", settingsWindow.Label7.Text)
    End Sub

    <Fact>
    Public Sub EachOkThatSavesTheListsWritesBothFilesOneItemALine()
        Start()
        Dim settingsWindow = NewSettingsWindow()
        ' Each of the five pages has its own OK, and every one must write both files.
        For Each pageAndButton As (Tab As TabPage, OkButton As Button) In
                {(settingsWindow.TabPage2, settingsWindow.ButtonX12), (settingsWindow.TabPage3, settingsWindow.ButtonX11),
                 (settingsWindow.TabPage4, settingsWindow.ButtonX10), (settingsWindow.TabPage5, settingsWindow.ButtonX8),
                 (settingsWindow.TabPage6, settingsWindow.ButtonX13)}
            ' The files are deleted and both lists reset every round, so the checks see only this
            ' button's output; the bookmark carries the button's name to tell the rounds apart.
            File.Delete("history.txt")
            File.Delete("bookmarks.txt")
            settingsWindow.ListBox1.Items.Clear()
            settingsWindow.ListBox1.Items.Add("http://mark.example/" & pageAndButton.OkButton.Name)
            settingsWindow.ListBox2.Items.Clear()
            settingsWindow.ListBox2.Items.AddRange(New Object() {"http://one.example/", "http://two.example/"})
            settingsWindow.Show()
            settingsWindow.TabControl1.SelectedTab = pageAndButton.Tab
            pageAndButton.OkButton.PerformClick()

            Assert.False(settingsWindow.Visible)
            Assert.Equal(New String() {"http://mark.example/" & pageAndButton.OkButton.Name}, File.ReadAllLines("bookmarks.txt"))
            ' ReadAllLines returns one entry per line, so each list item must be written on its
            ' own line, in list order.
            Assert.Equal(New String() {"http://one.example/", "http://two.example/"}, File.ReadAllLines("history.txt"))
        Next
    End Sub

    <Fact>
    Public Sub OptimizeRuns()
        Start()
        Dim settingsWindow = NewSettingsWindow()
        settingsWindow.TabControl1.SelectedTab = settingsWindow.TabPage4
        ' ButtonX4 on TabPage4 is only expected to run without error and leave the window open.
        settingsWindow.ButtonX4.PerformClick()
        Assert.True(settingsWindow.Visible)
    End Sub

    <Fact>
    Public Sub TheChosenEngineAloneIsSavedAndTheNextWindowShowsIt()
        Start()
        Dim settingsWindow = NewSettingsWindow()
        settingsWindow.TabControl1.SelectedTab = settingsWindow.TabPage5
        ' The engine is saved as soon as its button is checked, with no OK, so a new window shows
        ' RadioButton2 (Bing) checked.
        settingsWindow.RadioButton2.Checked = True
        Assert.True(NewSettingsWindow().RadioButton2.Checked)

        ' NewSettingsWindow replaced the default instance, so the second window is fetched again
        ' here.
        settingsWindow = Forms.webrunapplicationsettings
        settingsWindow.RadioButton1.Checked = True
        ' After RadioButton1 is checked, Reload must show google set and bing cleared, since only
        ' one engine flag is stored as True.
        Settings.Reload()
        Assert.True(Settings.google)
        Assert.False(Settings.bing)

        ' Closing saves the engine flags from the radio buttons, over whatever is in memory.
        settingsWindow.RadioButton8.Checked = True
        ' This bing value lives only in memory; Close must overwrite it from the radio buttons,
        ' leaving youtube True for RadioButton8.
        Settings.bing = True
        settingsWindow.Close()
        Settings.Reload()
        Assert.False(Settings.bing)
        Assert.True(Settings.youtube)
        Assert.True(NewSettingsWindow().RadioButton8.Checked)

        Forms.webrunapplicationsettings.RadioButton1.Checked = True
        Settings.Reload()
        ' Switching back to RadioButton1 must clear youtube again, because the ElseIf chain in
        ' Navigate tests youtube first.
        Assert.False(Settings.youtube)
    End Sub

    <Fact>
    Public Sub BookmarksTabChoiceIsSavedAndTheNextWindowShowsIt()
        Start()
        ' Like the engine buttons, the tab choice is saved when it is checked, so no OK is clicked
        ' before the next window reads it.
        NewSettingsWindow().RadioButton7.Checked = True
        Dim settingsWindow = NewSettingsWindow()
        Assert.True(settingsWindow.RadioButton7.Checked)

        settingsWindow.RadioButton6.Checked = True
        Assert.True(NewSettingsWindow().RadioButton6.Checked)
    End Sub

    <Fact>
    Public Sub StoredInterfaceStringsAreShownAndWithoutThemTheDesignerTextsStay()
        Start()
        Dim settingsWindow = NewSettingsWindow()
        ' With none of the interface strings stored, the designer texts stay on the label and the
        ' buttons.
        Assert.Equal("Choose a homepage setting:", settingsWindow.Label1.Text)
        Assert.Equal("OK", settingsWindow.ButtonX13.Text)

        ' Once these settings are saved, a new window shows each one on its label, button or radio
        ' button in place of the designer text.
        Settings.romanianhomepagesettingslabel = "Selezionare la home page:"
        Settings.romanianfirstokbutton = "Bene"
        Settings.romanianclearbutton = "Cancella elementi"
        Settings.romniansametabcheck = "Stessa Tabbella"
        Settings.Save()
        settingsWindow = NewSettingsWindow()
        Assert.Equal("Selezionare la home page:", settingsWindow.Label1.Text)
        Assert.Equal("Bene", settingsWindow.ButtonX13.Text)
        Assert.Equal("Cancella elementi", settingsWindow.ButtonX5.Text)
        Assert.Equal("Stessa Tabbella", settingsWindow.RadioButton7.Text)
    End Sub

    <Fact>
    Public Sub TheCustomizationTabGetsTheShortWindow()
        Start()
        Dim settingsWindow = NewSettingsWindow()
        ' The window is expected to resize to 121 pixels high on index 5 and back to 190 on index
        ' 1. Because the height may change only as messages are processed, WaitFor is used.
        settingsWindow.TabControl1.SelectedIndex = 5
        Assert.True(WaitFor(Function() settingsWindow.Height = 121))
        settingsWindow.TabControl1.SelectedIndex = 1
        Assert.True(WaitFor(Function() settingsWindow.Height = 190))
    End Sub

End Class
