''' <summary>
''' Serves as a launcher window. Each tool button either shows another form by setting its Visible
''' property, or starts a separate executable or URL through Process.Start. Hovering over six of the
''' buttons swaps the caption for a one-line description until the mouse leaves. A timer keeps the
''' clock item current, and that item or a menu entry opens the calendar form, while the power items
''' run the shutdown command and then close this form. A user close only hides the window and
''' enables the tray Open item, which the tray icon or that item reverses; every other close reason
''' lets the form close and removes the tray icon.
''' </summary>
Public Class MainForm

    ''' <summary>
    ''' Fills the clock at once on load, so it does not stay empty until the timer's first tick,
    ''' which comes only after one full interval.
    ''' </summary>
    Private Sub MainForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        CurrentTime.Text = Date.Now.ToString
    End Sub

    ''' <summary>
    ''' Each MouseEnter and MouseLeave pair below restores the short caption from a literal, so
    ''' renaming a button means changing the literal in its Leave handler too.
    ''' </summary>
    Private Sub CrayonsMarkersButton_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles CrayonsMarkersButton.MouseEnter
        CrayonsMarkersButton.Text = "Show your creative side and enjoy yourself by painting!"
    End Sub

    Private Sub CrayonsMarkersButton_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles CrayonsMarkersButton.MouseLeave
        CrayonsMarkersButton.Text = "Crayons n Markers"
    End Sub

    Private Sub MediaBurnButton_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles MediaBurnButton.MouseEnter
        MediaBurnButton.Text = "Burn files to all types of CDs and DVDs in 5 easy steps."
    End Sub

    Private Sub MediaBurnButton_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles MediaBurnButton.MouseLeave
        MediaBurnButton.Text = "MediaBurn"
    End Sub

    Private Sub NotesButton_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles NotesButton.MouseEnter
        NotesButton.Text = "Quickly jot down information or thoughts, or type up reports."
    End Sub

    Private Sub NotesButton_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles NotesButton.MouseLeave
        NotesButton.Text = "Notes"
    End Sub

    Private Sub PlayMeButton_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PlayMeButton.MouseEnter
        PlayMeButton.Text = "Play music or videos in a simple and clean interface."
    End Sub

    Private Sub PlayMeButton_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PlayMeButton.MouseLeave
        PlayMeButton.Text = "PlayMe"
    End Sub

    Private Sub SmartBrowseButton_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles SmartBrowseButton.MouseEnter
        SmartBrowseButton.Text = "Zoom through the WWW, and keep PC responsiveness too!"
    End Sub

    Private Sub SmartBrowseButton_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles SmartBrowseButton.MouseLeave
        SmartBrowseButton.Text = "SmartBrowse"
    End Sub

    Private Sub StarterButton_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles StarterButton.MouseEnter
        StarterButton.Text = "Start programs in a single click - no more menus!"
    End Sub

    Private Sub StarterButton_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles StarterButton.MouseLeave
        StarterButton.Text = "Starter"
    End Sub

    ''' <summary>
    ''' Shows the form through its default instance; once a shown form is closed and disposed, the
    ''' default instance creates a fresh one on the next use.
    ''' </summary>
    Private Sub CrayonsMarkersButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CrayonsMarkersButton.Click
        CrayonsMarkers.Visible = True
    End Sub

    Private Sub MediaBurnButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MediaBurnButton.Click
        ' Started from the program's own folder, whatever the working directory the launcher was
        ' started from.
        Process.Start(My.Application.Info.DirectoryPath & "\MediaBurn.exe")
    End Sub

    Private Sub NotesButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles NotesButton.Click
        Notes.Visible = True
    End Sub

    Private Sub PlayMeButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PlayMeButton.Click
        PlayMe.Visible = True
    End Sub

    Private Sub SmartBrowseButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SmartBrowseButton.Click
        ' Unlike the other executable started by path, this one is looked up in its own subfolder
        ' of the program's folder.
        Process.Start(My.Application.Info.DirectoryPath & "\SmartBrowse\SmartBrowse.exe")
    End Sub

    Private Sub SystemCareButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SystemCareButton.Click
        SystemCare.Visible = True
    End Sub

    ''' <summary>
    ''' How often the clock changes follows the timer's interval; ToString without a format gives
    ''' the current culture's short date and long time.
    ''' </summary>
    Private Sub ClockTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClockTimer.Tick
        CurrentTime.Text = Date.Now.ToString
    End Sub

    ''' <summary>
    ''' One handler serves both the menu item and the clock; CurrentTime raises ButtonClick only for
    ''' its main part, not for its drop-down arrow.
    ''' </summary>
    Private Sub ShowCalendar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ShowCalendar.Click, CurrentTime.ButtonClick
        Calendar.Visible = True
    End Sub

    ''' <summary>
    ''' Clicking the main part of this split button shows the same status form as its Cleanup item,
    ''' while the cleanup-and-defrag status form is reached only from the drop-down.
    ''' </summary>
    Private Sub RunPCMaintenanceButton_ButtonClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles RunPCMaintenanceButton.ButtonClick
        SystemCareCleanupStatus.Visible = True
    End Sub

    Private Sub RunCleanup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RunCleanup.Click
        SystemCareCleanupStatus.Visible = True
    End Sub

    Private Sub RunCleanupDefrag_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RunCleanupDefrag.Click
        SystemCareCleanupDefragStatus.Visible = True
    End Sub

    ''' <summary>
    ''' -s powers off, -f closes running programs without asking, and -t 0 removes the delay. Close
    ''' reaches FormClosing with reason UserClosing, so this window is only hidden while Windows
    ''' shuts down around it.
    ''' </summary>
    Private Sub TurnOffComputerButton_ButtonClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TurnOffComputerButton.ButtonClick
        Process.Start("shutdown", "-s -f -t 0")
        Close()
    End Sub

    Private Sub TurnOffComputerShutdown_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TurnOffComputerShutdown.Click
        Process.Start("shutdown", "-s -f -t 0")
        Close()
    End Sub

    ''' <summary>
    ''' -r restarts instead of powering off; the other switches and the Close call work as in the
    ''' shutdown items.
    ''' </summary>
    Private Sub TurnOffComputerReboot_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TurnOffComputerReboot.Click
        Process.Start("shutdown", "-r -f -t 0")
        Close()
    End Sub

    Private Sub TurnOffComputerLogOff_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TurnOffComputerLogOff.Click
        ' -l logs off the current user at once and takes no -t time-out; -f is kept as in the other
        ' options.
        Process.Start("shutdown", "-l -f")
        Close()
    End Sub

    ''' <summary>
    ''' On the .NET Framework, Process.Start with a URL goes through the shell and opens it in the
    ''' default browser.
    ''' </summary>
    Private Sub ReportABug_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReportABug.Click
        Process.Start("http://www.forum.example/index.php?action=post;topic=1000")
    End Sub

    Private Sub Donate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Donate.Click
        Process.Start("http://www.forum.example/index.php?action=donate")
    End Sub

    Private Sub AboutSnapSuite_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutSnapSuite.Click
        About.Visible = True
    End Sub

    Private Sub InstantUninstall_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InstantUninstall.Click
        ' The /silent flag runs the uninstaller, from the program's own folder, without its wizard
        ' pages. The launcher then exits, so that its files are not in use.
        Process.Start(My.Application.Info.DirectoryPath & "\unins000.exe", "/silent")
        ' Application.Exit closes this form with reason ApplicationExitCall, so the closing
        ' handler removes the tray icon instead of hiding the window.
        Application.Exit()
    End Sub

    ''' <summary>
    ''' The close reason decides whether the program ends. Only UserClosing, which covers the close
    ''' box and calls to Close, is cancelled and turned into hiding. Every other listed reason lets
    ''' the close go ahead and hides the tray icon first, so no stale icon stays in the notification
    ''' area after the process exits.
    ''' </summary>
    Private Sub MainForm_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        Select Case e.CloseReason
            Case CloseReason.ApplicationExitCall
                e.Cancel = False
                TrayIcon.Visible = False
            Case CloseReason.FormOwnerClosing
                e.Cancel = False
                TrayIcon.Visible = False
            Case CloseReason.MdiFormClosing
                e.Cancel = False
                TrayIcon.Visible = False
            Case CloseReason.None
                e.Cancel = False
                TrayIcon.Visible = False
            Case CloseReason.TaskManagerClosing
                e.Cancel = False
                TrayIcon.Visible = False
            ' Cancelling keeps the form and its tray icon alive. Enabling Open gives the user a
            ' way back, and the tray menu's Exit then remains the way to end the program.
            Case CloseReason.UserClosing
                e.Cancel = True
                Me.Visible = False
                TrayMenuOpen.Enabled = True
            Case CloseReason.WindowsShutDown
                e.Cancel = False
                TrayIcon.Visible = False

        End Select
    End Sub

    ''' <summary>
    ''' Disabling Open while the window is shown keeps that item in step with the state that
    ''' FormClosing sets when it hides the window.
    ''' </summary>
    Private Sub TrayIcon_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TrayIcon.DoubleClick
        Me.Visible = True
        TrayMenuOpen.Enabled = False
    End Sub

    Private Sub TrayMenuOpen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrayMenuOpen.Click
        Me.Visible = True
        TrayMenuOpen.Enabled = False
    End Sub

    Private Sub TrayMenuAbout_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrayMenuAbout.Click
        About.Visible = True
    End Sub

    Private Sub TrayMenuDonate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrayMenuDonate.Click
        Process.Start("http://www.forum.example/index.php?action=donate")
    End Sub

    ''' <summary>
    ''' Goes through FormClosing with ApplicationExitCall, so the form really closes and the tray
    ''' icon is removed instead of the window being hidden.
    ''' </summary>
    Private Sub TrayMenuExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrayMenuExit.Click
        Application.Exit()
    End Sub

End Class
