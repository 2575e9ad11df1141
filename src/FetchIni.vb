''' <summary>
''' Reads and writes one INI file the way the Windows profile functions do: [Section] headers and
''' Key=Value lines, with section and key names matched without regard to case. A write changes
''' only the line of its key, and every other line stays as it was.
''' </summary>
Public Class FetchIni
    Private ReadOnly Path As String

    Public Sub New(ByVal Path As String)
        Me.Path = Path
    End Sub

    ''' <summary>
    ''' Returns the key's value trimmed, or DefaultValue when the section or the key is missing.
    ''' </summary>
    Public Function GetString(ByVal Section As String, ByVal Key As String, ByVal DefaultValue As String) As String
        Dim Lines As List(Of String) = ReadLines(Nothing, Nothing)
        Dim Index As Integer = Find(Lines, Section, Key, Nothing, Nothing)
        If Index < 0 Then
            Return DefaultValue
        End If
        Return Lines(Index).Substring(Lines(Index).IndexOf("=") + 1).Trim()
    End Function

    ''' <summary>
    ''' Replaces the key's value in place, adds a missing key after the last line of its section,
    ''' or adds a missing section at the end of the file.
    ''' </summary>
    Public Sub WriteString(ByVal Section As String, ByVal Key As String, ByVal Value As String)
        Dim NewLine As String = Nothing
        Dim Trailing As Boolean
        Dim Lines As List(Of String) = ReadLines(NewLine, Trailing)
        Dim Header, Last As Integer
        Dim Index As Integer = Find(Lines, Section, Key, Header, Last)
        Dim Entry As String = Key & "=" & Value
        If Index >= 0 Then
            Lines(Index) = Entry
        ElseIf Header >= 0 Then
            Lines.Insert(Last + 1, Entry)
        Else
            Lines.Add("[" & Section & "]")
            Lines.Add(Entry)
        End If
        IO.File.WriteAllText(Path, String.Join(NewLine, Lines) & If(Trailing, NewLine, ""))
    End Sub

    Public Sub WriteInteger(ByVal Section As String, ByVal Key As String, ByVal Value As Integer)
        WriteString(Section, Key, Value.ToString())
    End Sub

    ''' <summary>
    ''' The file's lines, with the line break it uses (CRLF unless it has only LF) and whether its
    ''' last line ends with one.
    ''' </summary>
    Private Function ReadLines(ByRef NewLine As String, ByRef Trailing As Boolean) As List(Of String)
        Dim Text As String = If(IO.File.Exists(Path), IO.File.ReadAllText(Path), "")
        NewLine = If(Text.Contains(vbLf) AndAlso Not Text.Contains(vbCrLf), vbLf, vbCrLf)
        Trailing = Text.Length = 0 OrElse Text.EndsWith(vbLf)
        Dim Lines As New List(Of String)(Text.Replace(vbCrLf, vbLf).Split(vbLf))
        If Trailing Then
            Lines.RemoveAt(Lines.Count - 1)
        End If
        Return Lines
    End Function

    ''' <summary>
    ''' Returns the index of the key's line in the first section of that name, or -1. Header gets
    ''' the section's header line and Last its last non-blank line; both are -1 without the section.
    ''' </summary>
    Private Function Find(ByVal Lines As List(Of String), ByVal Section As String, ByVal Key As String, ByRef Header As Integer, ByRef Last As Integer) As Integer
        Header = -1
        Last = -1
        For I As Integer = 0 To Lines.Count - 1
            Dim Line As String = Lines(I).Trim()
            If Line.StartsWith("[") AndAlso Line.IndexOf("]") > 0 Then
                If Header >= 0 Then
                    Exit For
                End If
                If String.Equals(Line.Substring(1, Line.IndexOf("]") - 1).Trim(), Section, StringComparison.OrdinalIgnoreCase) Then
                    Header = I
                    Last = I
                End If
            ElseIf Header >= 0 AndAlso Line.Length > 0 Then
                Last = I
                If Not Line.StartsWith(";") AndAlso Line.IndexOf("=") > 0 AndAlso
                    String.Equals(Line.Substring(0, Line.IndexOf("=")).Trim(), Key, StringComparison.OrdinalIgnoreCase) Then
                    Return I
                End If
            End If
        Next
        Return -1
    End Function
End Class
