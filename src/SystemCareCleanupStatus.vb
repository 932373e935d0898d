''' <summary>
''' Runs four cleanup tools one after another on background workers, so the window stays responsive
''' while each external process is waited on. Loading the form starts the first worker. Each
''' worker's DoWork launches one program and blocks until it exits. Its completed handler then runs
''' on the UI thread, updates the status label and starts the next worker. Only the first worker
''' reports progress.
''' </summary>
Public Class SystemCareCleanupStatus

    Private Sub SystemCareCleanupStatus_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Showing and focusing first puts the window on screen before the long-running chain
        ' begins, instead of after Load returns.
        Me.Show()
        Me.Focus()
        SystemCareWorkerStage1.RunWorkerAsync()
        ' RunWorkerAsync returns at once, so this text is set first and can then be replaced by
        ' the text the worker sends through ReportProgress.
        StatusLabel.Text = "Running InstantSweep"
    End Sub

    Private Sub SystemCareWorkerStage1_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles SystemCareWorkerStage1.DoWork
        ' With errors resumed, a missing or failing tool leaves the process Nothing and the wait
        ' is skipped too, so the stage completes at once and the chain moves on.
        On Error Resume Next
        SystemCareWorkerStage1.ReportProgress(0, "Running Instantsweep")
        Dim InstantSweepProcess As Process
        ' The tools are found in the program's own folder, whatever the current working directory.
        Dim InstantSweepProcessInfo As New ProcessStartInfo(My.Application.Info.DirectoryPath & "\SystemCare\InstantSweep.exe")
        InstantSweepProcessInfo.WindowStyle = ProcessWindowStyle.Hidden
        InstantSweepProcess = Process.Start(InstantSweepProcessInfo)
        InstantSweepProcess.WaitForExit()
    End Sub

    Private Sub SystemCareWorkerStage1_ProgressChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ProgressChangedEventArgs) Handles SystemCareWorkerStage1.ProgressChanged
        ' UserState is an Object and is converted to a string implicitly.
        StatusLabel.Text = e.UserState
    End Sub

    Private Sub SystemCareWorkerStage2_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles SystemCareWorkerStage2.DoWork
        On Error Resume Next
        Dim DiskCleanupProcess As Process
        ' Windows finds cleanmgr.exe through the system search path; /sagerun:1 runs Disk Cleanup
        ' with the options saved as settings set 1.
        Dim DiskCleanupProcessInfo As New ProcessStartInfo("cleanmgr.exe", "/sagerun:1")
        DiskCleanupProcessInfo.WindowStyle = ProcessWindowStyle.Hidden
        DiskCleanupProcess = Process.Start(DiskCleanupProcessInfo)
        DiskCleanupProcess.WaitForExit()
    End Sub

    Private Sub SystemCareWorkerStage3_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles SystemCareWorkerStage3.DoWork
        On Error Resume Next
        Dim CCleanerProcess As Process
        ' Unlike the other stages, this tool is started from a fixed install path and keeps its
        ' normal window.
        CCleanerProcess = Process.Start("C:\Program Files\CCleaner\CCleaner.exe", "/AUTO")
        CCleanerProcess.WaitForExit()
    End Sub

    Private Sub SystemCareWorkerStage4_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles SystemCareWorkerStage4.DoWork
        On Error Resume Next
        Dim CleanUpProcess As Process
        CleanUpProcess = Process.Start(My.Application.Info.DirectoryPath & "\SystemCare\CleanUp.exe", "-autorun")
        CleanUpProcess.WaitForExit()
    End Sub

    ''' <summary>
    ''' Each completed handler starts the next stage, so the four tools run one at a time in a fixed
    ''' order: InstantSweep, Disk Cleanup, CCleaner, then CleanUp. Once the window has been closed
    ''' (Cancel), the tool that runs is let finish and the chain goes straight to its last step.
    ''' </summary>
    Private Sub SystemCareWorkerStage1_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles SystemCareWorkerStage1.RunWorkerCompleted
        ' Each label names the tool that the next stage is about to start, not the one that just
        ' finished.
        StatusLabel.Text = "Running Disk Cleanup"
        If IsDisposed Then SystemCareWorkerStage4_RunWorkerCompleted(sender, e) Else SystemCareWorkerStage2.RunWorkerAsync()
    End Sub

    Private Sub SystemCareWorkerStage2_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles SystemCareWorkerStage2.RunWorkerCompleted
        StatusLabel.Text = "Running CCleaner"
        If IsDisposed Then SystemCareWorkerStage4_RunWorkerCompleted(sender, e) Else SystemCareWorkerStage3.RunWorkerAsync()
    End Sub

    Private Sub SystemCareWorkerStage3_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles SystemCareWorkerStage3.RunWorkerCompleted
        StatusLabel.Text = "Running CleanUp!"
        If IsDisposed Then SystemCareWorkerStage4_RunWorkerCompleted(sender, e) Else SystemCareWorkerStage4.RunWorkerAsync()
    End Sub

    ''' <summary>
    ''' Only the last step of the chain re-enables the main screen's buttons and closes this window.
    ''' </summary>
    Private Sub SystemCareWorkerStage4_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles SystemCareWorkerStage4.RunWorkerCompleted
        ' SystemCare is the main form's default instance. These buttons are turned back on whether
        ' the chain ran to the end or was cut short.
        SystemCare.CleanupButton.Enabled = True
        SystemCare.CleanupDefragButton.Enabled = True
        SystemCare.RegistryDefragButton.Enabled = True
        SystemCare.WindowsCareButton.Enabled = True
        SystemCare.DelEmptyButton.Enabled = True
        Me.Close()
    End Sub

    Private Sub CloseButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseButton.Click
        ' Closing disposes the form, and that is the state the completed handlers test to cut the
        ' chain short.
        Me.Close()
    End Sub


End Class
