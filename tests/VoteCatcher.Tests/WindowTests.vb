Imports Xunit

''' <summary>
''' The window shows the run, and job 3: the Enable Debug box saves the debug setting.
''' </summary>
Public Class WindowTests
    <Fact>
    Public Sub WindowShowsTheRunAndItsDebugBoxSavesTheSetting()
        Using Votes As New Tracker("hopzone	hop-key		3
")
            Dim Ini As String = "[VoteSystem]
Enabled=1
Debug=False
SectionList=HopZone
TrackerUrl=" & Votes.Url & "

[HopZone]
Enabled=1
ApiKey=hop-key
CurrentPoints=1
"
            Dim Run As RunResult = RunProgram(Ini,
                Sub()
                    Assert.NotNull(VisibleWindow("Vote Catcher"))
                    ' The settings are loaded once the tracker is asked.
                    Assert.True(WaitUntil(Function() Votes.Asked().Count > 0))
                    Tool("xdotool", "mousemove --window " & VisibleWindow("Enable Debug") & " 8 9 click 1")
                End Sub)

            Assert.True(Run.Ended)
            Assert.Equal(Ini.Replace("Debug=False", "Debug=True").Replace("CurrentPoints=1", "CurrentPoints=3"), Run.Ini)
        End Using
    End Sub
End Class
