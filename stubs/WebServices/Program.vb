' Stand-in for the two HTTP hosts the library calls: the report server's ReportExecution2005 SOAP
' endpoint (ReportServer.vb) and Google's reverse-geocoding JSON endpoint (Geocoder.vb).
' It is reached as the web proxy: a program names it under <system.net><defaultProxy> in its
' App.config, so each request line carries the whole URL, e.g.
' "POST http://clinical-sql.example/ReportServer/ReportExecution2005.asmx HTTP/1.1", and is
' routed by that URL's host and path.
'
' Command line: mono WebServices.exe <port>. It listens on 127.0.0.1 only and reads reports.txt
' and places.txt from beside the exe. HTTP/1.1 with keep-alive, "Expect: 100-continue" and
' request bodies by Content-Length. No authentication is asked for, so a client set up for NTLM
' (which only authenticates after a 401) goes on as an anonymous one.

''' <summary>What a service answers: status, content type and body.</summary>
Public Class HttpAnswer
    Public Status As Integer
    Public ContentType As String
    Public Body As Byte()

    Public Sub New(status As Integer, contentType As String, body As String)
        Me.Status = status
        Me.ContentType = contentType
        Me.Body = Encoding.UTF8.GetBytes(body)
    End Sub
End Class

Public Module Program

    Private Reports As ReportServer
    Private Geocode As Geocoder

    Public Function Main(args As String()) As Integer
        Dim port As Integer
        If args.Length <> 1 OrElse Not Integer.TryParse(args(0), port) Then
            Console.Error.WriteLine("usage: mono WebServices.exe <port>")
            Return 2
        End If
        Dim here As String = AppDomain.CurrentDomain.BaseDirectory
        Reports = New ReportServer(Path.Combine(here, "reports.txt"))
        Geocode = New Geocoder(Path.Combine(here, "places.txt"))
        Dim listener As New TcpListener(IPAddress.Loopback, port)
        listener.Start()
        Console.WriteLine("WebServices listening on 127.0.0.1:" & port)
        Do
            Dim client As TcpClient = listener.AcceptTcpClient()
            Dim worker As New Thread(Sub() Serve(client))
            worker.IsBackground = True
            worker.Start()
        Loop
    End Function

    ''' <summary>Answers the requests of one connection until it closes or asks to close.</summary>
    Private Sub Serve(client As TcpClient)
        Try
            Dim net As NetworkStream = client.GetStream()
            Dim input As New BufferedStream(net)
            Do
                Dim requestLine As String = ReadLine(input)
                If String.IsNullOrEmpty(requestLine) Then Exit Do
                Dim parts As String() = requestLine.Split(" "c)
                Dim headers As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
                Do
                    Dim line As String = ReadLine(input)
                    If String.IsNullOrEmpty(line) Then Exit Do
                    Dim colon As Integer = line.IndexOf(":"c)
                    If colon > 0 Then headers(line.Substring(0, colon).Trim()) = line.Substring(colon + 1).Trim()
                Loop
                If Header(headers, "Expect").Equals("100-continue", StringComparison.OrdinalIgnoreCase) Then
                    Dim interim As Byte() = Encoding.ASCII.GetBytes("HTTP/1.1 100 Continue" & vbCrLf & vbCrLf)
                    net.Write(interim, 0, interim.Length)
                End If
                Dim length As Integer = 0
                Integer.TryParse(Header(headers, "Content-Length"), length)
                Dim body(length - 1) As Byte
                Dim done As Integer = 0
                While done < length
                    Dim n As Integer = input.Read(body, done, length - done)
                    If n <= 0 Then Exit Sub
                    done += n
                End While

                Dim answer As HttpAnswer
                Try
                    answer = Route(parts(0), If(parts.Length > 1, parts(1), ""), headers, body)
                Catch ex As Exception
                    Console.Error.WriteLine(ex.ToString())
                    answer = New HttpAnswer(500, "text/plain", ex.Message)
                End Try
                Console.WriteLine(requestLine & " -> " & answer.Status)
                Dim keepAlive As Boolean = Header(headers, "Connection").IndexOf("close", StringComparison.OrdinalIgnoreCase) < 0 AndAlso
                    Header(headers, "Proxy-Connection").IndexOf("close", StringComparison.OrdinalIgnoreCase) < 0
                Dim head As Byte() = Encoding.ASCII.GetBytes(
                    "HTTP/1.1 " & answer.Status & If(answer.Status = 200, " OK", If(answer.Status = 500, " Internal Server Error", " Not Found")) & vbCrLf &
                    "Content-Type: " & answer.ContentType & vbCrLf &
                    "Content-Length: " & answer.Body.Length & vbCrLf &
                    "Connection: " & If(keepAlive, "keep-alive", "close") & vbCrLf & vbCrLf)
                net.Write(head, 0, head.Length)
                net.Write(answer.Body, 0, answer.Body.Length)
                If Not keepAlive Then Exit Do
            Loop
        Catch ex As Exception
            ' The client went away, or sent something unreadable.
        Finally
            client.Close()
        End Try
    End Sub

    ''' <summary>Picks the service by the host and path of the requested URL.</summary>
    Private Function Route(method As String, target As String, headers As Dictionary(Of String, String), body As Byte()) As HttpAnswer
        Dim url As Uri = Nothing
        Uri.TryCreate(target, UriKind.Absolute, url)
        If url IsNot Nothing AndAlso url.Host = "clinical-sql.example" AndAlso method = "POST" AndAlso
            url.AbsolutePath.Equals("/ReportServer/ReportExecution2005.asmx", StringComparison.OrdinalIgnoreCase) Then
            Return Reports.Handle(Header(headers, "SOAPAction"), body)
        End If
        If url IsNot Nothing AndAlso url.Host = "maps.googleapis.com" AndAlso method = "GET" AndAlso
            url.AbsolutePath = "/maps/api/geocode/json" Then
            Dim query As New Dictionary(Of String, String)
            For Each pair As String In url.Query.TrimStart("?"c).Split("&"c)
                Dim eq As Integer = pair.IndexOf("="c)
                If eq > 0 Then query(pair.Substring(0, eq)) = Uri.UnescapeDataString(pair.Substring(eq + 1).Replace("+", " "))
            Next
            Return Geocode.Handle(query)
        End If
        Return New HttpAnswer(404, "text/plain", "Nothing here serves " & method & " " & target)
    End Function

    Private Function Header(headers As Dictionary(Of String, String), name As String) As String
        Dim value As String = Nothing
        Return If(headers.TryGetValue(name, value), value, "")
    End Function

    ''' <summary>One CRLF-terminated line; Nothing at the end of the stream.</summary>
    Private Function ReadLine(input As Stream) As String
        Dim line As New StringBuilder()
        Do
            Dim b As Integer = input.ReadByte()
            If b < 0 Then Return If(line.Length = 0, Nothing, line.ToString())
            If b = 10 Then Return line.ToString().TrimEnd(ChrW(13))
            line.Append(ChrW(b))
        Loop
    End Function

End Module
