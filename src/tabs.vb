''' <summary>
''' Main window. Each tab holds one browser; aws is the browser of the selected tab and TextBoxX1 shows
''' its address. The settings window and the share box reach this form through its default instance.
''' </summary>
Public Class tabs

    ''' <summary>
    ''' The first tab opens the saved home page, and the settings window opens on the first run and
    ''' after Reset.
    ''' </summary>
    Private Sub tabs_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If Not My.Settings.homepage = Nothing Then
            Navigate(My.Settings.homepage)
        End If

        If My.Settings.firstrun2 = True Then
            webrunapplicationsettings.Show()
        End If
    End Sub

    ''' <summary>
    ''' Opens an absolute address as it is, and any other text as a search on the engine chosen in
    ''' Settings. Creating the settings window sets google to True, so Google is the last choice.
    ''' </summary>
    Public Sub Navigate(ByVal text As String)
        Dim address As Uri = Nothing
        If Not Uri.TryCreate(text, UriKind.Absolute, address) Then
            Dim search As String = "http://www.google.com/search?q="
            If My.Settings.youtube = True Then
                search = "http://www.youtube.com/results?search_query="
            ElseIf My.Settings.yahoo = True Then
                search = "http://search.yahoo.com/search?p="
            ElseIf My.Settings.bing = True Then
                search = "http://www.bing.com/search?q="
            End If
            address = New Uri(search & Uri.EscapeDataString(text))
        End If
        aws.Source = address
    End Sub

    Private Sub TextBoxX1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBoxX1.KeyDown
        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            Navigate(TextBoxX1.Text)
        End If
    End Sub

    ''' <summary>
    ''' Every address the browser opens is shown and added to the settings window's History list.
    ''' </summary>
    Private Sub aws_AddressChanged(ByVal sender As Object, ByVal e As Awesomium.Core.UrlEventArgs) Handles aws.AddressChanged
        TextBoxX1.Text = e.Url.ToString
        webrunapplicationsettings.ListBox2.Items.Add(e.Url.ToString)
    End Sub

    ''' <summary>
    ''' The first control of the selected tab becomes aws. A tab that is selected before its browser
    ''' is added keeps the previous aws; the code that adds the browser sets aws itself.
    ''' </summary>
    Private Sub TabControl1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabControl1.SelectedIndexChanged
        For Each page As Awesomium.Windows.Forms.WebControl In TabControl1.SelectedTab.Controls
            aws = page
            TextBoxX1.Text = aws.Source?.ToString
            Exit For
        Next
    End Sub

    Private Sub SettingsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SettingsToolStripMenuItem.Click
        webrunapplicationsettings.Show()
    End Sub

    Private Sub AddToBookmarksToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddToBookmarksToolStripMenuItem.Click
        If aws.Source IsNot Nothing Then
            webrunapplicationsettings.ListBox1.Items.Add(aws.Source.ToString)
        End If
    End Sub

    Private Sub ShareToFacebookToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ShareToFacebookToolStripMenuItem.Click
        sharebox.Show()
    End Sub

End Class
