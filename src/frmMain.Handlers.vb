''' <summary>
''' The form's handlers: a menu item and its button share one handler.
''' </summary>
Partial Public Class frmMain
    ''' <summary>
    ''' Where the DOSBox path and the loaded config's path are kept between runs.
    ''' </summary>
    Private Const SettingsKey As String = "Software\DWL"

    Private Sub btnLoadConf_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnLoadConf.Click, mnuFileOpen.Click
        If fdOpen.ShowDialog(Me) = DialogResult.OK Then LoadConf(fdOpen.FileName)
    End Sub

    ''' <summary>
    ''' Reads FileName and shows its values; a key the file lacks leaves its control as it is. A file
    ''' that can't be read leaves everything as it was, and lblErr says why.
    ''' </summary>
    Friend Sub LoadConf(ByVal FileName As String)
        Try
            INI.Load(FileName)
        Catch ex As Exception
            lblErr.Text = "Could not read " & FileName & ": " & ex.Message
            Return
        End Try
        For Each Combo As ComboBox In TaggedCombos()
            Dim Part() As String = CStr(Combo.Tag).Split(":"c)
            Dim Value As String = INI.GetValue(Part(0), Part(1))
            If Value IsNot Nothing Then Combo.Text = Value
        Next
        txtAutoexec.Lines = INI.Autoexec
        ShowLoaded()
    End Sub

    Private Sub cmdSave_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmdSave.Click, mnuFileSave.Click
        If INI.FileName = "" Then
            ShowLoaded()
        Else
            SaveConf(INI.FileName)
        End If
    End Sub

    Private Sub btnSaveAs_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnSaveAs.Click, mnuFileSaveAs.Click
        If fdSave.ShowDialog(Me) = DialogResult.OK Then SaveConf(fdSave.FileName)
    End Sub

    ''' <summary>
    ''' Puts every tagged section, every tagged ComboBox's text and the Autoexec lines into the config,
    ''' then writes it to FileName, which becomes the loaded file. A file that can't be written leaves
    ''' the loaded file as it was, and lblErr says why.
    ''' </summary>
    Friend Sub SaveConf(ByVal FileName As String)
        For Each Page As TabPage In tabMain.TabPages
            If CStr(Page.Tag) <> "" Then INI.AddSection(CStr(Page.Tag))
        Next
        For Each Combo As ComboBox In TaggedCombos()
            Dim Part() As String = CStr(Combo.Tag).Split(":"c)
            INI.SetValue(Part(0), Part(1), Combo.Text)
        Next
        INI.Autoexec = txtAutoexec.Lines
        Try
            INI.Save(FileName)
        Catch ex As Exception
            lblErr.Text = "Could not write " & FileName & ": " & ex.Message
            Return
        End Try
        ShowLoaded()
    End Sub

    ''' <summary>
    ''' Every ComboBox on the tab pages; the designer tags each one "section:key".
    ''' </summary>
    Private Function TaggedCombos() As List(Of ComboBox)
        Dim Combos As New List(Of ComboBox)
        For Each Page As TabPage In tabMain.TabPages
            For Each Ctl As Control In Page.Controls
                If TypeOf Ctl Is ComboBox Then Combos.Add(CType(Ctl, ComboBox))
            Next
        Next
        Return Combos
    End Function

    Private Sub ShowLoaded()
        If INI.FileName = "" Then
            lblErr.Text = "No config file is loaded"
        Else
            lblErr.Text = INI.FileName
        End If
    End Sub

    Private Sub tbpLaunch_Click(ByVal sender As Object, ByVal e As EventArgs) Handles tbpLaunch.Click
        ShowLoaded()
    End Sub

    Private Sub btnBrowseEXE_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnBrowseEXE.Click
        If fdOpen.ShowDialog(Me) = DialogResult.OK Then txtEXE.Text = fdOpen.FileName
    End Sub

    Private Sub btnLaunch_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnLaunch.Click, mnuFileLaunch.Click
        Dim StartInfo As New ProcessStartInfo(txtEXE.Text, LaunchArguments())
        StartInfo.UseShellExecute = False
        Try
            Process.Start(StartInfo)
        Catch ex As Exception
            MessageBox.Show("DOSBox could not be started from " & txtEXE.Text & ": " & ex.Message, Me.Text, _
                MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return
        End Try
        If chkExit.Checked Then Close()
    End Sub

    ''' <summary>
    ''' -conf "file" when the loaded config is to be used, then -word for each ticked switch, the word
    ''' being what its text has before " - ".
    ''' </summary>
    Friend Function LaunchArguments() As String
        Dim Arguments As New List(Of String)
        If chkUseConfig.Checked AndAlso INI.FileName <> "" Then Arguments.Add("-conf """ & INI.FileName & """")
        For Each Item As String In lstSwitches.CheckedItems
            Arguments.Add("-" & Item.Substring(0, Item.IndexOf(" - ")))
        Next
        Return String.Join(" ", Arguments)
    End Function

    Private Sub mnuFileExit_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuFileExit.Click
        Close()
    End Sub

    Private Sub mnuHelpReadmeHTML_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuHelpReadmeHTML.Click
        Dim Readme As String = Path.Combine(Path.GetDirectoryName(GetType(frmMain).Assembly.Location), "readme.html")
        If Environment.OSVersion.Platform = PlatformID.Unix Then
            ' Mono's Process.Start refuses to open a document here ("Access denied"); xdg-open opens it.
            Dim StartInfo As New ProcessStartInfo("xdg-open", """" & Readme & """")
            StartInfo.UseShellExecute = False
            Process.Start(StartInfo)
        Else
            Process.Start(Readme)
        End If
    End Sub

    Private Sub mnuHelpAbout_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuHelpAbout.Click
        MessageBox.Show(Application.ProductName & " (" & Me.Text & ")" & vbCrLf & "Version " & Application.ProductVersion, _
            "About " & Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    Private Sub frmMain_Load(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load
        Using Settings As RegistryKey = Registry.CurrentUser.OpenSubKey(SettingsKey)
            If Settings Is Nothing Then Return
            txtEXE.Text = CStr(Settings.GetValue("EXE", txtEXE.Text))
            Dim Conf As String = CStr(Settings.GetValue("Config", ""))
            If Conf <> "" AndAlso File.Exists(Conf) Then LoadConf(Conf)
        End Using
    End Sub

    Private Sub frmMain_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        Using Settings As RegistryKey = Registry.CurrentUser.CreateSubKey(SettingsKey)
            Settings.SetValue("EXE", txtEXE.Text)
            Settings.SetValue("Config", INI.FileName)
        End Using
    End Sub
End Class
