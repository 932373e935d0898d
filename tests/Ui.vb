Imports System.IO
Imports System.Reflection

''' <summary>
''' Drives the program as a user would, with the stand-ins of stubs/ in place of the outside
''' programs.
''' </summary>
Module Ui
    Private ReadOnly StubsFolder As String = Path.GetFullPath(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", "..", "..", "..", "stubs"))

    ''' <summary>
    ''' The program's own folder, where the build copies the stand-ins of the tools it starts from
    ''' there.
    ''' </summary>
    Public ReadOnly Program As String = Global.SnapSuite_2009.My.Application.Info.DirectoryPath & "/"

    ''' <summary>
    ''' Makes stubs/ the current folder and puts it first on PATH, as the README's start does, so
    ''' that every program the suite starts is a stand-in; then empties started.log.
    ''' </summary>
    Sub InStubs()
        Environment.CurrentDirectory = StubsFolder
        Environment.SetEnvironmentVariable("PATH", StubsFolder & Path.PathSeparator & Environment.GetEnvironmentVariable("PATH"))
        File.Delete("started.log")
    End Sub

    ''' <summary>
    ''' Waits for the stand-ins to log count starts and gives them as "path arguments", the path
    ''' relative to stubs/.
    ''' </summary>
    Function Started(ByVal count As Integer) As String()
        Dim lines() As String = {}
        PumpUntil(Function()
                      If File.Exists("started.log") Then lines = File.ReadAllLines("started.log")
                      Return lines.Length >= count
                  End Function)
        Return lines.Select(Function(line) line.Replace(StubsFolder & "/", "").TrimEnd()).ToArray()
    End Function

    ''' <summary>
    ''' Handles the window messages until done gives True, for ten seconds at most.
    ''' </summary>
    Function PumpUntil(ByVal done As Func(Of Boolean)) As Boolean
        Dim limit As Date = Date.Now.AddSeconds(10)
        Do Until done() OrElse Date.Now > limit
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
        Return done()
    End Function

    ''' <summary>
    ''' Raises a control's event through its protected On... method, as the mouse or a drop would.
    ''' </summary>
    Sub Raise(ByVal target As Object, ByVal method As String, ByVal e As EventArgs)
        target.GetType().GetMethod(method, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(target, New Object() {e})
    End Sub

    ''' <summary>
    ''' The program's default form instances, the ones its handlers show.
    ''' </summary>
    Function Forms() As Global.SnapSuite_2009.My.MyProject.MyForms
        Return Global.SnapSuite_2009.My.MyProject.Forms
    End Function
End Module
