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
        RunsToTheEnd(Care.CleanupButton, Forms().SystemCareCleanupStatus, {"SystemCare/InstantSweep.exe", "cleanmgr.exe /sagerun:1", "SystemCare/CleanUp.exe -autorun"})
    End Sub

    <Fact>
    Public Sub CleanupAndDefragmentEndsWithJkDefrag()
        RunsToTheEnd(Care.CleanupDefragButton, Forms().SystemCareCleanupDefragStatus, {"SystemCare/InstantSweep.exe", "cleanmgr.exe /sagerun:1", "SystemCare/CleanUp.exe -autorun", "SystemCare/JkDefrag.exe -q"})
    End Sub

    <Fact>
    Public Sub StatusBarOpensTheStatusWindowsAndCancelClosesThem()
        Using main As New MainForm
            main.Show()
            main.RunPCMaintenanceButton.PerformButtonClick()
            Cancels(Forms().SystemCareCleanupStatus, 3)
            main.RunCleanup.PerformClick()
            Cancels(Forms().SystemCareCleanupStatus, 6)
            main.RunCleanupDefrag.PerformClick()
            Cancels(Forms().SystemCareCleanupDefragStatus, 10)
        End Using
    End Sub

    ''' <summary>
    ''' Cancel closes the window; the tools it started still run to the end of its chain, which is
    ''' awaited so that they start nothing in a later test.
    ''' </summary>
    Private Sub Cancels(ByVal status As Form, ByVal starts As Integer)
        Assert.True(status.Visible)
        DirectCast(status.Controls.Find("CloseButton", True)(0), Button).PerformClick()
        Assert.True(status.IsDisposed)
        Assert.Equal(starts, Started(starts).Length)
    End Sub

    <Fact>
    Public Sub WindowsCareAndDelEmptyStartTheirTools()
        Care.WindowsCareButton.PerformClick()
        Dim tools() As String = Started(2)
        Array.Sort(tools)
        Assert.Equal({"SystemCare/WindowsCare.exe", "SystemCare/WindowsCareAutoRun.exe"}, tools)
        Care.DelEmptyButton.PerformClick()
        Assert.Equal("SystemCare/DelEmpty.exe", Started(3)(2))
        Assert.All(JobButtons(), Sub(button) Assert.True(button.Enabled))
    End Sub
End Class
