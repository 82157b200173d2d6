' Stand-in for the Movex server, which can't be had here: it answers the Movex adaptor's
' web-service calls (through MWSFClient) on http://127.0.0.1:<port>/ and prints one line per call.
' No Movex logic: every POST to /<application>/<web service>/<method> is answered 200 "OK".
Imports System.IO
Imports System.Net
Imports System.Text

Module MovexStandIn

    Sub Main(ByVal args As String())
        ' The port from MovexStandIn.ini beside the program, or from a port=<n> argument.
        Dim myPort As String = ""
        Dim myLines As New List(Of String)(File.ReadAllLines(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "MovexStandIn.ini")))
        myLines.AddRange(args)
        For Each myLine As String In myLines
            If myLine.StartsWith("port=") Then myPort = myLine.Substring(5).Trim()
        Next

        Dim myServer As New HttpListener
        myServer.Prefixes.Add("http://127.0.0.1:" & myPort & "/")
        myServer.Start()
        Console.WriteLine("Movex stand-in: web services on http://127.0.0.1:" & myPort & "/")
        Do
            Dim myContext As HttpListenerContext = myServer.GetContext()
            Dim myPath() As String = myContext.Request.Url.AbsolutePath.Trim("/"c).Split("/"c)
            If myContext.Request.HttpMethod <> "POST" Or myPath.Length <> 3 Then
                myContext.Response.StatusCode = 404
            Else
                Dim myUser As String = ""
                Dim myAuthorization As String = myContext.Request.Headers("Authorization")
                If myAuthorization IsNot Nothing AndAlso myAuthorization.StartsWith("Basic ") Then
                    myUser = Encoding.UTF8.GetString(Convert.FromBase64String(myAuthorization.Substring(6))).Split(":"c)(0)
                End If
                Dim myFields As String = New StreamReader(myContext.Request.InputStream).ReadToEnd()
                Console.WriteLine(myPath(1) & " " & myPath(2) & " user=" & myUser & " " & myFields)
                Dim myAnswer() As Byte = Encoding.UTF8.GetBytes("OK")
                myContext.Response.OutputStream.Write(myAnswer, 0, myAnswer.Length)
            End If
            myContext.Response.Close()
        Loop
    End Sub

End Module
