' Polls a vote tracker once for each voting site and records that site's current vote count. Every
' Check method follows the same sequence: seed the value with the count held for that site, call
' Fetch with a query naming the site and its key or URL, and parse the vote number out of the
' bytes left in Data. It then shows the number in the site's New...Votes box, writes it to the
' site's INI section and ticks the site's Save checkbox. Fetch must have filled Data by the time
' it returns True, because each method reads Data right after. Any exception, including a
' malformed reply, is caught and logged by the method itself, so no error escapes to the caller.
Imports System.Text

Partial Public Class VoteCatcher
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Reads the Hopzone count with a query that carries only the API key. If the reply has no
    ''' colon, GetValue(1) throws and the Catch logs it before the INI write, which leaves
    ''' HopzoneCheckbox ticked and the save box untouched.
    ''' </summary>
    Private Sub CheckHopzone()
        Try
            Log("Hopzone Checking.")
            ' Starts at the saved count, so a failed fetch writes that count back unchanged and still
            ' ticks the save box.
            Dim Value As String = HopzoneCurrentVotes
            If Fetch(TrackerUrl + "?check=hopzone&api_key=" + HopzoneApiKey) = True Then
                HopzoneCheckbox.Checked = True
                ' Decodes the reply as UTF-8 text and cuts it at every colon. For a reply such as
                ' {"votes":1234} the pieces are {"votes" and 1234}, so index 1 holds the count
                ' with the closing brace attached.
                Dim ReceivedVotes() As String = Split(Encoding.UTF8.GetString(Data.ToArray), ":")
                ' Only the text between the first and second colon is kept, with any closing brace
                ' removed, so the count must come right after the first colon in the reply.
                Value = ReceivedVotes.GetValue(1).Replace("}", "")
                ' Counts of four or more characters are grouped for display; for example 1234
                ' becomes 1,234 under a culture that uses commas. Shorter values are shown as
                ' received, since grouping would not change them.
                If Value.Length > 3 Then
                    ' Sets zero decimal places and passes TriState.False for the leading-digit and
                    ' parentheses options. Digit grouping stays at its default, and that default
                    ' is what inserts the separator. A non-numeric Value makes FormatNumber throw,
                    ' which lands in the Catch.
                    NewHopzoneVotes.Text = FormatNumber(Value, 0, TriState.False, TriState.False)
                    Log("Hopzone Loading votes: " + FormatNumber(Value, 0, TriState.False, TriState.False))
                Else
                    NewHopzoneVotes.Text = Value
                    Log("Hopzone Loading votes: " + Value)
                End If
            Else
                Log("Hopzone encountered an error!", True)
            End If
            ' Writes the raw Value, not the grouped text from the display box, so the stored count
            ' has no separators.
            INI.WriteInteger("HopZone", "CurrentPoints", Value)
            ' Runs whatever Fetch returned, so the save box is ticked both after a successful read
            ' and after a failed fetch.
            SaveHopzoneCheckbox.Checked = True
            Log("Hopzone Finish.")
        Catch ex As Exception
            Log("Hopzone Error: " + ex.ToString, True)
        End Try
    End Sub

    ''' <summary>
    ''' Follows the same sequence as CheckHopzone, but the iTopZ query also needs the server id.
    ''' </summary>
    Private Sub CheckItopz()
        Try
            Log("iTopZ Checking.")
            Dim Value As String = ItopzCurrentVotes
            ' Appends server_id after the key; both values are concatenated as they are, with no
            ' escaping.
            If Fetch(TrackerUrl + "?check=itopz&api_key=" + ItopzApiKey + "&server_id=" + ItopzServerId) = True Then
                itopzCheckbox.Checked = True
                Dim ReceivedVotes() As String = Split(Encoding.UTF8.GetString(Data.ToArray), ":")
                Value = ReceivedVotes.GetValue(1).Replace("}", "")
                If Value.Length > 3 Then
                    ' Here the log line comes before the display update, the reverse of the other
                    ' sites. Either order leaves the same result.
                    Log("iTopZ Loading votes: " + FormatNumber(Value, 0, TriState.False, TriState.False))
                    NewItopzVotes.Text = FormatNumber(Value, 0, TriState.False, TriState.False)
                Else
                    Log("iTopZ Loading votes: " + Value)
                    NewItopzVotes.Text = Value
                End If
            Else
                Log("iTopZ encountered an error!", True)
            End If
            ' Stores the count under the iTopZ section, using the same raw Value whether the fetch
            ' worked or not.
            INI.WriteInteger("iTopZ", "CurrentPoints", Value)
            SaveItopzCheckbox.Checked = True
            Log("iTopZ Finish.")
        Catch ex As Exception
            Log("iTopZ Error: " + ex.ToString, True)
        End Try
    End Sub

    ''' <summary>
    ''' Reads the L2JBrasil count with a key-only query and stores it under the L2JBrasil section.
    ''' </summary>
    Private Sub CheckL2JBrasil()
        Try
            Log("L2JBrasil Checking.")
            Dim Value As String = L2JBrasilCurrentVotes
            If Fetch(TrackerUrl + "?check=l2jbrasil&api_key=" + L2JBrasilApiKey) = True Then
                l2jbrasilCheckbox.Checked = True
                Dim ReceivedVotes() As String = Split(Encoding.UTF8.GetString(Data.ToArray), ":")
                Value = ReceivedVotes.GetValue(1).Replace("}", "")
                If Value.Length > 3 Then
                    NewL2JBrasilVotes.Text = FormatNumber(Value, 0, TriState.False, TriState.False)
                    Log("L2JBrasil Loading votes: " + FormatNumber(Value, 0, TriState.False, TriState.False))
                Else
                    NewL2JBrasilVotes.Text = Value
                    Log("L2JBrasil Loading votes: " + Value)
                End If
            Else
                Log("L2JBrasil encountered an error!", True)
            End If
            INI.WriteInteger("L2JBrasil", "CurrentPoints", Value)
            SaveL2jbrasilCheckbox.Checked = True
            Log("L2JBrasil Finish.")
        Catch ex As Exception
            Log("L2JBrasil Error: " + ex.ToString, True)
        End Try
    End Sub


    ''' <summary>
    ''' L2Network is identified by its server URL rather than a key, and that URL travels in the
    ''' api_key parameter.
    ''' </summary>
    Private Sub CheckL2Network()
        Try
            Log("L2Network Checking.")
            Dim Value As String = L2NetworkCurrentVotes
            Dim UrlEncodedString As String = Uri.EscapeDataString(L2NetworkServerUrl)
            Dim L2NetworkCheckUrl = TrackerUrl + "?check=l2network&api_key=" + UrlEncodedString
            If Fetch(L2NetworkCheckUrl) = True Then
                L2NetworkCheckbox.Checked = True
                Dim ReceivedVotes() As String = Split(Encoding.UTF8.GetString(Data.ToArray), ":")
                Value = ReceivedVotes.GetValue(1).Replace("}", "")
                If Value.Length > 3 Then
                    NewL2NetworkVotes.Text = FormatNumber(Value, 0, TriState.False, TriState.False)
                    Log("L2Network Loading votes: " + FormatNumber(Value, 0, TriState.False, TriState.False))
                Else
                    NewL2NetworkVotes.Text = Value
                    Log("L2Network Loading votes: " + Value)
                End If
            Else
                Log("L2Network encountered an error!", True)
            End If
            ' Uses the same default as the other sites, so a failed fetch stores
            ' L2NetworkCurrentVotes again.
            INI.WriteInteger("L2Network", "CurrentPoints", Value)
            SaveL2NetworkCheckbox.Checked = True
            Log("L2Network Finish.")
        Catch ex As Exception
            Log("L2Network Error: " + ex.ToString, True)
        End Try
    End Sub

    ''' <summary>
    ''' Reads the L2TopGameServer count with a key-only query; parsing and saving match the other
    ''' sites.
    ''' </summary>
    Private Sub CheckL2TopGameServer()
        Try
            Log("L2TopGameServer Checking.")
            Dim Value As String = L2TopGameServerCurrentVotes
            If Fetch(TrackerUrl + "?check=l2topgameserver&api_key=" + L2TopGameServerApiKey) = True Then
                L2TopGameServerCheckbox.Checked = True
                Dim ReceivedVotes() As String = Split(Encoding.UTF8.GetString(Data.ToArray), ":")
                Value = ReceivedVotes.GetValue(1).Replace("}", "")
                If Value.Length > 3 Then
                    NewL2TopGameServerVotes.Text = FormatNumber(Value, 0, TriState.False, TriState.False)
                    Log("L2TopGameServer Loading votes: " + FormatNumber(Value, 0, TriState.False, TriState.False))
                Else
                    NewL2TopGameServerVotes.Text = Value
                    Log("L2TopGameServer Loading votes: " + Value)
                End If
            Else
                Log("L2TopGameServer encountered an error!", True)
            End If
            INI.WriteInteger("L2TopGameServer", "CurrentPoints", Value)
            SaveL2TopGameServerCheckbox.Checked = True
            Log("L2TopGameServer Finish.")
        Catch ex As Exception
            Log("L2TopGameServer Error: " + ex.ToString, True)
        End Try
    End Sub

    ''' <summary>
    ''' Reads the L2JTop count with a key-only query and stores it under the L2JTop section.
    ''' </summary>
    Private Sub CheckL2JTop()
        Try
            Log("L2JTop Checking.")
            Dim Value As String = L2JTopCurrentVotes
            If Fetch(TrackerUrl + "?check=l2jtop&api_key=" + L2JTopApiKey) = True Then
                L2JTopCheckBox.Checked = True
                Dim ReceivedVotes() As String = Split(Encoding.UTF8.GetString(Data.ToArray), ":")
                Value = ReceivedVotes.GetValue(1).Replace("}", "")
                If Value.Length > 3 Then
                    NewL2JTopVotes.Text = FormatNumber(Value, 0, TriState.False, TriState.False)
                    Log("L2JTop Loading votes: " + FormatNumber(Value, 0, TriState.False, TriState.False))
                Else
                    NewL2JTopVotes.Text = Value
                    Log("L2JTop Loading votes: " + Value)
                End If
            Else
                Log("L2JTop encountered an error!", True)
            End If
            INI.WriteInteger("L2JTop", "CurrentPoints", Value)
            SaveL2JTopCheckBox.Checked = True
            Log("L2JTop Finish.")
        Catch ex As Exception
            Log("L2JTop Error: " + ex.ToString, True)
        End Try
    End Sub

    ''' <summary>
    ''' Reads the L2Votes count; the display box is NewL2VotesVotes and the INI section is L2Votes.
    ''' </summary>
    Private Sub CheckL2Votes()
        Try
            Log("L2Votes Checking.")
            Dim Value As String = L2VotesCurrentVotes
            If Fetch(TrackerUrl + "?check=l2votes&api_key=" + L2VotesApiKey) = True Then
                L2VotesCheckBox.Checked = True
                Dim ReceivedVotes() As String = Split(Encoding.UTF8.GetString(Data.ToArray), ":")
                Value = ReceivedVotes.GetValue(1).Replace("}", "")
                If Value.Length > 3 Then
                    NewL2VotesVotes.Text = FormatNumber(Value, 0, TriState.False, TriState.False)
                    Log("L2Votes Loading votes: " + FormatNumber(Value, 0, TriState.False, TriState.False))
                Else
                    NewL2VotesVotes.Text = Value
                    Log("L2Votes Loading votes: " + Value)
                End If
            Else
                Log("L2Votes encountered an error!", True)
            End If
            INI.WriteInteger("L2Votes", "CurrentPoints", Value)
            SaveL2VotesCheckBox.Checked = True
            Log("L2Votes Finish.")
        Catch ex As Exception
            Log("L2Votes Error: " + ex.ToString, True)
        End Try
    End Sub

    ''' <summary>
    ''' Reads the GamesTop200 count, identifying the server by its URL instead of an API key.
    ''' </summary>
    Private Sub CheckGamesTop200()
        Try
            Log("GamesTop200 Checking.")
            Dim Value As String = GamesTop200CurrentVotes
            ' Places the server URL into the api_key parameter as it is, without the
            ' EscapeDataString step used for L2Network.
            If Fetch(TrackerUrl + "?check=gamestop200&api_key=" + GamesTop200ServerUrl) = True Then
                GamesTop200Checkbox.Checked = True
                Dim ReceivedVotes() As String = Split(Encoding.UTF8.GetString(Data.ToArray), ":")
                Value = ReceivedVotes.GetValue(1).Replace("}", "")
                If Value.Length > 3 Then
                    NewGamesTop200Votes.Text = FormatNumber(Value, 0, TriState.False, TriState.False)
                    Log("GamesTop200 Loading votes: " + FormatNumber(Value, 0, TriState.False, TriState.False))
                Else
                    NewGamesTop200Votes.Text = Value
                    Log("GamesTop200 Loading votes: " + Value)
                End If
            Else
                Log("GamesTop200 encountered an error!", True)
            End If
            INI.WriteInteger("GamesTop200", "CurrentPoints", Value)
            SaveGamesTop200Checkbox.Checked = True
            Log("GamesTop200 Finish.")
        Catch ex As Exception
            Log("GamesTop200 Error: " + ex.ToString, True)
        End Try
    End Sub

    ''' <summary>
    ''' Reads the Hotservers count; like iTopZ, the query carries both the API key and a server id.
    ''' </summary>
    Private Sub CheckHotservers()
        Try
            Log("Hotservers Checking.")
            Dim Value As String = HotserversCurrentVotes
            If Fetch(TrackerUrl + "?check=hotservers&api_key=" + HotserversApiKey + "&server_id=" + HotserversServerId) = True Then
                HotServersCheckBox.Checked = True
                Dim ReceivedVotes() As String = Split(Encoding.UTF8.GetString(Data.ToArray), ":")
                Value = ReceivedVotes.GetValue(1).Replace("}", "")
                If Value.Length > 3 Then
                    NewHotServersVotes.Text = FormatNumber(Value, 0, TriState.False, TriState.False)
                    Log("Hotservers Loading votes: " + FormatNumber(Value, 0, TriState.False, TriState.False))
                Else
                    NewHotServersVotes.Text = Value
                    Log("Hotservers Loading votes: " + Value)
                End If
            Else
                Log("Hotservers encountered an error!", True)
            End If
            ' Each site keeps its count under its own section, and every site uses the same key,
            ' CurrentPoints.
            INI.WriteInteger("Hotservers", "CurrentPoints", Value)
            SaveHotServersCheckBox.Checked = True
            Log("Hotservers Finish.")
        Catch ex As Exception
            Log("Hotservers Error: " + ex.ToString, True)
        End Try
    End Sub
    ''' <summary>
    ''' Reads the PrivateServer count, passing the server URL unchanged as the api_key value.
    ''' </summary>
    Private Sub CheckPrivateServer()
        Try
            Log("PrivateServer Checking.")
            Dim Value As String = PrivateServerCurrentVotes
            If Fetch(TrackerUrl + "?check=privateserver&api_key=" + PrivateServerServerUrl) = True Then
                PrivateServerCheckBox.Checked = True
                Dim ReceivedVotes() As String = Split(Encoding.UTF8.GetString(Data.ToArray), ":")
                Value = ReceivedVotes.GetValue(1).Replace("}", "")
                If Value.Length > 3 Then
                    NewPrivateServerVotes.Text = FormatNumber(Value, 0, TriState.False, TriState.False)
                    Log("PrivateServer Loading votes: " + FormatNumber(Value, 0, TriState.False, TriState.False))
                Else
                    NewPrivateServerVotes.Text = Value
                    Log("PrivateServer Loading votes: " + Value)
                End If
            Else
                Log("PrivateServer encountered an error!", True)
            End If
            INI.WriteInteger("PrivateServer", "CurrentPoints", Value)
            SavePrivateServerCheckBox.Checked = True
            Log("PrivateServer Finish.")
        Catch ex As Exception
            Log("PrivateServer Error: " + ex.ToString, True)
        End Try
    End Sub

    ''' <summary>
    ''' Reads the GamingTop100 count, passing the server URL as the api_key value. Errors from the
    ''' fetch, the parsing or the INI write all end in the Catch below.
    ''' </summary>
    Private Sub CheckGamingTop100()
        Try
            Log("GamingTop100 Checking.")
            Dim Value As String = GamingTop100CurrentVotes
            If Fetch(TrackerUrl + "?check=gamingtop100&api_key=" + GamingTop100ServerUrl) = True Then
                GamingTop100CheckBox.Checked = True
                Dim ReceivedVotes() As String = Split(Encoding.UTF8.GetString(Data.ToArray), ":")
                Value = ReceivedVotes.GetValue(1).Replace("}", "")
                If Value.Length > 3 Then
                    NewGamingTop100Votes.Text = FormatNumber(Value, 0, TriState.False, TriState.False)
                    Log("GamingTop100 Loading votes: " + FormatNumber(Value, 0, TriState.False, TriState.False))
                Else
                    NewGamingTop100Votes.Text = Value
                    Log("GamingTop100 Loading votes: " + Value)
                End If
            Else
                Log("GamingTop100 encountered an error!", True)
            End If
            INI.WriteInteger("GamingTop100", "CurrentPoints", Value)
            SaveGamingTop100Checkbox.Checked = True
            Log("GamingTop100 Finish.")
        Catch ex As Exception
            ' ex.ToString includes the exception type, message and stack trace, so the log shows
            ' which step failed.
            Log("GamingTop100 Error: " + ex.ToString, True)
        End Try
    End Sub


End Class
