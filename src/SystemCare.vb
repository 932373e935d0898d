''' <summary>
''' A form that runs outside cleanup, defragmentation and registry tools as child processes and
''' manages five action buttons around them. Each helper starts one executable, most from a
''' SystemCare folder beside the program, and waits on the UI thread for it to exit. Errors are
''' ignored, so a tool that is missing or fails to start makes the helper return at once. The
''' WindowsCare and DelEmpty handlers re-enable all five buttons after their tool finishes. The two
''' cleanup handlers only disable the buttons and show a status control, and loading the form gives
''' the cleanup-and-defrag button the focus.
''' </summary>
Public Class SystemCare
    Private Sub CleanupButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CleanupButton.Click
        On Error Resume Next
        ' All five action buttons are disabled so no other action can be clicked. This handler
        ' starts no tool and never enables the buttons again; it only leaves the cleanup status
        ' control showing.
        CleanupButton.Enabled = False
        CleanupDefragButton.Enabled = False
        RegistryDefragButton.Enabled = False
        WindowsCareButton.Enabled = False
        DelEmptyButton.Enabled = False
        SystemCareCleanupStatus.Visible = True
    End Sub
    ''' <summary>
    ''' Works like the cleanup handler but shows the defrag status control. It has no On Error
    ''' Resume Next, so a failure here is raised as usual.
    ''' </summary>
    Private Sub CleanupDefragButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CleanupDefragButton.Click
        CleanupButton.Enabled = False
        CleanupDefragButton.Enabled = False
        RegistryDefragButton.Enabled = False
        WindowsCareButton.Enabled = False
        DelEmptyButton.Enabled = False
        SystemCareCleanupDefragStatus.Visible = True
    End Sub
    Private Sub RegistryDefragButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RegistryDefragButton.Click
        ' NTREGOPT may return without running anything if its warning is cancelled. Button states
        ' are left as they are either way.
        NTREGOPT()
    End Sub
    Private Sub WindowsCareButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WindowsCareButton.Click
        ' WindowsCare blocks until WindowsCare.exe exits, so the buttons come back only after that
        ' tool closes. If the tool could not be started, they come back at once.
        WindowsCare()
        CleanupButton.Enabled = True
        CleanupDefragButton.Enabled = True
        RegistryDefragButton.Enabled = True
        WindowsCareButton.Enabled = True
        DelEmptyButton.Enabled = True
    End Sub
    Private Sub DelEmptyButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DelEmptyButton.Click
        ' DelEmpty blocks in the same way, so the buttons are enabled again only after
        ' DelEmpty.exe exits or fails to start.
        DelEmpty()
        CleanupButton.Enabled = True
        CleanupDefragButton.Enabled = True
        RegistryDefragButton.Enabled = True
        WindowsCareButton.Enabled = True
        DelEmptyButton.Enabled = True
    End Sub
    '=============================================================================================================================
    'Proper SubRoutines Start
    '=============================================================================================================================

    Private Sub InstantSweep()
        ' If Process.Start throws or returns Nothing, the WaitForExit failure is also skipped, so
        ' the method returns without waiting.
        On Error Resume Next
        ' The tools are found in the program's own folder, whatever the current working directory.
        Dim process As System.Diagnostics.Process = System.Diagnostics.Process.Start(My.Application.Info.DirectoryPath & "\SystemCare\InstantSweep.exe")
        process.WaitForExit()
    End Sub
    Private Sub DiskCleanup()
        On Error Resume Next
        ' /sagerun:1 makes Disk Cleanup run, without prompting, the cleanup choices saved earlier
        ' under index 1 with /sageset:1.
        Dim process As System.Diagnostics.Process = System.Diagnostics.Process.Start("cleanmgr.exe", "/sagerun:1")
        process.WaitForExit()
    End Sub
    Private Sub CCleaner()
        On Error Resume Next
        ' This uses a fixed install path, not the program folder, so it runs only where CCleaner
        ' is installed at that path.
        Dim process As System.Diagnostics.Process = System.Diagnostics.Process.Start("C:\Program Files\CCleaner\CCleaner.exe", "/AUTO")
        process.WaitForExit()
    End Sub
    Private Sub CleanUp()
        On Error Resume Next
        Dim process As System.Diagnostics.Process = System.Diagnostics.Process.Start(My.Application.Info.DirectoryPath & "\SystemCare\CleanUp.exe", "-autorun")
        process.WaitForExit()
    End Sub
    Private Sub WindowsCare()
        On Error Resume Next
        ' The auto-run helper is started without being waited on. Only WindowsCare.exe is waited
        ' for, so the two may run side by side.
        System.Diagnostics.Process.Start(My.Application.Info.DirectoryPath & "\SystemCare\WindowsCareAutoRun.exe")
        Dim process As System.Diagnostics.Process = System.Diagnostics.Process.Start(My.Application.Info.DirectoryPath & "\SystemCare\WindowsCare.exe")
        process.WaitForExit()
    End Sub
    Private Sub JkDefrag()
        On Error Resume Next
        Dim process As System.Diagnostics.Process = System.Diagnostics.Process.Start(My.Application.Info.DirectoryPath & "\SystemCare\JkDefrag.exe", "-q")
        process.WaitForExit()
    End Sub
    Private Sub NTREGOPT()
        On Error Resume Next
        ' The reboot run starts only once the warning is answered with OK; Cancel leaves it.
        If MsgBox("WARNING: This option will force a reboot of your computer! Before continuing, please close all programs, save all work, and be prepared for an automatic shutdown on task completion.", MsgBoxStyle.OkCancel) <> MsgBoxResult.Ok Then Exit Sub
        ' The arguments ask the tool to run silently, without a progress bar, and to reboot when
        ' done. Waiting here keeps the UI blocked until then.
        Dim process As System.Diagnostics.Process = System.Diagnostics.Process.Start(My.Application.Info.DirectoryPath & "\SystemCare\NTREGOPT\NTREGOPT.exe", "silent -noprogressbar -reboot")
        process.WaitForExit()
    End Sub
    Private Sub DelEmpty()
        On Error Resume Next
        Dim process As System.Diagnostics.Process = System.Diagnostics.Process.Start(My.Application.Info.DirectoryPath & "\SystemCare\DelEmpty.exe")
        process.WaitForExit()
    End Sub

    Private Sub SystemCare_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' The cleanup-and-defrag button gets the focus when the form opens, so pressing Enter
        ' activates it.
        CleanupDefragButton.Select()
    End Sub
End Class
