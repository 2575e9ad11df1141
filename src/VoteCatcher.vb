<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class VoteCatcher
    Inherits System.Windows.Forms.Form

#Region "Components"
    ''' <summary>
    ''' SectionList, ServerType and TrackerUrl are the only settings here declared As String; each
    ''' holds Nothing until assigned, so a String instance method called on one before then throws.
    ''' </summary>
    Private SectionList As String
    Private ServerType As String
    Private TrackerUrl As String

    'hopzone
    ''' <summary>
    ''' The per-site fields from here on have no As clause, so each is a Private Object that holds
    ''' Nothing until assigned. This compiles only while Option Strict is Off.
    ''' </summary>
    Dim HopzoneCurrentVotes
    ''' <summary>
    ''' Because these fields are Object, any arithmetic or comparison on them is resolved by late
    ''' binding at run time, so a value that can't be converted fails then rather than at compile
    ''' time.
    ''' </summary>
    Dim HopzoneApiKey
    Dim HopzoneRequiredPoints
    ''' <summary>
    ''' CheckInterval closes every site group, and with CurrentVotes and RequiredPoints it is the
    ''' one set of three names that each of the eleven sites repeats.
    ''' </summary>
    Dim HopzoneCheckInterval

    'itopz
    Dim ItopzCurrentVotes
    ''' <summary>
    ''' Itopz holds both an API key and a server id, where Hopzone holds a key alone.
    ''' </summary>
    Dim ItopzApiKey
    Dim ItopzServerId
    Dim ItopzRequiredPoints
    Dim ItopzCheckInterval

    'l2jbrasil
    Dim L2JBrasilCurrentVotes
    Dim L2JBrasilApiKey
    Dim L2JBrasilRequiredPoints
    Dim L2JBrasilCheckInterval

    'l2network
    Dim L2NetworkCurrentVotes
    ''' <summary>
    ''' L2Network keeps a server URL in place of an API key, as do GamesTop200, PrivateServer and
    ''' GamingTop100 below.
    ''' </summary>
    Dim L2NetworkServerUrl
    Dim L2NetworkRequiredPoints
    Dim L2NetworkCheckInterval


    'l2topgameserver
    Dim L2TopGameServerCurrentVotes
    Dim L2TopGameServerApiKey
    Dim L2TopGameServerRequiredPoints
    Dim L2TopGameServerCheckInterval

    'l2jtop
    Dim L2JTopCurrentVotes
    Dim L2JTopApiKey
    Dim L2JTopRequiredPoints
    Dim L2JTopCheckInterval

    'l2votes
    Dim L2VotesCurrentVotes
    Dim L2VotesApiKey
    Dim L2VotesRequiredPoints
    Dim L2VotesCheckInterval

    'gamestop200
    Dim GamesTop200CurrentVotes
    Dim GamesTop200ServerUrl
    Dim GamesTop200RequiredPoints
    Dim GamesTop200CheckInterval

    'hotservers
    Dim HotserversCurrentVotes
    ''' <summary>
    ''' ServerId comes before ApiKey here, the reverse of the order in the Itopz group.
    ''' </summary>
    Dim HotserversServerId
    Dim HotserversApiKey
    Dim HotserversRequiredPoints
    Dim HotserversCheckInterval


    'privateserver
    Dim PrivateServerCurrentVotes
    Dim PrivateServerServerUrl
    Dim PrivateServerRequiredPoints
    Dim PrivateServerCheckInterval

    'gamingtop100
    Dim GamingTop100CurrentVotes
    Dim GamingTop100ServerUrl
    Dim GamingTop100RequiredPoints
    Dim GamingTop100CheckInterval

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'Components
    Friend WithEvents SaveL2JTopCheckBox As CheckBox
    ''' <summary>
    ''' WithEvents lets methods bind to these controls' events through Handles clauses, and
    ''' assigning a new control to the field moves those bindings to it; Friend opens the fields to
    ''' the rest of the assembly.
    ''' </summary>
    Friend WithEvents L2JTopCheckBox As CheckBox
    Friend WithEvents L2JTopRequiredVotes As Label
    Friend WithEvents L2JTopInterval As Label
    ''' <summary>
    ''' From here, L2Votes, GamesTop200, GamingTop100, PrivateServer and HotServers each have a
    ''' Votes, a NewVotes, a RequiredVotes and an Interval label, plus an enable and a Save check
    ''' box; the numbered labels carry no site in their names.
    ''' </summary>
    Friend WithEvents L2VotesVotes As Label
    Friend WithEvents Label26 As Label
    Friend WithEvents Label25 As Label
    Friend WithEvents NewL2VotesVotes As Label
    Friend WithEvents Label29 As Label
    Friend WithEvents Label28 As Label
    Friend WithEvents SaveL2VotesCheckBox As CheckBox
    Friend WithEvents L2VotesCheckBox As CheckBox
    Friend WithEvents L2VotesRequiredVotes As Label
    Friend WithEvents L2VotesInterval As Label
    Friend WithEvents GamesTop200Votes As Label
    Friend WithEvents GamingTop100Votes As Label
    Friend WithEvents PrivateServerVotes As Label
    Friend WithEvents HotServersVotes As Label
    Friend WithEvents Label40 As Label
    Friend WithEvents Label39 As Label
    Friend WithEvents Label38 As Label
    Friend WithEvents Label37 As Label
    Friend WithEvents Label32 As Label
    Friend WithEvents Label31 As Label
    Friend WithEvents Label30 As Label
    Friend WithEvents Label27 As Label
    Friend WithEvents NewGamingTop100Votes As Label
    Friend WithEvents NewPrivateServerVotes As Label
    Friend WithEvents NewHotServersVotes As Label
    Friend WithEvents NewGamesTop200Votes As Label
    Friend WithEvents Label48 As Label
    Friend WithEvents Label47 As Label
    Friend WithEvents Label46 As Label
    Friend WithEvents Label45 As Label
    Friend WithEvents Label36 As Label
    Friend WithEvents Label35 As Label
    Friend WithEvents Label34 As Label
    Friend WithEvents Label33 As Label
    Friend WithEvents SaveGamingTop100Checkbox As CheckBox
    Friend WithEvents SaveHotServersCheckBox As CheckBox
    Friend WithEvents SaveGamesTop200Checkbox As CheckBox
    Friend WithEvents SavePrivateServerCheckBox As CheckBox
    Friend WithEvents GamesTop200Checkbox As CheckBox
    Friend WithEvents GamingTop100CheckBox As CheckBox
    Friend WithEvents HotServersCheckBox As CheckBox
    Friend WithEvents PrivateServerCheckBox As CheckBox
    Friend WithEvents GamingTop100RequiredVotes As Label
    Friend WithEvents PrivateServerRequiredVotes As Label
    Friend WithEvents GamesTop200RequiredVotes As Label
    Friend WithEvents HotServersRequiredVotes As Label
    Friend WithEvents GamingTop100Interval As Label
    Friend WithEvents PrivateServerInterval As Label
    Friend WithEvents GamesTop200Interval As Label
    Friend WithEvents HotServersInterval As Label
    ''' <summary>
    ''' EnableDebugMode is a lone check box tied to no site.
    ''' </summary>
    Friend WithEvents EnableDebugMode As CheckBox
    ''' <summary>
    ''' server_type is a Label, separate from the ServerType String field; VB names ignore case, so
    ''' only the underscore keeps the two from clashing.
    ''' </summary>
    Friend WithEvents server_type As Label
#End Region

    End Class
