''' <summary>
''' The jobs of the main window that start outside programs, run against the stand-ins in stubs/.
''' </summary>
Public Class OutsideProgramTests
    Implements IDisposable

    ''' <summary>
    ''' A new MainForm per test; the constructor runs InStubs before showing it, so started.log
    ''' starts empty and every launch is logged from stubs/.
    ''' </summary>
    Private ReadOnly Main As New MainForm

    Public Sub New()
        InStubs()
        Main.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Main.Dispose()
    End Sub

    <Fact>
    Public Sub MediaBurnAndSmartBrowseStartFromTheProgramFolder()
        Main.MediaBurnButton.PerformClick()
        ' Started(n) pumps messages until the log holds n lines, so each call gives the running
        ' total of launches: 1 here, then 2 below.
        Assert.Equal({Program & "MediaBurn.exe"}, Started(1))
        Main.SmartBrowseButton.PerformClick()
        Assert.Equal({Program & "MediaBurn.exe", Program & "SmartBrowse/SmartBrowse.exe"}, Started(2))
    End Sub

    <Fact>
    Public Sub TurningOffStartsShutdownAndHidesToTheTray()
        Dim choices As New Dictionary(Of Action, String) From {
            {AddressOf Main.TurnOffComputerButton.PerformButtonClick, "shutdown -s -f -t 0"},
            {AddressOf Main.TurnOffComputerShutdown.PerformClick, "shutdown -s -f -t 0"},
            {AddressOf Main.TurnOffComputerReboot.PerformClick, "shutdown -r -f -t 0"},
            {AddressOf Main.TurnOffComputerLogOff.PerformClick, "shutdown -l -f"}}
        ' InStubs runs again for each choice to empty the log, and the window is made visible
        ' first because every choice hides it to the tray.
        For Each choice In choices
            InStubs()
            Main.Visible = True
            choice.Key.Invoke()
            Assert.Equal({choice.Value}, Started(1))
            Assert.False(Main.Visible)
            Assert.True(Main.TrayMenuOpen.Enabled)
        Next
    End Sub

    <Fact>
    Public Sub BugReportAndDonationsOpenTheForum()
        Main.ReportABug.PerformClick()
        Main.Donate.PerformClick()
        Main.TrayMenuDonate.PerformClick()
        ' The three pages are sorted so that the check does not depend on the order in which the
        ' launches reach the log.
        Dim pages() As String = Started(3)
        Array.Sort(pages)
        Assert.Equal({"http://www.forum.example/index.php?action=donate", "http://www.forum.example/index.php?action=donate", "http://www.forum.example/index.php?action=post;topic=1000"}, pages)
    End Sub

    <Fact>
    Public Sub InstantUninstallRunsTheUninstallerAndExits()
        Main.InstantUninstall.PerformClick()
        ' The uninstaller is started with /silent, and the main window must also end up disposed.
        Assert.Equal({Program & "unins000.exe /silent"}, Started(1))
        Assert.True(Main.IsDisposed)
    End Sub
End Class
