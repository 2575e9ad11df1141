Imports Xunit

''' <summary>
''' Job 1: the program starts, reads Vote.ini and shows its settings, or says why it can't go on.
''' </summary>
Public Class StartTests
    <Fact>
    Public Sub ShowsTheSettingsOfTheListedSections()
        Dim Ini As String = "[VoteSystem]
Enabled=1
Debug=False
SectionList=HopZone,iTopZ
ServerType=Test Realm

[HopZone]
Enabled=0
CurrentPoints=12345
RequiredPoints=25
CheckInterval=600

[iTopZ]
Enabled=0
CurrentPoints=  42 
RequiredPoints=7
CheckInterval=90

[L2JTop]
Enabled=1
CurrentPoints=999
RequiredPoints=11
CheckInterval=13
"
        Dim Run As RunResult = RunProgram(Ini)

        Assert.True(Run.Ended)
        Assert.Contains("Server Type: Test Realm", Run.Names)
        Assert.Contains(FormatNumber(12345, 0), Run.Names)
        Assert.Contains("25 Votes", Run.Names)
        Assert.Contains("600 seconds", Run.Names)
        Assert.Contains("42", Run.Names)
        Assert.Contains("7 Votes", Run.Names)
        Assert.Contains("90 seconds", Run.Names)
        ' L2JTop is not in SectionList: none of its figures is shown.
        Assert.DoesNotContain("999", Run.Names)
        Assert.DoesNotContain("11 Votes", Run.Names)
        ' Only the Load Configs box is ticked.
        Assert.Contains("4.8%", Run.Names)
        Assert.Equal(Ini, Run.Ini)
    End Sub

    <Fact>
    Public Sub WithoutVoteIniItSaysSoAndEnds()
        Dim Run As RunResult = RunProgram(Nothing, AddressOf AnswerMessage)

        Assert.True(Run.Ended)
        Assert.Null(Run.Ini)
    End Sub

    <Fact>
    Public Sub DisabledVoteSystemSaysSoAndLeavesVoteIniAlone()
        ' Enabled takes a number or True/False text, as the sites' Enabled keys do.
        For Each Enabled As String In {"0", "False"}
            Dim Ini As String = "[VoteSystem]
Enabled=" & Enabled & "
Debug=False
SectionList=HopZone

[HopZone]
Enabled=1
ApiKey=hop-key
CurrentPoints=5
"
            Dim Run As RunResult = RunProgram(Ini, AddressOf AnswerMessage)

            Assert.True(Run.Ended)
            Assert.Equal(Ini, Run.Ini)
        Next
    End Sub

    ''' <summary>
    ''' The message box is titled with the program's name; Return answers its OK button.
    ''' </summary>
    Private Sub AnswerMessage()
        Assert.NotNull(VisibleWindow("VoteCatcher"))
        Tool("xdotool", "key Return")
    End Sub
End Class
