' Runs once when the form is first shown: it sets the progress bar range, pauses, loads settings,
' then goes through eleven vote sites in a fixed order. Each site is either checked or, if
' disabled, skipped with a log line and a smaller progress range. The enabled fields are read only
' after LoadConfig has run. When all sites are done it logs closing lines, pauses again and ends
' the process.
Imports System.IO

Partial Public Class VoteCatcher
    Inherits System.Windows.Forms.Form

    Private DEBUG As Boolean = False

    ''' <summary>
    ''' Declared As Object, so each If converts the value at run time, and a field left as Nothing
    ''' counts as False, which means disabled.
    ''' </summary>
    Private HopzoneEnabled, ItopzEnabled, L2JBrasilEnabled, L2NetworkEnabled, L2TopGameServerEnabled, L2JTopEnabled, L2VotesEnabled As Object
    Private GamesTop200Enabled, HotserversEnabled, PrivateServerEnabled, GamingTop100Enabled As Object
    Private ReadOnly Data As New List(Of Byte)
    Private ReadOnly File As String = Application.StartupPath & "\Vote.ini"
    ''' <summary>
    ''' The bar starts at 23; each skipped site takes off two, so if all eleven are skipped the
    ''' maximum falls to 1.
    ''' </summary>
    Private ReadOnly MaxProgress As Integer = 23

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub VoteCatcher_Shown(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Shown
        ProgressBar1.Maximum = MaxProgress
        Wait(2000)
        Log("Loading configs...", False)
        LoadConfig()

        If HopzoneEnabled Then
            CheckHopzone()
        Else
            ' Shrinks the range by this skipped site's two steps, keeping the remaining steps in
            ' proportion.
            ProgressBar1.Maximum -= 2
            Log("Hopzone is disabled.", True)
        End If


        If ItopzEnabled Then
            CheckItopz()
        Else
            ProgressBar1.Maximum -= 2
            Log("iTopZ is disabled.", True)
        End If


        If L2JBrasilEnabled Then
            CheckL2JBrasil()
        Else
            ProgressBar1.Maximum -= 2
            Log("L2JBrasil is disabled.", True)
        End If


        If L2NetworkEnabled Then
            CheckL2Network()
        Else
            ProgressBar1.Maximum -= 2
            Log("L2Network is disabled.", True)
        End If


        If L2TopGameServerEnabled Then
            CheckL2TopGameServer()
        Else
            ProgressBar1.Maximum -= 2
            Log("L2TopGameServer is disabled.", True)
        End If


        If L2JTopEnabled Then
            CheckL2JTop()
        Else
            ProgressBar1.Maximum -= 2
            Log("L2JTop is disabled.", True)
        End If


        If L2VotesEnabled Then
            CheckL2Votes()
        Else
            ProgressBar1.Maximum -= 2
            Log("L2Votes is disabled.", True)
        End If


        If GamesTop200Enabled Then
            CheckGamesTop200()
        Else
            ProgressBar1.Maximum -= 2
            Log("GamesTop200 is disabled.", True)
        End If


        If HotserversEnabled Then
            CheckHotservers()
        Else
            ProgressBar1.Maximum -= 2
            Log("Hotservers is disabled.", True)
        End If


        If PrivateServerEnabled Then
            CheckPrivateServer()
        Else
            ProgressBar1.Maximum -= 2
            Log("PrivateServer is disabled.", True)
        End If


        If GamingTop100Enabled Then
            CheckGamingTop100()
        Else
            ProgressBar1.Maximum -= 2
            Log("GamingTop100 is disabled.", True)
        End If

        Log("My job here is done farewell.", False)
        Log("Author Branovan.", False)
        ' The End after this wait stops the whole application at once rather than closing the form
        ' normally.
        Wait(3000)
        End

    End Sub

End Class
