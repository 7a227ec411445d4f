Public Class SettingsWindowTests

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
    Public Sub OptimizeRuns()
        Start()
        Dim settingsWindow = NewSettingsWindow()
        settingsWindow.TabControl1.SelectedTab = settingsWindow.TabPage4
        settingsWindow.ButtonX4.PerformClick()
        Assert.True(settingsWindow.Visible)
    End Sub

    <Fact>
    Public Sub TheChosenEngineAloneIsSavedAndTheNextWindowShowsIt()
        Start()
        Dim settingsWindow = NewSettingsWindow()
        settingsWindow.TabControl1.SelectedTab = settingsWindow.TabPage5
        settingsWindow.RadioButton2.Checked = True
        Assert.True(NewSettingsWindow().RadioButton2.Checked)

        settingsWindow = Forms.webrunapplicationsettings
        settingsWindow.RadioButton1.Checked = True
        Settings.Reload()
        Assert.True(Settings.google)
        Assert.False(Settings.bing)

        ' Closing saves the engine flags from the radio buttons, over whatever is in memory.
        settingsWindow.RadioButton8.Checked = True
        Settings.bing = True
        settingsWindow.Close()
        Settings.Reload()
        Assert.False(Settings.bing)
        Assert.True(Settings.youtube)
        Assert.True(NewSettingsWindow().RadioButton8.Checked)
    End Sub

    <Fact>
    Public Sub BookmarksTabChoiceIsSavedAndTheNextWindowShowsIt()
        Start()
        NewSettingsWindow().RadioButton7.Checked = True
        Dim settingsWindow = NewSettingsWindow()
        Assert.True(settingsWindow.RadioButton7.Checked)

        settingsWindow.RadioButton6.Checked = True
        Assert.True(NewSettingsWindow().RadioButton6.Checked)
    End Sub

End Class
