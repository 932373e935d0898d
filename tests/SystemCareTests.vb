''' <summary>
''' SystemCare's jobs and its status windows, run against the stand-ins in stubs/. The status
''' windows work on SystemCare's default instance, so the tests do too.
''' </summary>
Public Class SystemCareTests
    Implements IDisposable

    Private ReadOnly Care As SystemCare = Forms().SystemCare

    Public Sub New()
        InStubs()
        Care.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Forms().SystemCare = Nothing
    End Sub

    Private Function JobButtons() As Button()
        Return {Care.CleanupButton, Care.CleanupDefragButton, Care.RegistryDefragButton, Care.WindowsCareButton, Care.DelEmptyButton}
    End Function

    Private Sub RunsToTheEnd(ByVal job As Button, ByVal status As Form, ByVal expected() As String)
        job.PerformClick()
        Assert.All(JobButtons(), Sub(button) Assert.False(button.Enabled))
        Assert.True(status.Visible)
        Assert.Equal(expected, Started(expected.Length))
        Assert.True(PumpUntil(Function() status.IsDisposed))
        Assert.All(JobButtons(), Sub(button) Assert.True(button.Enabled))
    End Sub

    <Fact>
    Public Sub CleanupRunsItsToolsInOrder()
        RunsToTheEnd(Care.CleanupButton, Forms().SystemCareCleanupStatus, {Program & "SystemCare/InstantSweep.exe", "cleanmgr.exe /sagerun:1", Program & "SystemCare/CleanUp.exe -autorun"})
    End Sub

    <Fact>
    Public Sub CleanupAndDefragmentEndsWithJkDefrag()
        RunsToTheEnd(Care.CleanupDefragButton, Forms().SystemCareCleanupDefragStatus, {Program & "SystemCare/InstantSweep.exe", "cleanmgr.exe /sagerun:1", Program & "SystemCare/CleanUp.exe -autorun", Program & "SystemCare/JkDefrag.exe -q"})
    End Sub

    <Fact>
    Public Sub StatusBarOpensTheStatusWindowsAndCancelClosesThem()
        Using main As New MainForm
            main.Show()
            main.RunPCMaintenanceButton.PerformButtonClick()
            Cancels(Forms().SystemCareCleanupStatus, 1)
            main.RunCleanup.PerformClick()
            Cancels(Forms().SystemCareCleanupStatus, 2)
            main.RunCleanupDefrag.PerformClick()
            Cancels(Forms().SystemCareCleanupDefragStatus, 3)
        End Using
    End Sub

    ''' <summary>
    ''' Cancel closes the window at once; the tool that runs is let finish, the chain starts no
    ''' other, and only then do the job buttons come back.
    ''' </summary>
    <Fact>
    Public Sub CancelStopsTheChainAfterTheRunningTool()
        For Each job In New Dictionary(Of Button, Form) From {{Care.CleanupButton, Forms().SystemCareCleanupStatus}, {Care.CleanupDefragButton, Forms().SystemCareCleanupDefragStatus}}
            InStubs()
            job.Key.PerformClick()
            Cancels(job.Value, 1)
            Assert.True(PumpUntil(Function() Care.CleanupButton.Enabled))
            Assert.Equal({Program & "SystemCare/InstantSweep.exe"}, Started(1))
        Next
    End Sub

    ''' <summary>
    ''' Cancel closes the window; the tool that runs then, InstantSweep, is awaited so that it logs
    ''' nothing in a later test.
    ''' </summary>
    Private Sub Cancels(ByVal status As Form, ByVal starts As Integer)
        Assert.True(status.Visible)
        DirectCast(status.Controls.Find("CloseButton", True)(0), Button).PerformClick()
        Assert.True(status.IsDisposed)
        Assert.Equal(starts, Started(starts).Length)
    End Sub

    <Fact>
    Public Sub RegistryDefragmentRunsOnlyAfterOk()
        Answers(Function(box) box.CancelButton)
        Care.RegistryDefragButton.PerformClick()
        Assert.False(IO.File.Exists("started.log"))
        Answers(Function(box) box.AcceptButton)
        Care.RegistryDefragButton.PerformClick()
        Assert.Equal({Program & "SystemCare/NTREGOPT/NTREGOPT.exe silent -noprogressbar -reboot"}, Started(1))
    End Sub

    ''' <summary>
    ''' Answers the next message box with the button that answer picks, as a user would.
    ''' </summary>
    Private Sub Answers(ByVal answer As Func(Of Form, IButtonControl))
        Dim timer As New Timer With {.Interval = 100, .Enabled = True}
        AddHandler timer.Tick, Sub()
                                   Dim box As Form = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(form) form.Modal)
                                   If box IsNot Nothing Then
                                       timer.Dispose()
                                       answer(box).PerformClick()
                                   End If
                               End Sub
    End Sub

    <Fact>
    Public Sub WindowsCareAndDelEmptyStartTheirTools()
        Care.WindowsCareButton.PerformClick()
        Dim tools() As String = Started(2)
        Array.Sort(tools)
        Assert.Equal({Program & "SystemCare/WindowsCare.exe", Program & "SystemCare/WindowsCareAutoRun.exe"}, tools)
        Care.DelEmptyButton.PerformClick()
        Assert.Equal(Program & "SystemCare/DelEmpty.exe", Started(3)(2))
        Assert.All(JobButtons(), Sub(button) Assert.True(button.Enabled))
    End Sub
End Class
