Imports System.Net
Imports System.Text
Imports System.Threading
Imports Xunit

''' <summary>
''' Job 2: each enabled site's count comes from the vote tracker and is saved to Vote.ini.
''' </summary>
Public Class TrackerTests
    ''' <summary>
    ''' Of the five sites with counts in the data, only three are asked: L2Votes has Enabled=0 and
    ''' L2JTop is missing from SectionList, so a request for either would show up in Asked and fail
    ''' the check.
    ''' </summary>
    <Fact>
    Public Sub EnabledSitesGetTheTrackersCounts()
        ' Each line is site, key, server id and count split by tabs; the double tab leaves the
        ' server id empty for sites that send none.
        Using Votes As New Tracker("hopzone	hop-key		1520
itopz	itopz-key	77	873
l2network	https://www.example.com/vote?id=7&lang=en		12345
l2votes	votes-key		50
l2jtop	jtop-key		60
")
            Dim Ini As String = "[VoteSystem]
Enabled=1
Debug=False
SectionList=HopZone,iTopZ,L2Network,L2Votes
TrackerUrl=" & Votes.Url & "

[HopZone]
Enabled=1
ApiKey=hop-key
CurrentPoints=1

[iTopZ]
Enabled=True
ApiKey=itopz-key
ServerId=77
CurrentPoints=2

[L2Network]
Enabled=1
ServerUrl=https://www.example.com/vote?id=7&lang=en
CurrentPoints=3

[L2Votes]
Enabled=0
ApiKey=votes-key
CurrentPoints=4

[L2JTop]
Enabled=1
ApiKey=jtop-key
CurrentPoints=5
"
            Dim Run As RunResult = RunProgram(Ini)

            Assert.True(Run.Ended)
            ' Asked gives the distinct requests sorted, each ending in a tab and the server id,
            ' which is empty for HopZone and L2Network.
            Assert.Equal({"hopzone	hop-key	", "itopz	itopz-key	77", "l2network	https://www.example.com/vote?id=7&lang=en	"}, Votes.Asked())
            ' Each pattern carries its line end so it matches only a whole value, while L2Votes
            ' keeps 4 and L2JTop keeps 5.
            Assert.Equal(Ini.Replace("CurrentPoints=1" & vbLf, "CurrentPoints=1520" & vbLf).Replace("CurrentPoints=2" & vbLf, "CurrentPoints=873" & vbLf).Replace("CurrentPoints=3" & vbLf, "CurrentPoints=12345" & vbLf), Run.Ini)
            Assert.Contains(FormatNumber(1520, 0), Run.Names)
            Assert.Contains("873", Run.Names)
            ' Load Configs and the two boxes of each of the three sites.
            Assert.Contains("33.6%", Run.Names)
        End Using
    End Sub

    <Fact>
    Public Sub SavingChangesOnlyTheCountLines()
        Using Votes As New Tracker("hopzone	hop-key		1520
l2jbrasil	brasil-user		42
hotservers	hot-key	9	640
")
            ' CRLF line ends, a comment line, spaces around '=' and in values, an upper-case
            ' section name and the unlisted [Other] section must all come back unchanged.
            Dim Ini As String = ("; settings of the test
[VoteSystem]
Enabled = 1
Debug=False
SectionList=HopZone,L2JBrasil,HotServers
TrackerUrl=" & Votes.Url & "

[HopZone]
Enabled=1
ApiKey = hop-key 
CurrentPoints=10
RequiredPoints=5

[L2JBrasil]
Enabled=1
UserName=brasil-user

[HOTSERVERS]
Enabled=1
ApiKey=hot-key
ServerId=9
CurrentPoints=30

[Other]
Note=kept
").Replace(vbLf, vbCrLf)
            Dim Run As RunResult = RunProgram(Ini)

            Assert.True(Run.Ended)
            ' L2JBrasil has no CurrentPoints line, so the expected file gains one right after its
            ' last key, with a CRLF line end.
            Assert.Equal(Ini.Replace("CurrentPoints=10", "CurrentPoints=1520").Replace("UserName=brasil-user", "UserName=brasil-user" & vbCrLf & "CurrentPoints=42").Replace("CurrentPoints=30", "CurrentPoints=640"), Run.Ini)
        End Using
    End Sub

    <Fact>
    Public Sub TrackerFailuresLeaveTheSavedCount()
        Dim Ini As String = "[VoteSystem]
Enabled=1
Debug=False
SectionList=HopZone,iTopZ
TrackerUrl={0}

[HopZone]
Enabled=1
ApiKey=hop-key
CurrentPoints=10

[iTopZ]
Enabled=1
ApiKey=itopz-key
ServerId=1
CurrentPoints=20
"
        ' The stand-in holds no count for these keys: HTTP 404, and nothing is saved.
        Using Votes As New Tracker("hopzone	other-key		1
")
            ' The {0} in Ini takes the tracker's URL, and the same formatting gives the expected
            ' file.
            Dim Run As RunResult = RunProgram(String.Format(Ini, Votes.Url))
            Assert.True(Run.Ended)
            Assert.Equal(String.Format(Ini, Votes.Url), Run.Ini)
        End Using

        ' A page naming Cloudflare or a reply without ':' leaves the saved count as it was.
        Dim Pages As New Dictionary(Of String, String) From {{"hopzone", "<title>Attention Required! | Cloudflare</title>"}, {"itopz", "no count here"}}
        Dim Server As New HttpListener()
        Dim Url As String = "http://127.0.0.1:" & FreePort() & "/"
        Server.Prefixes.Add(Url)
        Server.Start()
        ' Being a background thread, it can't keep the test process alive.
        Dim Serving As New Thread(
            Sub()
                Try
                    Do
                        Dim Context As HttpListenerContext = Server.GetContext()
                        Dim Body() As Byte = Encoding.UTF8.GetBytes(Pages(Context.Request.QueryString("check")))
                        Context.Response.OutputStream.Write(Body, 0, Body.Length)
                        Context.Response.Close()
                    Loop
                Catch ex As Exception
                    ' Closing the listener ends GetContext.
                End Try
            End Sub) With {.IsBackground = True}
        Serving.Start()
        Try
            Dim Run As RunResult = RunProgram(String.Format(Ini, Url))
            Assert.True(Run.Ended)
            Assert.Equal(String.Format(Ini, Url), Run.Ini)
        Finally
            ' Closing here even when an assertion fails makes GetContext throw, which ends the
            ' serving thread.
            Server.Close()
        End Try
    End Sub
End Class
