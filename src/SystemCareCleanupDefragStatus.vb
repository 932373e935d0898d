Public Class SystemCareCleanupDefragStatus
    ''' <summary>
    ''' Runs five background stages in a chain. Each RunWorkerCompleted handler runs on the UI
    ''' thread, sets the label and starts the next stage, so the tools run strictly one after
    ''' another. Once the window has been closed (Cancel), the tool that runs is let finish and the
    ''' chain goes straight to its last step.
    ''' </summary>
    Private Sub SystemCareCleanupDefragStatus_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Show()
        Me.Focus()
        SystemCareWorkerStage1.RunWorkerAsync()
        StatusLabel.Text = "Running InstantSweep"
    End Sub
    Private Sub SystemCareWorkerStage1_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles SystemCareWorkerStage1.DoWork
        ' Any failure is skipped, such as a missing executable leaving the Process as Nothing. The
        ' worker then ends normally and the chain still moves on to the next stage.
        On Error Resume Next
        SystemCareWorkerStage1.ReportProgress(0, "Running InstantSweep")
        ' The tools are found in the program folder, whatever the current working directory.
        Dim InstantSweep As Process = System.Diagnostics.Process.Start(My.Application.Info.DirectoryPath & "\SystemCare\InstantSweep.exe")
        InstantSweep.WaitForExit()

    End Sub
    Private Sub SystemCareWorkerStage1_ProgressChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ProgressChangedEventArgs) Handles SystemCareWorkerStage1.ProgressChanged
        StatusLabel.Text = e.UserState
    End Sub
    Private Sub SystemCareWorkerStage2_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles SystemCareWorkerStage2.DoWork
        On Error Resume Next
        Dim DiskCleanup As Process
        ' /sagerun:1 runs Disk Cleanup with the choices saved earlier under /sageset:1.
        Dim pinfo As New ProcessStartInfo("cleanmgr.exe", "/sagerun:1")
        pinfo.WindowStyle = ProcessWindowStyle.Hidden
        DiskCleanup = System.Diagnostics.Process.Start(pinfo)
        DiskCleanup.WaitForExit()

    End Sub
    Private Sub SystemCareWorkerStage3_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles SystemCareWorkerStage3.DoWork
        On Error Resume Next
        ' Fixed absolute path. If the file is not there, the start fails and On Error Resume Next
        ' skips it.
        Dim CCleaner As Process = System.Diagnostics.Process.Start("C:\Program Files\CCleaner\CCleaner.exe", "/AUTO")
        CCleaner.WaitForExit()

    End Sub
    Private Sub SystemCareWorkerStage4_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles SystemCareWorkerStage4.DoWork
        On Error Resume Next
        Dim CleanUp As Process = System.Diagnostics.Process.Start(My.Application.Info.DirectoryPath & "\SystemCare\CleanUp.exe", "-autorun")
        CleanUp.WaitForExit()

    End Sub
    Private Sub SystemCareWorkerStage5_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles SystemCareWorkerStage5.DoWork
        On Error Resume Next
        Dim JKDefrag As Process = System.Diagnostics.Process.Start(My.Application.Info.DirectoryPath & "\SystemCare\JkDefrag.exe", "-q")
        JKDefrag.WaitForExit()
    End Sub
    Private Sub SystemCareWorkerStage1_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles SystemCareWorkerStage1.RunWorkerCompleted
        StatusLabel.Text = "Running Disk Cleanup"
        If IsDisposed Then SystemCareWorkerStage5_RunWorkerCompleted(sender, e) Else SystemCareWorkerStage2.RunWorkerAsync()
    End Sub
    Private Sub SystemCareWorkerStage2_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles SystemCareWorkerStage2.RunWorkerCompleted
        StatusLabel.Text = "Running CCleaner"
        If IsDisposed Then SystemCareWorkerStage5_RunWorkerCompleted(sender, e) Else SystemCareWorkerStage3.RunWorkerAsync()
    End Sub
    Private Sub SystemCareWorkerStage3_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles SystemCareWorkerStage3.RunWorkerCompleted
        StatusLabel.Text = "Running CleanUp!"
        If IsDisposed Then SystemCareWorkerStage5_RunWorkerCompleted(sender, e) Else SystemCareWorkerStage4.RunWorkerAsync()
    End Sub
    Private Sub SystemCareWorkerStage4_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles SystemCareWorkerStage4.RunWorkerCompleted
        StatusLabel.Text = "Running JkDefrag"
        If IsDisposed Then SystemCareWorkerStage5_RunWorkerCompleted(sender, e) Else SystemCareWorkerStage5.RunWorkerAsync()
    End Sub
    ''' <summary>
    ''' Reached after all five stages, since each stage is started from the previous one's
    ''' completion, or after the running one once the window has been closed.
    ''' </summary>
    Private Sub SystemCareWorkerStage5_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles SystemCareWorkerStage5.RunWorkerCompleted
        SystemCare.CleanupButton.Enabled = True
        SystemCare.CleanupDefragButton.Enabled = True
        SystemCare.RegistryDefragButton.Enabled = True
        SystemCare.WindowsCareButton.Enabled = True
        SystemCare.DelEmptyButton.Enabled = True
        Me.Close()
    End Sub

    Private Sub CloseButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseButton.Click
        Me.Close()
    End Sub
End Class
