''' <summary>
''' Application's Main Form
''' </summary>
Partial Public Class frmMain : Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmMain))
        Me.tabMain = New System.Windows.Forms.TabControl
        Me.tbpLaunch = New System.Windows.Forms.TabPage
        Me.chkUseConfig = New System.Windows.Forms.CheckBox
        Me.chkExit = New System.Windows.Forms.CheckBox
        Me.btnLaunch = New System.Windows.Forms.Button
        Me.Label122 = New System.Windows.Forms.Label
        Me.lstSwitches = New System.Windows.Forms.CheckedListBox
        Me.btnBrowseEXE = New System.Windows.Forms.Button
        Me.txtEXE = New System.Windows.Forms.TextBox
        Me.Label121 = New System.Windows.Forms.Label
        Me.btnSaveAs = New System.Windows.Forms.Button
        Me.cmdSave = New System.Windows.Forms.Button
        Me.lblErr = New System.Windows.Forms.Label
        Me.btnLoadConf = New System.Windows.Forms.Button
        Me.tbpSDL = New System.Windows.Forms.TabPage
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.ComboBox10 = New System.Windows.Forms.ComboBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.ComboBox9 = New System.Windows.Forms.ComboBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.ComboBox8 = New System.Windows.Forms.ComboBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.ComboBox7 = New System.Windows.Forms.ComboBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.ComboBox6 = New System.Windows.Forms.ComboBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.ComboBox5 = New System.Windows.Forms.ComboBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.ComboBox4 = New System.Windows.Forms.ComboBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.ComboBox3 = New System.Windows.Forms.ComboBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.ComboBox2 = New System.Windows.Forms.ComboBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.cmbFullscreen = New System.Windows.Forms.ComboBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.tbpGUS = New System.Windows.Forms.TabPage
        Me.Label82 = New System.Windows.Forms.Label
        Me.ComboBox42 = New System.Windows.Forms.ComboBox
        Me.Label86 = New System.Windows.Forms.Label
        Me.ComboBox43 = New System.Windows.Forms.ComboBox
        Me.Label87 = New System.Windows.Forms.Label
        Me.ComboBox44 = New System.Windows.Forms.ComboBox
        Me.Label88 = New System.Windows.Forms.Label
        Me.ComboBox45 = New System.Windows.Forms.ComboBox
        Me.Label89 = New System.Windows.Forms.Label
        Me.Label63 = New System.Windows.Forms.Label
        Me.Label71 = New System.Windows.Forms.Label
        Me.Label77 = New System.Windows.Forms.Label
        Me.ComboBox38 = New System.Windows.Forms.ComboBox
        Me.Label78 = New System.Windows.Forms.Label
        Me.ComboBox39 = New System.Windows.Forms.ComboBox
        Me.Label79 = New System.Windows.Forms.Label
        Me.ComboBox40 = New System.Windows.Forms.ComboBox
        Me.Label80 = New System.Windows.Forms.Label
        Me.ComboBox41 = New System.Windows.Forms.ComboBox
        Me.Label81 = New System.Windows.Forms.Label
        Me.tbpCPU = New System.Windows.Forms.TabPage
        Me.Label43 = New System.Windows.Forms.Label
        Me.ComboBox21 = New System.Windows.Forms.ComboBox
        Me.Label44 = New System.Windows.Forms.Label
        Me.ComboBox18 = New System.Windows.Forms.ComboBox
        Me.Label37 = New System.Windows.Forms.Label
        Me.Label38 = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.ComboBox19 = New System.Windows.Forms.ComboBox
        Me.Label40 = New System.Windows.Forms.Label
        Me.Label41 = New System.Windows.Forms.Label
        Me.Label42 = New System.Windows.Forms.Label
        Me.ComboBox20 = New System.Windows.Forms.ComboBox
        Me.tbpModem = New System.Windows.Forms.TabPage
        Me.Label104 = New System.Windows.Forms.Label
        Me.Label105 = New System.Windows.Forms.Label
        Me.Label106 = New System.Windows.Forms.Label
        Me.ComboBox55 = New System.Windows.Forms.ComboBox
        Me.Label107 = New System.Windows.Forms.Label
        Me.ComboBox56 = New System.Windows.Forms.ComboBox
        Me.Label108 = New System.Windows.Forms.Label
        Me.ComboBox57 = New System.Windows.Forms.ComboBox
        Me.Label109 = New System.Windows.Forms.Label
        Me.Label103 = New System.Windows.Forms.Label
        Me.tbpMixer = New System.Windows.Forms.TabPage
        Me.Label45 = New System.Windows.Forms.Label
        Me.ComboBox22 = New System.Windows.Forms.ComboBox
        Me.Label46 = New System.Windows.Forms.Label
        Me.ComboBox23 = New System.Windows.Forms.ComboBox
        Me.Label47 = New System.Windows.Forms.Label
        Me.Label48 = New System.Windows.Forms.Label
        Me.Label49 = New System.Windows.Forms.Label
        Me.ComboBox24 = New System.Windows.Forms.ComboBox
        Me.Label50 = New System.Windows.Forms.Label
        Me.Label51 = New System.Windows.Forms.Label
        Me.Label52 = New System.Windows.Forms.Label
        Me.ComboBox25 = New System.Windows.Forms.ComboBox
        Me.tbpSpeaker = New System.Windows.Forms.TabPage
        Me.Label61 = New System.Windows.Forms.Label
        Me.Label83 = New System.Windows.Forms.Label
        Me.Label84 = New System.Windows.Forms.Label
        Me.Label85 = New System.Windows.Forms.Label
        Me.ComboBox46 = New System.Windows.Forms.ComboBox
        Me.Label90 = New System.Windows.Forms.Label
        Me.ComboBox47 = New System.Windows.Forms.ComboBox
        Me.Label91 = New System.Windows.Forms.Label
        Me.ComboBox48 = New System.Windows.Forms.ComboBox
        Me.Label92 = New System.Windows.Forms.Label
        Me.ComboBox49 = New System.Windows.Forms.ComboBox
        Me.Label93 = New System.Windows.Forms.Label
        Me.tbpDS = New System.Windows.Forms.TabPage
        Me.Label113 = New System.Windows.Forms.Label
        Me.Label114 = New System.Windows.Forms.Label
        Me.Label115 = New System.Windows.Forms.Label
        Me.ComboBox59 = New System.Windows.Forms.ComboBox
        Me.Label116 = New System.Windows.Forms.Label
        Me.ComboBox60 = New System.Windows.Forms.ComboBox
        Me.Label117 = New System.Windows.Forms.Label
        Me.ComboBox61 = New System.Windows.Forms.ComboBox
        Me.Label118 = New System.Windows.Forms.Label
        Me.Label98 = New System.Windows.Forms.Label
        Me.Label99 = New System.Windows.Forms.Label
        Me.Label100 = New System.Windows.Forms.Label
        Me.Label101 = New System.Windows.Forms.Label
        Me.ComboBox52 = New System.Windows.Forms.ComboBox
        Me.Label102 = New System.Windows.Forms.Label
        Me.ComboBox53 = New System.Windows.Forms.ComboBox
        Me.Label110 = New System.Windows.Forms.Label
        Me.ComboBox54 = New System.Windows.Forms.ComboBox
        Me.Label111 = New System.Windows.Forms.Label
        Me.ComboBox58 = New System.Windows.Forms.ComboBox
        Me.Label112 = New System.Windows.Forms.Label
        Me.tbpAutoexec = New System.Windows.Forms.TabPage
        Me.txtAutoexec = New System.Windows.Forms.TextBox
        Me.tbpDos = New System.Windows.Forms.TabPage
        Me.Label94 = New System.Windows.Forms.Label
        Me.Label95 = New System.Windows.Forms.Label
        Me.ComboBox50 = New System.Windows.Forms.ComboBox
        Me.Label96 = New System.Windows.Forms.Label
        Me.ComboBox51 = New System.Windows.Forms.ComboBox
        Me.Label97 = New System.Windows.Forms.Label
        Me.tbpDOSBOX = New System.Windows.Forms.TabPage
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.ComboBox11 = New System.Windows.Forms.ComboBox
        Me.Label27 = New System.Windows.Forms.Label
        Me.ComboBox12 = New System.Windows.Forms.ComboBox
        Me.Label28 = New System.Windows.Forms.Label
        Me.ComboBox13 = New System.Windows.Forms.ComboBox
        Me.Label29 = New System.Windows.Forms.Label
        Me.ComboBox14 = New System.Windows.Forms.ComboBox
        Me.Label30 = New System.Windows.Forms.Label
        Me.tbpMidi = New System.Windows.Forms.TabPage
        Me.Label53 = New System.Windows.Forms.Label
        Me.Label54 = New System.Windows.Forms.Label
        Me.Label55 = New System.Windows.Forms.Label
        Me.Label56 = New System.Windows.Forms.Label
        Me.ComboBox26 = New System.Windows.Forms.ComboBox
        Me.Label57 = New System.Windows.Forms.Label
        Me.ComboBox27 = New System.Windows.Forms.ComboBox
        Me.Label58 = New System.Windows.Forms.Label
        Me.ComboBox28 = New System.Windows.Forms.ComboBox
        Me.Label59 = New System.Windows.Forms.Label
        Me.ComboBox29 = New System.Windows.Forms.ComboBox
        Me.Label60 = New System.Windows.Forms.Label
        Me.tbpBios = New System.Windows.Forms.TabPage
        Me.tbpIPX = New System.Windows.Forms.TabPage
        Me.Label119 = New System.Windows.Forms.Label
        Me.ComboBox62 = New System.Windows.Forms.ComboBox
        Me.Label120 = New System.Windows.Forms.Label
        Me.tbpRender = New System.Windows.Forms.TabPage
        Me.ComboBox15 = New System.Windows.Forms.ComboBox
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.ComboBox16 = New System.Windows.Forms.ComboBox
        Me.Label34 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.ComboBox17 = New System.Windows.Forms.ComboBox
        Me.tbpSBlaster = New System.Windows.Forms.TabPage
        Me.Label73 = New System.Windows.Forms.Label
        Me.ComboBox36 = New System.Windows.Forms.ComboBox
        Me.Label74 = New System.Windows.Forms.Label
        Me.Label75 = New System.Windows.Forms.Label
        Me.ComboBox37 = New System.Windows.Forms.ComboBox
        Me.Label76 = New System.Windows.Forms.Label
        Me.Label69 = New System.Windows.Forms.Label
        Me.ComboBox34 = New System.Windows.Forms.ComboBox
        Me.Label70 = New System.Windows.Forms.Label
        Me.ComboBox35 = New System.Windows.Forms.ComboBox
        Me.Label72 = New System.Windows.Forms.Label
        Me.ComboBox30 = New System.Windows.Forms.ComboBox
        Me.Label62 = New System.Windows.Forms.Label
        Me.ComboBox31 = New System.Windows.Forms.ComboBox
        Me.Label64 = New System.Windows.Forms.Label
        Me.Label65 = New System.Windows.Forms.Label
        Me.ComboBox32 = New System.Windows.Forms.ComboBox
        Me.Label66 = New System.Windows.Forms.Label
        Me.Label67 = New System.Windows.Forms.Label
        Me.Label68 = New System.Windows.Forms.Label
        Me.ComboBox33 = New System.Windows.Forms.ComboBox
        Me.fdOpen = New System.Windows.Forms.OpenFileDialog
        Me.fdSave = New System.Windows.Forms.SaveFileDialog
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.MainMenu1 = New System.Windows.Forms.MainMenu
        Me.mnuFile = New System.Windows.Forms.MenuItem
        Me.mnuFileLaunch = New System.Windows.Forms.MenuItem
        Me.MenuItem5 = New System.Windows.Forms.MenuItem
        Me.mnuFileOpen = New System.Windows.Forms.MenuItem
        Me.mnuFileSave = New System.Windows.Forms.MenuItem
        Me.mnuFileSaveAs = New System.Windows.Forms.MenuItem
        Me.MenuItem6 = New System.Windows.Forms.MenuItem
        Me.mnuFileExit = New System.Windows.Forms.MenuItem
        Me.mnuHelp = New System.Windows.Forms.MenuItem
        Me.mnuHelpReadmeHTML = New System.Windows.Forms.MenuItem
        Me.MenuItem3 = New System.Windows.Forms.MenuItem
        Me.mnuHelpAbout = New System.Windows.Forms.MenuItem
        Me.tabMain.SuspendLayout()
        Me.tbpLaunch.SuspendLayout()
        Me.tbpSDL.SuspendLayout()
        Me.tbpGUS.SuspendLayout()
        Me.tbpCPU.SuspendLayout()
        Me.tbpModem.SuspendLayout()
        Me.tbpMixer.SuspendLayout()
        Me.tbpSpeaker.SuspendLayout()
        Me.tbpDS.SuspendLayout()
        Me.tbpAutoexec.SuspendLayout()
        Me.tbpDos.SuspendLayout()
        Me.tbpDOSBOX.SuspendLayout()
        Me.tbpMidi.SuspendLayout()
        Me.tbpIPX.SuspendLayout()
        Me.tbpRender.SuspendLayout()
        Me.tbpSBlaster.SuspendLayout()
        Me.SuspendLayout()
        '
        'tabMain
        '
        Me.tabMain.Controls.Add(Me.tbpLaunch)
        Me.tabMain.Controls.Add(Me.tbpSDL)
        Me.tabMain.Controls.Add(Me.tbpGUS)
        Me.tabMain.Controls.Add(Me.tbpCPU)
        Me.tabMain.Controls.Add(Me.tbpModem)
        Me.tabMain.Controls.Add(Me.tbpMixer)
        Me.tabMain.Controls.Add(Me.tbpSpeaker)
        Me.tabMain.Controls.Add(Me.tbpDS)
        Me.tabMain.Controls.Add(Me.tbpAutoexec)
        Me.tabMain.Controls.Add(Me.tbpDos)
        Me.tabMain.Controls.Add(Me.tbpDOSBOX)
        Me.tabMain.Controls.Add(Me.tbpMidi)
        Me.tabMain.Controls.Add(Me.tbpBios)
        Me.tabMain.Controls.Add(Me.tbpIPX)
        Me.tabMain.Controls.Add(Me.tbpRender)
        Me.tabMain.Controls.Add(Me.tbpSBlaster)
        Me.tabMain.Location = New System.Drawing.Point(8, 8)
        Me.tabMain.Name = "tabMain"
        Me.tabMain.SelectedIndex = 0
        Me.tabMain.Size = New System.Drawing.Size(600, 408)
        Me.tabMain.TabIndex = 0
        '
        'tbpLaunch
        '
        Me.tbpLaunch.BackColor = System.Drawing.SystemColors.Control
        Me.tbpLaunch.Controls.Add(Me.chkUseConfig)
        Me.tbpLaunch.Controls.Add(Me.chkExit)
        Me.tbpLaunch.Controls.Add(Me.btnLaunch)
        Me.tbpLaunch.Controls.Add(Me.Label122)
        Me.tbpLaunch.Controls.Add(Me.lstSwitches)
        Me.tbpLaunch.Controls.Add(Me.btnBrowseEXE)
        Me.tbpLaunch.Controls.Add(Me.txtEXE)
        Me.tbpLaunch.Controls.Add(Me.Label121)
        Me.tbpLaunch.Controls.Add(Me.btnSaveAs)
        Me.tbpLaunch.Controls.Add(Me.cmdSave)
        Me.tbpLaunch.Controls.Add(Me.lblErr)
        Me.tbpLaunch.Controls.Add(Me.btnLoadConf)
        Me.tbpLaunch.Location = New System.Drawing.Point(4, 22)
        Me.tbpLaunch.Name = "tbpLaunch"
        Me.tbpLaunch.Size = New System.Drawing.Size(592, 382)
        Me.tbpLaunch.TabIndex = 0
        Me.tbpLaunch.Tag = ""
        Me.tbpLaunch.Text = "[MAIN]"
        '
        'chkUseConfig
        '
        Me.chkUseConfig.Checked = True
        Me.chkUseConfig.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkUseConfig.Location = New System.Drawing.Point(256, 120)
        Me.chkUseConfig.Name = "chkUseConfig"
        Me.chkUseConfig.Size = New System.Drawing.Size(192, 16)
        Me.chkUseConfig.TabIndex = 12
        Me.chkUseConfig.Text = "Use currently loaded config file."
        '
        'chkExit
        '
        Me.chkExit.Checked = True
        Me.chkExit.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkExit.Location = New System.Drawing.Point(256, 104)
        Me.chkExit.Name = "chkExit"
        Me.chkExit.Size = New System.Drawing.Size(184, 16)
        Me.chkExit.TabIndex = 11
        Me.chkExit.Text = "Exit after launching DOSBOX."
        '
        'btnLaunch
        '
        Me.btnLaunch.Location = New System.Drawing.Point(136, 96)
        Me.btnLaunch.Name = "btnLaunch"
        Me.btnLaunch.Size = New System.Drawing.Size(112, 24)
        Me.btnLaunch.TabIndex = 10
        Me.btnLaunch.Text = "Launch Dosbox"
        '
        'Label122
        '
        Me.Label122.AutoSize = True
        Me.Label122.Location = New System.Drawing.Point(8, 280)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(138, 16)
        Me.Label122.TabIndex = 9
        Me.Label122.Text = "Command-line arguments:"
        '
        'lstSwitches
        '
        Me.lstSwitches.Items.AddRange(New Object() {"exit - DOSBOX will close itself when the DOS application ""name"" ends.", "fullscreen - Starts dosbox in fullscreen mode.", "noconsole - Start dosbox without showing the console window.", "startmapper - Enter the keymapper directly on startup.", "version - Output version information to ""stdout.txt"" and exit."})
        Me.lstSwitches.Location = New System.Drawing.Point(8, 296)
        Me.lstSwitches.Name = "lstSwitches"
        Me.lstSwitches.ScrollAlwaysVisible = True
        Me.lstSwitches.Size = New System.Drawing.Size(576, 79)
        Me.lstSwitches.TabIndex = 8
        '
        'btnBrowseEXE
        '
        Me.btnBrowseEXE.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBrowseEXE.Location = New System.Drawing.Point(536, 72)
        Me.btnBrowseEXE.Name = "btnBrowseEXE"
        Me.btnBrowseEXE.Size = New System.Drawing.Size(48, 20)
        Me.btnBrowseEXE.TabIndex = 6
        Me.btnBrowseEXE.Text = "..."
        '
        'txtEXE
        '
        Me.txtEXE.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEXE.Location = New System.Drawing.Point(136, 72)
        Me.txtEXE.Name = "txtEXE"
        Me.txtEXE.Size = New System.Drawing.Size(392, 20)
        Me.txtEXE.TabIndex = 5
        Me.txtEXE.Text = "dosbox.exe"
        '
        'Label121
        '
        Me.Label121.AutoSize = True
        Me.Label121.Location = New System.Drawing.Point(16, 72)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(121, 16)
        Me.Label121.TabIndex = 4
        Me.Label121.Text = "DOSBOX Executeable:"
        '
        'btnSaveAs
        '
        Me.btnSaveAs.Location = New System.Drawing.Point(232, 8)
        Me.btnSaveAs.Name = "btnSaveAs"
        Me.btnSaveAs.Size = New System.Drawing.Size(88, 24)
        Me.btnSaveAs.TabIndex = 3
        Me.btnSaveAs.Text = "Save As..."
        '
        'cmdSave
        '
        Me.cmdSave.Location = New System.Drawing.Point(136, 8)
        Me.cmdSave.Name = "cmdSave"
        Me.cmdSave.Size = New System.Drawing.Size(88, 24)
        Me.cmdSave.TabIndex = 2
        Me.cmdSave.Text = "Save"
        '
        'lblErr
        '
        Me.lblErr.AutoSize = True
        Me.lblErr.Location = New System.Drawing.Point(16, 40)
        Me.lblErr.Name = "lblErr"
        Me.lblErr.Size = New System.Drawing.Size(118, 16)
        Me.lblErr.TabIndex = 1
        Me.lblErr.Text = "No config file is loaded"
        '
        'btnLoadConf
        '
        Me.btnLoadConf.Location = New System.Drawing.Point(8, 8)
        Me.btnLoadConf.Name = "btnLoadConf"
        Me.btnLoadConf.Size = New System.Drawing.Size(120, 24)
        Me.btnLoadConf.TabIndex = 0
        Me.btnLoadConf.Text = "Load config file..."
        '
        'tbpSDL
        '
        Me.tbpSDL.Controls.Add(Me.Label22)
        Me.tbpSDL.Controls.Add(Me.Label21)
        Me.tbpSDL.Controls.Add(Me.Label20)
        Me.tbpSDL.Controls.Add(Me.Label19)
        Me.tbpSDL.Controls.Add(Me.Label17)
        Me.tbpSDL.Controls.Add(Me.ComboBox1)
        Me.tbpSDL.Controls.Add(Me.Label16)
        Me.tbpSDL.Controls.Add(Me.Label15)
        Me.tbpSDL.Controls.Add(Me.Label14)
        Me.tbpSDL.Controls.Add(Me.Label13)
        Me.tbpSDL.Controls.Add(Me.Label12)
        Me.tbpSDL.Controls.Add(Me.ComboBox10)
        Me.tbpSDL.Controls.Add(Me.Label11)
        Me.tbpSDL.Controls.Add(Me.ComboBox9)
        Me.tbpSDL.Controls.Add(Me.Label10)
        Me.tbpSDL.Controls.Add(Me.ComboBox8)
        Me.tbpSDL.Controls.Add(Me.Label9)
        Me.tbpSDL.Controls.Add(Me.ComboBox7)
        Me.tbpSDL.Controls.Add(Me.Label8)
        Me.tbpSDL.Controls.Add(Me.ComboBox6)
        Me.tbpSDL.Controls.Add(Me.Label7)
        Me.tbpSDL.Controls.Add(Me.ComboBox5)
        Me.tbpSDL.Controls.Add(Me.Label6)
        Me.tbpSDL.Controls.Add(Me.ComboBox4)
        Me.tbpSDL.Controls.Add(Me.Label5)
        Me.tbpSDL.Controls.Add(Me.ComboBox3)
        Me.tbpSDL.Controls.Add(Me.Label4)
        Me.tbpSDL.Controls.Add(Me.ComboBox2)
        Me.tbpSDL.Controls.Add(Me.Label3)
        Me.tbpSDL.Controls.Add(Me.Label2)
        Me.tbpSDL.Controls.Add(Me.Label1)
        Me.tbpSDL.Controls.Add(Me.cmbFullscreen)
        Me.tbpSDL.Controls.Add(Me.Label18)
        Me.tbpSDL.Location = New System.Drawing.Point(4, 22)
        Me.tbpSDL.Name = "tbpSDL"
        Me.tbpSDL.Size = New System.Drawing.Size(592, 382)
        Me.tbpSDL.TabIndex = 1
        Me.tbpSDL.Tag = "sdl"
        Me.tbpSDL.Text = "SDL"
        '
        'Label22
        '
        Me.Label22.Location = New System.Drawing.Point(272, 272)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(240, 32)
        Me.Label22.TabIndex = 31
        Me.Label22.Text = "File used to load/save the key/event mappings from."
        '
        'Label21
        '
        Me.Label21.Location = New System.Drawing.Point(272, 200)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(240, 40)
        Me.Label21.TabIndex = 30
        Me.Label21.Text = "Priority levels for dosbox; Second entry behind the comma is for when dosbox is n" & _
            "ot focused/minimized."
        '
        'Label20
        '
        Me.Label20.Location = New System.Drawing.Point(272, 144)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(240, 32)
        Me.Label20.TabIndex = 29
        Me.Label20.Text = "Wait before closing the console if dosbox has an error."
        '
        'Label19
        '
        Me.Label19.Location = New System.Drawing.Point(272, 88)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(240, 32)
        Me.Label19.TabIndex = 28
        Me.Label19.Text = "Mouse sensitivity."
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(16, 312)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(240, 32)
        Me.Label17.TabIndex = 27
        Me.Label17.Text = "Extra scaling of window if the output device supports hardware scaling."
        '
        'ComboBox1
        '
        Me.ComboBox1.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox1.Items.AddRange(New Object() {"false", "true"})
        Me.ComboBox1.Location = New System.Drawing.Point(88, 64)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(168, 22)
        Me.ComboBox1.TabIndex = 3
        Me.ComboBox1.Tag = "sdl:fulldouble"
        Me.ComboBox1.Text = "false"
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(16, 256)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(240, 32)
        Me.Label16.TabIndex = 26
        Me.Label16.Text = "What to use for output: surface,overlay,opengl,openglnb,ddraw."
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(16, 200)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(240, 32)
        Me.Label15.TabIndex = 25
        Me.Label15.Text = "Fullscreen resolution"
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(16, 144)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(240, 32)
        Me.Label14.TabIndex = 24
        Me.Label14.Text = "Don't resize screen in fullscreen"
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(16, 88)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(240, 32)
        Me.Label13.TabIndex = 23
        Me.Label13.Text = "Use double buffer in fullscreen"
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(16, 32)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(240, 32)
        Me.Label12.TabIndex = 22
        Me.Label12.Text = "Start directly in fullscreen"
        '
        'ComboBox10
        '
        Me.ComboBox10.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox10.Location = New System.Drawing.Point(344, 248)
        Me.ComboBox10.Name = "ComboBox10"
        Me.ComboBox10.Size = New System.Drawing.Size(168, 22)
        Me.ComboBox10.TabIndex = 21
        Me.ComboBox10.Tag = "sdl:mapperfile"
        Me.ComboBox10.Text = "mapper.txt"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(264, 248)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(63, 16)
        Me.Label11.TabIndex = 20
        Me.Label11.Text = "Mapper file:"
        '
        'ComboBox9
        '
        Me.ComboBox9.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox9.Items.AddRange(New Object() {"lower", "normal", "higher", "highest", "", "lower,lower", "normal,lower", "higher,lower", "highest,lower", "", "lower,normal", "normal,normal", "higher,normal", "highest,normal", "", "lower,higher", "normal,higher", "higher,higher", "highest,higher", "", "lower,highest", "normal,highest", "higher,highest", "highest,highest"})
        Me.ComboBox9.Location = New System.Drawing.Point(344, 176)
        Me.ComboBox9.Name = "ComboBox9"
        Me.ComboBox9.Size = New System.Drawing.Size(168, 22)
        Me.ComboBox9.TabIndex = 19
        Me.ComboBox9.Tag = "sdl:priority"
        Me.ComboBox9.Text = "higher,normal"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(264, 176)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(43, 16)
        Me.Label10.TabIndex = 18
        Me.Label10.Text = "Priority:"
        '
        'ComboBox8
        '
        Me.ComboBox8.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox8.Items.AddRange(New Object() {"false", "true"})
        Me.ComboBox8.Location = New System.Drawing.Point(344, 120)
        Me.ComboBox8.Name = "ComboBox8"
        Me.ComboBox8.Size = New System.Drawing.Size(168, 22)
        Me.ComboBox8.TabIndex = 17
        Me.ComboBox8.Tag = "sdl:waitonerror"
        Me.ComboBox8.Text = "true"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(264, 120)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(73, 16)
        Me.Label9.TabIndex = 16
        Me.Label9.Text = "Wait on error:"
        '
        'ComboBox7
        '
        Me.ComboBox7.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox7.Items.AddRange(New Object() {"10", "20", "30", "40", "50", "60", "70", "80", "90", "100", "110", "120", "130", "140", "150"})
        Me.ComboBox7.Location = New System.Drawing.Point(344, 64)
        Me.ComboBox7.Name = "ComboBox7"
        Me.ComboBox7.Size = New System.Drawing.Size(168, 22)
        Me.ComboBox7.TabIndex = 15
        Me.ComboBox7.Tag = "sdl:sensitivity"
        Me.ComboBox7.Text = "100"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(264, 64)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(59, 16)
        Me.Label8.TabIndex = 14
        Me.Label8.Text = "Sensitivity:"
        '
        'ComboBox6
        '
        Me.ComboBox6.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox6.Items.AddRange(New Object() {"false", "true"})
        Me.ComboBox6.Location = New System.Drawing.Point(344, 8)
        Me.ComboBox6.Name = "ComboBox6"
        Me.ComboBox6.Size = New System.Drawing.Size(168, 22)
        Me.ComboBox6.TabIndex = 13
        Me.ComboBox6.Tag = "sdl:autolock"
        Me.ComboBox6.Text = "true"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(264, 8)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(51, 16)
        Me.Label7.TabIndex = 12
        Me.Label7.Text = "Autolock:"
        '
        'ComboBox5
        '
        Me.ComboBox5.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox5.Items.AddRange(New Object() {"1.00"})
        Me.ComboBox5.Location = New System.Drawing.Point(88, 288)
        Me.ComboBox5.Name = "ComboBox5"
        Me.ComboBox5.Size = New System.Drawing.Size(168, 22)
        Me.ComboBox5.TabIndex = 11
        Me.ComboBox5.Tag = "sdl:hwscale"
        Me.ComboBox5.Text = "1.00"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(8, 288)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(54, 16)
        Me.Label6.TabIndex = 10
        Me.Label6.Text = "HW Scale"
        '
        'ComboBox4
        '
        Me.ComboBox4.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox4.Items.AddRange(New Object() {"surface", "overlay", "opengl", "openglnb", "ddraw"})
        Me.ComboBox4.Location = New System.Drawing.Point(88, 232)
        Me.ComboBox4.Name = "ComboBox4"
        Me.ComboBox4.Size = New System.Drawing.Size(168, 22)
        Me.ComboBox4.TabIndex = 9
        Me.ComboBox4.Tag = "sdl:output"
        Me.ComboBox4.Text = "surface"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(8, 232)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(41, 16)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "Output:"
        '
        'ComboBox3
        '
        Me.ComboBox3.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox3.Items.AddRange(New Object() {"1024x768", "800x600", "640x480"})
        Me.ComboBox3.Location = New System.Drawing.Point(88, 176)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(168, 22)
        Me.ComboBox3.TabIndex = 7
        Me.ComboBox3.Tag = "sdl:fullresolution"
        Me.ComboBox3.Text = "1024x768"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(8, 176)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(78, 16)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Full resolution:"
        '
        'ComboBox2
        '
        Me.ComboBox2.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox2.Items.AddRange(New Object() {"false", "true"})
        Me.ComboBox2.Location = New System.Drawing.Point(88, 120)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(168, 22)
        Me.ComboBox2.TabIndex = 5
        Me.ComboBox2.Tag = "sdl:fullfixed"
        Me.ComboBox2.Text = "false"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(8, 120)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(53, 16)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Full fixed:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(8, 64)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(63, 16)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Full double:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(8, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(60, 16)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Fullscreen:"
        '
        'cmbFullscreen
        '
        Me.cmbFullscreen.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbFullscreen.Items.AddRange(New Object() {"false", "true"})
        Me.cmbFullscreen.Location = New System.Drawing.Point(88, 8)
        Me.cmbFullscreen.Name = "cmbFullscreen"
        Me.cmbFullscreen.Size = New System.Drawing.Size(168, 22)
        Me.cmbFullscreen.TabIndex = 0
        Me.cmbFullscreen.Tag = "sdl:fullscreen"
        Me.cmbFullscreen.Text = "false"
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(272, 32)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(240, 32)
        Me.Label18.TabIndex = 24
        Me.Label18.Text = "Mouse will automatically lock, if you click on the screen."
        '
        'tbpGUS
        '
        Me.tbpGUS.Controls.Add(Me.Label82)
        Me.tbpGUS.Controls.Add(Me.ComboBox42)
        Me.tbpGUS.Controls.Add(Me.Label86)
        Me.tbpGUS.Controls.Add(Me.ComboBox43)
        Me.tbpGUS.Controls.Add(Me.Label87)
        Me.tbpGUS.Controls.Add(Me.ComboBox44)
        Me.tbpGUS.Controls.Add(Me.Label88)
        Me.tbpGUS.Controls.Add(Me.ComboBox45)
        Me.tbpGUS.Controls.Add(Me.Label89)
        Me.tbpGUS.Controls.Add(Me.Label63)
        Me.tbpGUS.Controls.Add(Me.Label71)
        Me.tbpGUS.Controls.Add(Me.Label77)
        Me.tbpGUS.Controls.Add(Me.ComboBox38)
        Me.tbpGUS.Controls.Add(Me.Label78)
        Me.tbpGUS.Controls.Add(Me.ComboBox39)
        Me.tbpGUS.Controls.Add(Me.Label79)
        Me.tbpGUS.Controls.Add(Me.ComboBox40)
        Me.tbpGUS.Controls.Add(Me.Label80)
        Me.tbpGUS.Controls.Add(Me.ComboBox41)
        Me.tbpGUS.Controls.Add(Me.Label81)
        Me.tbpGUS.Location = New System.Drawing.Point(4, 22)
        Me.tbpGUS.Name = "tbpGUS"
        Me.tbpGUS.Size = New System.Drawing.Size(592, 382)
        Me.tbpGUS.TabIndex = 8
        Me.tbpGUS.Tag = "gus"
        Me.tbpGUS.Text = "GUS"
        '
        'Label82
        '
        Me.Label82.Location = New System.Drawing.Point(16, 296)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(240, 56)
        Me.Label82.TabIndex = 75
        Me.Label82.Text = "Path to Ultrasound directory.  In this directorythere should be a MIDI directory that contains the patch files for GUS playback.  Pat" & _
            "ch sets used with Timidity should work fine."
        '
        'ComboBox42
        '
        Me.ComboBox42.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox42.Location = New System.Drawing.Point(88, 272)
        Me.ComboBox42.Name = "ComboBox42"
        Me.ComboBox42.Size = New System.Drawing.Size(168, 22)
        Me.ComboBox42.TabIndex = 71
        Me.ComboBox42.Tag = "gus:ultradir"
        Me.ComboBox42.Text = "c:\ultrasnd"
        '
        'Label86
        '
        Me.Label86.AutoSize = True
        Me.Label86.Location = New System.Drawing.Point(8, 272)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(47, 16)
        Me.Label86.TabIndex = 70
        Me.Label86.Text = "Ultra dir:"
        '
        'ComboBox43
        '
        Me.ComboBox43.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox43.Location = New System.Drawing.Point(88, 216)
        Me.ComboBox43.Name = "ComboBox43"
        Me.ComboBox43.Size = New System.Drawing.Size(168, 22)
        Me.ComboBox43.TabIndex = 69
        Me.ComboBox43.Tag = "gus:dma2"
        Me.ComboBox43.Text = "3"
        '
        'Label87
        '
        Me.Label87.AutoSize = True
        Me.Label87.Location = New System.Drawing.Point(8, 216)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(39, 16)
        Me.Label87.TabIndex = 68
        Me.Label87.Text = "DMA2:"
        '
        'ComboBox44
        '
        Me.ComboBox44.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox44.Location = New System.Drawing.Point(88, 192)
        Me.ComboBox44.Name = "ComboBox44"
        Me.ComboBox44.Size = New System.Drawing.Size(168, 22)
        Me.ComboBox44.TabIndex = 67
        Me.ComboBox44.Tag = "gus:dma1"
        Me.ComboBox44.Text = "3"
        '
        'Label88
        '
        Me.Label88.AutoSize = True
        Me.Label88.Location = New System.Drawing.Point(8, 192)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(39, 16)
        Me.Label88.TabIndex = 66
        Me.Label88.Text = "DMA1:"
        '
        'ComboBox45
        '
        Me.ComboBox45.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox45.Location = New System.Drawing.Point(88, 168)
        Me.ComboBox45.Name = "ComboBox45"
        Me.ComboBox45.Size = New System.Drawing.Size(168, 22)
        Me.ComboBox45.TabIndex = 65
        Me.ComboBox45.Tag = "gus:irq2"
        Me.ComboBox45.Text = "5"
        '
        'Label89
        '
        Me.Label89.AutoSize = True
        Me.Label89.Location = New System.Drawing.Point(8, 168)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(34, 16)
        Me.Label89.TabIndex = 64
        Me.Label89.Text = "IRQ2:"
        '
        'Label63
        '
        Me.Label63.Location = New System.Drawing.Point(16, 240)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(240, 32)
        Me.Label63.TabIndex = 62
        Me.Label63.Text = "The IO/IRQ/DMA addresses of the Gravis Ultrasound. (Same IRQ's and DMA's are OK.)"
        '
        'Label71
        '
        Me.Label71.Location = New System.Drawing.Point(16, 88)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(240, 32)
        Me.Label71.TabIndex = 61
        Me.Label71.Text = "Sample rate of Ultrasound emulation."
        '
        'Label77
        '
        Me.Label77.Location = New System.Drawing.Point(16, 32)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(240, 32)
        Me.Label77.TabIndex = 60
        Me.Label77.Text = "Enable the Gravis Ultrasound emulation."
        '
        'ComboBox38
        '
        Me.ComboBox38.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox38.Location = New System.Drawing.Point(88, 144)
        Me.ComboBox38.Name = "ComboBox38"
        Me.ComboBox38.Size = New System.Drawing.Size(168, 22)
        Me.ComboBox38.TabIndex = 59
        Me.ComboBox38.Tag = "gus:irq1"
        Me.ComboBox38.Text = "5"
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.Location = New System.Drawing.Point(8, 144)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(34, 16)
        Me.Label78.TabIndex = 58
        Me.Label78.Text = "IRQ1:"
        '
        'ComboBox39
        '
        Me.ComboBox39.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox39.Location = New System.Drawing.Point(88, 120)
        Me.ComboBox39.Name = "ComboBox39"
        Me.ComboBox39.Size = New System.Drawing.Size(168, 22)
        Me.ComboBox39.TabIndex = 57
        Me.ComboBox39.Tag = "gus:base"
        Me.ComboBox39.Text = "240"
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.Location = New System.Drawing.Point(8, 120)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(33, 16)
        Me.Label79.TabIndex = 56
        Me.Label79.Text = "Base:"
        '
        'ComboBox40
        '
        Me.ComboBox40.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox40.Location = New System.Drawing.Point(88, 64)
        Me.ComboBox40.Name = "ComboBox40"
        Me.ComboBox40.Size = New System.Drawing.Size(168, 22)
        Me.ComboBox40.TabIndex = 55
        Me.ComboBox40.Tag = "gus:rate"
        Me.ComboBox40.Text = "22050"
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.Location = New System.Drawing.Point(8, 64)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(31, 16)
        Me.Label80.TabIndex = 54
        Me.Label80.Text = "Rate:"
        '
        'ComboBox41
        '
        Me.ComboBox41.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox41.Items.AddRange(New Object() {"false", "true"})
        Me.ComboBox41.Location = New System.Drawing.Point(88, 8)
        Me.ComboBox41.Name = "ComboBox41"
        Me.ComboBox41.Size = New System.Drawing.Size(168, 22)
        Me.ComboBox41.TabIndex = 53
        Me.ComboBox41.Tag = "gus:gus"
        Me.ComboBox41.Text = "true"
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.Location = New System.Drawing.Point(8, 8)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(32, 16)
        Me.Label81.TabIndex = 52
        Me.Label81.Text = "GUS:"
        '
        'tbpCPU
        '
        Me.tbpCPU.Controls.Add(Me.Label43)
        Me.tbpCPU.Controls.Add(Me.ComboBox21)
        Me.tbpCPU.Controls.Add(Me.Label44)
        Me.tbpCPU.Controls.Add(Me.ComboBox18)
        Me.tbpCPU.Controls.Add(Me.Label37)
        Me.tbpCPU.Controls.Add(Me.Label38)
        Me.tbpCPU.Controls.Add(Me.Label39)
        Me.tbpCPU.Controls.Add(Me.ComboBox19)
        Me.tbpCPU.Controls.Add(Me.Label40)
        Me.tbpCPU.Controls.Add(Me.Label41)
        Me.tbpCPU.Controls.Add(Me.Label42)
        Me.tbpCPU.Controls.Add(Me.ComboBox20)
        Me.tbpCPU.Location = New System.Drawing.Point(4, 22)
        Me.tbpCPU.Name = "tbpCPU"
        Me.tbpCPU.Size = New System.Drawing.Size(592, 382)
        Me.tbpCPU.TabIndex = 4
        Me.tbpCPU.Tag = "cpu"
        Me.tbpCPU.Text = "CPU"
        '
        'Label43
        '
        Me.Label43.Location = New System.Drawing.Point(16, 208)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(240, 32)
        Me.Label43.TabIndex = 45
        Me.Label43.Text = "Amount of cycles to decrease with keycombo."
        '
        'ComboBox21
        '
        Me.ComboBox21.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox21.Location = New System.Drawing.Point(88, 184)
        Me.ComboBox21.Name = "ComboBox21"
        Me.ComboBox21.Size = New System.Drawing.Size(168, 22)
        Me.ComboBox21.TabIndex = 44
        Me.ComboBox21.Tag = "cpu:cycledown"
        Me.ComboBox21.Text = "20"
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Location = New System.Drawing.Point(8, 184)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(66, 16)
        Me.Label44.TabIndex = 43
        Me.Label44.Text = "Cycle down:"
        '
        'ComboBox18
        '
        Me.ComboBox18.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox18.Items.AddRange(New Object() {"1500", "2000", "2500", "3000", "3500", "4000", "4500"})
        Me.ComboBox18.Location = New System.Drawing.Point(88, 64)
        Me.ComboBox18.Name = "ComboBox18"
        Me.ComboBox18.Size = New System.Drawing.Size(168, 22)
        Me.ComboBox18.TabIndex = 37
        Me.ComboBox18.Tag = "cpu:cycles"
        Me.ComboBox18.Text = "3000"
        '
        'Label37
        '
        Me.Label37.Location = New System.Drawing.Point(16, 152)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(240, 32)
        Me.Label37.TabIndex = 42
        Me.Label37.Text = "Amount of cycles to increase with keycombo."
        '
        'Label38
        '
        Me.Label38.Location = New System.Drawing.Point(16, 88)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(240, 40)
        Me.Label38.TabIndex = 41
        Me.Label38.Text = "Amount of instructions dosbox tries to emulate each millisecond.Setting this highe" & _
            "r than your machine can handle is bad!"
        '
        'Label39
        '
        Me.Label39.Location = New System.Drawing.Point(16, 32)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(240, 32)
        Me.Label39.TabIndex = 40
        Me.Label39.Text = "CPU Core used in emulation: simple,normal,full,dynamic."
        '
        'ComboBox19
        '
        Me.ComboBox19.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox19.Location = New System.Drawing.Point(88, 128)
        Me.ComboBox19.Name = "ComboBox19"
        Me.ComboBox19.Size = New System.Drawing.Size(168, 22)
        Me.ComboBox19.TabIndex = 39
        Me.ComboBox19.Tag = "cpu:cycleup"
        Me.ComboBox19.Text = "500"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(8, 128)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(51, 16)
        Me.Label40.TabIndex = 38
        Me.Label40.Text = "Cycle up:"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(8, 64)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(41, 16)
        Me.Label41.TabIndex = 36
        Me.Label41.Text = "Cycles:"
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(8, 8)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(32, 16)
        Me.Label42.TabIndex = 35
        Me.Label42.Text = "Core:"
        '
        'ComboBox20
        '
        Me.ComboBox20.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox20.Items.AddRange(New Object() {"simple", "normal", "full", "dynamic"})
        Me.ComboBox20.Location = New System.Drawing.Point(88, 8)
        Me.ComboBox20.Name = "ComboBox20"
        Me.ComboBox20.Size = New System.Drawing.Size(168, 22)
        Me.ComboBox20.TabIndex = 34
        Me.ComboBox20.Tag = "cpu:core"
        Me.ComboBox20.Text = "normal"
        '
        'tbpModem
        '
        Me.tbpModem.Controls.Add(Me.Label104)
        Me.tbpModem.Controls.Add(Me.Label105)
        Me.tbpModem.Controls.Add(Me.Label106)
        Me.tbpModem.Controls.Add(Me.ComboBox55)
        Me.tbpModem.Controls.Add(Me.Label107)
        Me.tbpModem.Controls.Add(Me.ComboBox56)
        Me.tbpModem.Controls.Add(Me.Label108)
        Me.tbpModem.Controls.Add(Me.ComboBox57)
        Me.tbpModem.Controls.Add(Me.Label109)
        Me.tbpModem.Controls.Add(Me.Label103)
        Me.tbpModem.Location = New System.Drawing.Point(4, 22)
        Me.tbpModem.Name = "tbpModem"
        Me.tbpModem.Size = New System.Drawing.Size(592, 382)
        Me.tbpModem.TabIndex = 12
        Me.tbpModem.Tag = "modem"
        Me.tbpModem.Text = "Modem"
        '
        'Label104
        '
        Me.Label104.Location = New System.Drawing.Point(16, 144)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(240, 32)
        Me.Label104.TabIndex = 68
        Me.Label104.Text = "TCP Port the modem listens on for incoming connections."
        '
        'Label105
        '
        Me.Label105.Location = New System.Drawing.Point(16, 88)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(240, 32)
        Me.Label105.TabIndex = 67
        Me.Label105.Text = "COM Port modem is connected to."
        '
        'Label106
        '
        Me.Label106.Location = New System.Drawing.Point(16, 32)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(240, 32)
        Me.Label106.TabIndex = 66
        Me.Label106.Text = "Enable virtual modem emulation."
        '
        'ComboBox55
        '
        Me.ComboBox55.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox55.Location = New System.Drawing.Point(88, 120)
        Me.ComboBox55.Name = "ComboBox55"
        Me.ComboBox55.Size = New System.Drawing.Size(168, 22)
        Me.ComboBox55.TabIndex = 65
        Me.ComboBox55.Tag = "modem:listenport"
        Me.ComboBox55.Text = "23"
        '
        'Label107
        '
        Me.Label107.AutoSize = True
        Me.Label107.Location = New System.Drawing.Point(8, 120)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(60, 16)
        Me.Label107.TabIndex = 64
        Me.Label107.Text = "Listen port:"
        '
        'ComboBox56
        '
        Me.ComboBox56.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox56.Location = New System.Drawing.Point(88, 64)
        Me.ComboBox56.Name = "ComboBox56"
        Me.ComboBox56.Size = New System.Drawing.Size(168, 22)
        Me.ComboBox56.TabIndex = 63
        Me.ComboBox56.Tag = "modem:comport"
        Me.ComboBox56.Text = "2"
        '
        'Label108
        '
        Me.Label108.AutoSize = True
        Me.Label108.Location = New System.Drawing.Point(8, 64)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(54, 16)
        Me.Label108.TabIndex = 62
        Me.Label108.Text = "Com port:"
        '
        'ComboBox57
        '
        Me.ComboBox57.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox57.Items.AddRange(New Object() {"false", "true"})
        Me.ComboBox57.Location = New System.Drawing.Point(88, 8)
        Me.ComboBox57.Name = "ComboBox57"
        Me.ComboBox57.Size = New System.Drawing.Size(168, 22)
        Me.ComboBox57.TabIndex = 61
        Me.ComboBox57.Tag = "modem:modem"
        Me.ComboBox57.Text = "true"
        '
        'Label109
        '
        Me.Label109.AutoSize = True
        Me.Label109.Location = New System.Drawing.Point(8, 8)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(45, 16)
        Me.Label109.TabIndex = 60
        Me.Label109.Text = "Modem:"
        '
        'Label103
        '
        Me.Label103.AutoSize = True
        Me.Label103.Location = New System.Drawing.Point(172, 107)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(55, 16)
        Me.Label103.TabIndex = 51
        Me.Label103.Text = "MPU-401:"
        '
        'tbpMixer
        '
        Me.tbpMixer.Controls.Add(Me.Label45)
        Me.tbpMixer.Controls.Add(Me.ComboBox22)
        Me.tbpMixer.Controls.Add(Me.Label46)
        Me.tbpMixer.Controls.Add(Me.ComboBox23)
        Me.tbpMixer.Controls.Add(Me.Label47)
        Me.tbpMixer.Controls.Add(Me.Label48)
        Me.tbpMixer.Controls.Add(Me.Label49)
        Me.tbpMixer.Controls.Add(Me.ComboBox24)
        Me.tbpMixer.Controls.Add(Me.Label50)
        Me.tbpMixer.Controls.Add(Me.Label51)
        Me.tbpMixer.Controls.Add(Me.Label52)
        Me.tbpMixer.Controls.Add(Me.ComboBox25)
        Me.tbpMixer.Location = New System.Drawing.Point(4, 22)
        Me.tbpMixer.Name = "tbpMixer"
        Me.tbpMixer.Size = New System.Drawing.Size(592, 382)
        Me.tbpMixer.TabIndex = 5
        Me.tbpMixer.Tag = "mixer"
        Me.tbpMixer.Text = "Mixer"
        '
        'Label45
        '
        Me.Label45.Location = New System.Drawing.Point(16, 216)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(240, 32)
        Me.Label45.TabIndex = 57
        Me.Label45.Text = "How many milliseconds of data to keep on top of the blocksize."
        '
        'ComboBox22
        '
        Me.ComboBox22.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox22.Location = New System.Drawing.Point(88, 192)
        Me.ComboBox22.Name = "ComboBox22"
        Me.ComboBox22.Size = New System.Drawing.Size(168, 22)
        Me.ComboBox22.TabIndex = 56
        Me.ComboBox22.Tag = "mixer:prebuffer"
        Me.ComboBox22.Text = "10"
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Location = New System.Drawing.Point(8, 192)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(54, 16)
        Me.Label46.TabIndex = 55
        Me.Label46.Text = "Prebuffer:"
        '
        'ComboBox23
        '
        Me.ComboBox23.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox23.Location = New System.Drawing.Point(88, 64)
        Me.ComboBox23.Name = "ComboBox23"
        Me.ComboBox23.Size = New System.Drawing.Size(168, 22)
        Me.ComboBox23.TabIndex = 49
        Me.ComboBox23.Tag = "mixer:rate"
        Me.ComboBox23.Text = "22050"
        '
        'Label47
        '
        Me.Label47.Location = New System.Drawing.Point(16, 152)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(240, 40)
        Me.Label47.TabIndex = 54
        Me.Label47.Text = "Mixer block size, larger blocks might help sound stuttering but sound will also b" & _
            "e more lagged."
        '
        'Label48
        '
        Me.Label48.Location = New System.Drawing.Point(16, 88)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(240, 40)
        Me.Label48.TabIndex = 53
        Me.Label48.Text = "Mixer sample rate, setting any devices higher than this will probably lower their" & _
            " sound quality."
        '
        'Label49
        '
        Me.Label49.Location = New System.Drawing.Point(16, 32)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(240, 32)
        Me.Label49.TabIndex = 52
        Me.Label49.Text = "Enable silent mode, sound is still emulated though."
        '
        'ComboBox24
        '
        Me.ComboBox24.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox24.Location = New System.Drawing.Point(88, 128)
        Me.ComboBox24.Name = "ComboBox24"
        Me.ComboBox24.Size = New System.Drawing.Size(168, 22)
        Me.ComboBox24.TabIndex = 51
        Me.ComboBox24.Tag = "mixer:blocksize"
        Me.ComboBox24.Text = "2048"
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Location = New System.Drawing.Point(8, 128)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(55, 16)
        Me.Label50.TabIndex = 50
        Me.Label50.Text = "Blocksize:"
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Location = New System.Drawing.Point(8, 64)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(31, 16)
        Me.Label51.TabIndex = 48
        Me.Label51.Text = "Rate:"
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Location = New System.Drawing.Point(8, 8)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(56, 16)
        Me.Label52.TabIndex = 47
        Me.Label52.Text = "No sound:"
        '
        'ComboBox25
        '
        Me.ComboBox25.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox25.Items.AddRange(New Object() {"false", "true"})
        Me.ComboBox25.Location = New System.Drawing.Point(88, 8)
        Me.ComboBox25.Name = "ComboBox25"
        Me.ComboBox25.Size = New System.Drawing.Size(168, 22)
        Me.ComboBox25.TabIndex = 46
        Me.ComboBox25.Tag = "mixer:nosound"
        Me.ComboBox25.Text = "false"
        '
        'tbpSpeaker
        '
        Me.tbpSpeaker.Controls.Add(Me.Label61)
        Me.tbpSpeaker.Controls.Add(Me.Label83)
        Me.tbpSpeaker.Controls.Add(Me.Label84)
        Me.tbpSpeaker.Controls.Add(Me.Label85)
        Me.tbpSpeaker.Controls.Add(Me.ComboBox46)
        Me.tbpSpeaker.Controls.Add(Me.Label90)
        Me.tbpSpeaker.Controls.Add(Me.ComboBox47)
        Me.tbpSpeaker.Controls.Add(Me.Label91)
        Me.tbpSpeaker.Controls.Add(Me.ComboBox48)
        Me.tbpSpeaker.Controls.Add(Me.Label92)
        Me.tbpSpeaker.Controls.Add(Me.ComboBox49)
        Me.tbpSpeaker.Controls.Add(Me.Label93)
        Me.tbpSpeaker.Location = New System.Drawing.Point(4, 22)
        Me.tbpSpeaker.Name = "tbpSpeaker"
        Me.tbpSpeaker.Size = New System.Drawing.Size(592, 382)
        Me.tbpSpeaker.TabIndex = 9
        Me.tbpSpeaker.Tag = "speaker"
        Me.tbpSpeaker.Text = "Speaker"
        '
        'Label61
        '
        Me.Label61.Location = New System.Drawing.Point(16, 216)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(240, 32)
        Me.Label61.TabIndex = 63
        Me.Label61.Text = "Enable Disney Sound Source emulation."
        '
        'Label83
        '
        Me.Label83.Location = New System.Drawing.Point(16, 144)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(240, 40)
        Me.Label83.TabIndex = 62
        Me.Label83.Text = "Sample rate of the Tandy 3-Voice generation. Tandysound emulation is present if ma" & _
            "chine is set to tandy."
        '
        'Label84
        '
        Me.Label84.Location = New System.Drawing.Point(16, 88)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(240, 32)
        Me.Label84.TabIndex = 61
        Me.Label84.Text = "Sample rate of the PC-Speaker sound generation."
        '
        'Label85
        '
        Me.Label85.Location = New System.Drawing.Point(16, 32)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(240, 32)
        Me.Label85.TabIndex = 60
        Me.Label85.Text = "Enable PC-Speaker emulation."
        '
        'ComboBox46
        '
        Me.ComboBox46.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox46.Items.AddRange(New Object() {"false", "true"})
        Me.ComboBox46.Location = New System.Drawing.Point(88, 192)
        Me.ComboBox46.Name = "ComboBox46"
        Me.ComboBox46.Size = New System.Drawing.Size(168, 22)
        Me.ComboBox46.TabIndex = 59
        Me.ComboBox46.Tag = "speaker:disney"
        Me.ComboBox46.Text = "true"
        '
        'Label90
        '
        Me.Label90.AutoSize = True
        Me.Label90.Location = New System.Drawing.Point(8, 192)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(42, 16)
        Me.Label90.TabIndex = 58
        Me.Label90.Text = "Disney:"
        '
        'ComboBox47
        '
        Me.ComboBox47.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox47.Location = New System.Drawing.Point(88, 120)
        Me.ComboBox47.Name = "ComboBox47"
        Me.ComboBox47.Size = New System.Drawing.Size(168, 22)
        Me.ComboBox47.TabIndex = 57
        Me.ComboBox47.Tag = "speaker:tandyrate"
        Me.ComboBox47.Text = "22050"
        '
        'Label91
        '
        Me.Label91.AutoSize = True
        Me.Label91.Location = New System.Drawing.Point(8, 120)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(62, 16)
        Me.Label91.TabIndex = 56
        Me.Label91.Text = "Tandy-rate:"
        '
        'ComboBox48
        '
        Me.ComboBox48.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox48.Location = New System.Drawing.Point(88, 64)
        Me.ComboBox48.Name = "ComboBox48"
        Me.ComboBox48.Size = New System.Drawing.Size(168, 22)
        Me.ComboBox48.TabIndex = 55
        Me.ComboBox48.Tag = "speaker:pcrate"
        Me.ComboBox48.Text = "22050"
        '
        'Label92
        '
        Me.Label92.AutoSize = True
        Me.Label92.Location = New System.Drawing.Point(8, 64)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(48, 16)
        Me.Label92.TabIndex = 54
        Me.Label92.Text = "PC-Rate"
        '
        'ComboBox49
        '
        Me.ComboBox49.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox49.Items.AddRange(New Object() {"false", "true"})
        Me.ComboBox49.Location = New System.Drawing.Point(88, 8)
        Me.ComboBox49.Name = "ComboBox49"
        Me.ComboBox49.Size = New System.Drawing.Size(168, 22)
        Me.ComboBox49.TabIndex = 53
        Me.ComboBox49.Tag = "speaker:pcspeaker"
        Me.ComboBox49.Text = "true"
        '
        'Label93
        '
        Me.Label93.AutoSize = True
        Me.Label93.Location = New System.Drawing.Point(8, 8)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(69, 16)
        Me.Label93.TabIndex = 52
        Me.Label93.Text = "PC-Speaker:"
        '
        'tbpDS
        '
        Me.tbpDS.Controls.Add(Me.Label113)
        Me.tbpDS.Controls.Add(Me.Label114)
        Me.tbpDS.Controls.Add(Me.Label115)
        Me.tbpDS.Controls.Add(Me.ComboBox59)
        Me.tbpDS.Controls.Add(Me.Label116)
        Me.tbpDS.Controls.Add(Me.ComboBox60)
        Me.tbpDS.Controls.Add(Me.Label117)
        Me.tbpDS.Controls.Add(Me.ComboBox61)
        Me.tbpDS.Controls.Add(Me.Label118)
        Me.tbpDS.Controls.Add(Me.Label98)
        Me.tbpDS.Controls.Add(Me.Label99)
        Me.tbpDS.Controls.Add(Me.Label100)
        Me.tbpDS.Controls.Add(Me.Label101)
        Me.tbpDS.Controls.Add(Me.ComboBox52)
        Me.tbpDS.Controls.Add(Me.Label102)
        Me.tbpDS.Controls.Add(Me.ComboBox53)
        Me.tbpDS.Controls.Add(Me.Label110)
        Me.tbpDS.Controls.Add(Me.ComboBox54)
        Me.tbpDS.Controls.Add(Me.Label111)
        Me.tbpDS.Controls.Add(Me.ComboBox58)
        Me.tbpDS.Controls.Add(Me.Label112)
        Me.tbpDS.Location = New System.Drawing.Point(4, 22)
        Me.tbpDS.Name = "tbpDS"
        Me.tbpDS.Size = New System.Drawing.Size(592, 382)
        Me.tbpDS.TabIndex = 13
        Me.tbpDS.Tag = "directserial"
        Me.tbpDS.Text = "Direct Serial"
        '
        'Label113
        '
        Me.Label113.Location = New System.Drawing.Point(272, 32)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(240, 32)
        Me.Label113.TabIndex = 72
        Me.Label113.Text = "The number of stopbits."
        '
        'Label114
        '
        Me.Label114.Location = New System.Drawing.Point(16, 312)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(240, 32)
        Me.Label114.TabIndex = 71
        Me.Label114.Text = "Size of each packet."
        '
        'Label115
        '
        Me.Label115.Location = New System.Drawing.Point(16, 256)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(240, 32)
        Me.Label115.TabIndex = 70
        Me.Label115.Text = "Parity of the packets."
        '
        'ComboBox59
        '
        Me.ComboBox59.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox59.Items.AddRange(New Object() {"1", "2"})
        Me.ComboBox59.Location = New System.Drawing.Point(344, 8)
        Me.ComboBox59.Name = "ComboBox59"
        Me.ComboBox59.Size = New System.Drawing.Size(168, 22)
        Me.ComboBox59.TabIndex = 69
        Me.ComboBox59.Tag = "directserial:stopbit"
        Me.ComboBox59.Text = "1"
        '
        'Label116
        '
        Me.Label116.AutoSize = True
        Me.Label116.Location = New System.Drawing.Point(264, 8)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(46, 16)
        Me.Label116.TabIndex = 68
        Me.Label116.Text = "Stop bit:"
        '
        'ComboBox60
        '
        Me.ComboBox60.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox60.Items.AddRange(New Object() {"5", "8"})
        Me.ComboBox60.Location = New System.Drawing.Point(88, 288)
        Me.ComboBox60.Name = "ComboBox60"
        Me.ComboBox60.Size = New System.Drawing.Size(168, 22)
        Me.ComboBox60.TabIndex = 67
        Me.ComboBox60.Tag = "directserial:bytesize"
        Me.ComboBox60.Text = "8"
        '
        'Label117
        '
        Me.Label117.AutoSize = True
        Me.Label117.Location = New System.Drawing.Point(8, 288)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(50, 16)
        Me.Label117.TabIndex = 66
        Me.Label117.Text = "Bytesize:"
        '
        'ComboBox61
        '
        Me.ComboBox61.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox61.Items.AddRange(New Object() {"n", "e", "o"})
        Me.ComboBox61.Location = New System.Drawing.Point(88, 232)
        Me.ComboBox61.Name = "ComboBox61"
        Me.ComboBox61.Size = New System.Drawing.Size(168, 22)
        Me.ComboBox61.TabIndex = 65
        Me.ComboBox61.Tag = "directserial:parity"
        Me.ComboBox61.Text = "n"
        '
        'Label118
        '
        Me.Label118.AutoSize = True
        Me.Label118.Location = New System.Drawing.Point(8, 232)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(36, 16)
        Me.Label118.TabIndex = 64
        Me.Label118.Text = "Parity:"
        '
        'Label98
        '
        Me.Label98.Location = New System.Drawing.Point(16, 200)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(240, 32)
        Me.Label98.TabIndex = 63
        Me.Label98.Text = "Default BPS."
        '
        'Label99
        '
        Me.Label99.Location = New System.Drawing.Point(16, 144)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(240, 32)
        Me.Label99.TabIndex = 62
        Me.Label99.Text = "COM Port on the Host."
        '
        'Label100
        '
        Me.Label100.Location = New System.Drawing.Point(16, 88)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(240, 32)
        Me.Label100.TabIndex = 61
        Me.Label100.Text = "COM Port inside DOSBox."
        '
        'Label101
        '
        Me.Label101.Location = New System.Drawing.Point(16, 32)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(240, 32)
        Me.Label101.TabIndex = 60
        Me.Label101.Text = "Enable serial passthrough support."
        '
        'ComboBox52
        '
        Me.ComboBox52.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox52.Location = New System.Drawing.Point(88, 176)
        Me.ComboBox52.Name = "ComboBox52"
        Me.ComboBox52.Size = New System.Drawing.Size(168, 22)
        Me.ComboBox52.TabIndex = 59
        Me.ComboBox52.Tag = "directserial:defaultbps"
        Me.ComboBox52.Text = "1200"
        '
        'Label102
        '
        Me.Label102.AutoSize = True
        Me.Label102.Location = New System.Drawing.Point(8, 176)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(69, 16)
        Me.Label102.TabIndex = 58
        Me.Label102.Text = "Default BPS:"
        '
        'ComboBox53
        '
        Me.ComboBox53.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox53.Location = New System.Drawing.Point(88, 120)
        Me.ComboBox53.Name = "ComboBox53"
        Me.ComboBox53.Size = New System.Drawing.Size(168, 22)
        Me.ComboBox53.TabIndex = 57
        Me.ComboBox53.Tag = "directserial:realport"
        Me.ComboBox53.Text = "COM1"
        '
        'Label110
        '
        Me.Label110.AutoSize = True
        Me.Label110.Location = New System.Drawing.Point(8, 120)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(54, 16)
        Me.Label110.TabIndex = 56
        Me.Label110.Text = "Real Port:"
        '
        'ComboBox54
        '
        Me.ComboBox54.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox54.Location = New System.Drawing.Point(88, 64)
        Me.ComboBox54.Name = "ComboBox54"
        Me.ComboBox54.Size = New System.Drawing.Size(168, 22)
        Me.ComboBox54.TabIndex = 55
        Me.ComboBox54.Tag = "directserial:comport"
        Me.ComboBox54.Text = "1"
        '
        'Label111
        '
        Me.Label111.AutoSize = True
        Me.Label111.Location = New System.Drawing.Point(8, 64)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(55, 16)
        Me.Label111.TabIndex = 54
        Me.Label111.Text = "Com Port:"
        '
        'ComboBox58
        '
        Me.ComboBox58.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox58.Items.AddRange(New Object() {"false", "true"})
        Me.ComboBox58.Location = New System.Drawing.Point(88, 8)
        Me.ComboBox58.Name = "ComboBox58"
        Me.ComboBox58.Size = New System.Drawing.Size(168, 22)
        Me.ComboBox58.TabIndex = 53
        Me.ComboBox58.Tag = "directserial:directserial"
        Me.ComboBox58.Text = "false"
        '
        'Label112
        '
        Me.Label112.AutoSize = True
        Me.Label112.Location = New System.Drawing.Point(8, 8)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(69, 16)
        Me.Label112.TabIndex = 52
        Me.Label112.Text = "Direct Serial:"
        '
        'tbpAutoexec
        '
        Me.tbpAutoexec.Controls.Add(Me.txtAutoexec)
        Me.tbpAutoexec.Location = New System.Drawing.Point(4, 22)
        Me.tbpAutoexec.Name = "tbpAutoexec"
        Me.tbpAutoexec.Size = New System.Drawing.Size(592, 382)
        Me.tbpAutoexec.TabIndex = 15
        Me.tbpAutoexec.Tag = ""
        Me.tbpAutoexec.Text = "Autoexec"
        '
        'txtAutoexec
        '
        Me.txtAutoexec.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAutoexec.Location = New System.Drawing.Point(8, 8)
        Me.txtAutoexec.Multiline = True
        Me.txtAutoexec.Name = "txtAutoexec"
        Me.txtAutoexec.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.txtAutoexec.Size = New System.Drawing.Size(576, 368)
        Me.txtAutoexec.TabIndex = 0
        Me.txtAutoexec.Text = ""
        '
        'tbpDos
        '
        Me.tbpDos.Controls.Add(Me.Label94)
        Me.tbpDos.Controls.Add(Me.Label95)
        Me.tbpDos.Controls.Add(Me.ComboBox50)
        Me.tbpDos.Controls.Add(Me.Label96)
        Me.tbpDos.Controls.Add(Me.ComboBox51)
        Me.tbpDos.Controls.Add(Me.Label97)
        Me.tbpDos.Location = New System.Drawing.Point(4, 22)
        Me.tbpDos.Name = "tbpDos"
        Me.tbpDos.Size = New System.Drawing.Size(592, 382)
        Me.tbpDos.TabIndex = 11
        Me.tbpDos.Tag = "dos"
        Me.tbpDos.Text = "Dos"
        '
        'Label94
        '
        Me.Label94.Location = New System.Drawing.Point(16, 88)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(240, 32)
        Me.Label94.TabIndex = 55
        Me.Label94.Text = "Enable EMS support."
        '
        'Label95
        '
        Me.Label95.Location = New System.Drawing.Point(16, 32)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(240, 32)
        Me.Label95.TabIndex = 54
        Me.Label95.Text = "Enable XMS support."
        '
        'ComboBox50
        '
        Me.ComboBox50.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox50.Items.AddRange(New Object() {"false", "true"})
        Me.ComboBox50.Location = New System.Drawing.Point(88, 64)
        Me.ComboBox50.Name = "ComboBox50"
        Me.ComboBox50.Size = New System.Drawing.Size(168, 22)
        Me.ComboBox50.TabIndex = 53
        Me.ComboBox50.Tag = "dos:ems"
        Me.ComboBox50.Text = "true"
        '
        'Label96
        '
        Me.Label96.AutoSize = True
        Me.Label96.Location = New System.Drawing.Point(8, 64)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(32, 16)
        Me.Label96.TabIndex = 52
        Me.Label96.Text = "EMS:"
        '
        'ComboBox51
        '
        Me.ComboBox51.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox51.Items.AddRange(New Object() {"false", "true"})
        Me.ComboBox51.Location = New System.Drawing.Point(88, 8)
        Me.ComboBox51.Name = "ComboBox51"
        Me.ComboBox51.Size = New System.Drawing.Size(168, 22)
        Me.ComboBox51.TabIndex = 51
        Me.ComboBox51.Tag = "dos:xms"
        Me.ComboBox51.Text = "true"
        '
        'Label97
        '
        Me.Label97.AutoSize = True
        Me.Label97.Location = New System.Drawing.Point(8, 8)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(32, 16)
        Me.Label97.TabIndex = 50
        Me.Label97.Text = "XMS:"
        '
        'tbpDOSBOX
        '
        Me.tbpDOSBOX.Controls.Add(Me.Label23)
        Me.tbpDOSBOX.Controls.Add(Me.Label24)
        Me.tbpDOSBOX.Controls.Add(Me.Label25)
        Me.tbpDOSBOX.Controls.Add(Me.Label26)
        Me.tbpDOSBOX.Controls.Add(Me.ComboBox11)
        Me.tbpDOSBOX.Controls.Add(Me.Label27)
        Me.tbpDOSBOX.Controls.Add(Me.ComboBox12)
        Me.tbpDOSBOX.Controls.Add(Me.Label28)
        Me.tbpDOSBOX.Controls.Add(Me.ComboBox13)
        Me.tbpDOSBOX.Controls.Add(Me.Label29)
        Me.tbpDOSBOX.Controls.Add(Me.ComboBox14)
        Me.tbpDOSBOX.Controls.Add(Me.Label30)
        Me.tbpDOSBOX.Location = New System.Drawing.Point(4, 22)
        Me.tbpDOSBOX.Name = "tbpDOSBOX"
        Me.tbpDOSBOX.Size = New System.Drawing.Size(592, 382)
        Me.tbpDOSBOX.TabIndex = 2
        Me.tbpDOSBOX.Tag = "dosbox"
        Me.tbpDOSBOX.Text = "DosBox"
        '
        'Label23
        '
        Me.Label23.Location = New System.Drawing.Point(16, 200)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(240, 32)
        Me.Label23.TabIndex = 39
        Me.Label23.Text = "Directory where things like wave,midi,screenshot get captured."
        '
        'Label24
        '
        Me.Label24.Location = New System.Drawing.Point(16, 144)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(240, 32)
        Me.Label24.TabIndex = 38
        Me.Label24.Text = "The type of machine tries to emulate:hercules,cga,tandy,vga."
        '
        'Label25
        '
        Me.Label25.Location = New System.Drawing.Point(16, 88)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(240, 32)
        Me.Label25.TabIndex = 37
        Me.Label25.Text = "Amount of memory dosbox has in megabytes."
        '
        'Label26
        '
        Me.Label26.Location = New System.Drawing.Point(16, 32)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(240, 32)
        Me.Label26.TabIndex = 36
        Me.Label26.Text = "Select another language file."
        '
        'ComboBox11
        '
        Me.ComboBox11.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox11.Location = New System.Drawing.Point(88, 176)
        Me.ComboBox11.Name = "ComboBox11"
        Me.ComboBox11.Size = New System.Drawing.Size(168, 22)
        Me.ComboBox11.TabIndex = 35
        Me.ComboBox11.Tag = "dosbox:captures"
        Me.ComboBox11.Text = "capture"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(8, 176)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(53, 16)
        Me.Label27.TabIndex = 34
        Me.Label27.Text = "Captures:"
        '
        'ComboBox12
        '
        Me.ComboBox12.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox12.Items.AddRange(New Object() {"hercules", "cga", "tandy", "vga"})
        Me.ComboBox12.Location = New System.Drawing.Point(88, 120)
        Me.ComboBox12.Name = "ComboBox12"
        Me.ComboBox12.Size = New System.Drawing.Size(168, 22)
        Me.ComboBox12.TabIndex = 33
        Me.ComboBox12.Tag = "dosbox:machine"
        Me.ComboBox12.Text = "vga"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(8, 120)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(50, 16)
        Me.Label28.TabIndex = 32
        Me.Label28.Text = "Machine:"
        '
        'ComboBox13
        '
        Me.ComboBox13.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox13.Location = New System.Drawing.Point(88, 64)
        Me.ComboBox13.Name = "ComboBox13"
        Me.ComboBox13.Size = New System.Drawing.Size(168, 22)
        Me.ComboBox13.TabIndex = 31
        Me.ComboBox13.Tag = "dosbox:memsize"
        Me.ComboBox13.Text = "16"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(8, 64)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(59, 16)
        Me.Label29.TabIndex = 30
        Me.Label29.Text = "MEM Size:"
        '
        'ComboBox14
        '
        Me.ComboBox14.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox14.Location = New System.Drawing.Point(88, 8)
        Me.ComboBox14.Name = "ComboBox14"
        Me.ComboBox14.Size = New System.Drawing.Size(168, 22)
        Me.ComboBox14.TabIndex = 29
        Me.ComboBox14.Tag = "dosbox:language"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(8, 8)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(64, 16)
        Me.Label30.TabIndex = 28
        Me.Label30.Text = "Launguage:"
        '
        'tbpMidi
        '
        Me.tbpMidi.Controls.Add(Me.Label53)
        Me.tbpMidi.Controls.Add(Me.Label54)
        Me.tbpMidi.Controls.Add(Me.Label55)
        Me.tbpMidi.Controls.Add(Me.Label56)
        Me.tbpMidi.Controls.Add(Me.ComboBox26)
        Me.tbpMidi.Controls.Add(Me.Label57)
        Me.tbpMidi.Controls.Add(Me.ComboBox27)
        Me.tbpMidi.Controls.Add(Me.Label58)
        Me.tbpMidi.Controls.Add(Me.ComboBox28)
        Me.tbpMidi.Controls.Add(Me.Label59)
        Me.tbpMidi.Controls.Add(Me.ComboBox29)
        Me.tbpMidi.Controls.Add(Me.Label60)
        Me.tbpMidi.Location = New System.Drawing.Point(4, 22)
        Me.tbpMidi.Name = "tbpMidi"
        Me.tbpMidi.Size = New System.Drawing.Size(592, 382)
        Me.tbpMidi.TabIndex = 6
        Me.tbpMidi.Tag = "midi"
        Me.tbpMidi.Text = "Midi"
        '
        'Label53
        '
        Me.Label53.Location = New System.Drawing.Point(16, 200)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(240, 32)
        Me.Label53.TabIndex = 51
        Me.Label53.Text = "Special configuration options for the device."
        '
        'Label54
        '
        Me.Label54.Location = New System.Drawing.Point(16, 144)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(240, 32)
        Me.Label54.TabIndex = 50
        Me.Label54.Text = "Device that will receive the MIDI data from MPU-401."
        '
        'Label55
        '
        Me.Label55.Location = New System.Drawing.Point(16, 88)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(240, 32)
        Me.Label55.TabIndex = 49
        Me.Label55.Text = "Operate in Intelligent mode."
        '
        'Label56
        '
        Me.Label56.Location = New System.Drawing.Point(16, 32)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(240, 32)
        Me.Label56.TabIndex = 48
        Me.Label56.Text = "Enable MPU-401 Emulation."
        '
        'ComboBox26
        '
        Me.ComboBox26.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox26.Location = New System.Drawing.Point(88, 176)
        Me.ComboBox26.Name = "ComboBox26"
        Me.ComboBox26.Size = New System.Drawing.Size(168, 22)
        Me.ComboBox26.TabIndex = 47
        Me.ComboBox26.Tag = "midi:config"
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Location = New System.Drawing.Point(8, 176)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(40, 16)
        Me.Label57.TabIndex = 46
        Me.Label57.Text = "Config:"
        '
        'ComboBox27
        '
        Me.ComboBox27.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox27.Items.AddRange(New Object() {"default", "alsa", "oss", "win32", "coreaudio", "none"})
        Me.ComboBox27.Location = New System.Drawing.Point(88, 120)
        Me.ComboBox27.Name = "ComboBox27"
        Me.ComboBox27.Size = New System.Drawing.Size(168, 22)
        Me.ComboBox27.TabIndex = 45
        Me.ComboBox27.Tag = "midi:device"
        Me.ComboBox27.Text = "default"
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Location = New System.Drawing.Point(8, 120)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(42, 16)
        Me.Label58.TabIndex = 44
        Me.Label58.Text = "Device:"
        '
        'ComboBox28
        '
        Me.ComboBox28.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox28.Items.AddRange(New Object() {"false", "true"})
        Me.ComboBox28.Location = New System.Drawing.Point(88, 64)
        Me.ComboBox28.Name = "ComboBox28"
        Me.ComboBox28.Size = New System.Drawing.Size(168, 22)
        Me.ComboBox28.TabIndex = 43
        Me.ComboBox28.Tag = "midi:intelligent"
        Me.ComboBox28.Text = "true"
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Location = New System.Drawing.Point(8, 64)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(56, 16)
        Me.Label59.TabIndex = 42
        Me.Label59.Text = "Intelligent:"
        '
        'ComboBox29
        '
        Me.ComboBox29.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox29.Items.AddRange(New Object() {"false", "true"})
        Me.ComboBox29.Location = New System.Drawing.Point(88, 8)
        Me.ComboBox29.Name = "ComboBox29"
        Me.ComboBox29.Size = New System.Drawing.Size(168, 22)
        Me.ComboBox29.TabIndex = 41
        Me.ComboBox29.Tag = "midi:mpu401"
        Me.ComboBox29.Text = "true"
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Location = New System.Drawing.Point(8, 8)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(55, 16)
        Me.Label60.TabIndex = 40
        Me.Label60.Text = "MPU-401:"
        '
        'tbpBios
        '
        Me.tbpBios.Location = New System.Drawing.Point(4, 22)
        Me.tbpBios.Name = "tbpBios"
        Me.tbpBios.Size = New System.Drawing.Size(592, 382)
        Me.tbpBios.TabIndex = 10
        Me.tbpBios.Tag = "bios"
        Me.tbpBios.Text = "Bios"
        '
        'tbpIPX
        '
        Me.tbpIPX.Controls.Add(Me.Label119)
        Me.tbpIPX.Controls.Add(Me.ComboBox62)
        Me.tbpIPX.Controls.Add(Me.Label120)
        Me.tbpIPX.Location = New System.Drawing.Point(4, 22)
        Me.tbpIPX.Name = "tbpIPX"
        Me.tbpIPX.Size = New System.Drawing.Size(592, 382)
        Me.tbpIPX.TabIndex = 14
        Me.tbpIPX.Tag = "ipx"
        Me.tbpIPX.Text = "IPX"
        '
        'Label119
        '
        Me.Label119.Location = New System.Drawing.Point(16, 32)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(240, 32)
        Me.Label119.TabIndex = 63
        Me.Label119.Text = "Enable ipx over UDP/IP emulation."
        '
        'ComboBox62
        '
        Me.ComboBox62.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox62.Items.AddRange(New Object() {"false", "true"})
        Me.ComboBox62.Location = New System.Drawing.Point(88, 8)
        Me.ComboBox62.Name = "ComboBox62"
        Me.ComboBox62.Size = New System.Drawing.Size(168, 22)
        Me.ComboBox62.TabIndex = 62
        Me.ComboBox62.Tag = "ipx:ipx"
        Me.ComboBox62.Text = "false"
        '
        'Label120
        '
        Me.Label120.AutoSize = True
        Me.Label120.Location = New System.Drawing.Point(8, 8)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(26, 16)
        Me.Label120.TabIndex = 61
        Me.Label120.Text = "IPX:"
        '
        'tbpRender
        '
        Me.tbpRender.Controls.Add(Me.ComboBox15)
        Me.tbpRender.Controls.Add(Me.Label31)
        Me.tbpRender.Controls.Add(Me.Label32)
        Me.tbpRender.Controls.Add(Me.Label33)
        Me.tbpRender.Controls.Add(Me.ComboBox16)
        Me.tbpRender.Controls.Add(Me.Label34)
        Me.tbpRender.Controls.Add(Me.Label35)
        Me.tbpRender.Controls.Add(Me.Label36)
        Me.tbpRender.Controls.Add(Me.ComboBox17)
        Me.tbpRender.Location = New System.Drawing.Point(4, 22)
        Me.tbpRender.Name = "tbpRender"
        Me.tbpRender.Size = New System.Drawing.Size(592, 382)
        Me.tbpRender.TabIndex = 3
        Me.tbpRender.Tag = "render"
        Me.tbpRender.Text = "Render"
        '
        'ComboBox15
        '
        Me.ComboBox15.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox15.Items.AddRange(New Object() {"false", "true"})
        Me.ComboBox15.Location = New System.Drawing.Point(88, 64)
        Me.ComboBox15.Name = "ComboBox15"
        Me.ComboBox15.Size = New System.Drawing.Size(168, 22)
        Me.ComboBox15.TabIndex = 28
        Me.ComboBox15.Tag = "render:aspect"
        Me.ComboBox15.Text = "false"
        '
        'Label31
        '
        Me.Label31.Location = New System.Drawing.Point(16, 144)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(240, 32)
        Me.Label31.TabIndex = 33
        Me.Label31.Text = "Scaler used to enlarge/enhance low resolution modes."
        '
        'Label32
        '
        Me.Label32.Location = New System.Drawing.Point(16, 88)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(240, 32)
        Me.Label32.TabIndex = 32
        Me.Label32.Text = "Do aspect correction."
        '
        'Label33
        '
        Me.Label33.Location = New System.Drawing.Point(16, 32)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(240, 32)
        Me.Label33.TabIndex = 31
        Me.Label33.Text = "How many frames dosbox skips before drawing one."
        '
        'ComboBox16
        '
        Me.ComboBox16.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox16.Items.AddRange(New Object() {"none", "normal2x", "advmame2x", "advmame3x", "advinterp2x", "interp2x", "tv2x"})
        Me.ComboBox16.Location = New System.Drawing.Point(88, 120)
        Me.ComboBox16.Name = "ComboBox16"
        Me.ComboBox16.Size = New System.Drawing.Size(168, 22)
        Me.ComboBox16.TabIndex = 30
        Me.ComboBox16.Tag = "render:scaler"
        Me.ComboBox16.Text = "normal2x"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(8, 120)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(39, 16)
        Me.Label34.TabIndex = 29
        Me.Label34.Text = "Scaler:"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(8, 64)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(42, 16)
        Me.Label35.TabIndex = 27
        Me.Label35.Text = "Aspect:"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(8, 8)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(60, 16)
        Me.Label36.TabIndex = 26
        Me.Label36.Text = "Frameskip:"
        '
        'ComboBox17
        '
        Me.ComboBox17.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox17.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9"})
        Me.ComboBox17.Location = New System.Drawing.Point(88, 8)
        Me.ComboBox17.Name = "ComboBox17"
        Me.ComboBox17.Size = New System.Drawing.Size(168, 22)
        Me.ComboBox17.TabIndex = 25
        Me.ComboBox17.Tag = "render:frameskip"
        Me.ComboBox17.Text = "0"
        '
        'tbpSBlaster
        '
        Me.tbpSBlaster.Controls.Add(Me.Label73)
        Me.tbpSBlaster.Controls.Add(Me.ComboBox36)
        Me.tbpSBlaster.Controls.Add(Me.Label74)
        Me.tbpSBlaster.Controls.Add(Me.Label75)
        Me.tbpSBlaster.Controls.Add(Me.ComboBox37)
        Me.tbpSBlaster.Controls.Add(Me.Label76)
        Me.tbpSBlaster.Controls.Add(Me.Label69)
        Me.tbpSBlaster.Controls.Add(Me.ComboBox34)
        Me.tbpSBlaster.Controls.Add(Me.Label70)
        Me.tbpSBlaster.Controls.Add(Me.ComboBox35)
        Me.tbpSBlaster.Controls.Add(Me.Label72)
        Me.tbpSBlaster.Controls.Add(Me.ComboBox30)
        Me.tbpSBlaster.Controls.Add(Me.Label62)
        Me.tbpSBlaster.Controls.Add(Me.ComboBox31)
        Me.tbpSBlaster.Controls.Add(Me.Label64)
        Me.tbpSBlaster.Controls.Add(Me.Label65)
        Me.tbpSBlaster.Controls.Add(Me.ComboBox32)
        Me.tbpSBlaster.Controls.Add(Me.Label66)
        Me.tbpSBlaster.Controls.Add(Me.Label67)
        Me.tbpSBlaster.Controls.Add(Me.Label68)
        Me.tbpSBlaster.Controls.Add(Me.ComboBox33)
        Me.tbpSBlaster.Location = New System.Drawing.Point(4, 22)
        Me.tbpSBlaster.Name = "tbpSBlaster"
        Me.tbpSBlaster.Size = New System.Drawing.Size(592, 382)
        Me.tbpSBlaster.TabIndex = 7
        Me.tbpSBlaster.Tag = "sblaster"
        Me.tbpSBlaster.Text = "SoundBlaster"
        '
        'Label73
        '
        Me.Label73.Location = New System.Drawing.Point(272, 96)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(240, 32)
        Me.Label73.TabIndex = 81
        Me.Label73.Text = "How many milliseconds of data to keep on top of the blocksize."
        '
        'ComboBox36
        '
        Me.ComboBox36.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox36.Location = New System.Drawing.Point(344, 72)
        Me.ComboBox36.Name = "ComboBox36"
        Me.ComboBox36.Size = New System.Drawing.Size(168, 22)
        Me.ComboBox36.TabIndex = 80
        Me.ComboBox36.Tag = "sblaster:oplrate"
        Me.ComboBox36.Text = "22050"
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.Location = New System.Drawing.Point(264, 72)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(57, 16)
        Me.Label74.TabIndex = 79
        Me.Label74.Text = "OPL Rate:"
        '
        'Label75
        '
        Me.Label75.Location = New System.Drawing.Point(272, 32)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(240, 40)
        Me.Label75.TabIndex = 78
        Me.Label75.Text = "Mixer block size, larger blocks might help sound stuttering but sound will also b" & _
            "e more lagged."
        '
        'ComboBox37
        '
        Me.ComboBox37.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox37.Items.AddRange(New Object() {"auto", "cms", "opl2", "dualopl2", "opl3"})
        Me.ComboBox37.Location = New System.Drawing.Point(344, 8)
        Me.ComboBox37.Name = "ComboBox37"
        Me.ComboBox37.Size = New System.Drawing.Size(168, 22)
        Me.ComboBox37.TabIndex = 77
        Me.ComboBox37.Tag = "sblaster:oplmode"
        Me.ComboBox37.Text = "auto"
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.Location = New System.Drawing.Point(264, 8)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(61, 16)
        Me.Label76.TabIndex = 76
        Me.Label76.Text = "OPL Mode:"
        '
        'Label69
        '
        Me.Label69.Location = New System.Drawing.Point(16, 224)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(240, 32)
        Me.Label69.TabIndex = 75
        Me.Label69.Text = "How many milliseconds of data to keep on top of the blocksize."
        '
        'ComboBox34
        '
        Me.ComboBox34.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox34.Items.AddRange(New Object() {"false", "true"})
        Me.ComboBox34.Location = New System.Drawing.Point(88, 200)
        Me.ComboBox34.Name = "ComboBox34"
        Me.ComboBox34.Size = New System.Drawing.Size(168, 22)
        Me.ComboBox34.TabIndex = 74
        Me.ComboBox34.Tag = "sblaster:mixer"
        Me.ComboBox34.Text = "true"
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.Location = New System.Drawing.Point(8, 200)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(35, 16)
        Me.Label70.TabIndex = 73
        Me.Label70.Text = "Mixer:"
        '
        'ComboBox35
        '
        Me.ComboBox35.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox35.Location = New System.Drawing.Point(88, 136)
        Me.ComboBox35.Name = "ComboBox35"
        Me.ComboBox35.Size = New System.Drawing.Size(168, 22)
        Me.ComboBox35.TabIndex = 71
        Me.ComboBox35.Tag = "sblaster:hdma"
        Me.ComboBox35.Text = "5"
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.Location = New System.Drawing.Point(8, 136)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(41, 16)
        Me.Label72.TabIndex = 70
        Me.Label72.Text = "HDMA:"
        '
        'ComboBox30
        '
        Me.ComboBox30.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox30.Location = New System.Drawing.Point(88, 112)
        Me.ComboBox30.Name = "ComboBox30"
        Me.ComboBox30.Size = New System.Drawing.Size(168, 22)
        Me.ComboBox30.TabIndex = 68
        Me.ComboBox30.Tag = "sblaster:dma"
        Me.ComboBox30.Text = "1"
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Location = New System.Drawing.Point(8, 112)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(32, 16)
        Me.Label62.TabIndex = 67
        Me.Label62.Text = "DMA:"
        '
        'ComboBox31
        '
        Me.ComboBox31.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox31.Location = New System.Drawing.Point(88, 64)
        Me.ComboBox31.Name = "ComboBox31"
        Me.ComboBox31.Size = New System.Drawing.Size(168, 22)
        Me.ComboBox31.TabIndex = 61
        Me.ComboBox31.Tag = "sblaster:base"
        Me.ComboBox31.Text = "220"
        '
        'Label64
        '
        Me.Label64.Location = New System.Drawing.Point(16, 160)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(240, 40)
        Me.Label64.TabIndex = 65
        Me.Label64.Text = "The IO/IRQ/DMA/High DMA address of the soundblaster."
        '
        'Label65
        '
        Me.Label65.Location = New System.Drawing.Point(16, 32)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(240, 32)
        Me.Label65.TabIndex = 64
        Me.Label65.Text = "Type of sblaster to emulate."
        '
        'ComboBox32
        '
        Me.ComboBox32.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox32.Location = New System.Drawing.Point(88, 88)
        Me.ComboBox32.Name = "ComboBox32"
        Me.ComboBox32.Size = New System.Drawing.Size(168, 22)
        Me.ComboBox32.TabIndex = 63
        Me.ComboBox32.Tag = "sblaster:irq"
        Me.ComboBox32.Text = "7"
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Location = New System.Drawing.Point(8, 88)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(27, 16)
        Me.Label66.TabIndex = 62
        Me.Label66.Text = "IRQ:"
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.Location = New System.Drawing.Point(8, 64)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(33, 16)
        Me.Label67.TabIndex = 60
        Me.Label67.Text = "Base:"
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Location = New System.Drawing.Point(8, 8)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(33, 16)
        Me.Label68.TabIndex = 59
        Me.Label68.Text = "Type:"
        '
        'ComboBox33
        '
        Me.ComboBox33.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox33.ItemHeight = 14
        Me.ComboBox33.Items.AddRange(New Object() {"none", "sb1", "sb2", "sbpro1", "sbpro2", "sb16"})
        Me.ComboBox33.Location = New System.Drawing.Point(88, 8)
        Me.ComboBox33.Name = "ComboBox33"
        Me.ComboBox33.Size = New System.Drawing.Size(168, 22)
        Me.ComboBox33.TabIndex = 58
        Me.ComboBox33.Tag = "sblaster:type"
        Me.ComboBox33.Text = "sb16"
        '
        'MainMenu1
        '
        Me.MainMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuFile, Me.mnuHelp})
        '
        'mnuFile
        '
        Me.mnuFile.Index = 0
        Me.mnuFile.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuFileLaunch, Me.MenuItem5, Me.mnuFileOpen, Me.mnuFileSave, Me.mnuFileSaveAs, Me.MenuItem6, Me.mnuFileExit})
        Me.mnuFile.Text = "&File"
        '
        'mnuFileLaunch
        '
        Me.mnuFileLaunch.Index = 0
        Me.mnuFileLaunch.Shortcut = System.Windows.Forms.Shortcut.F5
        Me.mnuFileLaunch.Text = "&Launch DosBox"
        '
        'MenuItem5
        '
        Me.MenuItem5.Index = 1
        Me.MenuItem5.Text = "-"
        '
        'mnuFileOpen
        '
        Me.mnuFileOpen.Index = 2
        Me.mnuFileOpen.Shortcut = System.Windows.Forms.Shortcut.CtrlO
        Me.mnuFileOpen.Text = "&Open Conf File.."
        '
        'mnuFileSave
        '
        Me.mnuFileSave.Index = 3
        Me.mnuFileSave.Shortcut = System.Windows.Forms.Shortcut.CtrlS
        Me.mnuFileSave.Text = "&Save Conf File"
        '
        'mnuFileSaveAs
        '
        Me.mnuFileSaveAs.Index = 4
        Me.mnuFileSaveAs.Shortcut = System.Windows.Forms.Shortcut.CtrlShiftS
        Me.mnuFileSaveAs.Text = "Save Conf File &As.."
        '
        'MenuItem6
        '
        Me.MenuItem6.Index = 5
        Me.MenuItem6.Text = "-"
        '
        'mnuFileExit
        '
        Me.mnuFileExit.Index = 6
        Me.mnuFileExit.Shortcut = System.Windows.Forms.Shortcut.AltF4
        Me.mnuFileExit.Text = "&Exit"
        '
        'mnuHelp
        '
        Me.mnuHelp.Index = 1
        Me.mnuHelp.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuHelpReadmeHTML, Me.MenuItem3, Me.mnuHelpAbout})
        Me.mnuHelp.Text = "&Help"
        '
        'mnuHelpReadmeHTML
        '
        Me.mnuHelpReadmeHTML.Index = 0
        Me.mnuHelpReadmeHTML.Shortcut = System.Windows.Forms.Shortcut.F1
        Me.mnuHelpReadmeHTML.Text = "Readme (HTML).."
        '
        'MenuItem3
        '
        Me.MenuItem3.Index = 1
        Me.MenuItem3.Text = "-"
        '
        'mnuHelpAbout
        '
        Me.mnuHelpAbout.Index = 2
        Me.mnuHelpAbout.Shortcut = System.Windows.Forms.Shortcut.AltF1
        Me.mnuHelpAbout.Text = "&About.."
        '
        'frmMain
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(616, 422)
        Me.Controls.Add(Me.tabMain)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Menu = Me.MainMenu1
        Me.Name = "frmMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "DWL"
        Me.tabMain.ResumeLayout(False)
        Me.tbpLaunch.ResumeLayout(False)
        Me.tbpSDL.ResumeLayout(False)
        Me.tbpGUS.ResumeLayout(False)
        Me.tbpCPU.ResumeLayout(False)
        Me.tbpModem.ResumeLayout(False)
        Me.tbpMixer.ResumeLayout(False)
        Me.tbpSpeaker.ResumeLayout(False)
        Me.tbpDS.ResumeLayout(False)
        Me.tbpAutoexec.ResumeLayout(False)
        Me.tbpDos.ResumeLayout(False)
        Me.tbpDOSBOX.ResumeLayout(False)
        Me.tbpMidi.ResumeLayout(False)
        Me.tbpIPX.ResumeLayout(False)
        Me.tbpRender.ResumeLayout(False)
        Me.tbpSBlaster.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class 'frmMain
