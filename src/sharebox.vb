' Records the current tab's web control in tabs.aws, copies tabs' text into this form, and opens a
' new tab that browses Facebook; clicking the text box copies its text.
Imports DevComponents.DotNetBar
Imports Awesomium.Core

Public Class sharebox

    Private Sub sharebox_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Only the first WebControl on the selected tab is kept, because Exit For stops after it.
        For Each page As Awesomium.Windows.Forms.WebControl In tabs.TabControl1.SelectedTab.Controls
            tabs.aws = page
            Exit For
        Next

        Me.TextBoxX1.Text = tabs.TextBoxX1.Text

        Me.Refresh()

        Dim Page1 As New TabPage("Share To Facebook")
        Dim fbbrowser As New Awesomium.Windows.Forms.WebControl

        tabs.TabControl1.TabPages.Add(Page1)
        tabs.TabControl1.SelectedTab = Page1
        Page1.Controls.Add(fbbrowser)
        fbbrowser.Show()
        fbbrowser.Dock = DockStyle.Fill

        Try

            ' A string without a scheme is not an absolute URI, so this throws UriFormatException
            ' and the catch uses the http form.
            fbbrowser.Source = New System.Uri("www.facebook.com")

        Catch Ex As UriFormatException

            fbbrowser.Source = New System.Uri("http://www.facebook.com")

        End Try
    
    End Sub

    Private Sub TextBoxX1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxX1.Click

    Me.Label3.Visible = True
    Me.PictureBox1.Visible = True
    ' Selecting all first makes Copy put the whole text on the clipboard.
    Me.TextBoxX1.SelectAll()
    Me.TextBoxX1.Copy()

    End Sub

    Private Sub ButtonX2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX2.Click
    Me.Close()
    End Sub

End Class
