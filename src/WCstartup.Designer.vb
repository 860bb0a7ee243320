Partial Class WCstartup
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(WCstartup))
        Me.GroupBoxMain = New System.Windows.Forms.GroupBox()
        Me.GroupBoxPassword = New System.Windows.Forms.GroupBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.ButtonRemovePass = New System.Windows.Forms.Button()
        Me.ButtonPassword = New System.Windows.Forms.Button()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.passwordTextBox = New System.Windows.Forms.TextBox()
        Me.confirmPasswordTextBox = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.GroupBoxApp = New System.Windows.Forms.GroupBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.ButtonBrowseFile = New System.Windows.Forms.Button()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.ListBoxApplist = New System.Windows.Forms.ListBox()
        Me.ButtonUnlockApp = New System.Windows.Forms.Button()
        Me.ButtonLockApp = New System.Windows.Forms.Button()
        Me.ButtonGetAppList = New System.Windows.Forms.Button()
        Me.TextBoxAppName = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.GroupBoxPcCleaner = New System.Windows.Forms.GroupBox()
        Me.LabelBrowser = New System.Windows.Forms.Label()
        Me.CheckBox3 = New System.Windows.Forms.CheckBox()
        Me.ProgressBar2 = New System.Windows.Forms.ProgressBar()
        Me.LabelProcessing = New System.Windows.Forms.Label()
        Me.ButtonPcCleaner = New System.Windows.Forms.Button()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.GroupBoxUsb = New System.Windows.Forms.GroupBox()
        Me.ButtonUnlockUsb = New System.Windows.Forms.Button()
        Me.ButtonLockUsb = New System.Windows.Forms.Button()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.GroupBoxMisc = New System.Windows.Forms.GroupBox()
        Me.ButtonTrayShow = New System.Windows.Forms.Button()
        Me.ButtonTrayHide = New System.Windows.Forms.Button()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.ButtonRegistryUnlock = New System.Windows.Forms.Button()
        Me.ButtonRegistryLock = New System.Windows.Forms.Button()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.ButtonDesktopUnlock = New System.Windows.Forms.Button()
        Me.ButtonDesktopLock = New System.Windows.Forms.Button()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.ButtonRunUnlock = New System.Windows.Forms.Button()
        Me.ButtonRunLock = New System.Windows.Forms.Button()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.GroupBoxFolder = New System.Windows.Forms.GroupBox()
        Me.ButtonUnlockFolder = New System.Windows.Forms.Button()
        Me.ButtonLockFolder = New System.Windows.Forms.Button()
        Me.ButtonBrowse = New System.Windows.Forms.Button()
        Me.TextBoxFolder = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.GroupBoxDrive = New System.Windows.Forms.GroupBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.ButtonUnlockDrive = New System.Windows.Forms.Button()
        Me.ButtonLockDrive = New System.Windows.Forms.Button()
        Me.ComboBoxDrives = New System.Windows.Forms.ComboBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.ButtonUnlockCD = New System.Windows.Forms.Button()
        Me.ButtonLockCD = New System.Windows.Forms.Button()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.LabelOS = New System.Windows.Forms.Label()
        Me.LabelHeader = New System.Windows.Forms.Label()
        Me.LabelSubHeader = New System.Windows.Forms.Label()
        Me.LabelBody = New System.Windows.Forms.Label()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.ErrorProvider2 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker()
        Me.NotifyIcon1 = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.BackgroundWorker2 = New System.ComponentModel.BackgroundWorker()
        Me.LogoGroupBox = New System.Windows.Forms.GroupBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.PcCleaner = New System.Windows.Forms.ToolStripButton()
        Me.DriveLocker = New System.Windows.Forms.ToolStripButton()
        Me.USBLocker = New System.Windows.Forms.ToolStripButton()
        Me.FolderLocker = New System.Windows.Forms.ToolStripButton()
        Me.ApplicationLocker = New System.Windows.Forms.ToolStripButton()
        Me.Misc = New System.Windows.Forms.ToolStripButton()
        Me.Password = New System.Windows.Forms.ToolStripButton()
        Me.ButtonSubClose = New System.Windows.Forms.Button()
        Me.GroupBoxMain.SuspendLayout()
        Me.GroupBoxPassword.SuspendLayout()
        Me.GroupBoxApp.SuspendLayout()
        Me.GroupBoxPcCleaner.SuspendLayout()
        Me.GroupBoxUsb.SuspendLayout()
        Me.GroupBoxMisc.SuspendLayout()
        Me.GroupBoxFolder.SuspendLayout()
        Me.GroupBoxDrive.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LogoGroupBox.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ToolStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBoxMain
        '
        Me.GroupBoxMain.BackColor = System.Drawing.Color.Transparent
        Me.GroupBoxMain.Controls.Add(Me.GroupBoxPassword)
        Me.GroupBoxMain.Controls.Add(Me.GroupBoxApp)
        Me.GroupBoxMain.Controls.Add(Me.GroupBoxPcCleaner)
        Me.GroupBoxMain.Controls.Add(Me.GroupBoxUsb)
        Me.GroupBoxMain.Controls.Add(Me.GroupBoxMisc)
        Me.GroupBoxMain.Controls.Add(Me.GroupBoxFolder)
        Me.GroupBoxMain.Controls.Add(Me.GroupBoxDrive)
        Me.GroupBoxMain.Controls.Add(Me.LabelOS)
        Me.GroupBoxMain.Controls.Add(Me.LabelHeader)
        Me.GroupBoxMain.Controls.Add(Me.ButtonSubClose)
        Me.GroupBoxMain.Controls.Add(Me.LabelSubHeader)
        Me.GroupBoxMain.Controls.Add(Me.LabelBody)
        Me.GroupBoxMain.Cursor = System.Windows.Forms.Cursors.Default
        Me.GroupBoxMain.Location = New System.Drawing.Point(0, 80)
        Me.GroupBoxMain.Name = "GroupBoxMain"
        Me.GroupBoxMain.Size = New System.Drawing.Size(574, 416)
        Me.GroupBoxMain.TabIndex = 2
        Me.GroupBoxMain.TabStop = False
        '
        'GroupBoxPassword
        '
        Me.GroupBoxPassword.Controls.Add(Me.GroupBox3)
        Me.GroupBoxPassword.Controls.Add(Me.ButtonRemovePass)
        Me.GroupBoxPassword.Controls.Add(Me.ButtonPassword)
        Me.GroupBoxPassword.Controls.Add(Me.Label19)
        Me.GroupBoxPassword.Controls.Add(Me.Label18)
        Me.GroupBoxPassword.Controls.Add(Me.ProgressBar1)
        Me.GroupBoxPassword.Controls.Add(Me.passwordTextBox)
        Me.GroupBoxPassword.Controls.Add(Me.confirmPasswordTextBox)
        Me.GroupBoxPassword.Controls.Add(Me.Label21)
        Me.GroupBoxPassword.Location = New System.Drawing.Point(3, 88)
        Me.GroupBoxPassword.Name = "GroupBoxPassword"
        Me.GroupBoxPassword.Size = New System.Drawing.Size(568, 325)
        Me.GroupBoxPassword.TabIndex = 22
        Me.GroupBoxPassword.TabStop = False
        Me.GroupBoxPassword.Visible = False
        '
        'GroupBox3
        '
        Me.GroupBox3.Location = New System.Drawing.Point(-2, 259)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(570, 69)
        Me.GroupBox3.TabIndex = 13
        Me.GroupBox3.TabStop = False
        '
        'ButtonRemovePass
        '
        Me.ButtonRemovePass.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonRemovePass.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonRemovePass.ForeColor = System.Drawing.Color.DimGray
        Me.ButtonRemovePass.Location = New System.Drawing.Point(361, 192)
        Me.ButtonRemovePass.Name = "ButtonRemovePass"
        Me.ButtonRemovePass.Size = New System.Drawing.Size(103, 26)
        Me.ButtonRemovePass.TabIndex = 3
        Me.ButtonRemovePass.Text = "&Remove"
        Me.ToolTip1.SetToolTip(Me.ButtonRemovePass, "Remove Password for Windows Controller")
        Me.ButtonRemovePass.UseVisualStyleBackColor = True
        '
        'ButtonPassword
        '
        Me.ButtonPassword.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonPassword.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonPassword.ForeColor = System.Drawing.Color.DimGray
        Me.ButtonPassword.Location = New System.Drawing.Point(204, 193)
        Me.ButtonPassword.Name = "ButtonPassword"
        Me.ButtonPassword.Size = New System.Drawing.Size(103, 26)
        Me.ButtonPassword.TabIndex = 2
        Me.ButtonPassword.Text = "&Save"
        Me.ToolTip1.SetToolTip(Me.ButtonPassword, "Apply Password for Windows Controller")
        Me.ButtonPassword.UseVisualStyleBackColor = True
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.DimGray
        Me.Label19.Location = New System.Drawing.Point(64, 130)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(135, 16)
        Me.Label19.TabIndex = 12
        Me.Label19.Text = "Confirm Password :"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.DimGray
        Me.Label18.Location = New System.Drawing.Point(201, 75)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(60, 13)
        Me.Label18.TabIndex = 11
        Me.Label18.Text = "*medium"
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(285, 75)
        Me.ProgressBar1.Maximum = 20
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(179, 11)
        Me.ProgressBar1.Step = 1
        Me.ProgressBar1.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.ProgressBar1.TabIndex = 10
        '
        'passwordTextBox
        '
        Me.passwordTextBox.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.passwordTextBox.Location = New System.Drawing.Point(204, 51)
        Me.passwordTextBox.Margin = New System.Windows.Forms.Padding(4)
        Me.passwordTextBox.MaxLength = 20
        Me.passwordTextBox.Name = "passwordTextBox"
        Me.passwordTextBox.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.passwordTextBox.Size = New System.Drawing.Size(260, 23)
        Me.passwordTextBox.TabIndex = 0
        Me.ToolTip1.SetToolTip(Me.passwordTextBox, "New Password for Windows Controller")
        '
        'confirmPasswordTextBox
        '
        Me.confirmPasswordTextBox.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.confirmPasswordTextBox.Location = New System.Drawing.Point(204, 127)
        Me.confirmPasswordTextBox.Margin = New System.Windows.Forms.Padding(4)
        Me.confirmPasswordTextBox.MaxLength = 20
        Me.confirmPasswordTextBox.Name = "confirmPasswordTextBox"
        Me.confirmPasswordTextBox.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.confirmPasswordTextBox.Size = New System.Drawing.Size(260, 23)
        Me.confirmPasswordTextBox.TabIndex = 1
        Me.ToolTip1.SetToolTip(Me.confirmPasswordTextBox, "Repeat Password for Windows Controller")
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.DimGray
        Me.Label21.Location = New System.Drawing.Point(64, 55)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(114, 16)
        Me.Label21.TabIndex = 4
        Me.Label21.Text = "New Password :"
        '
        'GroupBoxApp
        '
        Me.GroupBoxApp.Controls.Add(Me.Label20)
        Me.GroupBoxApp.Controls.Add(Me.ButtonBrowseFile)
        Me.GroupBoxApp.Controls.Add(Me.Label12)
        Me.GroupBoxApp.Controls.Add(Me.Label13)
        Me.GroupBoxApp.Controls.Add(Me.ListBoxApplist)
        Me.GroupBoxApp.Controls.Add(Me.ButtonUnlockApp)
        Me.GroupBoxApp.Controls.Add(Me.ButtonLockApp)
        Me.GroupBoxApp.Controls.Add(Me.ButtonGetAppList)
        Me.GroupBoxApp.Controls.Add(Me.TextBoxAppName)
        Me.GroupBoxApp.Controls.Add(Me.Label11)
        Me.GroupBoxApp.Location = New System.Drawing.Point(3, 88)
        Me.GroupBoxApp.Name = "GroupBoxApp"
        Me.GroupBoxApp.Size = New System.Drawing.Size(568, 325)
        Me.GroupBoxApp.TabIndex = 20
        Me.GroupBoxApp.TabStop = False
        Me.GroupBoxApp.Visible = False
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.DimGray
        Me.Label20.Location = New System.Drawing.Point(3, 303)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(558, 13)
        Me.Label20.TabIndex = 11
        Me.Label20.Text = "Note: You might have to restart/Logoff the Windows session for the changes to com" & _
    "e into effect."
        '
        'ButtonBrowseFile
        '
        Me.ButtonBrowseFile.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonBrowseFile.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonBrowseFile.ForeColor = System.Drawing.Color.DimGray
        Me.ButtonBrowseFile.Location = New System.Drawing.Point(470, 29)
        Me.ButtonBrowseFile.Name = "ButtonBrowseFile"
        Me.ButtonBrowseFile.Size = New System.Drawing.Size(73, 26)
        Me.ButtonBrowseFile.TabIndex = 1
        Me.ButtonBrowseFile.Text = "Browse"
        Me.ToolTip1.SetToolTip(Me.ButtonBrowseFile, "Browse Exe file to be locked" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.ButtonBrowseFile.UseVisualStyleBackColor = True
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.DimGray
        Me.Label12.Location = New System.Drawing.Point(33, 57)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(503, 13)
        Me.Label12.TabIndex = 10
        Me.Label12.Text = "(e.g. Enter chrome.exe to lock Google Chrome Browser or calc.exe to lock Calcula" & _
    "tor)"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.DimGray
        Me.Label13.Location = New System.Drawing.Point(47, 87)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(109, 16)
        Me.Label13.TabIndex = 9
        Me.Label13.Text = "Locked App(s):"
        '
        'ListBoxApplist
        '
        Me.ListBoxApplist.BackColor = System.Drawing.Color.FloralWhite
        Me.ListBoxApplist.FormattingEnabled = True
        Me.ListBoxApplist.ItemHeight = 16
        Me.ListBoxApplist.Location = New System.Drawing.Point(50, 106)
        Me.ListBoxApplist.Name = "ListBoxApplist"
        Me.ListBoxApplist.Size = New System.Drawing.Size(128, 180)
        Me.ListBoxApplist.TabIndex = 4
        Me.ToolTip1.SetToolTip(Me.ListBoxApplist, "Select App to be unlocked")
        '
        'ButtonUnlockApp
        '
        Me.ButtonUnlockApp.BackColor = System.Drawing.Color.Transparent
        Me.ButtonUnlockApp.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonUnlockApp.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonUnlockApp.ForeColor = System.Drawing.Color.DimGray
        Me.ButtonUnlockApp.Location = New System.Drawing.Point(244, 167)
        Me.ButtonUnlockApp.Name = "ButtonUnlockApp"
        Me.ButtonUnlockApp.Size = New System.Drawing.Size(252, 28)
        Me.ButtonUnlockApp.TabIndex = 5
        Me.ButtonUnlockApp.Text = "Unlock Selected Application"
        Me.ToolTip1.SetToolTip(Me.ButtonUnlockApp, "Unlock the selected application from user access")
        Me.ButtonUnlockApp.UseVisualStyleBackColor = False
        '
        'ButtonLockApp
        '
        Me.ButtonLockApp.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonLockApp.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonLockApp.ForeColor = System.Drawing.Color.DimGray
        Me.ButtonLockApp.Location = New System.Drawing.Point(244, 106)
        Me.ButtonLockApp.Name = "ButtonLockApp"
        Me.ButtonLockApp.Size = New System.Drawing.Size(252, 28)
        Me.ButtonLockApp.TabIndex = 2
        Me.ButtonLockApp.Text = "Lock Entered Application"
        Me.ToolTip1.SetToolTip(Me.ButtonLockApp, "Lock the entered application from user access")
        Me.ButtonLockApp.UseVisualStyleBackColor = True
        '
        'ButtonGetAppList
        '
        Me.ButtonGetAppList.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonGetAppList.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonGetAppList.ForeColor = System.Drawing.Color.DimGray
        Me.ButtonGetAppList.Location = New System.Drawing.Point(244, 258)
        Me.ButtonGetAppList.Name = "ButtonGetAppList"
        Me.ButtonGetAppList.Size = New System.Drawing.Size(252, 28)
        Me.ButtonGetAppList.TabIndex = 3
        Me.ButtonGetAppList.Text = "Get a list of all apps in your system"
        Me.ToolTip1.SetToolTip(Me.ButtonGetAppList, "Get a list of all Applications")
        Me.ButtonGetAppList.UseVisualStyleBackColor = True
        '
        'TextBoxAppName
        '
        Me.TextBoxAppName.BackColor = System.Drawing.Color.White
        Me.TextBoxAppName.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxAppName.Location = New System.Drawing.Point(277, 31)
        Me.TextBoxAppName.Name = "TextBoxAppName"
        Me.TextBoxAppName.Size = New System.Drawing.Size(187, 23)
        Me.TextBoxAppName.TabIndex = 0
        Me.ToolTip1.SetToolTip(Me.TextBoxAppName, "Name of Exe File to lock")
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.DimGray
        Me.Label11.Location = New System.Drawing.Point(24, 34)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(254, 16)
        Me.Label11.TabIndex = 4
        Me.Label11.Text = "Enter Application Name to be locked:"
        '
        'GroupBoxPcCleaner
        '
        Me.GroupBoxPcCleaner.Controls.Add(Me.LabelBrowser)
        Me.GroupBoxPcCleaner.Controls.Add(Me.CheckBox3)
        Me.GroupBoxPcCleaner.Controls.Add(Me.ProgressBar2)
        Me.GroupBoxPcCleaner.Controls.Add(Me.LabelProcessing)
        Me.GroupBoxPcCleaner.Controls.Add(Me.ButtonPcCleaner)
        Me.GroupBoxPcCleaner.Controls.Add(Me.CheckBox2)
        Me.GroupBoxPcCleaner.Controls.Add(Me.CheckBox1)
        Me.GroupBoxPcCleaner.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.GroupBoxPcCleaner.Location = New System.Drawing.Point(3, 88)
        Me.GroupBoxPcCleaner.Name = "GroupBoxPcCleaner"
        Me.GroupBoxPcCleaner.Size = New System.Drawing.Size(568, 325)
        Me.GroupBoxPcCleaner.TabIndex = 15
        Me.GroupBoxPcCleaner.TabStop = False
        Me.GroupBoxPcCleaner.Visible = False
        '
        'LabelBrowser
        '
        Me.LabelBrowser.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelBrowser.ForeColor = System.Drawing.Color.IndianRed
        Me.LabelBrowser.Location = New System.Drawing.Point(44, 161)
        Me.LabelBrowser.Name = "LabelBrowser"
        Me.LabelBrowser.Size = New System.Drawing.Size(512, 53)
        Me.LabelBrowser.TabIndex = 11
        Me.LabelBrowser.Text = "Installed Browser(s): Google Chrome, Internet Explorer"
        Me.LabelBrowser.Visible = False
        '
        'CheckBox3
        '
        Me.CheckBox3.AutoSize = True
        Me.CheckBox3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox3.ForeColor = System.Drawing.Color.DimGray
        Me.CheckBox3.Location = New System.Drawing.Point(25, 118)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(470, 36)
        Me.CheckBox3.TabIndex = 2
        Me.CheckBox3.Text = "Browser Cache, Flash Cookies,  Java Cache && Silverlight" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Browser " & _
    "Setting, Download history, cookies, Autocomplete, index.dat, etc. )"
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'ProgressBar2
        '
        Me.ProgressBar2.Location = New System.Drawing.Point(124, 289)
        Me.ProgressBar2.Name = "ProgressBar2"
        Me.ProgressBar2.Size = New System.Drawing.Size(316, 22)
        Me.ProgressBar2.TabIndex = 10
        Me.ProgressBar2.Visible = False
        '
        'LabelProcessing
        '
        Me.LabelProcessing.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelProcessing.ForeColor = System.Drawing.Color.DarkGreen
        Me.LabelProcessing.Location = New System.Drawing.Point(121, 270)
        Me.LabelProcessing.Name = "LabelProcessing"
        Me.LabelProcessing.Size = New System.Drawing.Size(323, 19)
        Me.LabelProcessing.TabIndex = 9
        Me.LabelProcessing.Text = "Searching Junk Files on your PC, Please wait.. ."
        Me.LabelProcessing.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabelProcessing.Visible = False
        '
        'ButtonPcCleaner
        '
        Me.ButtonPcCleaner.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonPcCleaner.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonPcCleaner.ForeColor = System.Drawing.Color.DimGray
        Me.ButtonPcCleaner.Location = New System.Drawing.Point(199, 220)
        Me.ButtonPcCleaner.Name = "ButtonPcCleaner"
        Me.ButtonPcCleaner.Size = New System.Drawing.Size(170, 30)
        Me.ButtonPcCleaner.TabIndex = 3
        Me.ButtonPcCleaner.Text = "Start Cleaner"
        Me.ToolTip1.SetToolTip(Me.ButtonPcCleaner, "Execute Cleaning Process")
        Me.ButtonPcCleaner.UseVisualStyleBackColor = True
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.Checked = True
        Me.CheckBox2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox2.ForeColor = System.Drawing.Color.DimGray
        Me.CheckBox2.Location = New System.Drawing.Point(25, 75)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(548, 20)
        Me.CheckBox2.TabIndex = 1
        Me.CheckBox2.Text = "Disk Clean up (Recycle Bin, Offline Files, Temp file, Log files, Service Pack Bac" & _
    "kup, etc.)"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Checked = True
        Me.CheckBox1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox1.ForeColor = System.Drawing.Color.DimGray
        Me.CheckBox1.Location = New System.Drawing.Point(25, 33)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(355, 20)
        Me.CheckBox1.TabIndex = 0
        Me.CheckBox1.Text = "Windows (Recent Logs, Temprorary files, Prefetch, etc.)"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'GroupBoxUsb
        '
        Me.GroupBoxUsb.Controls.Add(Me.ButtonUnlockUsb)
        Me.GroupBoxUsb.Controls.Add(Me.ButtonLockUsb)
        Me.GroupBoxUsb.Controls.Add(Me.Label9)
        Me.GroupBoxUsb.Location = New System.Drawing.Point(3, 88)
        Me.GroupBoxUsb.Name = "GroupBoxUsb"
        Me.GroupBoxUsb.Size = New System.Drawing.Size(568, 325)
        Me.GroupBoxUsb.TabIndex = 18
        Me.GroupBoxUsb.TabStop = False
        Me.GroupBoxUsb.Visible = False
        '
        'ButtonUnlockUsb
        '
        Me.ButtonUnlockUsb.BackColor = System.Drawing.Color.Transparent
        Me.ButtonUnlockUsb.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonUnlockUsb.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonUnlockUsb.ForeColor = System.Drawing.Color.DimGray
        Me.ButtonUnlockUsb.Location = New System.Drawing.Point(184, 155)
        Me.ButtonUnlockUsb.Name = "ButtonUnlockUsb"
        Me.ButtonUnlockUsb.Size = New System.Drawing.Size(172, 28)
        Me.ButtonUnlockUsb.TabIndex = 1
        Me.ButtonUnlockUsb.Text = "Unlock USB Stroage"
        Me.ToolTip1.SetToolTip(Me.ButtonUnlockUsb, "Unlock USB Stroage ports.")
        Me.ButtonUnlockUsb.UseVisualStyleBackColor = False
        '
        'ButtonLockUsb
        '
        Me.ButtonLockUsb.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonLockUsb.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonLockUsb.ForeColor = System.Drawing.Color.DimGray
        Me.ButtonLockUsb.Location = New System.Drawing.Point(184, 94)
        Me.ButtonLockUsb.Name = "ButtonLockUsb"
        Me.ButtonLockUsb.Size = New System.Drawing.Size(172, 28)
        Me.ButtonLockUsb.TabIndex = 0
        Me.ButtonLockUsb.Text = "Lock USB Stroage"
        Me.ToolTip1.SetToolTip(Me.ButtonLockUsb, "Lock USB Straoge Port from user access")
        Me.ButtonLockUsb.UseVisualStyleBackColor = True
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.DimGray
        Me.Label9.Location = New System.Drawing.Point(3, 257)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(557, 32)
        Me.Label9.TabIndex = 25
        Me.Label9.Text = "Note: Before locking USB Stroage, Please unplug all USB Stroage (Pemdrive, Exter" & _
    "nal Hard " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Drive, etc) from your PC."
        '
        'GroupBoxMisc
        '
        Me.GroupBoxMisc.Controls.Add(Me.ButtonTrayShow)
        Me.GroupBoxMisc.Controls.Add(Me.ButtonTrayHide)
        Me.GroupBoxMisc.Controls.Add(Me.Label17)
        Me.GroupBoxMisc.Controls.Add(Me.ButtonRegistryUnlock)
        Me.GroupBoxMisc.Controls.Add(Me.ButtonRegistryLock)
        Me.GroupBoxMisc.Controls.Add(Me.Label15)
        Me.GroupBoxMisc.Controls.Add(Me.ButtonDesktopUnlock)
        Me.GroupBoxMisc.Controls.Add(Me.ButtonDesktopLock)
        Me.GroupBoxMisc.Controls.Add(Me.Label14)
        Me.GroupBoxMisc.Controls.Add(Me.ButtonRunUnlock)
        Me.GroupBoxMisc.Controls.Add(Me.ButtonRunLock)
        Me.GroupBoxMisc.Controls.Add(Me.Label16)
        Me.GroupBoxMisc.Location = New System.Drawing.Point(3, 88)
        Me.GroupBoxMisc.Name = "GroupBoxMisc"
        Me.GroupBoxMisc.Size = New System.Drawing.Size(568, 325)
        Me.GroupBoxMisc.TabIndex = 21
        Me.GroupBoxMisc.TabStop = False
        Me.GroupBoxMisc.Visible = False
        '
        'ButtonTrayShow
        '
        Me.ButtonTrayShow.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonTrayShow.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonTrayShow.ForeColor = System.Drawing.Color.DimGray
        Me.ButtonTrayShow.Location = New System.Drawing.Point(396, 229)
        Me.ButtonTrayShow.Name = "ButtonTrayShow"
        Me.ButtonTrayShow.Size = New System.Drawing.Size(98, 25)
        Me.ButtonTrayShow.TabIndex = 7
        Me.ButtonTrayShow.Text = "Show"
        Me.ToolTip1.SetToolTip(Me.ButtonTrayShow, "Unhide Tray Icons from Desktop Taskbar")
        Me.ButtonTrayShow.UseVisualStyleBackColor = True
        '
        'ButtonTrayHide
        '
        Me.ButtonTrayHide.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonTrayHide.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonTrayHide.ForeColor = System.Drawing.Color.DimGray
        Me.ButtonTrayHide.Location = New System.Drawing.Point(270, 229)
        Me.ButtonTrayHide.Name = "ButtonTrayHide"
        Me.ButtonTrayHide.Size = New System.Drawing.Size(98, 25)
        Me.ButtonTrayHide.TabIndex = 6
        Me.ButtonTrayHide.Text = "Hide"
        Me.ToolTip1.SetToolTip(Me.ButtonTrayHide, "Hide Tray Icons from Desktop Taskbar")
        Me.ButtonTrayHide.UseVisualStyleBackColor = True
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.DimGray
        Me.Label17.Location = New System.Drawing.Point(47, 234)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(212, 16)
        Me.Label17.TabIndex = 13
        Me.Label17.Text = "Tray Icons (Desktop Taskbar):"
        '
        'ButtonRegistryUnlock
        '
        Me.ButtonRegistryUnlock.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonRegistryUnlock.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonRegistryUnlock.ForeColor = System.Drawing.Color.DimGray
        Me.ButtonRegistryUnlock.Location = New System.Drawing.Point(396, 162)
        Me.ButtonRegistryUnlock.Name = "ButtonRegistryUnlock"
        Me.ButtonRegistryUnlock.Size = New System.Drawing.Size(98, 25)
        Me.ButtonRegistryUnlock.TabIndex = 5
        Me.ButtonRegistryUnlock.Text = "Unlock"
        Me.ToolTip1.SetToolTip(Me.ButtonRegistryUnlock, "Unlock Registry Editor")
        Me.ButtonRegistryUnlock.UseVisualStyleBackColor = True
        '
        'ButtonRegistryLock
        '
        Me.ButtonRegistryLock.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonRegistryLock.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonRegistryLock.ForeColor = System.Drawing.Color.DimGray
        Me.ButtonRegistryLock.Location = New System.Drawing.Point(270, 162)
        Me.ButtonRegistryLock.Name = "ButtonRegistryLock"
        Me.ButtonRegistryLock.Size = New System.Drawing.Size(98, 25)
        Me.ButtonRegistryLock.TabIndex = 4
        Me.ButtonRegistryLock.Text = "Lock"
        Me.ToolTip1.SetToolTip(Me.ButtonRegistryLock, "Lock Registry Editor")
        Me.ButtonRegistryLock.UseVisualStyleBackColor = True
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.DimGray
        Me.Label15.Location = New System.Drawing.Point(47, 167)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(123, 16)
        Me.Label15.TabIndex = 10
        Me.Label15.Text = "Registery Editor :"
        '
        'ButtonDesktopUnlock
        '
        Me.ButtonDesktopUnlock.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonDesktopUnlock.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonDesktopUnlock.ForeColor = System.Drawing.Color.DimGray
        Me.ButtonDesktopUnlock.Location = New System.Drawing.Point(396, 98)
        Me.ButtonDesktopUnlock.Name = "ButtonDesktopUnlock"
        Me.ButtonDesktopUnlock.Size = New System.Drawing.Size(98, 25)
        Me.ButtonDesktopUnlock.TabIndex = 3
        Me.ButtonDesktopUnlock.Text = "Unlock"
        Me.ToolTip1.SetToolTip(Me.ButtonDesktopUnlock, "Unlock Desktop Screen")
        Me.ButtonDesktopUnlock.UseVisualStyleBackColor = True
        '
        'ButtonDesktopLock
        '
        Me.ButtonDesktopLock.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonDesktopLock.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonDesktopLock.ForeColor = System.Drawing.Color.DimGray
        Me.ButtonDesktopLock.Location = New System.Drawing.Point(270, 98)
        Me.ButtonDesktopLock.Name = "ButtonDesktopLock"
        Me.ButtonDesktopLock.Size = New System.Drawing.Size(98, 25)
        Me.ButtonDesktopLock.TabIndex = 2
        Me.ButtonDesktopLock.Text = "Lock"
        Me.ToolTip1.SetToolTip(Me.ButtonDesktopLock, "Hide Desktop Screen")
        Me.ButtonDesktopLock.UseVisualStyleBackColor = True
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.DimGray
        Me.Label14.Location = New System.Drawing.Point(47, 103)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(123, 16)
        Me.Label14.TabIndex = 7
        Me.Label14.Text = "Desktop Screen :"
        '
        'ButtonRunUnlock
        '
        Me.ButtonRunUnlock.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonRunUnlock.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonRunUnlock.ForeColor = System.Drawing.Color.DimGray
        Me.ButtonRunUnlock.Location = New System.Drawing.Point(396, 37)
        Me.ButtonRunUnlock.Name = "ButtonRunUnlock"
        Me.ButtonRunUnlock.Size = New System.Drawing.Size(98, 25)
        Me.ButtonRunUnlock.TabIndex = 1
        Me.ButtonRunUnlock.Text = "Unlock"
        Me.ToolTip1.SetToolTip(Me.ButtonRunUnlock, "Unlock Run comand prompt")
        Me.ButtonRunUnlock.UseVisualStyleBackColor = True
        '
        'ButtonRunLock
        '
        Me.ButtonRunLock.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonRunLock.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonRunLock.ForeColor = System.Drawing.Color.DimGray
        Me.ButtonRunLock.Location = New System.Drawing.Point(270, 37)
        Me.ButtonRunLock.Name = "ButtonRunLock"
        Me.ButtonRunLock.Size = New System.Drawing.Size(98, 25)
        Me.ButtonRunLock.TabIndex = 0
        Me.ButtonRunLock.Text = "Lock"
        Me.ToolTip1.SetToolTip(Me.ButtonRunLock, "Lock Run comand prompt" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.ButtonRunLock.UseVisualStyleBackColor = True
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.DimGray
        Me.Label16.Location = New System.Drawing.Point(47, 42)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(113, 16)
        Me.Label16.TabIndex = 4
        Me.Label16.Text = "RUN Command :"
        '
        'GroupBoxFolder
        '
        Me.GroupBoxFolder.Controls.Add(Me.ButtonUnlockFolder)
        Me.GroupBoxFolder.Controls.Add(Me.ButtonLockFolder)
        Me.GroupBoxFolder.Controls.Add(Me.ButtonBrowse)
        Me.GroupBoxFolder.Controls.Add(Me.TextBoxFolder)
        Me.GroupBoxFolder.Controls.Add(Me.Label10)
        Me.GroupBoxFolder.Location = New System.Drawing.Point(3, 88)
        Me.GroupBoxFolder.Name = "GroupBoxFolder"
        Me.GroupBoxFolder.Size = New System.Drawing.Size(568, 325)
        Me.GroupBoxFolder.TabIndex = 19
        Me.GroupBoxFolder.TabStop = False
        Me.GroupBoxFolder.Visible = False
        '
        'ButtonUnlockFolder
        '
        Me.ButtonUnlockFolder.BackColor = System.Drawing.Color.Transparent
        Me.ButtonUnlockFolder.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonUnlockFolder.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonUnlockFolder.ForeColor = System.Drawing.Color.DimGray
        Me.ButtonUnlockFolder.Location = New System.Drawing.Point(187, 205)
        Me.ButtonUnlockFolder.Name = "ButtonUnlockFolder"
        Me.ButtonUnlockFolder.Size = New System.Drawing.Size(188, 29)
        Me.ButtonUnlockFolder.TabIndex = 3
        Me.ButtonUnlockFolder.Text = "Unlock Selected Folder"
        Me.ToolTip1.SetToolTip(Me.ButtonUnlockFolder, "Unlock the selected folder from user access")
        Me.ButtonUnlockFolder.UseVisualStyleBackColor = False
        '
        'ButtonLockFolder
        '
        Me.ButtonLockFolder.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonLockFolder.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonLockFolder.ForeColor = System.Drawing.Color.DimGray
        Me.ButtonLockFolder.Location = New System.Drawing.Point(187, 143)
        Me.ButtonLockFolder.Name = "ButtonLockFolder"
        Me.ButtonLockFolder.Size = New System.Drawing.Size(188, 29)
        Me.ButtonLockFolder.TabIndex = 2
        Me.ButtonLockFolder.Text = "Lock Selected Folder"
        Me.ToolTip1.SetToolTip(Me.ButtonLockFolder, "Lock the selected folder from user access")
        Me.ButtonLockFolder.UseVisualStyleBackColor = True
        '
        'ButtonBrowse
        '
        Me.ButtonBrowse.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonBrowse.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonBrowse.ForeColor = System.Drawing.Color.DimGray
        Me.ButtonBrowse.Location = New System.Drawing.Point(391, 62)
        Me.ButtonBrowse.Name = "ButtonBrowse"
        Me.ButtonBrowse.Size = New System.Drawing.Size(105, 29)
        Me.ButtonBrowse.TabIndex = 1
        Me.ButtonBrowse.Text = "Browse"
        Me.ToolTip1.SetToolTip(Me.ButtonBrowse, "Browse Folder")
        Me.ButtonBrowse.UseVisualStyleBackColor = True
        '
        'TextBoxFolder
        '
        Me.TextBoxFolder.BackColor = System.Drawing.Color.White
        Me.TextBoxFolder.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxFolder.Location = New System.Drawing.Point(50, 66)
        Me.TextBoxFolder.Name = "TextBoxFolder"
        Me.TextBoxFolder.ReadOnly = True
        Me.TextBoxFolder.Size = New System.Drawing.Size(332, 23)
        Me.TextBoxFolder.TabIndex = 5
        Me.TextBoxFolder.TabStop = False
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.DimGray
        Me.Label10.Location = New System.Drawing.Point(47, 47)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(252, 16)
        Me.Label10.TabIndex = 4
        Me.Label10.Text = "Select Folder to be locked/unlocked:"
        '
        'GroupBoxDrive
        '
        Me.GroupBoxDrive.Controls.Add(Me.GroupBox2)
        Me.GroupBoxDrive.Controls.Add(Me.GroupBox1)
        Me.GroupBoxDrive.Controls.Add(Me.Label5)
        Me.GroupBoxDrive.Location = New System.Drawing.Point(3, 88)
        Me.GroupBoxDrive.Name = "GroupBoxDrive"
        Me.GroupBoxDrive.Size = New System.Drawing.Size(568, 325)
        Me.GroupBoxDrive.TabIndex = 17
        Me.GroupBoxDrive.TabStop = False
        Me.GroupBoxDrive.Visible = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.ButtonUnlockDrive)
        Me.GroupBox2.Controls.Add(Me.ButtonLockDrive)
        Me.GroupBox2.Controls.Add(Me.ComboBoxDrives)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.ForeColor = System.Drawing.Color.DimGray
        Me.GroupBox2.Location = New System.Drawing.Point(0, 0)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(567, 144)
        Me.GroupBox2.TabIndex = 0
        Me.GroupBox2.TabStop = False
        '
        'ButtonUnlockDrive
        '
        Me.ButtonUnlockDrive.BackColor = System.Drawing.Color.Transparent
        Me.ButtonUnlockDrive.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonUnlockDrive.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonUnlockDrive.ForeColor = System.Drawing.Color.DimGray
        Me.ButtonUnlockDrive.Location = New System.Drawing.Point(313, 94)
        Me.ButtonUnlockDrive.Name = "ButtonUnlockDrive"
        Me.ButtonUnlockDrive.Size = New System.Drawing.Size(170, 27)
        Me.ButtonUnlockDrive.TabIndex = 2
        Me.ButtonUnlockDrive.Text = "Unlock All Drives"
        Me.ToolTip1.SetToolTip(Me.ButtonUnlockDrive, "Unlock all the Hard Drive that were previously locked")
        Me.ButtonUnlockDrive.UseVisualStyleBackColor = False
        '
        'ButtonLockDrive
        '
        Me.ButtonLockDrive.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonLockDrive.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonLockDrive.ForeColor = System.Drawing.Color.DimGray
        Me.ButtonLockDrive.Location = New System.Drawing.Point(73, 94)
        Me.ButtonLockDrive.Name = "ButtonLockDrive"
        Me.ButtonLockDrive.Size = New System.Drawing.Size(170, 27)
        Me.ButtonLockDrive.TabIndex = 1
        Me.ButtonLockDrive.Text = "Lock Drive"
        Me.ToolTip1.SetToolTip(Me.ButtonLockDrive, "Lock the selected Hard Drive from user access")
        Me.ButtonLockDrive.UseVisualStyleBackColor = True
        '
        'ComboBoxDrives
        '
        Me.ComboBoxDrives.BackColor = System.Drawing.Color.AliceBlue
        Me.ComboBoxDrives.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ComboBoxDrives.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxDrives.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxDrives.ForeColor = System.Drawing.Color.DimGray
        Me.ComboBoxDrives.FormattingEnabled = True
        Me.ComboBoxDrives.Location = New System.Drawing.Point(301, 31)
        Me.ComboBoxDrives.Name = "ComboBoxDrives"
        Me.ComboBoxDrives.Size = New System.Drawing.Size(90, 24)
        Me.ComboBoxDrives.TabIndex = 0
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.DimGray
        Me.Label6.Location = New System.Drawing.Point(117, 34)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(184, 16)
        Me.Label6.TabIndex = 20
        Me.Label6.Text = "Drive Letter to be locked :"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.ButtonUnlockCD)
        Me.GroupBox1.Controls.Add(Me.ButtonLockCD)
        Me.GroupBox1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.DimGray
        Me.GroupBox1.Location = New System.Drawing.Point(0, 178)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(567, 76)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        '
        'ButtonUnlockCD
        '
        Me.ButtonUnlockCD.BackColor = System.Drawing.Color.Transparent
        Me.ButtonUnlockCD.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonUnlockCD.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonUnlockCD.ForeColor = System.Drawing.Color.DimGray
        Me.ButtonUnlockCD.Location = New System.Drawing.Point(313, 28)
        Me.ButtonUnlockCD.Name = "ButtonUnlockCD"
        Me.ButtonUnlockCD.Size = New System.Drawing.Size(170, 27)
        Me.ButtonUnlockCD.TabIndex = 1
        Me.ButtonUnlockCD.Text = "Unlock CD/DVD Driver"
        Me.ToolTip1.SetToolTip(Me.ButtonUnlockCD, "Unlock all CD/DVD Rom that were previously locked")
        Me.ButtonUnlockCD.UseVisualStyleBackColor = False
        '
        'ButtonLockCD
        '
        Me.ButtonLockCD.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonLockCD.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonLockCD.ForeColor = System.Drawing.Color.DimGray
        Me.ButtonLockCD.Location = New System.Drawing.Point(73, 28)
        Me.ButtonLockCD.Name = "ButtonLockCD"
        Me.ButtonLockCD.Size = New System.Drawing.Size(170, 27)
        Me.ButtonLockCD.TabIndex = 0
        Me.ButtonLockCD.Text = "Lock CD/DVD Driver"
        Me.ToolTip1.SetToolTip(Me.ButtonLockCD, "Lock the CD/DVD Rom Drive from user access")
        Me.ButtonLockCD.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.DimGray
        Me.Label5.Location = New System.Drawing.Point(22, 280)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(520, 30)
        Me.Label5.TabIndex = 25
        Me.Label5.Text = "Note: You might have to restart/Logoff the Windows session for the changes to com" & _
    "e into effect." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "With this version you can lock onl" & _
    "y one Hard Disk Drive at a time."
        '
        'LabelOS
        '
        Me.LabelOS.BackColor = System.Drawing.Color.Transparent
        Me.LabelOS.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelOS.ForeColor = System.Drawing.Color.RosyBrown
        Me.LabelOS.Location = New System.Drawing.Point(143, 6)
        Me.LabelOS.Name = "LabelOS"
        Me.LabelOS.Size = New System.Drawing.Size(431, 38)
        Me.LabelOS.TabIndex = 24
        Me.LabelOS.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelHeader
        '
        Me.LabelHeader.AutoSize = True
        Me.LabelHeader.BackColor = System.Drawing.Color.Transparent
        Me.LabelHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelHeader.ForeColor = System.Drawing.Color.Gray
        Me.LabelHeader.Location = New System.Drawing.Point(48, 63)
        Me.LabelHeader.Name = "LabelHeader"
        Me.LabelHeader.Size = New System.Drawing.Size(247, 25)
        Me.LabelHeader.TabIndex = 12
        Me.LabelHeader.Text = "Windows Controller v2.0"
        Me.LabelHeader.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelSubHeader
        '
        Me.LabelSubHeader.AutoSize = True
        Me.LabelSubHeader.BackColor = System.Drawing.Color.Transparent
        Me.LabelSubHeader.Font = New System.Drawing.Font("Monotype Corsiva", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelSubHeader.ForeColor = System.Drawing.Color.Gray
        Me.LabelSubHeader.Location = New System.Drawing.Point(83, 88)
        Me.LabelSubHeader.Name = "LabelSubHeader"
        Me.LabelSubHeader.Size = New System.Drawing.Size(163, 18)
        Me.LabelSubHeader.TabIndex = 11
        Me.LabelSubHeader.Text = "Windows is in your hands!"
        Me.LabelSubHeader.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelBody
        '
        Me.LabelBody.BackColor = System.Drawing.Color.Transparent
        Me.LabelBody.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelBody.ForeColor = System.Drawing.Color.Gray
        Me.LabelBody.Location = New System.Drawing.Point(50, 106)
        Me.LabelBody.Name = "LabelBody"
        Me.LabelBody.Size = New System.Drawing.Size(489, 298)
        Me.LabelBody.TabIndex = 14
        '
        'ToolTip1
        '
        Me.ToolTip1.AutoPopDelay = 5000
        Me.ToolTip1.InitialDelay = 50
        Me.ToolTip1.IsBalloon = True
        Me.ToolTip1.ReshowDelay = 100
        '
        'FolderBrowserDialog1
        '
        Me.FolderBrowserDialog1.Description = "Select folder to Lock/Unlock:"
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.DefaultExt = "exe"
        Me.OpenFileDialog1.Filter = "Applications(*.exe)|*.exe"
        Me.OpenFileDialog1.FilterIndex = 2
        Me.OpenFileDialog1.RestoreDirectory = True
        Me.OpenFileDialog1.Title = "Select Application to be locked"
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        Me.ErrorProvider1.RightToLeft = True
        '
        'ErrorProvider2
        '
        Me.ErrorProvider2.ContainerControl = Me
        Me.ErrorProvider2.Icon = CType(resources.GetObject("ErrorProvider2.Icon"), System.Drawing.Icon)
        '
        'NotifyIcon1
        '
        Me.NotifyIcon1.BalloonTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.NotifyIcon1.BalloonTipText = "Control Your windows from here"
        Me.NotifyIcon1.BalloonTipTitle = "Windows Controller"
        Me.NotifyIcon1.Icon = CType(resources.GetObject("NotifyIcon1.Icon"), System.Drawing.Icon)
        Me.NotifyIcon1.Text = "Windows Controller"
        '
        'LogoGroupBox
        '
        Me.LogoGroupBox.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LogoGroupBox.BackgroundImage = My.Resources.Resources.wcglassbotttom
        Me.LogoGroupBox.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.LogoGroupBox.Controls.Add(Me.Label3)
        Me.LogoGroupBox.Controls.Add(Me.Label8)
        Me.LogoGroupBox.Controls.Add(Me.Label1)
        Me.LogoGroupBox.Controls.Add(Me.Label4)
        Me.LogoGroupBox.Controls.Add(Me.PictureBox1)
        Me.LogoGroupBox.Controls.Add(Me.Label2)
        Me.LogoGroupBox.Cursor = System.Windows.Forms.Cursors.Default
        Me.LogoGroupBox.ForeColor = System.Drawing.Color.DimGray
        Me.LogoGroupBox.Location = New System.Drawing.Point(0, 487)
        Me.LogoGroupBox.Name = "LogoGroupBox"
        Me.LogoGroupBox.Size = New System.Drawing.Size(574, 113)
        Me.LogoGroupBox.TabIndex = 1
        Me.LogoGroupBox.TabStop = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(195, 64)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(204, 16)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "Contact support at: 000 0000 0000"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.DarkCyan
        Me.Label8.Location = New System.Drawing.Point(354, 84)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(102, 16)
        Me.Label8.TabIndex = 5
        Me.Label8.Text = "www.zenverio.example"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(181, 18)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(248, 24)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Zenverio Drarara (P) Limited"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Gray
        Me.Label4.Location = New System.Drawing.Point(150, 84)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(210, 16)
        Me.Label4.TabIndex = 4
        Me.Label4.Text = "Email: contact@zenverio.example   Web:"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.Image = My.Resources.Resources.logo
        Me.PictureBox1.InitialImage = Nothing
        Me.PictureBox1.Location = New System.Drawing.Point(9, 18)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(103, 84)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Gray
        Me.Label2.Location = New System.Drawing.Point(152, 41)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(299, 15)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "(an IT Solutions and Software Development Company)"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ToolStrip1
        '
        Me.ToolStrip1.AllowMerge = False
        Me.ToolStrip1.AutoSize = False
        Me.ToolStrip1.BackgroundImage = My.Resources.Resources.wcglassup
        Me.ToolStrip1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ToolStrip1.CanOverflow = False
        Me.ToolStrip1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.ImageScalingSize = New System.Drawing.Size(60, 60)
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PcCleaner, Me.DriveLocker, Me.USBLocker, Me.FolderLocker, Me.ApplicationLocker, Me.Misc, Me.Password})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.ToolStrip1.Size = New System.Drawing.Size(574, 90)
        Me.ToolStrip1.Stretch = True
        Me.ToolStrip1.TabIndex = 0
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'PcCleaner
        '
        Me.PcCleaner.AutoSize = False
        Me.PcCleaner.BackColor = System.Drawing.Color.Transparent
        Me.PcCleaner.Image = My.Resources.Resources.pcCleaner21
        Me.PcCleaner.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.PcCleaner.Margin = New System.Windows.Forms.Padding(8, 2, 0, 2)
        Me.PcCleaner.Name = "PcCleaner"
        Me.PcCleaner.Overflow = System.Windows.Forms.ToolStripItemOverflow.Never
        Me.PcCleaner.Size = New System.Drawing.Size(80, 80)
        Me.PcCleaner.Text = "PC Cleaner"
        Me.PcCleaner.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.PcCleaner.ToolTipText = "Clean Your PC"
        '
        'DriveLocker
        '
        Me.DriveLocker.AutoSize = False
        Me.DriveLocker.BackColor = System.Drawing.Color.Transparent
        Me.DriveLocker.Image = My.Resources.Resources.HardDiskLocker
        Me.DriveLocker.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.DriveLocker.Name = "DriveLocker"
        Me.DriveLocker.Overflow = System.Windows.Forms.ToolStripItemOverflow.Never
        Me.DriveLocker.Size = New System.Drawing.Size(80, 80)
        Me.DriveLocker.Text = "Drives"
        Me.DriveLocker.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.DriveLocker.ToolTipText = "Drive Locker"
        '
        'USBLocker
        '
        Me.USBLocker.AutoSize = False
        Me.USBLocker.BackColor = System.Drawing.Color.Transparent
        Me.USBLocker.Image = My.Resources.Resources.UsbLocker
        Me.USBLocker.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.USBLocker.Name = "USBLocker"
        Me.USBLocker.Overflow = System.Windows.Forms.ToolStripItemOverflow.Never
        Me.USBLocker.Size = New System.Drawing.Size(80, 80)
        Me.USBLocker.Text = "USB Storage"
        Me.USBLocker.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.USBLocker.ToolTipText = "USB Storage Locker"
        '
        'FolderLocker
        '
        Me.FolderLocker.AutoSize = False
        Me.FolderLocker.BackColor = System.Drawing.Color.Transparent
        Me.FolderLocker.Image = My.Resources.Resources.app2
        Me.FolderLocker.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.FolderLocker.Name = "FolderLocker"
        Me.FolderLocker.Overflow = System.Windows.Forms.ToolStripItemOverflow.Never
        Me.FolderLocker.Size = New System.Drawing.Size(80, 80)
        Me.FolderLocker.Text = "Folder"
        Me.FolderLocker.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.FolderLocker.ToolTipText = "Folder Locker"
        '
        'ApplicationLocker
        '
        Me.ApplicationLocker.AutoSize = False
        Me.ApplicationLocker.BackColor = System.Drawing.Color.Transparent
        Me.ApplicationLocker.Image = My.Resources.Resources.app
        Me.ApplicationLocker.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ApplicationLocker.Name = "ApplicationLocker"
        Me.ApplicationLocker.Overflow = System.Windows.Forms.ToolStripItemOverflow.Never
        Me.ApplicationLocker.Size = New System.Drawing.Size(80, 80)
        Me.ApplicationLocker.Text = "Application"
        Me.ApplicationLocker.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.ApplicationLocker.ToolTipText = "Application Locker"
        '
        'Misc
        '
        Me.Misc.AutoSize = False
        Me.Misc.BackColor = System.Drawing.Color.Transparent
        Me.Misc.Image = My.Resources.Resources.MISC
        Me.Misc.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Misc.Name = "Misc"
        Me.Misc.Size = New System.Drawing.Size(80, 80)
        Me.Misc.Text = "Misc"
        Me.Misc.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Misc.ToolTipText = "Miscellaneous Settings"
        '
        'Password
        '
        Me.Password.AutoSize = False
        Me.Password.BackColor = System.Drawing.Color.Transparent
        Me.Password.Image = CType(resources.GetObject("Password.Image"), System.Drawing.Image)
        Me.Password.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Password.Margin = New System.Windows.Forms.Padding(0, 1, 5, 2)
        Me.Password.Name = "Password"
        Me.Password.Overflow = System.Windows.Forms.ToolStripItemOverflow.Never
        Me.Password.Size = New System.Drawing.Size(80, 80)
        Me.Password.Text = "Security"
        Me.Password.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Password.ToolTipText = "Password for Windows Controller"
        '
        'ButtonSubClose
        '
        Me.ButtonSubClose.BackColor = System.Drawing.Color.Transparent
        Me.ButtonSubClose.BackgroundImage = My.Resources.Resources.icon_close
        Me.ButtonSubClose.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.ButtonSubClose.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonSubClose.FlatAppearance.BorderSize = 0
        Me.ButtonSubClose.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonSubClose.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonSubClose.Location = New System.Drawing.Point(541, 64)
        Me.ButtonSubClose.Name = "ButtonSubClose"
        Me.ButtonSubClose.Size = New System.Drawing.Size(33, 26)
        Me.ButtonSubClose.TabIndex = 16
        Me.ButtonSubClose.UseVisualStyleBackColor = True
        '
        'WCstartup
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.AliceBlue
        Me.ClientSize = New System.Drawing.Size(574, 599)
        Me.Controls.Add(Me.LogoGroupBox)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.GroupBoxMain)
        Me.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "WCstartup"
        Me.Opacity = 0.95R
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Windows Controller 2.0"
        Me.TopMost = True
        Me.GroupBoxMain.ResumeLayout(False)
        Me.GroupBoxMain.PerformLayout()
        Me.GroupBoxPassword.ResumeLayout(False)
        Me.GroupBoxPassword.PerformLayout()
        Me.GroupBoxApp.ResumeLayout(False)
        Me.GroupBoxApp.PerformLayout()
        Me.GroupBoxPcCleaner.ResumeLayout(False)
        Me.GroupBoxPcCleaner.PerformLayout()
        Me.GroupBoxUsb.ResumeLayout(False)
        Me.GroupBoxUsb.PerformLayout()
        Me.GroupBoxMisc.ResumeLayout(False)
        Me.GroupBoxMisc.PerformLayout()
        Me.GroupBoxFolder.ResumeLayout(False)
        Me.GroupBoxFolder.PerformLayout()
        Me.GroupBoxDrive.ResumeLayout(False)
        Me.GroupBoxDrive.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProvider2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LogoGroupBox.ResumeLayout(False)
        Me.LogoGroupBox.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
End Class
