' Event handlers and helpers for the vote-catching form: the checkbox handler turns the number of
' ticked options into progress bar and percentage text, Fetch downloads a page into the shared
' Data byte list, and Log writes coloured, timestamped lines to the Logger box. Wait pauses while
' still pumping UI messages, and the debug checkbox stores its state through the INI object.
Imports System.Net

Partial Public Class VoteCatcher
    Inherits System.Windows.Forms.Form

#Region "Variables"

    ''' <summary>
    ''' Late-bound, so WriteString is resolved at run time; it must be assigned before
    ''' EnableDebugMode changes.
    ''' </summary>
    Private INI As Object

    'Required by the Windows Form Designer

#End Region

#Region "Form Events"

    ''' <summary>
    ''' One handler for every option checkbox, so any change recounts all of them from scratch
    ''' rather than tracking a running total.
    ''' </summary>
    Private Sub CheckBox_CheckedChanged(sender As Object, e As EventArgs) Handles LoadConfigsCheckbox.CheckedChanged,
        itopzCheckbox.CheckedChanged, l2jbrasilCheckbox.CheckedChanged, SaveL2JTopCheckBox.CheckedChanged,
        L2NetworkCheckbox.CheckedChanged, SaveL2NetworkCheckbox.CheckedChanged, SaveItopzCheckbox.CheckedChanged,
        SaveL2jbrasilCheckbox.CheckedChanged, L2TopGameServerCheckbox.CheckedChanged, SaveL2TopGameServerCheckbox.CheckedChanged,
        L2JTopCheckBox.CheckedChanged, L2VotesCheckBox.CheckedChanged, SaveL2VotesCheckBox.CheckedChanged, GamingTop100CheckBox.CheckedChanged, SaveGamingTop100Checkbox.CheckedChanged, SaveHotServersCheckBox.CheckedChanged, SaveGamesTop200Checkbox.CheckedChanged, SavePrivateServerCheckBox.CheckedChanged, GamesTop200Checkbox.CheckedChanged, HotServersCheckBox.CheckedChanged, PrivateServerCheckBox.CheckedChanged, HopzoneCheckbox.CheckedChanged, SaveHopzoneCheckbox.CheckedChanged
        Dim Counter As Integer = 0

        If LoadConfigsCheckbox.Checked Then
            Counter += 1
        End If

        If HopzoneCheckbox.Checked Then
            Counter += 1
        End If

        If SaveHopzoneCheckbox.Checked Then
            Counter += 1
        End If

        If itopzCheckbox.Checked Then
            Counter += 1
        End If

        If SaveItopzCheckbox.Checked Then
            Counter += 1
        End If

        If l2jbrasilCheckbox.Checked Then
            Counter += 1
        End If

        If SaveL2jbrasilCheckbox.Checked Then
            Counter += 1
        End If

        If L2NetworkCheckbox.Checked Then
            Counter += 1
        End If

        If SaveL2NetworkCheckbox.Checked Then
            Counter += 1
        End If

        If L2TopGameServerCheckbox.Checked Then
            Counter += 1
        End If

        If SaveL2TopGameServerCheckbox.Checked Then
            Counter += 1
        End If

        If L2JTopCheckBox.Checked Then
            Counter += 1
        End If

        If SaveL2JTopCheckBox.Checked Then
            Counter += 1
        End If

        If L2VotesCheckBox.Checked Then
            Counter += 1
        End If

        If SaveL2VotesCheckBox.Checked Then
            Counter += 1
        End If

        If GamesTop200Checkbox.Checked Then
            Counter += 1
        End If

        If SaveGamesTop200Checkbox.Checked Then
            Counter += 1
        End If

        If HotServersCheckBox.Checked Then
            Counter += 1
        End If

        If SaveHotServersCheckBox.Checked Then
            Counter += 1
        End If

        If PrivateServerCheckBox.Checked Then
            Counter += 1
        End If

        If SavePrivateServerCheckBox.Checked Then
            Counter += 1
        End If

        If GamingTop100CheckBox.Checked Then
            Counter += 1
        End If

        If SaveGamingTop100Checkbox.Checked Then
            Counter += 1
        End If

        ' Keeps the value within the progress bar's range, since more boxes may be ticked than
        ' MaxProgress allows.
        If Counter >= MaxProgress Then
            Counter = MaxProgress
        End If

        ProgressBar1.Value = Counter
        ' Each ticked box adds 4.8 to the percentage, so 10 boxes show 48%; 21 boxes would give
        ' 100.8, which the next check clamps to 100.
        Dim quant As String = (Counter * 4.8).ToString
        If quant > 100 Then
            quant = 100
        End If

        percent.Text = quant & "%"
        ' Because Wait pumps messages, further clicks can re-enter this handler during the
        ' one-second pause.
        Wait(1000)
    End Sub

    ''' <summary>
    ''' Clears Data first so bytes from an earlier page never mix with this one. A failed download
    ''' throws from DownloadString, and nothing here catches it.
    ''' </summary>
    Private Function Fetch(Url As String) As Boolean
        Data.Clear()

        Dim Run As Boolean = False
        Dim Started As Boolean = False

        If DEBUG Then Log("Fetching: " & Url, False)
        ServicePointManager.SecurityProtocol = SecurityProtocolType.Tls12 Or SecurityProtocolType.Tls11
        Dim client As New WebClient
        Dim Source As String = client.DownloadString(Url)
        ' Run only becomes True when the first download returned text.
        If Source.Length > 0 Then
            Run = True
        End If
        ' Any page whose text contains "Cloudflare" is treated as blocked, and Data stays empty.
        If Source.Contains("Cloudflare") Then
            'cloudflare
            Log("Cloudflare blocked our request on this site.", True)
            Return False
        Else
            'no cloud, continue
            If DEBUG Then Log("Result " & Source, False)
            ' The page is requested a second time here, and this response's raw bytes are what
            ' fill Data.
            Dim Request As HttpWebRequest = WebRequest.Create(Url)
            Dim resp As WebResponse = Request.GetResponse()
            Dim rs As IO.Stream = resp.GetResponseStream()
            Dim read As Integer
            ' Declaring the upper bound as 1000 gives a 1001-byte buffer; only the first read
            ' bytes of each chunk are copied.
            Dim buffer(1000) As Byte
            read = rs.Read(buffer, 0, buffer.Length)
            Do While (read <> 0)
                For I As Integer = 0 To read - 1
                    Data.Add(buffer(I))
                    Started = True
                Next
                read = rs.Read(buffer, 0, buffer.Length)
            Loop
            resp.Close()
            rs.Close()
            ' True only if the first download had text and the stream yielded at least one byte.
            Run = Run And Started
            Return Run
        End If
    End Function

    Private Sub Log(ByVal Message As String, Optional ByVal isError As Boolean = False)
        ' The colour is set before appending so the new line takes it: red for errors, green
        ' otherwise.
        If (isError) Then
            Logger.SelectionColor = Color.Red
        Else
            Logger.SelectionColor = Color.Green
        End If
        Dim dt As Date = Date.Now
        Logger.AppendText(dt.ToString("dd/MM/yyyy hh:mm:ss") & " - " & Message & vbNewLine)
        Logger.Focus()
    End Sub

    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        Process.Start("https://www.vendor.example/")
    End Sub

    ''' <summary>
    ''' Waits for interval milliseconds while calling DoEvents, so the form stays responsive instead
    ''' of freezing as Thread.Sleep would make it.
    ''' </summary>
    Private Sub Wait(ByVal interval As Integer)
        Dim sw As New Stopwatch
        sw.Start()
        Do While sw.ElapsedMilliseconds < interval
            Application.DoEvents()
        Loop
        sw.Stop()
    End Sub

    Private Sub EnableDebugMode_CheckedChanged(sender As Object, e As EventArgs) Handles EnableDebugMode.CheckedChanged
        ' Writes the string "True" or "False" under section VoteSystem, key Debug.
        If EnableDebugMode.Checked Then
            INI.WriteString("VoteSystem", "Debug", "True")
        Else
            INI.WriteString("VoteSystem", "Debug", "False")
        End If
    End Sub

#End Region

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Finally makes sure the base form is disposed even if disposing the components throws.
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
