''' <summary>
''' Exercises the main window, each test on a new MainForm shown after InStubs points the current
''' folder and PATH at stubs/. The clock test blanks the time label and pumps messages until a tick
''' refills it with a time within two seconds of now. Hover checks raise OnMouseEnter and
''' OnMouseLeave on each program button and expect the caption to change and then return to its
''' trimmed text. Calendar, About and Notes are taken from the default form instances the handlers
''' show, and each is closed before the next opener runs. Closing only hides to the tray until Exit
''' disposes the window.
''' </summary>
Public Class MainFormTests
    Implements IDisposable

    Private ReadOnly Main As New MainForm

    Public Sub New()
        InStubs()
        Main.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Main.Dispose()
    End Sub

    <Fact>
    Public Sub ClockShowsTheTimeAtLoadAndEachTick()
        Assert.InRange(Date.Parse(Main.CurrentTime.Text), Date.Now.AddSeconds(-2), Date.Now)
        Main.CurrentTime.Text = ""
        Assert.True(PumpUntil(Function() Main.CurrentTime.Text <> ""))
        Assert.InRange(Date.Parse(Main.CurrentTime.Text), Date.Now.AddSeconds(-2), Date.Now)
    End Sub

    <Fact>
    Public Sub ProgramButtonsShowTheirHoverTextAndComeBack()
        For Each button As Button In New Button() {Main.CrayonsMarkersButton, Main.MediaBurnButton, Main.NotesButton, Main.PlayMeButton, Main.SmartBrowseButton, Main.StarterButton}
            Dim caption As String = button.Text.Trim()
            Raise(button, "OnMouseEnter", EventArgs.Empty)
            Assert.NotEqual(caption, button.Text)
            Raise(button, "OnMouseLeave", EventArgs.Empty)
            Assert.Equal(caption, button.Text)
        Next
    End Sub

    <Fact>
    Public Sub CalendarOpensFromTheClockWithItsNotesSelected()
        For Each open As Action In New Action() {AddressOf Main.CurrentTime.PerformButtonClick, AddressOf Main.ShowCalendar.PerformClick}
            open()
            Dim calendar As Calendar = Forms().Calendar
            Assert.True(calendar.Visible)
            Assert.True(calendar.ClockCalNotesBox.Focused)
            Assert.Equal(calendar.ClockCalNotesBox.Text, calendar.ClockCalNotesBox.SelectedText)
            calendar.Close()
        Next
    End Sub

    <Fact>
    Public Sub AboutOpensFromTheSideButtonAndTheTray()
        For Each open As Action In New Action() {AddressOf Main.AboutSnapSuite.PerformClick, AddressOf Main.TrayMenuAbout.PerformClick}
            open()
            Dim about As About = Forms().About
            Assert.True(about.Visible)
            Assert.Contains("Crayons n Markers", about.Label1.Text)
            Assert.Contains("Vistaico", about.Label2.Text)
            about.Close()
        Next
    End Sub

    <Fact>
    Public Sub ClosingHidesToTheTrayUntilExit()
        Main.Close()
        Assert.False(Main.Visible)
        Assert.True(Main.TrayMenuOpen.Enabled)
        Main.TrayMenuOpen.PerformClick()
        Assert.True(Main.Visible)
        Assert.False(Main.TrayMenuOpen.Enabled)
        Main.Close()
        Raise(Main.TrayIcon, "OnDoubleClick", EventArgs.Empty)
        Assert.True(Main.Visible)
        Main.TrayMenuExit.PerformClick()
        Assert.True(Main.IsDisposed)
        Assert.False(Main.TrayIcon.Visible)
    End Sub

    <Fact>
    Public Sub NotesOpensWithItsTextBoxFocused()
        Main.NotesButton.PerformClick()
        Dim notes As Notes = Forms().Notes
        Assert.True(notes.Visible)
        Assert.True(notes.NotesBox.Focused)
        notes.NotesBox.AppendText("Buy milk")
        Application.DoEvents()
        Assert.Equal("Buy milk", notes.NotesBox.Text)
        notes.Close()
    End Sub

    <Fact>
    Public Sub EveryWindowOpens()
        Assert.False(Main.StarterButton.Enabled)
        For Each window As Form In New Form() {New About, New Calendar, New CrayonsMarkers, New Notes, New PlayMe, New Starter, New SystemCare}
            window.Show()
            Assert.True(window.Visible)
            window.Dispose()
        Next
    End Sub
End Class
