Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Starts each test on a fresh program: its own settings and working folders (never the user's),
''' default settings, no history.txt or bookmarks.txt, and no window created yet. The windows are the
''' program's own default instances, as the forms reach each other.
''' </summary>
Module Program

    Private folder As String

    ReadOnly Property Forms As webrunwebbrowser.My.MyProject.MyForms
        Get
            Return webrunwebbrowser.My.MyProject.Forms
        End Get
    End Property

    ReadOnly Property Settings As webrunwebbrowser.My.MySettings
        Get
            Return webrunwebbrowser.My.MySettings.Default
        End Get
    End Property

    Sub Start()
        If folder Is Nothing Then
            folder = Path.Combine(Path.GetTempPath(), "webrunwebbrowser-tests")
            If Directory.Exists(folder) Then Directory.Delete(folder, True)
            Directory.CreateDirectory(folder)
            Environment.SetEnvironmentVariable("XDG_DATA_HOME", folder)
            Directory.SetCurrentDirectory(folder)
        End If
        Forms.sharebox = Nothing
        Forms.webrunapplicationsettings = Nothing
        Forms.tabs = Nothing
        File.Delete("history.txt")
        File.Delete("bookmarks.txt")
        ' Under Mono, Settings.Reset keeps a value that was set but never read, so the file goes instead.
        For Each config In Directory.GetFiles(folder, "user.config", SearchOption.AllDirectories)
            File.Delete(config)
        Next
        Settings.Reload()
    End Sub

    ''' <summary>
    ''' Drops the current settings window and shows a new one, as the next Settings click does after
    ''' Same Tab has closed it or the program has restarted.
    ''' </summary>
    Function NewSettingsWindow() As webrunwebbrowser.webrunapplicationsettings
        Forms.webrunapplicationsettings = Nothing
        Forms.webrunapplicationsettings.Show()
        Return Forms.webrunapplicationsettings
    End Function

    ''' <summary>
    ''' Raises a control event that has no public trigger, such as a click on a text box or a double
    ''' click on a list.
    ''' </summary>
    Sub Raise(ByVal target As Control, ByVal eventName As String)
        GetType(Control).GetMethod("On" & eventName, BindingFlags.Instance Or BindingFlags.NonPublic) _
            .Invoke(target, New Object() {EventArgs.Empty})
    End Sub

    ''' <summary>
    ''' Runs the message loop, timers included, until the condition holds or two seconds pass.
    ''' </summary>
    Function WaitFor(ByVal condition As Func(Of Boolean)) As Boolean
        Dim until As Date = Now.AddSeconds(2)
        Do Until condition() OrElse Now > until
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
        Return condition()
    End Function

End Module
