Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Reflection
Imports System.Text.RegularExpressions
Imports System.Threading
Imports Xunit

' The runs share one display, and xdotool's keys go to whichever window has the focus.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' What a run of the program left: Vote.ini (Nothing when there is none), whether it ended by
''' itself, and the names of its windows (Mono names each control's window after its text) as
''' last seen while it ran.
''' </summary>
Public Class RunResult
    Public Ini As String
    Public Ended As Boolean
    Public Names As New List(Of String)
End Class

''' <summary>
''' Runs the built program as its users do: mono VoteCatcher.exe with MONO_IOMAP=all, in a folder
''' of its own holding the build output and the test's Vote.ini, on the display the tests run on.
''' </summary>
Public Module Harness
    Public Function Setting(ByVal Name As String) As String
        Return GetType(Harness).Assembly.GetCustomAttributes(Of AssemblyMetadataAttribute)().First(Function(A) A.Key = Name).Value
    End Function

    ''' <summary>
    ''' Starts the program with Ini as its Vote.ini (none when Nothing), calls During while it runs,
    ''' and waits for it to end.
    ''' </summary>
    Public Function RunProgram(ByVal Ini As String, Optional ByVal During As Action = Nothing) As RunResult
        Dim Folder As String = Path.Combine(Path.GetTempPath(), "votecatcher-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(Folder)
        For Each Source As String In Directory.GetFiles(Setting("AppDir"))
            If Path.GetFileName(Source) <> "Vote.ini" Then File.Copy(Source, Path.Combine(Folder, Path.GetFileName(Source)))
        Next
        Dim IniPath As String = Path.Combine(Folder, "Vote.ini")
        If Ini IsNot Nothing Then File.WriteAllText(IniPath, Ini)
        Dim Info As New ProcessStartInfo("mono", "VoteCatcher.exe") With {.WorkingDirectory = Folder, .UseShellExecute = False}
        Info.EnvironmentVariables("MONO_IOMAP") = "all"
        Dim Result As New RunResult
        Using App As Process = Process.Start(Info)
            Dim Watcher As New Thread(Sub() WatchWindows(App, Result))
            Watcher.Start()
            Try
                If During IsNot Nothing Then During()
            Catch
                If Not App.HasExited Then App.Kill()
                Throw
            End Try
            Result.Ended = App.WaitForExit(120000)
            If Not Result.Ended Then App.Kill()
            Watcher.Join()
        End Using
        If File.Exists(IniPath) Then Result.Ini = File.ReadAllText(IniPath)
        Return Result
    End Function

    Private Sub WatchWindows(ByVal App As Process, ByVal Result As RunResult)
        Do Until App.HasExited
            Dim Tree As String = Tool("xwininfo", "-root -tree")
            If Tree IsNot Nothing AndAlso Tree.Contains("""Vote Catcher""") Then
                Result.Names = Regex.Matches(Tree, "0x[0-9a-f]+ ""(.*)"":").Cast(Of Match)().Select(Function(M) M.Groups(1).Value).ToList()
            End If
            Thread.Sleep(300)
        Loop
    End Sub

    ''' <summary>
    ''' Runs a command and returns what it printed, or Nothing when it failed.
    ''' </summary>
    Public Function Tool(ByVal Name As String, ByVal Arguments As String) As String
        Dim Info As New ProcessStartInfo(Name, Arguments) With {.UseShellExecute = False, .RedirectStandardOutput = True, .RedirectStandardError = True}
        Using Command As Process = Process.Start(Info)
            Dim Output As String = Command.StandardOutput.ReadToEnd()
            Command.WaitForExit()
            Return If(Command.ExitCode = 0, Output, Nothing)
        End Using
    End Function

    ''' <summary>
    ''' Waits up to 30 seconds for Condition to hold, and says whether it did.
    ''' </summary>
    Public Function WaitUntil(ByVal Condition As Func(Of Boolean)) As Boolean
        Dim Clock As Stopwatch = Stopwatch.StartNew()
        Do Until Condition()
            If Clock.ElapsedMilliseconds > 30000 Then Return False
            Thread.Sleep(200)
        Loop
        Return True
    End Function

    ''' <summary>
    ''' The id of the visible window with this exact name, once there is one; Nothing after 30 seconds.
    ''' </summary>
    Public Function VisibleWindow(ByVal Name As String) As String
        Dim Found As String = Nothing
        WaitUntil(Function()
                      Found = Tool("xdotool", "search --onlyvisible --name ""^" & Name & "$""")?.Split({vbLf}, StringSplitOptions.RemoveEmptyEntries).FirstOrDefault()
                      Return Found IsNot Nothing
                  End Function)
        Return Found
    End Function

    ''' <summary>
    ''' A port on 127.0.0.1 that nothing listens on.
    ''' </summary>
    Public Function FreePort() As Integer
        Dim Probe As New TcpListener(IPAddress.Loopback, 0)
        Probe.Start()
        FreePort = CType(Probe.LocalEndpoint, IPEndPoint).Port
        Probe.Stop()
    End Function
End Module

''' <summary>
''' The vote tracker stand-in from stubs/, serving the counts of a data file written from Votes
''' (lines of site, key, server id and count, separated by tabs). Asked holds each request it got.
''' </summary>
Public Class Tracker
    Implements IDisposable

    Public ReadOnly Url As String
    Private ReadOnly Requests As New List(Of String)
    Private ReadOnly Server As Process

    Public Sub New(ByVal Votes As String)
        Dim DataFile As String = Path.GetTempFileName()
        File.WriteAllText(DataFile, Votes)
        Dim Port As Integer = FreePort()
        Url = "http://127.0.0.1:" & Port & "/"
        Server = Process.Start(New ProcessStartInfo("mono", """" & Setting("TrackerExe") & """ " & Port & " """ & DataFile & """") With {.UseShellExecute = False, .RedirectStandardOutput = True})
        Dim Ready As New ManualResetEventSlim()
        AddHandler Server.OutputDataReceived,
            Sub(Sender, E)
                If E.Data Is Nothing Then Return
                If E.Data.StartsWith("Vote tracker") Then Ready.Set() Else SyncLock Requests : Requests.Add(E.Data) : End SyncLock
            End Sub
        Server.BeginOutputReadLine()
        Assert.True(Ready.Wait(30000), "the tracker stand-in did not start")
    End Sub

    ''' <summary>
    ''' Each distinct request, as site, key and server id separated by tabs.
    ''' </summary>
    Public Function Asked() As List(Of String)
        SyncLock Requests
            Return Requests.Distinct().OrderBy(Function(R) R).ToList()
        End SyncLock
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        Server.Kill()
        Server.Dispose()
    End Sub
End Class
