' Runs the browser's settings window: the homepage text box, the bookmark and history lists, the
' search-engine and bookmark-opening radio buttons, a reset, a memory-collection button and the
' choice of interface language. Choices are written to My.Settings and saved at once by
' CheckedChanged handlers or by the OK buttons, while a second MySettings instance is only saved
' and reloaded alongside it. Bookmarks and history live in two text files that the constructor
' reads and that several OK buttons and reset rewrite. Opening a list entry either adds a
' WebControl in a new tab on tabs or reuses tabs.aws. The language handlers store control texts in
' settings and restart the application, and Load puts those texts back on the controls.
Imports System.IO
Imports System.Windows.Forms.Application
Imports Awesomium.Windows.Forms

Public Class webrunapplicationsettings

    ''' <summary>
    ''' A second instance of the generated settings class, separate from the My.Settings default
    ''' instance; no value is ever assigned through it here, it is only saved and reloaded next to
    ''' My.Settings.
    ''' </summary>
    Dim settings As New My.MySettings
    ''' <summary>
    ''' Shared writer for history.txt and bookmarks.txt; each method that uses it creates a new
    ''' writer and closes it before opening the next file, so no file is held open between clicks.
    ''' </summary>
    Dim w As System.IO.StreamWriter
    ''' <summary>
    ''' Shared reader used only by the constructor, created and closed once for each file.
    ''' </summary>
    Dim r As System.IO.StreamReader

    ''' <summary>
    ''' Every new settings window reads bookmarks.txt back into ListBox1 and history.txt into
    ''' ListBox2, where the files exist. Same Tab closes the window, so the next one is a new instance.
    ''' </summary>
    Public Sub New()
        InitializeComponent()

        ' The relative path resolves against the process's current directory, and a missing file
        ' leaves the list empty.
        If File.Exists("bookmarks.txt") Then
            r = New StreamReader("bookmarks.txt")
            ' Each line becomes one item in file order, and a blank line becomes an empty-string
            ' item.
            Do Until r.EndOfStream
                ListBox1.Items.Add(r.ReadLine())
            Loop
            r.Close()
        End If

        ' history.txt fills ListBox2 the same way; the bookmark reader is closed above before the
        ' field is reused.
        If File.Exists("history.txt") Then
            r = New StreamReader("history.txt")
            Do Until r.EndOfStream
                ListBox2.Items.Add(r.ReadLine())
            Loop
            r.Close()
        End If
    End Sub

    ''' <summary>
    ''' Saves the homepage and hides the window but does not write the bookmark or history file, so
    ''' list edits made in this window stay in memory only. ButtonX17 has the same body, and
    ''' ButtonX8, X10, X11, X12 and X13 repeat it and then rewrite both files; change all of them
    ''' together.
    ''' </summary>
    Private Sub ButtonX2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX2.Click
        ' VB treats a String compared with Nothing as equal to the empty string, so a blank box
        ' skips the prefixing and stores an empty homepage.
        If Not TextBoxX1.Text = Nothing Then
            ' Text that already has a scheme, such as https:// or http:// without www., is kept as
            ' typed. Any other text gets the prefix.
            If Not TextBoxX1.Text.Contains("http://www.") Then
                ' Clearing once here stops a True value left by an earlier click from blocking the
                ' prefix step that follows.
                My.Settings.once = False
            End If

            If Not My.Settings.once AndAlso Not TextBoxX1.Text.Contains("://") Then
                TextBoxX1.Text = "http://www." & (TextBoxX1.Text)
                My.Settings.once = True
            End If

            If TextBoxX1.Text.Contains("http://www.") Then
                My.Settings.once = True

            ElseIf Not TextBoxX1.Text.Contains("http://www.") Then
                My.Settings.once = False
            End If

            If My.Settings.once = True Then
                TextBoxX1.Text = (TextBoxX1.Text)
            End If
        End If

        ' Both instances are saved right after the write, so the homepage is persisted before the
        ' window hides.
        My.Settings.homepage = Me.TextBoxX1.Text
        My.Settings.Save()
        Me.settings.Save()

        ' Both branches save and hide; the first is taken only for an empty homepage, which is
        ' written again with the same empty text.
        If My.Settings.homepage = Nothing Then
            My.Settings.homepage = TextBoxX1.Text
            Me.settings.Save()
            My.Settings.Save()
            Me.Hide()
        Else
            Me.settings.Save()
            My.Settings.Save()
            Me.Hide()
        End If

        ' Any OK click leaves firstrun2 False, as closing the form does, while reset sets it back
        ' to True.
        My.Settings.firstrun2 = False
        My.Settings.Save()
        Me.settings.Save()
    End Sub

    ''' <summary>
    ''' Opens the selected bookmark in the way the open-in radio buttons choose; with neither
    ''' RadioButton6 nor RadioButton7 checked, the click does nothing.
    ''' </summary>
    Private Sub ButtonX7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX7.Click

        If RadioButton6.Checked = True Then
            ' New-tab path: the tab and its WebControl are added and selected before the selection
            ' is tested, so with no bookmark selected a blank 'Bookmarks' tab remains and the
            ' window stays open.
            Dim tp As New TabPage("Bookmarks")
            Dim aws As New WebControl
            tabs.TabControl1.TabPages.Add(tp)
            tabs.TabControl1.SelectedTab = tp
            tp.Controls.Add(aws)
            aws.Dock = DockStyle.Fill
            ' The WebControl just added is the only control in the newly selected tab, so the
            ' first item is that control; storing it in tabs.aws makes later same-tab opens
            ' navigate this tab.
            For Each wc As WebControl In tabs.TabControl1.SelectedTab.Controls
                tabs.aws = wc
                Exit For
            Next
            If ListBox1.SelectedItem = Nothing Then
            Else
                ' New Uri throws UriFormatException when the line is not an absolute URI, for
                ' example a bookmark stored without a scheme.
                aws.Source = New Uri(ListBox1.SelectedItem.ToString)
                ' Hide keeps this instance alive, while the same-tab path below closes it.
                Me.Hide()
            End If
        ElseIf RadioButton7.Checked = True Then
            If ListBox1.SelectedItem = Nothing Then
            Else
                ' Same-tab path: navigates whichever WebControl tabs.aws last pointed to and adds
                ' no tab.
                tabs.aws.Source = New Uri(ListBox1.SelectedItem.ToString)
                Me.Close()
            End If
        End If

    End Sub

    ''' <summary>
    ''' Always opens the selected history entry in a new 'History' tab; ListBox2_DoubleClick runs
    ''' the same steps, and both leave a blank tab when nothing is selected.
    ''' </summary>
    Private Sub ButtonX6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX6.Click
        Dim tp As New TabPage("History")
        Dim aws As New WebControl
        tabs.TabControl1.TabPages.Add(tp)
        tabs.TabControl1.SelectedTab = tp
        tp.Controls.Add(aws)
        aws.Dock = DockStyle.Fill
        ' As in the bookmark path, the new control is the tab's only child, so tabs.aws is pointed
        ' at it.
        For Each wc As WebControl In tabs.TabControl1.SelectedTab.Controls
            tabs.aws = wc
            Exit For
        Next
        If ListBox2.SelectedItem = Nothing Then
        Else
            ' A history line that is not an absolute URI makes New Uri throw here.
            aws.Source = New Uri(ListBox2.SelectedItem.ToString)
            Me.Hide()
        End If
    End Sub

    ''' <summary>
    ''' After confirmation, clears the homepage, bookmark, mail and search-engine settings, sets
    ''' firstrun2, empties both lists and both files, then restarts the application.
    ''' </summary>
    Private Sub ButtonX3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX3.Click
        If MessageBox.Show("Reset WebRun?", "WebRun", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = System.Windows.Forms.DialogResult.Yes Then
            My.Settings.homepage = Nothing
            My.Settings.bookmarks = Nothing
            My.Settings.mail = Nothing
            My.Settings.google = False
            My.Settings.bing = False
            My.Settings.yahoo = False
            My.Settings.youtube = False
            My.Settings.firstrun2 = True
            TextBoxX1.Clear()
            ' Settings.Reset sets My.Settings back to the default values of the settings class and
            ' persists them.
            My.Settings.Reset()
            ListBox1.Items.Clear()
            ListBox2.Items.Clear()

            ' Both lists were cleared just above, so each writer truncates its file and writes no
            ' lines, leaving history.txt and bookmarks.txt empty.
            w = New StreamWriter("history.txt")
            For Each line In ListBox1.Items
                w.WriteLine(line)
            Next
            w.Close()

            w = New StreamWriter("bookmarks.txt")
            For Each line In ListBox1.Items
                w.WriteLine(line)
            Next
            w.Close()

            GC.WaitForPendingFinalizers()
            GC.Collect()
            My.Settings.Save()
            settings.Save()

            ' Settings are saved above so that the new instance started by Restart reads the reset
            ' values. Restart closes this form, so FormClosing is detached first: it would save the
            ' radio buttons and firstrun2 = False over them.
            RemoveHandler MyBase.FormClosing, AddressOf wbsettings_FormClosing
            Restart()
        End If
    End Sub

    ''' <summary>
    ''' Waits for pending finalizers, collects generations 0 and 1, then runs a full collection, and
    ''' beeps once all of this has finished.
    ''' </summary>
    Private Sub ButtonX4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX4.Click
        GC.WaitForPendingFinalizers()
        GC.Collect(1)
        GC.Collect()
        Console.Beep()
    End Sub

    ''' <summary>
    ''' Same homepage steps as ButtonX2, then rewrites history.txt from ListBox2 and bookmarks.txt
    ''' from ListBox1, one item per line.
    ''' </summary>
    Private Sub ButtonX8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX8.Click
        If Not TextBoxX1.Text = Nothing Then
            If Not TextBoxX1.Text.Contains("http://www.") Then
                My.Settings.once = False
            End If

            If Not My.Settings.once AndAlso Not TextBoxX1.Text.Contains("://") Then
                TextBoxX1.Text = "http://www." & (TextBoxX1.Text)
                My.Settings.once = True
            End If

            If TextBoxX1.Text.Contains("http://www.") Then
                My.Settings.once = True

            ElseIf Not TextBoxX1.Text.Contains("http://www.") Then
                My.Settings.once = False
            End If

            If My.Settings.once = True Then
                TextBoxX1.Text = (TextBoxX1.Text)
            End If
        End If

        My.Settings.homepage = Me.TextBoxX1.Text
        My.Settings.Save()
        Me.settings.Save()

        If My.Settings.homepage = Nothing Then
            My.Settings.homepage = TextBoxX1.Text
            Me.settings.Save()
            My.Settings.Save()
            Me.Hide()
        Else
            Me.settings.Save()
            My.Settings.Save()
            Me.Hide()
        End If

        My.Settings.firstrun2 = False
        My.Settings.Save()
        Me.settings.Save()

        ' A StreamWriter created from a path alone overwrites the file, so afterwards each file
        ' holds exactly the list's current items, and entries removed or cleared in this window
        ' are gone.
        w = New StreamWriter("history.txt")
        For Each line In ListBox2.Items
            w.WriteLine(line)
        Next
        w.Close()

        w = New StreamWriter("bookmarks.txt")
        For Each line In ListBox1.Items
            w.WriteLine(line)
        Next
        w.Close()
    End Sub

    ''' <summary>
    ''' Runs on every close, including Close on the same-tab bookmark path and the close performed
    ''' by Restart in the language handlers. It stores the three search-engine buttons and marks the
    ''' first run as done; RadioButton8's flag is saved only by its own CheckedChanged handler.
    ''' </summary>
    Private Sub wbsettings_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        My.Settings.google = RadioButton1.Checked
        My.Settings.bing = RadioButton2.Checked
        My.Settings.yahoo = RadioButton3.Checked
        Me.settings.Save()
        My.Settings.Save()
        ' firstrun2 is changed after the first save, so a second pair of saves follows to persist
        ' it.
        My.Settings.firstrun2 = False
        My.Settings.Save()
        Me.settings.Save()
    End Sub

    ''' <summary>
    ''' Reload drops unsaved in-memory changes and re-reads the persisted values for each instance
    ''' before the controls are filled.
    ''' </summary>
    Private Sub wbsettings_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        My.Settings.Reload()
        settings.Reload()

        ' Setting Checked to a different value raises that button's CheckedChanged handler, and
        ' those handlers save at once, so loading the form can itself write settings.
        RadioButton1.Checked = My.Settings.google
        RadioButton2.Checked = My.Settings.bing
        RadioButton3.Checked = My.Settings.yahoo
        RadioButton8.Checked = My.Settings.youtube

        ' Reloading here re-reads what the CheckedChanged handlers may have just saved.
        My.Settings.Reload()
        settings.Reload()

        TextBoxX1.Focus()
        settings.Reload()
        My.Settings.Reload()

        Me.TextBoxX1.Text = My.Settings.homepage

        My.Settings.Reload()
        settings.Reload()

        ' Changing RadioButton6 or RadioButton7 here also runs their handlers, which write the
        ' flag back and save.
        If My.Settings.openbookmarksinnewtab = True Then
            RadioButton6.Checked = True
        Else
            RadioButton6.Checked = False
        End If

        If My.Settings.openbookmarksinsamewindow = True Then
            RadioButton7.Checked = True
        Else
            RadioButton7.Checked = False
        End If


        My.Settings.Reload()
        settings.Reload()

        ' Nothing converts to 0 for an Integer, so this tests for an empty bookmark list. Label8
        ' gets no such check here and is changed only by ButtonX5 and the timer.
        If ListBox1.Items.Count = Nothing Then
            Label7.Visible = True
        Else
            Label7.Visible = False
        End If

        ' The romanian-named settings hold whichever language's texts a PictureBox handler last
        ' stored, not just one language. An empty or Nothing value means no language was chosen,
        ' so the designer texts stay.
        If Not My.Settings.romanianhomepagesettingslabel = Nothing Then
            My.Settings.Reload()
            Me.Label1.Text = My.Settings.romanianhomepagesettingslabel
            ' Several OK buttons share romanianfirstokbutton, and the Remove, Clear and Search
            ' pairs each share one setting, so one stored text labels every button of a kind.
            Me.ButtonX1.Text = My.Settings.romanianusecurrentpage
            Me.ButtonX2.Text = My.Settings.romanianfirstokbutton
            Me.CheckBox1.Text = My.Settings.romaniansetwebrunasdefaultbrowser
            Me.Label7.Text = My.Settings.romaniannobookmarksaddedlabel
            Me.ButtonX14.Text = My.Settings.romanianbuttonremove
            Me.ButtonX9.Text = My.Settings.romanianclearbutton
            Me.ButtonX7.Text = My.Settings.romaniansearchbutton
            Me.ButtonX12.Text = My.Settings.romanianfirstokbutton
            Me.Label8.Text = My.Settings.romaniannohistorytodisplaylabel8
            Me.ButtonX15.Text = My.Settings.romanianbuttonremove
            Me.ButtonX5.Text = My.Settings.romanianclearbutton
            Me.ButtonX6.Text = My.Settings.romaniansearchbutton
            Me.ButtonX11.Text = My.Settings.romanianfirstokbutton
            Me.Label3.Text = My.Settings.romanianwelcometoapplicationcoresettings
            Me.ButtonX3.Text = My.Settings.romanianresetbutton
            Me.ButtonX4.Text = My.Settings.romanianoptimizebutton
            Me.ButtonX10.Text = My.Settings.romanianfirstokbutton
            Me.Label6.Text = My.Settings.romanianlabel6hint
            Me.Label2.Text = My.Settings.romanianchooseasearchenginelabel
            Me.ButtonX8.Text = My.Settings.romanianfirstokbutton
            Me.Label5.Text = My.Settings.romanianopenbookmarksinlabel
            Me.RadioButton6.Text = My.Settings.romaniannewtabcheck
            Me.RadioButton7.Text = My.Settings.romniansametabcheck
            Me.ButtonX13.Text = My.Settings.romanianfirstokbutton
            Me.ButtonX17.Text = My.Settings.romanianfirstokbutton
            My.Settings.Reload()
        End If

    End Sub

    ''' <summary>
    ''' Makes Enter trigger ButtonX2 once the pointer rests over the first tab page, and puts the
    ''' caret in the homepage box; AcceptButton stays set after the pointer leaves.
    ''' </summary>
    Private Sub TabPage1_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage1.MouseHover
        AcceptButton = ButtonX2
        TextBoxX1.Focus()
    End Sub

    ''' <summary>
    ''' Empties the history list in memory only and shows the empty-list label; history.txt changes
    ''' only when a button that rewrites the files runs.
    ''' </summary>
    Private Sub ButtonX5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX5.Click
        ListBox2.Items.Clear()
        Label8.Visible = True
    End Sub

    ''' <summary>
    ''' Empties the bookmark list in memory only and shows Label7; bookmarks.txt keeps its lines
    ''' until a file-writing OK button or reset runs.
    ''' </summary>
    Private Sub ButtonX9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX9.Click
        ListBox1.Items.Clear()
        Label7.Visible = True
    End Sub

    ''' <summary>
    ''' Runs on both checking and unchecking, so each engine flag follows its button and is saved on
    ''' every change; RadioButton2, RadioButton3 and RadioButton8 work the same way.
    ''' </summary>
    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
        My.Settings.google = RadioButton1.Checked
        settings.Save()
        My.Settings.Save()
    End Sub

    Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged
        My.Settings.bing = RadioButton2.Checked
        settings.Save()
        My.Settings.Save()
    End Sub

    Private Sub RadioButton3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton3.CheckedChanged
        My.Settings.yahoo = RadioButton3.Checked
        settings.Save()
        My.Settings.Save()
    End Sub

    ''' <summary>
    ''' Same steps as ButtonX8: stores the homepage, hides the window, then rewrites both list files
    ''' from the lists.
    ''' </summary>
    Private Sub ButtonX10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX10.Click
        If Not TextBoxX1.Text = Nothing Then
            If Not TextBoxX1.Text.Contains("http://www.") Then
                My.Settings.once = False
            End If

            If Not My.Settings.once AndAlso Not TextBoxX1.Text.Contains("://") Then
                TextBoxX1.Text = "http://www." & (TextBoxX1.Text)
                My.Settings.once = True
            End If

            If TextBoxX1.Text.Contains("http://www.") Then
                My.Settings.once = True

            ElseIf Not TextBoxX1.Text.Contains("http://www.") Then
                My.Settings.once = False
            End If

            If My.Settings.once = True Then
                TextBoxX1.Text = (TextBoxX1.Text)
            End If
        End If

        My.Settings.homepage = Me.TextBoxX1.Text
        My.Settings.Save()
        Me.settings.Save()

        If My.Settings.homepage = Nothing Then
            My.Settings.homepage = TextBoxX1.Text
            Me.settings.Save()
            My.Settings.Save()
            Me.Hide()
        Else
            Me.settings.Save()
            My.Settings.Save()
            Me.Hide()
        End If

        My.Settings.firstrun2 = False
        My.Settings.Save()
        Me.settings.Save()

        w = New StreamWriter("history.txt")
        For Each line In ListBox2.Items
            w.WriteLine(line)
        Next
        w.Close()

        w = New StreamWriter("bookmarks.txt")
        For Each line In ListBox1.Items
            w.WriteLine(line)
        Next
        w.Close()
    End Sub

    ''' <summary>
    ''' Same steps as ButtonX8; the homepage goes through the same prefix check before the files are
    ''' rewritten.
    ''' </summary>
    Private Sub ButtonX11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX11.Click
        If Not TextBoxX1.Text = Nothing Then
            If Not TextBoxX1.Text.Contains("http://www.") Then
                My.Settings.once = False
            End If

            If Not My.Settings.once AndAlso Not TextBoxX1.Text.Contains("://") Then
                TextBoxX1.Text = "http://www." & (TextBoxX1.Text)
                My.Settings.once = True
            End If

            If TextBoxX1.Text.Contains("http://www.") Then
                My.Settings.once = True

            ElseIf Not TextBoxX1.Text.Contains("http://www.") Then
                My.Settings.once = False
            End If

            If My.Settings.once = True Then
                TextBoxX1.Text = (TextBoxX1.Text)
            End If
        End If

        My.Settings.homepage = Me.TextBoxX1.Text
        My.Settings.Save()
        Me.settings.Save()

        If My.Settings.homepage = Nothing Then
            My.Settings.homepage = TextBoxX1.Text
            Me.settings.Save()
            My.Settings.Save()
            Me.Hide()
        Else
            Me.settings.Save()
            My.Settings.Save()
            Me.Hide()
        End If

        My.Settings.firstrun2 = False
        My.Settings.Save()
        Me.settings.Save()

        w = New StreamWriter("history.txt")
        For Each line In ListBox2.Items
            w.WriteLine(line)
        Next
        w.Close()

        w = New StreamWriter("bookmarks.txt")
        For Each line In ListBox1.Items
            w.WriteLine(line)
        Next
        w.Close()
    End Sub

    ''' <summary>
    ''' Same steps as ButtonX8, ending with history.txt and bookmarks.txt overwritten from ListBox2
    ''' and ListBox1.
    ''' </summary>
    Private Sub ButtonX12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX12.Click
        If Not TextBoxX1.Text = Nothing Then
            If Not TextBoxX1.Text.Contains("http://www.") Then
                My.Settings.once = False
            End If

            If Not My.Settings.once AndAlso Not TextBoxX1.Text.Contains("://") Then
                TextBoxX1.Text = "http://www." & (TextBoxX1.Text)
                My.Settings.once = True
            End If

            If TextBoxX1.Text.Contains("http://www.") Then
                My.Settings.once = True

            ElseIf Not TextBoxX1.Text.Contains("http://www.") Then
                My.Settings.once = False
            End If

            If My.Settings.once = True Then
                TextBoxX1.Text = (TextBoxX1.Text)
            End If
        End If

        My.Settings.homepage = Me.TextBoxX1.Text
        My.Settings.Save()
        Me.settings.Save()

        If My.Settings.homepage = Nothing Then
            My.Settings.homepage = TextBoxX1.Text
            Me.settings.Save()
            My.Settings.Save()
            Me.Hide()
        Else
            Me.settings.Save()
            My.Settings.Save()
            Me.Hide()
        End If

        My.Settings.firstrun2 = False
        My.Settings.Save()
        Me.settings.Save()

        w = New StreamWriter("history.txt")
        For Each line In ListBox2.Items
            w.WriteLine(line)
        Next
        w.Close()

        w = New StreamWriter("bookmarks.txt")
        For Each line In ListBox1.Items
            w.WriteLine(line)
        Next
        w.Close()
    End Sub

    ''' <summary>
    ''' Copies tabs.TextBoxX1's text into the homepage box without saving; it becomes the homepage
    ''' only when an OK button runs.
    ''' </summary>
    Private Sub ButtonX1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX1.Click
        TextBoxX1.Text = tabs.TextBoxX1.Text
    End Sub

    ''' <summary>
    ''' Double-click version of ButtonX6 with identical steps.
    ''' </summary>
    Private Sub ListBox2_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListBox2.DoubleClick
        Dim tp As New TabPage("History")
        Dim aws As New WebControl
        tabs.TabControl1.TabPages.Add(tp)
        tabs.TabControl1.SelectedTab = tp
        tp.Controls.Add(aws)
        aws.Dock = DockStyle.Fill
        For Each wc As WebControl In tabs.TabControl1.SelectedTab.Controls
            tabs.aws = wc
            Exit For
        Next
        If ListBox2.SelectedItem = Nothing Then
        Else
            aws.Source = New Uri(ListBox2.SelectedItem.ToString)
            Me.Hide()
        End If
    End Sub

    ''' <summary>
    ''' Double-click version of ButtonX7, sharing its new-tab and same-tab paths; keep the two in
    ''' step.
    ''' </summary>
    Private Sub ListBox1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListBox1.DoubleClick
        If RadioButton6.Checked = True Then
            Dim tp As New TabPage("Bookmarks")
            Dim aws As New WebControl
            tabs.TabControl1.TabPages.Add(tp)
            tabs.TabControl1.SelectedTab = tp
            tp.Controls.Add(aws)
            aws.Dock = DockStyle.Fill
            For Each wc As WebControl In tabs.TabControl1.SelectedTab.Controls
                tabs.aws = wc
                Exit For
            Next
            If ListBox1.SelectedItem = Nothing Then
            Else
                aws.Source = New Uri(ListBox1.SelectedItem.ToString)
                Me.Hide()
            End If
        ElseIf RadioButton7.Checked = True Then
            If ListBox1.SelectedItem = Nothing Then
            Else
                tabs.aws.Source = New Uri(ListBox1.SelectedItem.ToString)
                Me.Close()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same steps as ButtonX8: homepage saved, window hidden, both list files rewritten.
    ''' </summary>
    Private Sub ButtonX13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX13.Click
        If Not TextBoxX1.Text = Nothing Then
            If Not TextBoxX1.Text.Contains("http://www.") Then
                My.Settings.once = False
            End If

            If Not My.Settings.once AndAlso Not TextBoxX1.Text.Contains("://") Then
                TextBoxX1.Text = "http://www." & (TextBoxX1.Text)
                My.Settings.once = True
            End If

            If TextBoxX1.Text.Contains("http://www.") Then
                My.Settings.once = True

            ElseIf Not TextBoxX1.Text.Contains("http://www.") Then
                My.Settings.once = False
            End If

            If My.Settings.once = True Then
                TextBoxX1.Text = (TextBoxX1.Text)
            End If
        End If

        My.Settings.homepage = Me.TextBoxX1.Text
        My.Settings.Save()
        Me.settings.Save()

        If My.Settings.homepage = Nothing Then
            My.Settings.homepage = TextBoxX1.Text
            Me.settings.Save()
            My.Settings.Save()
            Me.Hide()
        Else
            Me.settings.Save()
            My.Settings.Save()
            Me.Hide()
        End If

        My.Settings.firstrun2 = False
        My.Settings.Save()
        Me.settings.Save()

        w = New StreamWriter("history.txt")
        For Each line In ListBox2.Items
            w.WriteLine(line)
        Next
        w.Close()

        w = New StreamWriter("bookmarks.txt")
        For Each line In ListBox1.Items
            w.WriteLine(line)
        Next
        w.Close()
    End Sub

    ''' <summary>
    ''' This runs when the button is unchecked as well as when it is checked, and each handler sets
    ''' only its own bookmark flag from its own state.
    ''' </summary>
    Private Sub RadioButton6_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton6.CheckedChanged
        My.Settings.openbookmarksinnewtab = RadioButton6.Checked
        My.Settings.Save()
    End Sub

    ''' <summary>
    ''' If RadioButton6 and RadioButton7 share a group, checking one unchecks the other, so both
    ''' flags are rewritten on each switch; with both False, opening a bookmark does nothing.
    ''' </summary>
    Private Sub RadioButton7_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton7.CheckedChanged
        My.Settings.openbookmarksinsamewindow = RadioButton7.Checked
        My.Settings.Save()
    End Sub

    ''' <summary>
    ''' Removes the selected bookmark from the list in memory only. Removing the last item leaves
    ''' Label7 hidden, because only Load and ButtonX9 set it visible.
    ''' </summary>
    Private Sub ButtonX14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX14.Click
        ListBox1.Items.Remove(ListBox1.SelectedItem)
    End Sub

    ''' <summary>
    ''' Removes the selected history entry in memory; Label8 becomes visible again only through
    ''' ButtonX5.
    ''' </summary>
    Private Sub ButtonX15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX15.Click
        ListBox2.Items.Remove(ListBox2.SelectedItem)
    End Sub

    ''' <summary>
    ''' Polls the list counts. Count &gt; Nothing compares against 0, and the timer only hides the
    ''' empty-list labels, never shows them.
    ''' </summary>
    Private Sub listboxcount_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles listboxcount.Tick

        If ListBox1.Items.Count > Nothing Then
            Label7.Visible = False
        End If

        If ListBox2.Items.Count > Nothing Then
            Label8.Visible = False
        End If

    End Sub

    ''' <summary>
    ''' Saves the RadioButton8 flag whenever its state changes, the only place where that flag is
    ''' written apart from reset.
    ''' </summary>
    Private Sub RadioButton8_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton8.CheckedChanged
        My.Settings.youtube = RadioButton8.Checked
        settings.Save()
        My.Settings.Save()
    End Sub

    ''' <summary>
    ''' PictureBox1 to PictureBox5 run the same sequence, each with its own texts: confirm, clear
    ''' the stored texts, set the control texts, copy 17 of them into the romanian-named settings,
    ''' save, then restart so the next Load applies them.
    ''' </summary>
    Private Sub PictureBox1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        If MessageBox.Show("WebRun va reporni pentru setarea limbii dorite, doriti sa reporniti?", "WebRun", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = System.Windows.Forms.DialogResult.Yes Then

            ' Twenty settings are cleared but only seventeen are filled again below, so
            ' romanianbookmarkscheck, romanianchooseautocompleteoptionslabel and
            ' romanianhistorycheck stay empty after any language change.
            My.Settings.romanianbookmarkscheck = Nothing
            My.Settings.romanianbuttonremove = Nothing
            My.Settings.romanianchooseasearchenginelabel = Nothing
            My.Settings.romanianchooseautocompleteoptionslabel = Nothing
            My.Settings.romanianclearbutton = Nothing
            My.Settings.romanianfirstokbutton = Nothing
            My.Settings.romanianhistorycheck = Nothing
            My.Settings.romanianhomepagesettingslabel = Nothing
            My.Settings.romanianlabel6hint = Nothing
            My.Settings.romaniannewtabcheck = Nothing
            My.Settings.romaniannobookmarksaddedlabel = Nothing
            My.Settings.romaniannohistorytodisplaylabel8 = Nothing
            My.Settings.romanianopenbookmarksinlabel = Nothing
            My.Settings.romanianoptimizebutton = Nothing
            My.Settings.romanianresetbutton = Nothing
            My.Settings.romaniansearchbutton = Nothing
            My.Settings.romaniansetwebrunasdefaultbrowser = Nothing
            My.Settings.romanianusecurrentpage = Nothing
            My.Settings.romanianwelcometoapplicationcoresettings = Nothing
            My.Settings.romniansametabcheck = Nothing

            ' The texts for ButtonX12, X11, X10, X8, X13, X17, X15, X5 and X6 apply only to this
            ' window; at the next Load they come from the shared settings copied from ButtonX2,
            ' ButtonX14, ButtonX9 and ButtonX7.
            Label1.Text = "Selectati pagina de acasa:"
            CheckBox1.Text = "Presetati WebRun ca fiind navigatorul principal"
            ButtonX1.Text = "Folositi pagina curenta"
            ButtonX2.Text = "Bine"
            Label7.Text = "Niciun semn de carte adaugat!"
            ButtonX14.Text = "Elimina"
            ButtonX9.Text = "Goleste"
            ButtonX7.Text = "Cauta"
            ButtonX12.Text = "Bine"
            Label8.Text = "Nu exista istoric!"
            ButtonX15.Text = "Elimina"
            ButtonX5.Text = "Goleste"
            ButtonX6.Text = "Cauta"
            ButtonX11.Text = "Bine"
            Label3.Text = "Bine ati venit la setarile principale!"
            ButtonX3.Text = "Restaurare"
            ButtonX4.Text = "Optimizare"
            ButtonX10.Text = "Bine"
            Label6.Text = "Sfat: Setari: Click dreapta pe tabul curent sau pe butonul de setari!"
            Label2.Text = "Alegeti un motor de cautare:"
            ButtonX8.Text = "Bine"
            Label5.Text = "Deschideti semnele de carte in:"
            RadioButton6.Text = "Tab Nou"
            RadioButton7.Text = "Acelasi Tab"
            ButtonX13.Text = "Bine"
            ButtonX17.Text = "Bine"

            ' Values are read back from the controls rather than the literals, so each stored text
            ' always matches what was just displayed.
            My.Settings.romanianhomepagesettingslabel = Label1.Text
            My.Settings.romanianusecurrentpage = ButtonX1.Text
            My.Settings.romanianfirstokbutton = ButtonX2.Text
            My.Settings.romaniansetwebrunasdefaultbrowser = CheckBox1.Text
            My.Settings.romaniannobookmarksaddedlabel = Label7.Text
            My.Settings.romanianbuttonremove = ButtonX14.Text
            My.Settings.romanianclearbutton = ButtonX9.Text
            My.Settings.romaniansearchbutton = ButtonX7.Text
            My.Settings.romaniannohistorytodisplaylabel8 = Label8.Text
            My.Settings.romanianwelcometoapplicationcoresettings = Label3.Text
            My.Settings.romanianresetbutton = ButtonX3.Text
            My.Settings.romanianoptimizebutton = ButtonX4.Text
            My.Settings.romanianlabel6hint = Label6.Text
            My.Settings.romanianchooseasearchenginelabel = Label2.Text
            My.Settings.romanianopenbookmarksinlabel = Label5.Text
            My.Settings.romaniannewtabcheck = RadioButton6.Text
            My.Settings.romniansametabcheck = RadioButton7.Text


            ' Saved before Restart. FormClosing still runs during the restart and saves the radio
            ' flags and firstrun2, but it does not change these texts.
            My.Settings.Save()
            MsgBox("Se schimba limba in Romana, daca apare o problema, reporniti aplicatia!", MsgBoxStyle.Information, Nothing)
            ' Application.Restart shuts the application down and starts a new instance, whose Load
            ' reads the saved texts.
            Restart()
        End If
    End Sub

    ''' <summary>
    ''' Same steps as PictureBox1 with a different set of texts, stored under the same
    ''' romanian-named settings.
    ''' </summary>
    Private Sub PictureBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox2.Click
        If MessageBox.Show("WebRun dil değişikliği tamamlamak için yeniden başlayacaktır, yeniden başlatmanızı istiyor musunuz?", "WebRun", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = System.Windows.Forms.DialogResult.Yes Then
            My.Settings.romanianbookmarkscheck = Nothing
            My.Settings.romanianbuttonremove = Nothing
            My.Settings.romanianchooseasearchenginelabel = Nothing
            My.Settings.romanianchooseautocompleteoptionslabel = Nothing
            My.Settings.romanianclearbutton = Nothing
            My.Settings.romanianfirstokbutton = Nothing
            My.Settings.romanianhistorycheck = Nothing
            My.Settings.romanianhomepagesettingslabel = Nothing
            My.Settings.romanianlabel6hint = Nothing
            My.Settings.romaniannewtabcheck = Nothing
            My.Settings.romaniannobookmarksaddedlabel = Nothing
            My.Settings.romaniannohistorytodisplaylabel8 = Nothing
            My.Settings.romanianopenbookmarksinlabel = Nothing
            My.Settings.romanianoptimizebutton = Nothing
            My.Settings.romanianresetbutton = Nothing
            My.Settings.romaniansearchbutton = Nothing
            My.Settings.romaniansetwebrunasdefaultbrowser = Nothing
            My.Settings.romanianusecurrentpage = Nothing
            My.Settings.romanianwelcometoapplicationcoresettings = Nothing
            My.Settings.romniansametabcheck = Nothing

            Label1.Text = "Ana sayfa seçin:"
            CheckBox1.Text = "Ana tarayıcı olarak WebRun önceden belirlenmiş"
            ButtonX1.Text = "Geçerli sayfayı kullanın"
            ButtonX2.Text = "iyi"
            Label7.Text = "Hiçbir yer imi eklenmiş!"
            ButtonX14.Text = "Kaldırmak"
            ButtonX9.Text = "Boş"
            ButtonX7.Text = "Arama"
            ButtonX12.Text = "iyi"
            Label8.Text = "Hayır Tarihi!"
            ButtonX15.Text = "Kaldırmak"
            ButtonX5.Text = "Boş"
            ButtonX6.Text = "Arama"
            ButtonX11.Text = "iyi"
            Label3.Text = "Ana ayarlarının hoş geldiniz!"
            ButtonX3.Text = "Restorasyon"
            ButtonX4.Text = "Optimizasyon"
            ButtonX10.Text = "iyi"
            Label6.Text = "İpucu: Ayarlar: Sağ geçerli sekme veya set butonuna tıklayın!"
            Label2.Text = "Bir arama motoru seçin:"
            ButtonX8.Text = "iyi"
            Label5.Text = "Açık imleri içinde:"
            RadioButton6.Text = "Yeni Sekme"
            RadioButton7.Text = "Aynı Tab"
            ButtonX13.Text = "iyi"
            ButtonX17.Text = "iyi"

            My.Settings.romanianhomepagesettingslabel = Label1.Text
            My.Settings.romanianusecurrentpage = ButtonX1.Text
            My.Settings.romanianfirstokbutton = ButtonX2.Text
            My.Settings.romaniansetwebrunasdefaultbrowser = CheckBox1.Text
            My.Settings.romaniannobookmarksaddedlabel = Label7.Text
            My.Settings.romanianbuttonremove = ButtonX14.Text
            My.Settings.romanianclearbutton = ButtonX9.Text
            My.Settings.romaniansearchbutton = ButtonX7.Text
            My.Settings.romaniannohistorytodisplaylabel8 = Label8.Text
            My.Settings.romanianwelcometoapplicationcoresettings = Label3.Text
            My.Settings.romanianresetbutton = ButtonX3.Text
            My.Settings.romanianoptimizebutton = ButtonX4.Text
            My.Settings.romanianlabel6hint = Label6.Text
            My.Settings.romanianchooseasearchenginelabel = Label2.Text
            My.Settings.romanianopenbookmarksinlabel = Label5.Text
            My.Settings.romaniannewtabcheck = RadioButton6.Text
            My.Settings.romniansametabcheck = RadioButton7.Text


            My.Settings.Save()

            MsgBox("Sorun sadece tekrar yeniden belirirse, Türk değişiyor!", MsgBoxStyle.Information, Nothing)
            Restart()
        End If
    End Sub

    ''' <summary>
    ''' Same steps as PictureBox1 with another set of texts; only the stored values differ, not the
    ''' setting names.
    ''' </summary>
    Private Sub PictureBox3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox3.Click
        If MessageBox.Show("WebRun sarà riavviato per completare il cambiamento di lingua, Vuoi farlo ora?", "WebRun", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = System.Windows.Forms.DialogResult.Yes Then
            My.Settings.romanianbookmarkscheck = Nothing
            My.Settings.romanianbuttonremove = Nothing
            My.Settings.romanianchooseasearchenginelabel = Nothing
            My.Settings.romanianchooseautocompleteoptionslabel = Nothing
            My.Settings.romanianclearbutton = Nothing
            My.Settings.romanianfirstokbutton = Nothing
            My.Settings.romanianhistorycheck = Nothing
            My.Settings.romanianhomepagesettingslabel = Nothing
            My.Settings.romanianlabel6hint = Nothing
            My.Settings.romaniannewtabcheck = Nothing
            My.Settings.romaniannobookmarksaddedlabel = Nothing
            My.Settings.romaniannohistorytodisplaylabel8 = Nothing
            My.Settings.romanianopenbookmarksinlabel = Nothing
            My.Settings.romanianoptimizebutton = Nothing
            My.Settings.romanianresetbutton = Nothing
            My.Settings.romaniansearchbutton = Nothing
            My.Settings.romaniansetwebrunasdefaultbrowser = Nothing
            My.Settings.romanianusecurrentpage = Nothing
            My.Settings.romanianwelcometoapplicationcoresettings = Nothing
            My.Settings.romniansametabcheck = Nothing

            Label1.Text = "Selezionare la home page:"
            CheckBox1.Text = "Imposta WebRun come browser principale:"
            ButtonX1.Text = "Usa la pagina corrente"
            ButtonX2.Text = "OK"
            Label7.Text = "Nessun preferito aggiunto!"
            ButtonX14.Text = "Rimuovi"
            ButtonX9.Text = "Cancella elementi"
            ButtonX7.Text = "Trova"
            ButtonX12.Text = "OK"
            Label8.Text = "Nessuna cronologia trovata!"
            ButtonX15.Text = "Rimuovi"
            ButtonX5.Text = "Cancella elementi"
            ButtonX6.Text = "Trova"
            ButtonX11.Text = "OK"
            Label3.Text = "Benvenuti alle impostazioni principali!"
            ButtonX3.Text = "Reset"
            ButtonX4.Text = "Ottimizza"
            ButtonX10.Text = "OK"
            Label6.Text = "Consiglio: Tasto destro sulla pagina corrente per cambiare le impostazioni!"
            Label2.Text = "Scegli un motore di ricerca:"
            ButtonX8.Text = "OK"
            Label5.Text = "Apri Preferiti In:"
            RadioButton6.Text = "Nuova Tabbella"
            RadioButton7.Text = "Stessa Tabbella"
            ButtonX13.Text = "OK"
            ButtonX17.Text = "OK"

            My.Settings.romanianhomepagesettingslabel = Label1.Text
            My.Settings.romanianusecurrentpage = ButtonX1.Text
            My.Settings.romanianfirstokbutton = ButtonX2.Text
            My.Settings.romaniansetwebrunasdefaultbrowser = CheckBox1.Text
            My.Settings.romaniannobookmarksaddedlabel = Label7.Text
            My.Settings.romanianbuttonremove = ButtonX14.Text
            My.Settings.romanianclearbutton = ButtonX9.Text
            My.Settings.romaniansearchbutton = ButtonX7.Text
            My.Settings.romaniannohistorytodisplaylabel8 = Label8.Text
            My.Settings.romanianwelcometoapplicationcoresettings = Label3.Text
            My.Settings.romanianresetbutton = ButtonX3.Text
            My.Settings.romanianoptimizebutton = ButtonX4.Text
            My.Settings.romanianlabel6hint = Label6.Text
            My.Settings.romanianchooseasearchenginelabel = Label2.Text
            My.Settings.romanianopenbookmarksinlabel = Label5.Text
            My.Settings.romaniannewtabcheck = RadioButton6.Text
            My.Settings.romniansametabcheck = RadioButton7.Text

            My.Settings.Save()

            MsgBox("Cambiare a Italiano, se un problema appare solo riavviare di nuovo!", MsgBoxStyle.Information, Nothing)
            Restart()
        End If
    End Sub

    ''' <summary>
    ''' Same steps as PictureBox1 with English texts, which replace any language stored earlier
    ''' under the romanian-named settings.
    ''' </summary>
    Private Sub PictureBox4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox4.Click
        If MessageBox.Show("WebRun will restart to complete language change, do you wish to restart?", "WebRun", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = System.Windows.Forms.DialogResult.Yes Then
            My.Settings.romanianbookmarkscheck = Nothing
            My.Settings.romanianbuttonremove = Nothing
            My.Settings.romanianchooseasearchenginelabel = Nothing
            My.Settings.romanianchooseautocompleteoptionslabel = Nothing
            My.Settings.romanianclearbutton = Nothing
            My.Settings.romanianfirstokbutton = Nothing
            My.Settings.romanianhistorycheck = Nothing
            My.Settings.romanianhomepagesettingslabel = Nothing
            My.Settings.romanianlabel6hint = Nothing
            My.Settings.romaniannewtabcheck = Nothing
            My.Settings.romaniannobookmarksaddedlabel = Nothing
            My.Settings.romaniannohistorytodisplaylabel8 = Nothing
            My.Settings.romanianopenbookmarksinlabel = Nothing
            My.Settings.romanianoptimizebutton = Nothing
            My.Settings.romanianresetbutton = Nothing
            My.Settings.romaniansearchbutton = Nothing
            My.Settings.romaniansetwebrunasdefaultbrowser = Nothing
            My.Settings.romanianusecurrentpage = Nothing
            My.Settings.romanianwelcometoapplicationcoresettings = Nothing
            My.Settings.romniansametabcheck = Nothing

            Label1.Text = "Choose a homepage setting:"
            CheckBox1.Text = "Make WebRun as my default web browser!"
            ButtonX1.Text = "Use current page"
            ButtonX2.Text = "OK"
            Label7.Text = "No bookmarks added!"
            ButtonX14.Text = "Remove"
            ButtonX9.Text = "Clear"
            ButtonX7.Text = "Search"
            ButtonX12.Text = "OK"
            Label8.Text = "No history to display!"
            ButtonX15.Text = "Remove"
            ButtonX5.Text = "Clear"
            ButtonX6.Text = "Search"
            ButtonX11.Text = "OK"
            Label3.Text = "Welcome to application core settings!"
            ButtonX3.Text = "Reset"
            ButtonX4.Text = "Optimize"
            ButtonX10.Text = "OK"
            Label6.Text = "Hint: Right click on the selected tab and choose settings and also right click to the last button Settings Button and choose settings."
            Label2.Text = "Choose a search engine:"
            ButtonX8.Text = "OK"
            Label5.Text = "Open Bookmarks in:"
            RadioButton6.Text = "New Tab"
            RadioButton7.Text = "Same Tab"
            ButtonX13.Text = "OK"
            ButtonX17.Text = "OK"


            My.Settings.romanianhomepagesettingslabel = Label1.Text
            My.Settings.romanianusecurrentpage = ButtonX1.Text
            My.Settings.romanianfirstokbutton = ButtonX2.Text
            My.Settings.romaniansetwebrunasdefaultbrowser = CheckBox1.Text
            My.Settings.romaniannobookmarksaddedlabel = Label7.Text
            My.Settings.romanianbuttonremove = ButtonX14.Text
            My.Settings.romanianclearbutton = ButtonX9.Text
            My.Settings.romaniansearchbutton = ButtonX7.Text
            My.Settings.romaniannohistorytodisplaylabel8 = Label8.Text
            My.Settings.romanianwelcometoapplicationcoresettings = Label3.Text
            My.Settings.romanianresetbutton = ButtonX3.Text
            My.Settings.romanianoptimizebutton = ButtonX4.Text
            My.Settings.romanianlabel6hint = Label6.Text
            My.Settings.romanianchooseasearchenginelabel = Label2.Text
            My.Settings.romanianopenbookmarksinlabel = Label5.Text
            My.Settings.romaniannewtabcheck = RadioButton6.Text
            My.Settings.romniansametabcheck = RadioButton7.Text

            My.Settings.Save()
            MsgBox("Changing to American, if a problem appears just restart again!", MsgBoxStyle.Information, Nothing)
            Restart()
        End If
    End Sub

    ''' <summary>
    ''' Same steps as PictureBox1 with another set of texts, applied after the restart by Load.
    ''' </summary>
    Private Sub PictureBox5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox5.Click
        If MessageBox.Show("Языковые изменения вступят в силу после перезапуска программы. Желаете перезапустить WebRun?", "WebRun", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = System.Windows.Forms.DialogResult.Yes Then
            My.Settings.romanianbookmarkscheck = Nothing
            My.Settings.romanianbuttonremove = Nothing
            My.Settings.romanianchooseasearchenginelabel = Nothing
            My.Settings.romanianchooseautocompleteoptionslabel = Nothing
            My.Settings.romanianclearbutton = Nothing
            My.Settings.romanianfirstokbutton = Nothing
            My.Settings.romanianhistorycheck = Nothing
            My.Settings.romanianhomepagesettingslabel = Nothing
            My.Settings.romanianlabel6hint = Nothing
            My.Settings.romaniannewtabcheck = Nothing
            My.Settings.romaniannobookmarksaddedlabel = Nothing
            My.Settings.romaniannohistorytodisplaylabel8 = Nothing
            My.Settings.romanianopenbookmarksinlabel = Nothing
            My.Settings.romanianoptimizebutton = Nothing
            My.Settings.romanianresetbutton = Nothing
            My.Settings.romaniansearchbutton = Nothing
            My.Settings.romaniansetwebrunasdefaultbrowser = Nothing
            My.Settings.romanianusecurrentpage = Nothing
            My.Settings.romanianwelcometoapplicationcoresettings = Nothing
            My.Settings.romniansametabcheck = Nothing

            Label1.Text = "Выбирайте домашнюю страницу:"
            CheckBox1.Text = "Сделать WebRun браузером по умолчанию!"
            ButtonX1.Text = "Использовать текущую страницу"
            ButtonX2.Text = "ОК"
            Label7.Text = "Закладки отсутствуют!"
            ButtonX14.Text = "Удалить"
            ButtonX9.Text = "Чисто"
            ButtonX7.Text = "Поиск"
            ButtonX12.Text = "OK"
            Label8.Text = "Нет истории!"
            ButtonX15.Text = "Удалить"
            ButtonX5.Text = "Чисто!"
            ButtonX6.Text = "Поиск"
            ButtonX11.Text = "ОК"
            Label3.Text = "Добро пожаловать в основных настройках приложения!"
            ButtonX3.Text = "Сброс"
            ButtonX4.Text = "Оптимизировать"
            ButtonX10.Text = "ОК"
            Label6.Text = "Подсказка:  Щелкните правой кноп. мыши на выбран. вкладке, выберите настройки, также щелкните правой кноп. мыши на послед. кнопку Настройка кнопок, выберите нужные вам настройки"
            Label2.Text = "Выберите поисковую систему:"
            ButtonX8.Text = "ОК"
            Label5.Text = "Открыть закладку в:"
            RadioButton6.Text = "Новая вкладка"
            RadioButton7.Text = "Та же самая вкладка"
            ButtonX13.Text = "OK"
            ButtonX17.Text = "OK"

            My.Settings.romanianhomepagesettingslabel = Label1.Text
            My.Settings.romanianusecurrentpage = ButtonX1.Text
            My.Settings.romanianfirstokbutton = ButtonX2.Text
            My.Settings.romaniansetwebrunasdefaultbrowser = CheckBox1.Text
            My.Settings.romaniannobookmarksaddedlabel = Label7.Text
            My.Settings.romanianbuttonremove = ButtonX14.Text
            My.Settings.romanianclearbutton = ButtonX9.Text
            My.Settings.romaniansearchbutton = ButtonX7.Text
            My.Settings.romaniannohistorytodisplaylabel8 = Label8.Text
            My.Settings.romanianwelcometoapplicationcoresettings = Label3.Text
            My.Settings.romanianresetbutton = ButtonX3.Text
            My.Settings.romanianoptimizebutton = ButtonX4.Text
            My.Settings.romanianlabel6hint = Label6.Text
            My.Settings.romanianchooseasearchenginelabel = Label2.Text
            My.Settings.romanianopenbookmarksinlabel = Label5.Text
            My.Settings.romaniannewtabcheck = RadioButton6.Text
            My.Settings.romniansametabcheck = RadioButton7.Text

            My.Settings.Save()

            MsgBox("После смены языка вновь на английский, перезапустите программу!", MsgBoxStyle.Information, Nothing)
            Restart()
        End If
    End Sub

    ''' <summary>
    ''' Same as ButtonX2: saves the homepage and hides the window but leaves both list files
    ''' untouched.
    ''' </summary>
    Private Sub ButtonX17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX17.Click
        If Not TextBoxX1.Text = Nothing Then
            If Not TextBoxX1.Text.Contains("http://www.") Then
                My.Settings.once = False
            End If

            If Not My.Settings.once AndAlso Not TextBoxX1.Text.Contains("://") Then
                TextBoxX1.Text = "http://www." & (TextBoxX1.Text)
                My.Settings.once = True
            End If

            If TextBoxX1.Text.Contains("http://www.") Then
                My.Settings.once = True

            ElseIf Not TextBoxX1.Text.Contains("http://www.") Then
                My.Settings.once = False
            End If

            If My.Settings.once = True Then
                TextBoxX1.Text = (TextBoxX1.Text)
            End If
        End If

        My.Settings.homepage = Me.TextBoxX1.Text
        My.Settings.Save()
        Me.settings.Save()

        If My.Settings.homepage = Nothing Then
            My.Settings.homepage = TextBoxX1.Text
            Me.settings.Save()
            My.Settings.Save()
            Me.Hide()
        Else
            Me.settings.Save()
            My.Settings.Save()
            Me.Hide()
        End If

        My.Settings.firstrun2 = False
        My.Settings.Save()
        Me.settings.Save()
    End Sub

    ''' <summary>
    ''' Ties the resize timer to visibility, so it runs only while the window is shown and stops on
    ''' Hide as well as on close.
    ''' </summary>
    Private Sub webrunapplicationsettings_VisibleChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        If Visible = True Then
            changewindowsize.Start()
        ElseIf Visible = False Then
            changewindowsize.Stop()
        End If
    End Sub

    ''' <summary>
    ''' Each tick applies the size for the current tab: 551 by 121 while the tab at zero-based index
    ''' 5 (the sixth) is selected, otherwise 551 by 190. A size the user sets by hand is overwritten
    ''' on the next tick.
    ''' </summary>
    Private Sub changewindowsize_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles changewindowsize.Tick

        If TabControl1.SelectedIndex = 5 Then
            Size = New Size(551, 121)
        Else
            Size = New Size(551, 190)
        End If

    End Sub

End Class
