' Stand-in for the licensing web service (ExecControllerWebService.asmx) that PelleTec calls
' through ExecController.ExecControllerWebService. For development and tests only: it answers
' the SOAP 1.1 calls PelleTec makes and always refuses, whatever it is sent.
Imports System.Net
Imports System.Net.Sockets
Imports System.Text
Imports System.Threading.Tasks
Imports System.Xml

Module Program

    Private Const ServiceNamespace As String = "http://www.licensing-hub.example/webservices"

    Sub Main(args As String())
        Dim port As Integer = 8081
        For i As Integer = 0 To args.Length - 2
            If args(i) = "--port" Then port = CInt(args(i + 1))
        Next
        Dim listener As New TcpListener(IPAddress.Loopback, port)
        listener.Start()
        Console.WriteLine("LicensingStandIn listening on http://127.0.0.1:" & port & "/ (always refuses)")
        Do
            Dim client As TcpClient = listener.AcceptTcpClient()
            Task.Run(Sub() Serve(client))
        Loop
    End Sub

    ' One request per connection; the response carries Connection: close.
    Private Sub Serve(client As TcpClient)
        Try
            Using client
                Dim stream As NetworkStream = client.GetStream()
                Dim head As String = ReadHead(stream)
                If head Is Nothing Then Return
                Dim lines() As String = head.Split(New String() {vbCrLf}, StringSplitOptions.None)
                Dim verb As String = lines(0).Split(" "c)(0)
                Dim headers As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
                For Each line As String In lines.Skip(1)
                    Dim colon As Integer = line.IndexOf(":"c)
                    If colon > 0 Then headers(line.Substring(0, colon).Trim()) = line.Substring(colon + 1).Trim()
                Next
                If headers.ContainsKey("Expect") AndAlso headers("Expect").ToLowerInvariant() = "100-continue" Then
                    Dim cont() As Byte = Encoding.ASCII.GetBytes("HTTP/1.1 100 Continue" & vbCrLf & vbCrLf)
                    stream.Write(cont, 0, cont.Length)
                End If
                Dim length As Integer = 0
                If headers.ContainsKey("Content-Length") Then length = CInt(headers("Content-Length"))
                Dim body(length - 1) As Byte
                Dim got As Integer = 0
                While got < length
                    Dim n As Integer = stream.Read(body, got, length - got)
                    If n = 0 Then Exit While
                    got += n
                End While

                Dim method As String = ""
                If headers.ContainsKey("SOAPAction") Then method = headers("SOAPAction").Trim(""""c)
                method = method.Substring(method.LastIndexOf("/"c) + 1)
                If method = "" Then method = BodyElementName(Encoding.UTF8.GetString(body, 0, got))

                Dim status As String = "200 OK"
                Dim answer As String = Nothing
                ' Any verb other than POST gets a SOAP fault with status 500 here. A GET for the
                ' service description is treated the same way. An ASP.NET .asmx service instead
                ' answers a GET with its HTML help page, or with its WSDL when the query is ?WSDL.
                If verb = "POST" Then
                    Select Case method
                        Case "CheckServiceStatus" : answer = "Ok"
                        Case "RegisterLogon", "CheckLicence" : answer = "Not Allowed"
                        Case "RegisterLicence" : answer = "Invalid Licence"
                    End Select
                End If
                Dim inner As String
                If answer Is Nothing Then
                    status = "500 Internal Server Error"
                    inner = "<soap:Fault><faultcode>soap:Client</faultcode><faultstring>Unknown operation: " &
                            System.Security.SecurityElement.Escape(method) & "</faultstring><detail /></soap:Fault>"
                Else
                    inner = "<" & method & "Response xmlns=""" & ServiceNamespace & """><" & method & "Result>" &
                            answer & "</" & method & "Result></" & method & "Response>"
                End If
                Console.WriteLine(verb & " " & method & " -> " & If(answer, "fault"))
                Dim xml() As Byte = Encoding.UTF8.GetBytes("<?xml version=""1.0"" encoding=""utf-8""?>" &
                    "<soap:Envelope xmlns:soap=""http://schemas.xmlsoap.org/soap/envelope/"" " &
                    "xmlns:xsi=""http://www.w3.org/2001/XMLSchema-instance"" xmlns:xsd=""http://www.w3.org/2001/XMLSchema"">" &
                    "<soap:Body>" & inner & "</soap:Body></soap:Envelope>")
                Dim header() As Byte = Encoding.ASCII.GetBytes("HTTP/1.1 " & status & vbCrLf &
                    "Content-Type: text/xml; charset=utf-8" & vbCrLf &
                    "Content-Length: " & xml.Length & vbCrLf &
                    "Connection: close" & vbCrLf & vbCrLf)
                stream.Write(header, 0, header.Length)
                stream.Write(xml, 0, xml.Length)
            End Using
        Catch ex As Exception
            Console.WriteLine("Request failed: " & ex.Message)
        End Try
    End Sub

    ' Reads the request line and headers up to the blank line, byte by byte so no body is lost.
    Private Function ReadHead(stream As NetworkStream) As String
        Dim sb As New StringBuilder()
        Do
            Dim b As Integer = stream.ReadByte()
            If b = -1 Then Return Nothing
            sb.Append(ChrW(b))
            If sb.Length >= 4 AndAlso sb.ToString(sb.Length - 4, 4) = vbCrLf & vbCrLf Then
                Return sb.ToString(0, sb.Length - 4)
            End If
        Loop
    End Function

    ' Name of the first element inside soap:Body, or "" when the body is not such an envelope.
    Private Function BodyElementName(text As String) As String
        Try
            Dim doc As New XmlDocument()
            doc.LoadXml(text)
            Dim soapBody As XmlNode = doc.DocumentElement.Item("Body", "http://schemas.xmlsoap.org/soap/envelope/")
            If soapBody IsNot Nothing AndAlso soapBody.FirstChild IsNot Nothing Then Return soapBody.FirstChild.LocalName
        Catch ex As XmlException
        End Try
        Return ""
    End Function

End Module
