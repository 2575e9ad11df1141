' Reads the vote system's settings from the INI file into the form's fields and labels, and stops
' the whole program when the file is missing or the system is switched off. A FetchIni reader
' built on File is kept in INI and queried one section at a time, each call giving a fallback
' value as its third argument. Keys in the VoteSystem section set debug mode, the server type, the
' tracker address, and which site sections are read. Each listed site then stores its enabled
' flag, current and required points, key or server address, and check interval, and shows them in
' its labels. The load checkbox is ticked and locked only at the very end, after every earlier
' step has passed.
Imports System.IO
Imports System.Threading.Thread
Imports System.Data.SqlClient
Imports System.Text
Imports Microsoft.Win32

Partial Public Class VoteCatcher
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Sets INI and the fields of each section named in SectionList. A field whose section is not
    ''' listed keeps whatever value it held before this call.
    ''' </summary>
    Private Sub LoadConfig()
        ' Load config
        If Not My.Computer.FileSystem.FileExists(File) Then
            ' End stops the whole program at once, so nothing after this line runs while File is
            ' missing and INI is still unset.
            MsgBox("Vote.ini not found.")
            End
        End If


        ' INI is opened on the same path that was just checked. Every read below goes through this
        ' one reader.
        INI = New FetchIni(File)
        Dim ENABLED As Object
        ' The default here is a number while the other keys default to text. That difference is
        ' why ENABLED stays an Object for the test below.
        ENABLED = INI.GetString("VoteSystem", "Enabled", 0)
        ' Debug, SectionList, ServerType and TrackerUrl are read before the Enabled test below.
        ' The server type label is therefore filled even when the program then stops as disabled.
        DEBUG = INI.GetString("VoteSystem", "Debug", "False")
        ' With the default iTopZ, a file that has no SectionList key loads only the iTopZ block
        ' below.
        SectionList = INI.GetString("VoteSystem", "SectionList", "iTopZ")
        ServerType = INI.GetString("VoteSystem", "ServerType", "VANGANTH")
        TrackerUrl = INI.GetString("VoteSystem", "TrackerUrl", "https://votes.tracker.example/")
        ' The label shows the value exactly as read, so an unexpected server type is visible on
        ' screen.
        server_type.Text = "Server Type: " & ServerType
        ' Only a value equal to True ticks the debug box. False, a missing key, or other text such
        ' as yes all leave it unticked.
        If DEBUG = ("True") Then
            EnableDebugMode.Checked = True
        Else
            EnableDebugMode.Checked = False
        End If


        ' ENABLED becomes a Boolean as the sites' Enabled flags do. "0" or "False" stops the program,
        ' as does a missing key, since the default is 0. Any other number or "True" continues. Other
        ' text makes the conversion throw instead of stopping cleanly.
        If Not CBool(ENABLED) Then
            ' Stopping here means no site section has been read yet and the load checkbox stays
            ' unticked.
            MsgBox("Vote system is disabled.")
            End

        End If

        If ServerType = "VANGANTH" Then

        End If

        ' SectionList is matched by substring, so separators and order make no difference. With
        ' "iTopZ;HopZone", both this block and the iTopZ block run, always in the order written
        ' here. String.Contains is case-sensitive, so "hopzone" would not load this section.
        If SectionList.Contains("HopZone") Then
            ' The Enabled flag is only stored here. A listed section loads and fills its labels
            ' even when its flag is 0.
            HopzoneEnabled = INI.GetString("HopZone", "Enabled", "0")
            HopzoneCurrentVotes = INI.GetString("HopZone", "CurrentPoints", "0")
            HopzoneApiKey = INI.GetString("HopZone", "ApiKey", "0")
            HopzoneRequiredPoints = INI.GetString("HopZone", "RequiredPoints", "0")
            HopzoneCheckInterval = INI.GetString("HopZone", "CheckInterval", "0")
            ' Counts longer than three characters get digit grouping and no decimals, so 12345
            ' shows as 12,345 where the culture groups with commas, while 999 is shown as read.
            ' FormatNumber throws on text that is not a number, so a bad CurrentPoints ends the
            ' load here and leaves the checkbox unticked.
            If HopzoneCurrentVotes.Length > 3 Then
                HopzoneVotes.Text = FormatNumber(HopzoneCurrentVotes, 0)
            Else
                HopzoneVotes.Text = HopzoneCurrentVotes
            End If
            ' The text read from the file is joined as it stands. RequiredPoints 50 shows as "50
            ' Votes" and CheckInterval 60 as "60 seconds", and neither value is checked to be a
            ' number.
            HopzoneRequiredVotes.Text = HopzoneRequiredPoints + " Votes"
            HopzoneInterval.Text = HopzoneCheckInterval + " seconds"
            ' Each loaded section writes one log line, so the log shows which names SectionList
            ' matched.
            Log("Hopzone configs load complete.", False)
        End If

        ' iTopZ is the section loaded when SectionList is absent. Its ApiKey and ServerId both
        ' fall back to DEMO.
        If SectionList.Contains("iTopZ") Then
            ItopzEnabled = INI.GetString("iTopZ", "Enabled", "0")
            ItopzCurrentVotes = INI.GetString("iTopZ", "CurrentPoints", "0")
            ItopzApiKey = INI.GetString("iTopZ", "ApiKey", "DEMO")
            ItopzServerId = INI.GetString("iTopZ", "ServerId", "DEMO")
            ItopzRequiredPoints = INI.GetString("iTopZ", "RequiredPoints", "0")
            ItopzCheckInterval = INI.GetString("iTopZ", "CheckInterval", "0")
            ' Same display rule as the HopZone count: four or more characters are grouped, shorter
            ' text is shown unchanged.
            If ItopzCurrentVotes.Length > 3 Then
                ItopzVotes.Text = FormatNumber(ItopzCurrentVotes, 0)
            Else
                ItopzVotes.Text = ItopzCurrentVotes
            End If
            ItopzRequiredVotes.Text = ItopzRequiredPoints + " Votes"
            ItopzInterval.Text = ItopzCheckInterval + " seconds"
            Log("iTopZ configs load complete.", False)
        End If


        If SectionList.Contains("L2JBrasil") Then
            L2JBrasilEnabled = INI.GetString("L2JBrasil", "Enabled", "0")
            L2JBrasilCurrentVotes = INI.GetString("L2JBrasil", "CurrentPoints", "0")
            ' The L2JBrasil credential field is filled from the UserName key, not from an ApiKey
            ' key, with l2br as the fallback.
            L2JBrasilApiKey = INI.GetString("L2JBrasil", "UserName", "l2br")
            L2JBrasilRequiredPoints = INI.GetString("L2JBrasil", "RequiredPoints", "0")
            L2JBrasilCheckInterval = INI.GetString("L2JBrasil", "CheckInterval", "0")
            If L2JBrasilCurrentVotes.Length > 3 Then
                L2JBrasilVotes.Text = FormatNumber(L2JBrasilCurrentVotes, 0)
            Else
                L2JBrasilVotes.Text = L2JBrasilCurrentVotes
            End If
            L2JBrasilRequiredVotes.Text = L2JBrasilRequiredPoints + " Votes"
            L2JBrasilInterval.Text = L2JBrasilCheckInterval + " seconds"
            Log("L2JBrasil configs load complete.", False)
        End If

        If SectionList.Contains("L2Network") Then
            L2NetworkEnabled = INI.GetString("L2Network", "Enabled", "0")
            L2NetworkCurrentVotes = INI.GetString("L2Network", "CurrentPoints", "0")
            ' L2Network is identified by a full page address under ServerUrl instead of a key. The
            ' fallback is an example address.
            L2NetworkServerUrl = INI.GetString("L2Network", "ServerUrl", "https://l2network.eu/details/1234/EXAMPLE-SERVER/")
            L2NetworkRequiredPoints = INI.GetString("L2Network", "RequiredPoints", "0")
            L2NetworkCheckInterval = INI.GetString("L2Network", "CheckInterval", "0")
            If L2NetworkCurrentVotes.Length > 3 Then
                L2NetworkVotes.Text = FormatNumber(L2NetworkCurrentVotes, 0)
            Else
                L2NetworkVotes.Text = L2NetworkCurrentVotes
            End If
            L2NetworkRequiredVotes.Text = L2NetworkRequiredPoints + " Votes"
            L2NetworkInterval.Text = L2NetworkCheckInterval + " seconds"
            Log("L2Network configs load complete.", False)
        End If


        If SectionList.Contains("L2TopGameServer") Then
            L2TopGameServerEnabled = INI.GetString("L2TopGameServer", "Enabled", "0")
            L2TopGameServerCurrentVotes = INI.GetString("L2TopGameServer", "CurrentPoints", "0")
            L2TopGameServerApiKey = INI.GetString("L2TopGameServer", "ApiKey", "abcd")
            L2TopGameServerRequiredPoints = INI.GetString("L2TopGameServer", "RequiredPoints", "0")
            L2TopGameServerCheckInterval = INI.GetString("L2TopGameServer", "CheckInterval", "0")
            ' A value such as 1000 has four characters and so is grouped, showing as 1,000 under
            ' comma grouping.
            If L2TopGameServerCurrentVotes.Length > 3 Then
                L2TopGameServerVotes.Text = FormatNumber(L2TopGameServerCurrentVotes, 0)
            Else
                L2TopGameServerVotes.Text = L2TopGameServerCurrentVotes
            End If
            L2TopGameServerRequiredVotes.Text = L2TopGameServerRequiredPoints + " Votes"
            L2TopGameServerInterval.Text = L2TopGameServerCheckInterval + " seconds"
            Log("L2TopGameServer configs load complete.", False)
        End If

        If SectionList.Contains("L2JTop") Then
            L2JTopEnabled = INI.GetString("L2JTop", "Enabled", "0")
            L2JTopCurrentVotes = INI.GetString("L2JTop", "CurrentPoints", "0")
            L2JTopApiKey = INI.GetString("L2JTop", "ApiKey", "abcd")
            L2JTopRequiredPoints = INI.GetString("L2JTop", "RequiredPoints", "0")
            L2JTopCheckInterval = INI.GetString("L2JTop", "CheckInterval", "0")
            If L2JTopCurrentVotes.Length > 3 Then
                L2JTopVotes.Text = FormatNumber(L2JTopCurrentVotes, 0)
            Else
                L2JTopVotes.Text = L2JTopCurrentVotes
            End If
            L2JTopRequiredVotes.Text = L2JTopRequiredPoints + " Votes"
            L2JTopInterval.Text = L2JTopCheckInterval + " seconds"
            Log("L2JTop configs load complete.", False)
        End If


        If SectionList.Contains("L2Votes") Then
            L2VotesEnabled = INI.GetString("L2Votes", "Enabled", "0")
            L2VotesCurrentVotes = INI.GetString("L2Votes", "CurrentPoints", "0")
            L2VotesApiKey = INI.GetString("L2Votes", "ApiKey", "abcd")
            L2VotesRequiredPoints = INI.GetString("L2Votes", "RequiredPoints", "0")
            L2VotesCheckInterval = INI.GetString("L2Votes", "CheckInterval", "0")
            If L2VotesCurrentVotes.Length > 3 Then
                L2VotesVotes.Text = FormatNumber(L2VotesCurrentVotes, 0)
            Else
                L2VotesVotes.Text = L2VotesCurrentVotes
            End If
            L2VotesRequiredVotes.Text = L2VotesRequiredPoints + " Votes"
            L2VotesInterval.Text = L2VotesCheckInterval + " seconds"
            Log("L2Votes configs load complete.", False)
        End If

        If SectionList.Contains("GamesTop200") Then
            GamesTop200Enabled = INI.GetString("GamesTop200", "Enabled", "0")
            GamesTop200CurrentVotes = INI.GetString("GamesTop200", "CurrentPoints", "0")
            ' GamesTop200 keeps a ServerUrl rather than an API key, as do PrivateServer and
            ' GamingTop100 below.
            GamesTop200ServerUrl = INI.GetString("GamesTop200", "ServerUrl", "abcd")
            GamesTop200RequiredPoints = INI.GetString("GamesTop200", "RequiredPoints", "0")
            GamesTop200CheckInterval = INI.GetString("GamesTop200", "CheckInterval", "0")
            If GamesTop200CurrentVotes.Length > 3 Then
                GamesTop200Votes.Text = FormatNumber(GamesTop200CurrentVotes, 0)
            Else
                GamesTop200Votes.Text = GamesTop200CurrentVotes
            End If
            GamesTop200RequiredVotes.Text = GamesTop200RequiredPoints + " Votes"
            GamesTop200Interval.Text = GamesTop200CheckInterval + " seconds"
            Log("GamesTop200 configs load complete.", False)
        End If

        If SectionList.Contains("HotServers") Then
            HotserversEnabled = INI.GetString("HotServers", "Enabled", "0")
            HotserversCurrentVotes = INI.GetString("HotServers", "CurrentPoints", "0")
            ' HotServers reads both a server id and an API key. Its labels use the HotServers
            ' spelling while its fields use Hotservers.
            HotserversServerId = INI.GetString("HotServers", "ServerId", "0")
            HotserversApiKey = INI.GetString("HotServers", "ApiKey", "abcd")
            HotserversRequiredPoints = INI.GetString("HotServers", "RequiredPoints", "0")
            HotserversCheckInterval = INI.GetString("HotServers", "CheckInterval", "0")
            If HotserversCurrentVotes.Length > 3 Then
                HotServersVotes.Text = FormatNumber(HotserversCurrentVotes, 0)
            Else
                HotServersVotes.Text = HotserversCurrentVotes
            End If
            HotServersRequiredVotes.Text = HotserversRequiredPoints + " Votes"
            HotServersInterval.Text = HotserversCheckInterval + " seconds"
            Log("HotServers configs load complete.", False)
        End If

        If SectionList.Contains("PrivateServer") Then
            PrivateServerEnabled = INI.GetString("PrivateServer", "Enabled", "0")
            PrivateServerCurrentVotes = INI.GetString("PrivateServer", "CurrentPoints", "0")
            ' As with GamesTop200, the site is located by ServerUrl, with abcd as the fallback
            ' when the key is absent.
            PrivateServerServerUrl = INI.GetString("PrivateServer", "ServerUrl", "abcd")
            PrivateServerRequiredPoints = INI.GetString("PrivateServer", "RequiredPoints", "0")
            PrivateServerCheckInterval = INI.GetString("PrivateServer", "CheckInterval", "0")
            If PrivateServerCurrentVotes.Length > 3 Then
                PrivateServerVotes.Text = FormatNumber(PrivateServerCurrentVotes, 0)
            Else
                PrivateServerVotes.Text = PrivateServerCurrentVotes
            End If
            PrivateServerRequiredVotes.Text = PrivateServerRequiredPoints + " Votes"
            PrivateServerInterval.Text = PrivateServerCheckInterval + " seconds"
            Log("PrivateServer configs load complete.", False)
        End If

        If SectionList.Contains("GamingTop100") Then
            GamingTop100Enabled = INI.GetString("GamingTop100", "Enabled", "0")
            GamingTop100CurrentVotes = INI.GetString("GamingTop100", "CurrentPoints", "0")
            ' The last site block. Any name in SectionList that matches none of the blocks above
            ' is passed over without a message.
            GamingTop100ServerUrl = INI.GetString("GamingTop100", "ServerUrl", "abcd")
            GamingTop100RequiredPoints = INI.GetString("GamingTop100", "RequiredPoints", "0")
            GamingTop100CheckInterval = INI.GetString("GamingTop100", "CheckInterval", "0")
            If GamingTop100CurrentVotes.Length > 3 Then
                GamingTop100Votes.Text = FormatNumber(GamingTop100CurrentVotes, 0)
            Else
                GamingTop100Votes.Text = GamingTop100CurrentVotes
            End If
            GamingTop100RequiredVotes.Text = GamingTop100RequiredPoints + " Votes"
            GamingTop100Interval.Text = GamingTop100CheckInterval + " seconds"
            Log("GamingTop100 configs load complete.", False)
        End If


        ' This point is reached only when the file existed, the system was enabled and no number
        ' conversion threw. A ticked checkbox therefore marks a finished load, and disabling it
        ' stops the user from unticking it.
        LoadConfigsCheckbox.Checked = True
        LoadConfigsCheckbox.Enabled = False
        ' Logged once, after the checkbox changes, so this line appears only when every section
        ' listed in SectionList loaded.
        Log("All configs loaded.", False)

    End Sub
End Class
