' Stand-in for the MIROLIX AR SOAP web service, which cannot be had here. A small SOAP 1.1 server
' on http://localhost:PORT/ that answers in the namespace of each request, so both the program's
' client (src/BradaTor) and the library's WCF client (src/BradaTor.PTSAR_ServiceReference) can
' talk to it. It accepts only the user name and password given on its command line
' (cAuthentication header), keeps posted readings in memory and computes every reply from what was
' sent.
'   dotnet run --project stubs/MirolixService -- PORT USER PASSWORD
Module Program
    Private Const SoapNs As String = "http://schemas.xmlsoap.org/soap/envelope/"

    ' sysID -> (regDateTime -> kwhRegistry)
    Private ReadOnly Readings As New Dictionary(Of String, SortedDictionary(Of DateTime, Double))
    Private User As String
    Private Password As String

    Private Class SoapFault
        Inherits Exception
        Public Sub New(message As String)
            MyBase.New(message)
        End Sub
    End Class

    Function Main(args As String()) As Integer
        If args.Length <> 3 Then
            Console.Error.WriteLine("usage: MirolixService PORT USER PASSWORD")
            Return 2
        End If
        User = args(1)
        Password = args(2)
        Dim listener As New HttpListener()
        listener.Prefixes.Add("http://localhost:" & args(0) & "/")
        listener.Prefixes.Add("http://127.0.0.1:" & args(0) & "/")
        listener.Start()
        Console.WriteLine("MIROLIX AR stand-in listening on http://localhost:" & args(0) & "/")
        Do
            Dim context As HttpListenerContext = listener.GetContext()
            Dim status As Integer = 200
            Dim reply As String
            Try
                Dim body As String
                Using reader As New IO.StreamReader(context.Request.InputStream, Encoding.UTF8)
                    body = reader.ReadToEnd()
                End Using
                reply = Handle(body)
            Catch ex As Exception
                status = 500
                reply = Envelope(New XElement("{" & SoapNs & "}Fault",
                    New XElement("faultcode", "soap:Client"),
                    New XElement("faultstring", ex.Message),
                    New XElement("detail")))
            End Try
            Dim bytes As Byte() = Encoding.UTF8.GetBytes(reply)
            context.Response.StatusCode = status
            context.Response.ContentType = "text/xml; charset=utf-8"
            context.Response.ContentLength64 = bytes.Length
            context.Response.OutputStream.Write(bytes, 0, bytes.Length)
            context.Response.Close()
        Loop
    End Function

    Private Function Envelope(content As XElement) As String
        Return New XElement("{" & SoapNs & "}Envelope",
            New XAttribute(XNamespace.Xmlns + "soap", SoapNs),
            New XElement("{" & SoapNs & "}Body", content)).ToString(SaveOptions.DisableFormatting)
    End Function

    Private Function Child(parent As XElement, name As String) As XElement
        If parent Is Nothing Then Return Nothing
        Return parent.Elements().FirstOrDefault(Function(e) e.Name.LocalName = name)
    End Function

    Private Function Handle(body As String) As String
        Dim request As XDocument
        Try
            request = XDocument.Parse(body)
        Catch ex As Xml.XmlException
            Throw New SoapFault("The request is not XML: " & ex.Message)
        End Try
        Dim auth As XElement = Child(Child(request.Root, "Header"), "cAuthentication")
        If auth Is Nothing OrElse Child(auth, "UserName")?.Value <> User OrElse Child(auth, "Password")?.Value <> Password Then
            Throw New SoapFault("Authentication failed: wrong or missing user name or password.")
        End If
        Dim operation As XElement = Child(request.Root, "Body")?.Elements().FirstOrDefault()
        If operation Is Nothing Then Throw New SoapFault("The request has no operation.")
        Dim result As String
        Select Case operation.Name.LocalName
            Case "postdata"
                result = Post(Child(operation, "xmldata")?.Value, True)
            Case "testpostdata"
                result = Post(Child(operation, "xmldata")?.Value, False)
            Case "GetLastMeterDate"
                result = SystemReadings(Child(operation, "SystemID")?.Value).Keys.Last().ToString("s", CultureInfo.InvariantCulture)
            Case "GetMeterValue"
                Dim day As New DateTime(CInt(Child(operation, "MeterYear")?.Value), CInt(Child(operation, "MeterMonth")?.Value), CInt(Child(operation, "MeterDay")?.Value))
                Dim onDay = SystemReadings(Child(operation, "SystemID")?.Value).Where(Function(r) r.Key.Date = day).ToList()
                If onDay.Count = 0 Then Throw New SoapFault("No reading for that system on " & day.ToString("yyyy-MM-dd", CultureInfo.InvariantCulture) & ".")
                result = onDay.Last().Value.ToString("R", CultureInfo.InvariantCulture)
            Case Else
                Throw New SoapFault("Unknown operation " & operation.Name.LocalName & ".")
        End Select
        Dim ns As XNamespace = operation.Name.Namespace
        Return Envelope(New XElement(ns + (operation.Name.LocalName & "Response"),
            New XElement(ns + (operation.Name.LocalName & "Result"), result)))
    End Function

    Private Function SystemReadings(systemId As String) As SortedDictionary(Of DateTime, Double)
        If systemId Is Nothing OrElse Not Readings.ContainsKey(systemId) Then
            Throw New SoapFault("No readings for system " & systemId & ".")
        End If
        Return Readings(systemId)
    End Function

    ' Reads each mirolixSystem's sysID and its PVmonthlyData readings from the ARData XML; stores
    ' them only when store is True.
    Private Function Post(xmldata As String, store As Boolean) As String
        Dim found As New List(Of Tuple(Of String, DateTime, Double))
        Try
            For Each system As XElement In XElement.Parse(xmldata).Elements().Where(Function(e) e.Name.LocalName = "mirolixSystem")
                Dim sysId As String = Child(system, "sysID").Value
                For Each reading As XElement In system.Descendants().Where(Function(e) e.Name.LocalName = "PVmonthlyData")
                    found.Add(Tuple.Create(sysId,
                        DateTimeOffset.Parse(Child(reading, "regDateTime").Value, CultureInfo.InvariantCulture).DateTime,
                        Double.Parse(Child(reading, "kwhRegistry").Value, CultureInfo.InvariantCulture)))
                Next
            Next
        Catch ex As Exception
            Throw New SoapFault("The ARData XML cannot be read: " & ex.Message)
        End Try
        If found.Count = 0 Then Throw New SoapFault("The ARData XML holds no PVmonthlyData readings.")
        If store Then
            For Each r In found
                If Not Readings.ContainsKey(r.Item1) Then Readings(r.Item1) = New SortedDictionary(Of DateTime, Double)
                Readings(r.Item1)(r.Item2) = r.Item3
            Next
        End If
        Dim systems As String = String.Join(", ", found.Select(Function(r) r.Item1).Distinct())
        Return If(store, "Stored ", "Test OK, nothing stored: would store ") & found.Count & " reading(s) for system(s) " & systems & "."
    End Function
End Module
