<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MainForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MainForm))
        Me.TaskLabel = New System.Windows.Forms.Label()
        Me.CrayonsMarkersButton = New System.Windows.Forms.Button()
        Me.MediaBurnButton = New System.Windows.Forms.Button()
        Me.NotesButton = New System.Windows.Forms.Button()
        Me.PlayMeButton = New System.Windows.Forms.Button()
        Me.StarterButton = New System.Windows.Forms.Button()
        Me.SystemCareButton = New System.Windows.Forms.Button()
        Me.SmartBrowseButton = New System.Windows.Forms.Button()
        Me.IconUsageLabel = New System.Windows.Forms.Label()
        Me.StatusBar = New System.Windows.Forms.StatusStrip()
        Me.CurrentTime = New System.Windows.Forms.ToolStripSplitButton()
        Me.ShowCalendar = New System.Windows.Forms.ToolStripMenuItem()
        Me.CommonTasksLabel = New System.Windows.Forms.ToolStripStatusLabel()
        Me.RunPCMaintenanceButton = New System.Windows.Forms.ToolStripSplitButton()
        Me.RunCleanup = New System.Windows.Forms.ToolStripMenuItem()
        Me.RunCleanupDefrag = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.TurnOffComputerButton = New System.Windows.Forms.ToolStripSplitButton()
        Me.TurnOffComputerSleep = New System.Windows.Forms.ToolStripMenuItem()
        Me.TurnOffComputerShutdown = New System.Windows.Forms.ToolStripMenuItem()
        Me.TurnOffComputerReboot = New System.Windows.Forms.ToolStripMenuItem()
        Me.TurnOffComputerHibernate = New System.Windows.Forms.ToolStripMenuItem()
        Me.TurnOffComputerLogOff = New System.Windows.Forms.ToolStripMenuItem()
        Me.ClockTimer = New System.Windows.Forms.Timer(Me.components)
        Me.SidePanel = New System.Windows.Forms.PictureBox()
        Me.CheckForUpdates = New System.Windows.Forms.Button()
        Me.ReportABug = New System.Windows.Forms.Button()
        Me.SendFeedback = New System.Windows.Forms.Button()
        Me.Donate = New System.Windows.Forms.Button()
        Me.AboutSnapSuite = New System.Windows.Forms.Button()
        Me.InstantUninstall = New System.Windows.Forms.Button()
        Me.TrayIcon = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.TrayMenu = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.TrayMenuOpen = New System.Windows.Forms.ToolStripMenuItem()
        Me.TrayMenuAbout = New System.Windows.Forms.ToolStripMenuItem()
        Me.TrayMenuExit = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.TrayMenuDonate = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.StatusBar.SuspendLayout()
        CType(Me.SidePanel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TrayMenu.SuspendLayout()
        Me.SuspendLayout()
        '
        'TaskLabel
        '
        Me.TaskLabel.AutoSize = True
        Me.TaskLabel.Font = New System.Drawing.Font("Segoe UI", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TaskLabel.ForeColor = System.Drawing.Color.LightSteelBlue
        Me.TaskLabel.Location = New System.Drawing.Point(201, 22)
        Me.TaskLabel.Name = "TaskLabel"
        Me.TaskLabel.Size = New System.Drawing.Size(272, 47)
        Me.TaskLabel.TabIndex = 0
        Me.TaskLabel.Text = "Pick a program"
        '
        'CrayonsMarkersButton
        '
        Me.CrayonsMarkersButton.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CrayonsMarkersButton.Image = CType(resources.GetObject("CrayonsMarkersButton.Image"), System.Drawing.Image)
        Me.CrayonsMarkersButton.Location = New System.Drawing.Point(209, 87)
        Me.CrayonsMarkersButton.Name = "CrayonsMarkersButton"
        Me.CrayonsMarkersButton.Size = New System.Drawing.Size(277, 67)
        Me.CrayonsMarkersButton.TabIndex = 3
        Me.CrayonsMarkersButton.Text = "Crayons n Markers" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.CrayonsMarkersButton.UseVisualStyleBackColor = True
        '
        'MediaBurnButton
        '
        Me.MediaBurnButton.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MediaBurnButton.Image = CType(resources.GetObject("MediaBurnButton.Image"), System.Drawing.Image)
        Me.MediaBurnButton.Location = New System.Drawing.Point(492, 87)
        Me.MediaBurnButton.Name = "MediaBurnButton"
        Me.MediaBurnButton.Size = New System.Drawing.Size(277, 67)
        Me.MediaBurnButton.TabIndex = 4
        Me.MediaBurnButton.Text = "MediaBurn"
        Me.MediaBurnButton.UseVisualStyleBackColor = True
        '
        'NotesButton
        '
        Me.NotesButton.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NotesButton.Image = CType(resources.GetObject("NotesButton.Image"), System.Drawing.Image)
        Me.NotesButton.Location = New System.Drawing.Point(209, 160)
        Me.NotesButton.Name = "NotesButton"
        Me.NotesButton.Size = New System.Drawing.Size(277, 67)
        Me.NotesButton.TabIndex = 5
        Me.NotesButton.Text = "Notes"
        Me.NotesButton.UseVisualStyleBackColor = True
        '
        'PlayMeButton
        '
        Me.PlayMeButton.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PlayMeButton.Image = CType(resources.GetObject("PlayMeButton.Image"), System.Drawing.Image)
        Me.PlayMeButton.Location = New System.Drawing.Point(492, 160)
        Me.PlayMeButton.Name = "PlayMeButton"
        Me.PlayMeButton.Size = New System.Drawing.Size(277, 67)
        Me.PlayMeButton.TabIndex = 6
        Me.PlayMeButton.Text = "PlayMe"
        Me.PlayMeButton.UseVisualStyleBackColor = True
        '
        'StarterButton
        '
        Me.StarterButton.Enabled = False
        Me.StarterButton.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StarterButton.Image = CType(resources.GetObject("StarterButton.Image"), System.Drawing.Image)
        Me.StarterButton.Location = New System.Drawing.Point(492, 233)
        Me.StarterButton.Name = "StarterButton"
        Me.StarterButton.Size = New System.Drawing.Size(277, 67)
        Me.StarterButton.TabIndex = 7
        Me.StarterButton.Text = "Starter"
        Me.StarterButton.UseVisualStyleBackColor = True
        '
        'SystemCareButton
        '
        Me.SystemCareButton.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SystemCareButton.Image = CType(resources.GetObject("SystemCareButton.Image"), System.Drawing.Image)
        Me.SystemCareButton.Location = New System.Drawing.Point(209, 306)
        Me.SystemCareButton.Name = "SystemCareButton"
        Me.SystemCareButton.Size = New System.Drawing.Size(277, 67)
        Me.SystemCareButton.TabIndex = 8
        Me.SystemCareButton.Text = "SystemCare"
        Me.SystemCareButton.UseVisualStyleBackColor = True
        '
        'SmartBrowseButton
        '
        Me.SmartBrowseButton.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SmartBrowseButton.Image = CType(resources.GetObject("SmartBrowseButton.Image"), System.Drawing.Image)
        Me.SmartBrowseButton.Location = New System.Drawing.Point(209, 233)
        Me.SmartBrowseButton.Name = "SmartBrowseButton"
        Me.SmartBrowseButton.Size = New System.Drawing.Size(277, 67)
        Me.SmartBrowseButton.TabIndex = 9
        Me.SmartBrowseButton.Text = "SmartBrowse"
        Me.SmartBrowseButton.UseVisualStyleBackColor = True
        '
        'IconUsageLabel
        '
        Me.IconUsageLabel.AutoSize = True
        Me.IconUsageLabel.Font = New System.Drawing.Font("Segoe UI", 7.5!)
        Me.IconUsageLabel.Location = New System.Drawing.Point(209, 527)
        Me.IconUsageLabel.Name = "IconUsageLabel"
        Me.IconUsageLabel.Size = New System.Drawing.Size(536, 12)
        Me.IconUsageLabel.TabIndex = 10
        Me.IconUsageLabel.Text = "Icon usage: Icons taken from Vistaico.com. SmartBrowse globe icon from IE7Clone. " & _
            "SnapSuite icon owned by Jordan K."
        '
        'StatusBar
        '
        Me.StatusBar.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CurrentTime, Me.CommonTasksLabel, Me.RunPCMaintenanceButton, Me.ToolStripStatusLabel1, Me.TurnOffComputerButton})
        Me.StatusBar.Location = New System.Drawing.Point(0, 542)
        Me.StatusBar.Name = "StatusBar"
        Me.StatusBar.Size = New System.Drawing.Size(784, 22)
        Me.StatusBar.TabIndex = 11
        Me.StatusBar.Text = "StatusStrip1"
        '
        'CurrentTime
        '
        Me.CurrentTime.BackColor = System.Drawing.Color.Transparent
        Me.CurrentTime.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ShowCalendar})
        Me.CurrentTime.Image = CType(resources.GetObject("CurrentTime.Image"), System.Drawing.Image)
        Me.CurrentTime.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.CurrentTime.Name = "CurrentTime"
        Me.CurrentTime.Size = New System.Drawing.Size(160, 20)
        Me.CurrentTime.Text = "Current time goes here"
        '
        'ShowCalendar
        '
        Me.ShowCalendar.Name = "ShowCalendar"
        Me.ShowCalendar.Size = New System.Drawing.Size(160, 22)
        Me.ShowCalendar.Text = "Show a calendar"
        '
        'CommonTasksLabel
        '
        Me.CommonTasksLabel.BackColor = System.Drawing.Color.Transparent
        Me.CommonTasksLabel.Name = "CommonTasksLabel"
        Me.CommonTasksLabel.Size = New System.Drawing.Size(132, 17)
        Me.CommonTasksLabel.Text = "          Common Tasks:   "
        '
        'RunPCMaintenanceButton
        '
        Me.RunPCMaintenanceButton.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RunCleanup, Me.RunCleanupDefrag})
        Me.RunPCMaintenanceButton.Image = CType(resources.GetObject("RunPCMaintenanceButton.Image"), System.Drawing.Image)
        Me.RunPCMaintenanceButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.RunPCMaintenanceButton.Name = "RunPCMaintenanceButton"
        Me.RunPCMaintenanceButton.Size = New System.Drawing.Size(150, 20)
        Me.RunPCMaintenanceButton.Text = "Run PC maintenance"
        '
        'RunCleanup
        '
        Me.RunCleanup.Name = "RunCleanup"
        Me.RunCleanup.Size = New System.Drawing.Size(178, 22)
        Me.RunCleanup.Text = "Cleanup"
        '
        'RunCleanupDefrag
        '
        Me.RunCleanupDefrag.Name = "RunCleanupDefrag"
        Me.RunCleanupDefrag.Size = New System.Drawing.Size(178, 22)
        Me.RunCleanupDefrag.Text = "Cleanup and defrag"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(37, 17)
        Me.ToolStripStatusLabel1.Text = "          "
        '
        'TurnOffComputerButton
        '
        Me.TurnOffComputerButton.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TurnOffComputerSleep, Me.TurnOffComputerShutdown, Me.TurnOffComputerReboot, Me.TurnOffComputerHibernate, Me.TurnOffComputerLogOff})
        Me.TurnOffComputerButton.Image = CType(resources.GetObject("TurnOffComputerButton.Image"), System.Drawing.Image)
        Me.TurnOffComputerButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TurnOffComputerButton.Name = "TurnOffComputerButton"
        Me.TurnOffComputerButton.Size = New System.Drawing.Size(157, 20)
        Me.TurnOffComputerButton.Text = "Turn off the computer"
        '
        'TurnOffComputerSleep
        '
        Me.TurnOffComputerSleep.Enabled = False
        Me.TurnOffComputerSleep.Name = "TurnOffComputerSleep"
        Me.TurnOffComputerSleep.Size = New System.Drawing.Size(150, 22)
        Me.TurnOffComputerSleep.Text = "Sleep/Standby"
        '
        'TurnOffComputerShutdown
        '
        Me.TurnOffComputerShutdown.Name = "TurnOffComputerShutdown"
        Me.TurnOffComputerShutdown.Size = New System.Drawing.Size(150, 22)
        Me.TurnOffComputerShutdown.Text = "Shutdown"
        '
        'TurnOffComputerReboot
        '
        Me.TurnOffComputerReboot.Name = "TurnOffComputerReboot"
        Me.TurnOffComputerReboot.Size = New System.Drawing.Size(150, 22)
        Me.TurnOffComputerReboot.Text = "Reboot"
        '
        'TurnOffComputerHibernate
        '
        Me.TurnOffComputerHibernate.Enabled = False
        Me.TurnOffComputerHibernate.Name = "TurnOffComputerHibernate"
        Me.TurnOffComputerHibernate.Size = New System.Drawing.Size(150, 22)
        Me.TurnOffComputerHibernate.Text = "Hibernate"
        '
        'TurnOffComputerLogOff
        '
        Me.TurnOffComputerLogOff.Name = "TurnOffComputerLogOff"
        Me.TurnOffComputerLogOff.Size = New System.Drawing.Size(150, 22)
        Me.TurnOffComputerLogOff.Text = "Log off"
        '
        'ClockTimer
        '
        Me.ClockTimer.Enabled = True
        Me.ClockTimer.Interval = 1000
        '
        'SidePanel
        '
        Me.SidePanel.BackColor = System.Drawing.Color.Transparent
        Me.SidePanel.Image = CType(resources.GetObject("SidePanel.Image"), System.Drawing.Image)
        Me.SidePanel.Location = New System.Drawing.Point(0, 0)
        Me.SidePanel.Name = "SidePanel"
        Me.SidePanel.Size = New System.Drawing.Size(203, 539)
        Me.SidePanel.TabIndex = 12
        Me.SidePanel.TabStop = False
        '
        'CheckForUpdates
        '
        Me.CheckForUpdates.BackColor = System.Drawing.Color.Transparent
        Me.CheckForUpdates.Enabled = False
        Me.CheckForUpdates.Location = New System.Drawing.Point(12, 44)
        Me.CheckForUpdates.Name = "CheckForUpdates"
        Me.CheckForUpdates.Size = New System.Drawing.Size(172, 23)
        Me.CheckForUpdates.TabIndex = 13
        Me.CheckForUpdates.Text = "Check for Updates"
        Me.CheckForUpdates.UseVisualStyleBackColor = False
        '
        'ReportABug
        '
        Me.ReportABug.BackColor = System.Drawing.Color.Transparent
        Me.ReportABug.Location = New System.Drawing.Point(12, 73)
        Me.ReportABug.Name = "ReportABug"
        Me.ReportABug.Size = New System.Drawing.Size(172, 23)
        Me.ReportABug.TabIndex = 14
        Me.ReportABug.Text = "Report a bug"
        Me.ReportABug.UseVisualStyleBackColor = False
        '
        'SendFeedback
        '
        Me.SendFeedback.BackColor = System.Drawing.Color.Transparent
        Me.SendFeedback.Enabled = False
        Me.SendFeedback.Location = New System.Drawing.Point(12, 102)
        Me.SendFeedback.Name = "SendFeedback"
        Me.SendFeedback.Size = New System.Drawing.Size(172, 23)
        Me.SendFeedback.TabIndex = 15
        Me.SendFeedback.Text = "Send feedback"
        Me.SendFeedback.UseVisualStyleBackColor = False
        '
        'Donate
        '
        Me.Donate.BackColor = System.Drawing.Color.Transparent
        Me.Donate.Location = New System.Drawing.Point(12, 131)
        Me.Donate.Name = "Donate"
        Me.Donate.Size = New System.Drawing.Size(172, 23)
        Me.Donate.TabIndex = 16
        Me.Donate.Text = "Donate!"
        Me.Donate.UseVisualStyleBackColor = False
        '
        'AboutSnapSuite
        '
        Me.AboutSnapSuite.BackColor = System.Drawing.Color.Transparent
        Me.AboutSnapSuite.Location = New System.Drawing.Point(12, 160)
        Me.AboutSnapSuite.Name = "AboutSnapSuite"
        Me.AboutSnapSuite.Size = New System.Drawing.Size(172, 23)
        Me.AboutSnapSuite.TabIndex = 17
        Me.AboutSnapSuite.Text = "About SnapSuite"
        Me.AboutSnapSuite.UseVisualStyleBackColor = False
        '
        'InstantUninstall
        '
        Me.InstantUninstall.BackColor = System.Drawing.Color.Transparent
        Me.InstantUninstall.Location = New System.Drawing.Point(12, 189)
        Me.InstantUninstall.Name = "InstantUninstall"
        Me.InstantUninstall.Size = New System.Drawing.Size(172, 23)
        Me.InstantUninstall.TabIndex = 18
        Me.InstantUninstall.Text = "Instant Uninstall"
        Me.InstantUninstall.UseVisualStyleBackColor = False
        '
        'TrayIcon
        '
        Me.TrayIcon.ContextMenuStrip = Me.TrayMenu
        Me.TrayIcon.Icon = CType(resources.GetObject("TrayIcon.Icon"), System.Drawing.Icon)
        Me.TrayIcon.Text = "SnapSuite 2009"
        Me.TrayIcon.Visible = True
        '
        'TrayMenu
        '
        Me.TrayMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TrayMenuOpen, Me.ToolStripSeparator1, Me.TrayMenuAbout, Me.TrayMenuDonate, Me.ToolStripSeparator2, Me.TrayMenuExit})
        Me.TrayMenu.Name = "TrayMenu"
        Me.TrayMenu.Size = New System.Drawing.Size(195, 126)
        '
        'TrayMenuOpen
        '
        Me.TrayMenuOpen.Enabled = False
        Me.TrayMenuOpen.Name = "TrayMenuOpen"
        Me.TrayMenuOpen.Size = New System.Drawing.Size(194, 22)
        Me.TrayMenuOpen.Text = "Open SnapSuite 2009..."
        '
        'TrayMenuAbout
        '
        Me.TrayMenuAbout.Name = "TrayMenuAbout"
        Me.TrayMenuAbout.Size = New System.Drawing.Size(194, 22)
        Me.TrayMenuAbout.Text = "About SnapSuite"
        '
        'TrayMenuExit
        '
        Me.TrayMenuExit.Name = "TrayMenuExit"
        Me.TrayMenuExit.Size = New System.Drawing.Size(194, 22)
        Me.TrayMenuExit.Text = "Exit SnapSuite"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(191, 6)
        '
        'TrayMenuDonate
        '
        Me.TrayMenuDonate.Name = "TrayMenuDonate"
        Me.TrayMenuDonate.Size = New System.Drawing.Size(194, 22)
        Me.TrayMenuDonate.Text = "Donate!"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(191, 6)
        '
        'MainForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.SteelBlue
        Me.ClientSize = New System.Drawing.Size(784, 564)
        Me.Controls.Add(Me.InstantUninstall)
        Me.Controls.Add(Me.AboutSnapSuite)
        Me.Controls.Add(Me.Donate)
        Me.Controls.Add(Me.SendFeedback)
        Me.Controls.Add(Me.ReportABug)
        Me.Controls.Add(Me.CheckForUpdates)
        Me.Controls.Add(Me.SidePanel)
        Me.Controls.Add(Me.StatusBar)
        Me.Controls.Add(Me.IconUsageLabel)
        Me.Controls.Add(Me.SmartBrowseButton)
        Me.Controls.Add(Me.SystemCareButton)
        Me.Controls.Add(Me.StarterButton)
        Me.Controls.Add(Me.PlayMeButton)
        Me.Controls.Add(Me.NotesButton)
        Me.Controls.Add(Me.MediaBurnButton)
        Me.Controls.Add(Me.CrayonsMarkersButton)
        Me.Controls.Add(Me.TaskLabel)
        Me.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "MainForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "SnapSuite 2009"
        Me.StatusBar.ResumeLayout(False)
        Me.StatusBar.PerformLayout()
        CType(Me.SidePanel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TrayMenu.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TaskLabel As System.Windows.Forms.Label
    Friend WithEvents CrayonsMarkersButton As System.Windows.Forms.Button
    Friend WithEvents MediaBurnButton As System.Windows.Forms.Button
    Friend WithEvents NotesButton As System.Windows.Forms.Button
    Friend WithEvents PlayMeButton As System.Windows.Forms.Button
    Friend WithEvents StarterButton As System.Windows.Forms.Button
    Friend WithEvents SystemCareButton As System.Windows.Forms.Button
    Friend WithEvents SmartBrowseButton As System.Windows.Forms.Button
    Friend WithEvents IconUsageLabel As System.Windows.Forms.Label
    Friend WithEvents StatusBar As System.Windows.Forms.StatusStrip
    Friend WithEvents ClockTimer As System.Windows.Forms.Timer
    Friend WithEvents RunPCMaintenanceButton As System.Windows.Forms.ToolStripSplitButton
    Friend WithEvents CommonTasksLabel As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents RunCleanup As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RunCleanupDefrag As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TurnOffComputerButton As System.Windows.Forms.ToolStripSplitButton
    Friend WithEvents CurrentTime As System.Windows.Forms.ToolStripSplitButton
    Friend WithEvents ShowCalendar As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TurnOffComputerSleep As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TurnOffComputerShutdown As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TurnOffComputerReboot As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TurnOffComputerHibernate As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TurnOffComputerLogOff As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SidePanel As System.Windows.Forms.PictureBox
    Friend WithEvents CheckForUpdates As System.Windows.Forms.Button
    Friend WithEvents ReportABug As System.Windows.Forms.Button
    Friend WithEvents SendFeedback As System.Windows.Forms.Button
    Friend WithEvents Donate As System.Windows.Forms.Button
    Friend WithEvents AboutSnapSuite As System.Windows.Forms.Button
    Friend WithEvents InstantUninstall As System.Windows.Forms.Button
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents TrayIcon As System.Windows.Forms.NotifyIcon
    Friend WithEvents TrayMenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents TrayMenuOpen As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TrayMenuAbout As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TrayMenuExit As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TrayMenuDonate As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator

End Class
