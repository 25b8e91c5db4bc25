' The forms share one UI thread's worth of state: the tests run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' What a user does with the window, through frmMain as the program joins it. The README's test
''' command gives the run a HOME of its own, so the settings these tests store are theirs alone.
''' </summary>
Public Class frmMainTests
    Implements IDisposable

    ''' <summary>
    ''' A random folder per test instance, so the config file and anything a test writes stay apart
    ''' from other tests.
    ''' </summary>
    Private ReadOnly Folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
    Private ReadOnly Forms As New List(Of frmMain)
    Private ReadOnly ConfFile As String = Path.Combine(Folder, "dosbox.conf")

    ''' <summary>
    ''' Lines joined with vbLf. The commented-out output line, keepme and [custom] are lines that no
    ''' control sets, so the save tests can check that they come back untouched.
    ''' </summary>
    Private Const Conf As String =
        "# A test config" & vbLf &
        "[sdl]" & vbLf &
        "fullscreen=true" & vbLf &
        "# output=opengl" & vbLf &
        "output=overlay" & vbLf &
        "keepme=1" & vbLf &
        "" & vbLf &
        "[cpu]" & vbLf &
        "cycles=12000" & vbLf &
        "" & vbLf &
        "[custom]" & vbLf &
        "thing=2" & vbLf &
        "" & vbLf &
        "[autoexec]" & vbLf &
        "# Lines in this section will be run at startup." & vbLf &
        "mount c /tmp"

    Public Sub New()
        Directory.CreateDirectory(Folder)
        File.WriteAllText(ConfFile, Conf)
        ' Passing False makes a missing key no error. Clearing the key means frmMain_Load finds
        ' nothing stored and starts from the designer's values.
        Registry.CurrentUser.DeleteSubKeyTree("Software\DWL", False)
    End Sub

    ''' <summary>
    ''' Every form made by NewForm is disposed, closed or not, and then the stored settings and the
    ''' folder go.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        For Each Form As frmMain In Forms
            Form.Dispose()
        Next
        Registry.CurrentUser.DeleteSubKeyTree("Software\DWL", False)
        Directory.Delete(Folder, True)
    End Sub

    Private Function NewForm() As frmMain
        Dim Form As New frmMain()
        Forms.Add(Form)
        ' Show raises Load, so frmMain_Load has read the stored settings before the test acts.
        Form.Show()
        Return Form
    End Function

    ''' <summary>
    ''' A fresh clsINI read from disk, so asserts see what was written, not the form's lines in
    ''' memory.
    ''' </summary>
    Private Shared Function Saved(ByVal FileName As String) As clsINI
        Dim INI As New clsINI()
        INI.Load(FileName)
        Return INI
    End Function

    <Fact>
    Public Sub StartShowsTheWindowWithItsTabsAndIcon()
        Dim Form As frmMain = NewForm()
        Assert.Equal("DWL", Form.Text)
        Assert.Equal(16, Form.tabMain.TabPages.Count)
        Assert.Equal(16, Form.Icon.Width)
    End Sub

    <Fact>
    Public Sub OpenShowsTheFilesValues()
        Dim Form As frmMain = NewForm()
        ' PerformClick opens fdOpen modally; Answer's timer finds the dialog, and Choose types
        ' ConfFile and accepts it, which runs LoadConf.
        Dialogs.Answer(Form, AddressOf Form.btnLoadConf.PerformClick, Sub(D) Dialogs.Choose(D, ConfFile))
        Assert.Equal("true", Form.cmbFullscreen.Text)
        Assert.Equal("overlay", Form.ComboBox4.Text)
        Assert.Equal("12000", Form.ComboBox18.Text)
        ' Conf has no key for ComboBox20, so LoadConf leaves the text the control already had.
        Assert.Equal("normal", Form.ComboBox20.Text)
        Assert.Equal(New String() {"# Lines in this section will be run at startup.", "mount c /tmp"}, Form.txtAutoexec.Lines)
        Assert.Equal(ConfFile, Form.lblErr.Text)
    End Sub

    <Fact>
    Public Sub CancelledOpenOrAFileThatCantBeReadLeavesTheForm()
        Dim Form As frmMain = NewForm()
        Form.LoadConf(ConfFile)
        Form.cmbFullscreen.Text = "false"
        ' Cancelling skips LoadConf, so lblErr keeps the path shown by the earlier LoadConf;
        ' "Open" is the dialog's caption.
        Assert.Equal("Open", Dialogs.Answer(Form, AddressOf Form.mnuFileOpen.PerformClick, AddressOf Dialogs.Cancel))
        Assert.Equal(ConfFile, Form.lblErr.Text)
        ' Load throws before it changes anything, and LoadConf returns after setting lblErr. The
        ' combos keep "false" and INI.FileName stays ConfFile, so the Save below writes there.
        Form.LoadConf(Path.Combine(Folder, "missing.conf"))
        Assert.StartsWith("Could not read " & Path.Combine(Folder, "missing.conf"), Form.lblErr.Text)
        Assert.Equal("false", Form.cmbFullscreen.Text)
        Form.cmdSave.PerformClick()
        Assert.Equal("false", Saved(ConfFile).GetValue("sdl", "fullscreen"))
    End Sub

    <Fact>
    Public Sub SaveWritesTheFormIntoTheLoadedFile()
        ' A comment in a code page, not UTF-8, is written back byte for byte.
        Dim Latin1 As System.Text.Encoding = System.Text.Encoding.GetEncoding("iso-8859-1")
        ' The char is above 127, and Latin-1 writes it as a byte that isn't valid UTF-8 there.
        ' Load's strict UTF-8 read therefore throws and falls back to Latin-1, and Save writes
        ' that back.
        Dim Comment As String = "# A test config f" & ChrW(&HFC) & "r DOSBox"
        File.WriteAllText(ConfFile, Conf.Replace("# A test config", Comment), Latin1)
        Dim Form As frmMain = NewForm()
        Form.LoadConf(ConfFile)
        Form.cmbFullscreen.Text = "false"
        Form.ComboBox18.Text = "9000"
        ' The CRLF splits into two Lines entries, which replace the whole [autoexec] body.
        Form.txtAutoexec.Text = "mount c /tmp" & vbCrLf & "c:"
        Form.mnuFileSave.PerformClick()
        Dim Text As String = File.ReadAllText(ConfFile, Latin1)
        Assert.Contains(Comment, Text)
        Assert.Contains("# output=opengl", Text)
        Assert.Contains("keepme=1", Text)
        ' WriteAllLines ends lines with Environment.NewLine, a lone LF on the Unix hosts these
        ' tests use, and [custom] is written back as it was.
        Assert.Contains("[custom]" & vbLf & "thing=2", Text)
        Dim INI As clsINI = Saved(ConfFile)
        Assert.Equal("false", INI.GetValue("sdl", "fullscreen"))
        Assert.Equal("9000", INI.GetValue("cpu", "cycles"))
        ' Conf lacks cpu core, so SaveConf's SetValue adds it to [cpu] with the control's unloaded
        ' text.
        Assert.Equal("normal", INI.GetValue("cpu", "core"))
        Assert.Equal(New String() {"mount c /tmp", "c:"}, INI.Autoexec)
    End Sub

    <Fact>
    Public Sub SaveWithNothingLoadedOrAFileThatCantBeWrittenSaysSoAndCancelledSaveAsWritesNothing()
        Dim Form As frmMain = NewForm()
        ' Cleared first, so the assert shows that Save itself, through ShowLoaded with no
        ' FileName, set the message.
        Form.lblErr.Text = ""
        Form.cmdSave.PerformClick()
        Assert.Equal("No config file is loaded", Form.lblErr.Text)
        ' Cancelling skips SaveConf, so the folder must still hold only ConfFile.
        Assert.Equal("Save As", Dialogs.Answer(Form, AddressOf Form.btnSaveAs.PerformClick, AddressOf Dialogs.Cancel))
        Assert.Equal(New String() {ConfFile}, Directory.GetFiles(Folder))
        ' The loaded file's folder is gone when Save writes.
        Dim Gone As String = Path.Combine(Folder, "gone", "dosbox.conf")
        Directory.CreateDirectory(Path.GetDirectoryName(Gone))
        File.Copy(ConfFile, Gone)
        Form.LoadConf(Gone)
        ' With the folder deleted after loading, WriteAllLines throws, SaveConf returns with the
        ' message, and INI.FileName stays Gone.
        Directory.Delete(Path.GetDirectoryName(Gone), True)
        Form.cmdSave.PerformClick()
        Assert.StartsWith("Could not write " & Gone, Form.lblErr.Text)
    End Sub

    <Fact>
    Public Sub SaveAsWithNothingLoadedWritesAWholeNewConfig()
        Dim Form As frmMain = NewForm()
        Dim FileName As String = Path.Combine(Folder, "new.conf")
        Form.txtAutoexec.Text = "mount c /tmp"
        ' With nothing loaded, SaveConf adds every tagged section and key from scratch and then
        ' sets Autoexec last.
        Dialogs.Answer(Form, AddressOf Form.mnuFileSaveAs.PerformClick, Sub(D) Dialogs.Choose(D, FileName))
        Dim Lines() As String = File.ReadAllLines(FileName)
        Dim INI As clsINI = Saved(FileName)
        For Each Page As TabPage In Form.tabMain.TabPages
            If CStr(Page.Tag) <> "" Then Assert.Contains("[" & CStr(Page.Tag) & "]", Lines)
            For Each Ctl As Control In Page.Controls
                If TypeOf Ctl Is ComboBox Then Assert.Equal(Ctl.Text, INI.GetValue(CStr(Ctl.Tag).Split(":"c)(0), CStr(Ctl.Tag).Split(":"c)(1)))
            Next
        Next
        ' The file must end with the [autoexec] header and its one line, because AddSection
        ' appends a missing section at the end.
        Assert.Equal(New String() {"[autoexec]", "mount c /tmp"}, Lines.Skip(Lines.Length - 2).ToArray())
        Assert.Equal(FileName, Form.lblErr.Text)
    End Sub

    <Fact>
    Public Sub BrowsePutsTheChosenExecutableInTxtEXE()
        Dim Form As frmMain = NewForm()
        ' A cancelled Browse leaves txtEXE's starting text.
        Assert.Equal("Open", Dialogs.Answer(Form, AddressOf Form.btnBrowseEXE.PerformClick, AddressOf Dialogs.Cancel))
        Assert.Equal("dosbox.exe", Form.txtEXE.Text)
        Dialogs.Answer(Form, AddressOf Form.btnBrowseEXE.PerformClick, Sub(D) Dialogs.Choose(D, "/usr/bin/dosbox"))
        Assert.Equal("/usr/bin/dosbox", Form.txtEXE.Text)
    End Sub

    <Fact>
    Public Sub LaunchStartsDOSBoxWithTheConfigAndCloses()
        Dim Form As frmMain = NewForm()
        Dim FileName As String = Path.Combine(Folder, "run.conf")
        File.WriteAllLines(FileName, New String() {"[mixer]", "nosound=true", "[autoexec]",
            "mount c """ & Folder & """", "c:", "echo done > DONE.TXT", "exit"})
        ' Process.Start copies this process's environment to DOSBox, and SDL's dummy driver lets
        ' it run with no sound device.
        Environment.SetEnvironmentVariable("SDL_AUDIODRIVER", "dummy")
        Form.LoadConf(FileName)
        Form.txtEXE.Text = "/usr/bin/dosbox"
        ' Item 0's word joins the -conf argument; chkUseConfig is on by default, as the asserts at
        ' 600 show.
        Form.lstSwitches.SetItemChecked(0, True)
        Form.btnLaunch.PerformClick()
        ' The launch handler closes the form only when chkExit is ticked, and Close disposes a
        ' modeless form, so this shows chkExit starts ticked.
        Assert.True(Form.IsDisposed)
        Dim Waited As New Stopwatch()
        Waited.Start()
        ' The [autoexec] echo may leave either case of the name on the mounted host folder, so
        ' both are polled, for up to 60 seconds.
        Do Until Directory.GetFiles(Folder, "done.txt").Length + Directory.GetFiles(Folder, "DONE.TXT").Length > 0 OrElse Waited.Elapsed.TotalSeconds > 60
            Threading.Thread.Sleep(200)
        Loop
        Assert.True(Waited.Elapsed.TotalSeconds <= 60, "DOSBox did not run the config's [autoexec]")
    End Sub

    <Fact>
    Public Sub LaunchArgumentsAreTheConfigAndTheTickedSwitches()
        Dim Form As frmMain = NewForm()
        Form.lstSwitches.SetItemChecked(1, True)
        Form.lstSwitches.SetItemChecked(4, True)
        ' Each ticked item gives the word before " - ". There is no -conf yet, because nothing is
        ' loaded, even with chkUseConfig ticked.
        Assert.Equal("-fullscreen -version", Form.LaunchArguments())
        Form.LoadConf(ConfFile)
        Assert.Equal("-conf """ & ConfFile & """ -fullscreen -version", Form.LaunchArguments())
        Form.chkUseConfig.Checked = False
        Assert.Equal("-fullscreen -version", Form.LaunchArguments())
    End Sub

    <Fact>
    Public Sub AnExecutableThatCantBeStartedGivesAMessageAndTheLauncherStays()
        Dim Form As frmMain = NewForm()
        Form.txtEXE.Text = Path.Combine(Folder, "nodosbox")
        ' Process.Start throws for the missing file, and the handler shows a message box captioned
        ' with the form's text and returns before Close; the callback closes that box.
        Dim Caption As String = Dialogs.Answer(Form, AddressOf Form.mnuFileLaunch.PerformClick, Sub(D) D.Close())
        Assert.Equal("DWL", Caption)
        Assert.False(Form.IsDisposed)
        Assert.True(Form.Visible)
    End Sub

    <Fact>
    Public Sub ExitRemembersTheExecutableAndTheConfig()
        Dim First As frmMain = NewForm()
        First.txtEXE.Text = "/usr/bin/dosbox"
        First.LoadConf(ConfFile)
        ' Closing stores txtEXE and INI.FileName under the settings key. The second form's Load
        ' reads them and reloads ConfFile, which is where 12000 comes from.
        First.mnuFileExit.PerformClick()
        Assert.True(First.IsDisposed)
        Dim Second As frmMain = NewForm()
        Assert.Equal("/usr/bin/dosbox", Second.txtEXE.Text)
        Assert.Equal(ConfFile, Second.lblErr.Text)
        Assert.Equal("12000", Second.ComboBox18.Text)
    End Sub

    <Fact>
    Public Sub AStoredConfigThatIsGoneIsNotReloaded()
        Dim First As frmMain = NewForm()
        First.txtEXE.Text = "/usr/bin/dosbox"
        First.LoadConf(ConfFile)
        First.Close()
        ' With the stored path gone, File.Exists fails and LoadConf is skipped, so the combo keeps
        ' its own text.
        File.Delete(ConfFile)
        Dim Second As frmMain = NewForm()
        Assert.Equal("/usr/bin/dosbox", Second.txtEXE.Text)
        Assert.Equal("No config file is loaded", Second.lblErr.Text)
        Assert.Equal("3000", Second.ComboBox18.Text)
    End Sub

    <Fact>
    Public Sub ReadmeGoesToTheBrowser()
        Dim Browser As String = Path.Combine(Folder, "browser")
        Dim Seen As String = Path.Combine(Folder, "seen")
        File.WriteAllText(Browser, "#!/bin/sh" & vbLf & "echo ""$1"" > '" & Seen & "'" & vbLf)
        Process.Start("chmod", "+x """ & Browser & """").WaitForExit()
        ' xdg-open, which the Unix branch of the handler runs, can hand the file to the program
        ' named in BROWSER.
        Environment.SetEnvironmentVariable("BROWSER", Browser)
        Dim Form As frmMain = NewForm()
        Form.mnuHelpReadmeHTML.PerformClick()
        Dim Waited As New Stopwatch()
        Waited.Start()
        ' Seen may exist before echo has finished, so the wait lasts until its line ends with LF,
        ' or 20 seconds.
        Do Until File.Exists(Seen) AndAlso File.ReadAllText(Seen).EndsWith(vbLf) OrElse Waited.Elapsed.TotalSeconds > 20
            Threading.Thread.Sleep(100)
        Loop
        Dim Readme As String = File.ReadAllText(Seen).Trim()
        Assert.EndsWith("readme.html", Readme)
        Assert.Contains("DOSBOX Win Launcher", File.ReadAllText(Readme))
    End Sub

    <Fact>
    Public Sub AboutShowsAMessageBox()
        Dim Form As frmMain = NewForm()
        ' The message box caption is "About " followed by the form's text.
        Assert.Equal("About DWL", Dialogs.Answer(Form, AddressOf Form.mnuHelpAbout.PerformClick, Sub(D) D.Close()))
    End Sub

    <Fact>
    Public Sub ClickOnMainShowsTheLoadedConfig()
        Dim Form As frmMain = NewForm()
        Form.LoadConf(ConfFile)
        ' The failed load puts its error in lblErr but leaves INI.FileName as ConfFile.
        Form.LoadConf(Path.Combine(Folder, "missing.conf"))
        ' TabPage has no PerformClick, so the protected OnClick is called through reflection to
        ' raise Click, and ShowLoaded then shows the loaded file again.
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance) _
            .Invoke(Form.tbpLaunch, New Object() {EventArgs.Empty})
        Assert.Equal(ConfFile, Form.lblErr.Text)
    End Sub
End Class
