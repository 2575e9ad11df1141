' Stand-in for the vote tracker server, which can't be had here: a small HTTP server on 127.0.0.1
' that answers GET /?check=SITE&api_key=KEY[&server_id=ID] with {"votes":N}, N being the count that
' the votes data file holds for that site, key and server id, and HTTP 404 where it holds none.
' The file is read anew for each request. Each of its lines holds site, key, server id (empty when
' the site sends none) and count, separated by tabs. Each request is printed the same way, without
' the count, so a caller can see what was asked.
' Usage: mono VoteTracker.exe PORT VOTES_FILE
Imports System.IO
Imports System.Net
Imports System.Text

Module VoteTracker
    Sub Main(ByVal Args() As String)
        Dim Listener As New HttpListener()
        Listener.Prefixes.Add("http://127.0.0.1:" & Args(0) & "/")
        Listener.Start()
        Console.WriteLine("Vote tracker stand-in listening on port " & Args(0))
        Do
            Dim Context As HttpListenerContext = Listener.GetContext()
            Dim Query As Specialized.NameValueCollection = Context.Request.QueryString
            Dim Asked As String = Query("check") & vbTab & Query("api_key") & vbTab & Query("server_id")
            Console.WriteLine(Asked)
            Dim Votes As String = Nothing
            If Context.Request.Url.AbsolutePath = "/" Then
                For Each Line As String In File.ReadAllLines(Args(1))
                    If Line.StartsWith(Asked & vbTab, StringComparison.Ordinal) Then
                        Votes = Line.Substring(Asked.Length + 1).Trim()
                    End If
                Next
            End If
            Dim Body() As Byte = Encoding.UTF8.GetBytes(If(Votes Is Nothing, "No count for this site.", "{""votes"":" & Votes & "}"))
            Context.Response.StatusCode = If(Votes Is Nothing, 404, 200)
            Context.Response.OutputStream.Write(Body, 0, Body.Length)
            Context.Response.Close()
        Loop
    End Sub
End Module
