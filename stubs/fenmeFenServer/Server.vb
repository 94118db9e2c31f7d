' Stand-in for the fenmeFen web service: a small SOAP 1.1 (rpc/encoded) server on a loopback address.
' It reads and writes messages through the signatures of the add-in's own proxy, norriTixProxy.Service,
' and implements only the operations that the add-in calls, on the data of fenmeFen.xml.
Imports System.Net
Imports System.Reflection
Imports System.Text
Imports System.Xml
Imports System.Xml.Serialization
Imports fendaZa.norriTixProxy

''' <summary>
''' A listener thread accepts each HTTP request and passes it to the thread pool, where Handle takes
''' the first element inside the SOAP Body as the operation name and finds the proxy method of that
''' name. Each operation except connect needs a session cookie that Connect added to the locked
''' session set, so a client must connect first and send that cookie back. Arguments are
''' deserialized by that method's parameters, the matching private method reads the loaded data or
''' writes emails under the mail folder, and any exception becomes a status-500 SOAP fault carrying
''' its message.
''' </summary>
Public Class Server
    Private Const SoapNs As String = "http://schemas.xmlsoap.org/soap/envelope/"
    Private Const EncodingNs As String = "http://schemas.xmlsoap.org/soap/encoding/"
    Private Const ServiceNs As String = "fenmefenAPI/service"
    Private Const SessionCookie As String = "fenmeFenSession"
    Private Shared ReadOnly Implemented As String() = {"connect", "getOutlookIntegrationContactMethods", "findAccountsForOutlookIntegration", "addOutlookIntegrationEmail"}

    Private ReadOnly data As XElement
    Private ReadOnly mailFolder As String
    Private ReadOnly sessions As New HashSet(Of String)
    Private ReadOnly listener As New HttpListener
    Private emailCount As Integer

    Public Sub New(dataFile As String, mailFolder As String)
        data = XElement.Load(dataFile)
        Me.mailFolder = mailFolder
    End Sub

    Shared Sub Main(args As String())
        Dim prefix = If(args.Length > 0, args(0), "http://127.0.0.1:8099/service/")
        Dim dataFile = If(args.Length > 1, args(1), Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "fenmeFen.xml"))
        Dim folder = If(args.Length > 2, args(2), Path.Combine(Path.GetDirectoryName(Path.GetFullPath(dataFile)), "emails"))
        Dim server As New Server(dataFile, folder)
        server.Start(prefix)
        Console.WriteLine("fenmeFen stand-in listening on " & prefix & ", keeping emails under " & folder)
        Threading.Thread.Sleep(Threading.Timeout.Infinite)
    End Sub

    ''' <summary>Listens on prefix, which must name a loopback address.</summary>
    Public Sub Start(prefix As String)
        Dim host = New Uri(prefix).Host
        If host <> "localhost" AndAlso Not IPAddress.IsLoopback(IPAddress.Parse(host.Trim("["c, "]"c))) Then
            Throw New ArgumentException("The stand-in listens on loopback addresses only: " & prefix)
        End If
        listener.Prefixes.Add(prefix)
        listener.Start()
        Dim loop_ As New Threading.Thread(
            Sub()
                While listener.IsListening
                    Try
                        Dim context = listener.GetContext()
                        Threading.ThreadPool.QueueUserWorkItem(Sub() Handle(context))
                    Catch ex As Exception When Not listener.IsListening
                    End Try
                End While
            End Sub) With {.IsBackground = True}
        loop_.Start()
    End Sub

    Public Sub [Stop]()
        listener.Close()
    End Sub

    Private Sub Handle(context As HttpListenerContext)
        Dim reply As Byte()
        Try
            Dim reader = XmlReader.Create(context.Request.InputStream)
            reader.ReadToFollowing("Body", SoapNs)
            reader.Read()
            reader.MoveToContent()
            Dim operation = reader.LocalName
            Dim method = GetType(Service).GetMethod(operation)
            If method Is Nothing OrElse Not Implemented.Contains(operation) Then
                Throw New NotSupportedException("The operation '" & operation & "' is not implemented by the fenmeFen stand-in.")
            End If
            Dim cookie = context.Request.Cookies(SessionCookie)
            SyncLock sessions
                If operation <> "connect" AndAlso (cookie Is Nothing OrElse Not sessions.Contains(cookie.Value)) Then
                    Throw New InvalidOperationException("Not logged in")
                End If
            End SyncLock
            Dim args = ReadArguments(reader, method)
            Dim result As Object
            Select Case operation
                Case "connect" : result = Connect(args(0), context.Response)
                Case "getOutlookIntegrationContactMethods" : result = ContactMethods()
                Case "findAccountsForOutlookIntegration" : result = FindAccounts(args(0), args(1), args(2))
                Case Else : result = AddEmail(args(0), args(1))
            End Select
            reply = WriteReply(operation, method.ReturnType, result)
        Catch ex As Exception
            context.Response.StatusCode = 500
            reply = Encoding.UTF8.GetBytes("<?xml version=""1.0"" encoding=""utf-8""?><soap:Envelope xmlns:soap=""" & SoapNs & """><soap:Body><soap:Fault>" &
                "<faultcode>soap:Server</faultcode><faultstring>" & System.Security.SecurityElement.Escape(ex.Message) & "</faultstring><detail /></soap:Fault></soap:Body></soap:Envelope>")
        End Try
        context.Response.ContentType = "text/xml; charset=utf-8"
        context.Response.OutputStream.Write(reply, 0, reply.Length)
        context.Response.Close()
    End Sub

    Private Shared Function MembersSerializer(name As String, members As XmlReflectionMember()) As XmlSerializer
        Dim mapping = New SoapReflectionImporter().ImportMembersMapping(name, ServiceNs, members, True, True)
        Return XmlSerializer.FromMappings({mapping})(0)
    End Function

    ''' <summary>The request's arguments, read by the parameters of the proxy's method of the same name.</summary>
    Private Shared Function ReadArguments(reader As XmlReader, method As MethodInfo) As Object()
        Dim members = method.GetParameters().Select(Function(p) New XmlReflectionMember With {.MemberName = p.Name, .MemberType = p.ParameterType}).ToArray()
        Return MembersSerializer(method.Name, members).Deserialize(reader, EncodingNs)
    End Function

    ''' <summary>The reply: &lt;operation&gt;Response with one member, result.</summary>
    Private Shared Function WriteReply(operation As String, resultType As Type, result As Object) As Byte()
        Dim serializer = MembersSerializer(operation & "Response", {New XmlReflectionMember With {.MemberName = "result", .MemberType = resultType}})
        Using stream As New MemoryStream
            Using writer = XmlWriter.Create(stream, New XmlWriterSettings With {.Encoding = New UTF8Encoding(False)})
                writer.WriteStartElement("soap", "Envelope", SoapNs)
                writer.WriteAttributeString("xmlns", "soapenc", Nothing, EncodingNs)
                writer.WriteAttributeString("xmlns", "xsi", Nothing, Schema.XmlSchema.InstanceNamespace)
                writer.WriteAttributeString("xmlns", "xsd", Nothing, Schema.XmlSchema.Namespace)
                writer.WriteStartElement("soap", "Body", SoapNs)
                writer.WriteAttributeString("soap", "encodingStyle", SoapNs, EncodingNs)
                serializer.Serialize(writer, New Object() {result}, Nothing, EncodingNs)
                writer.WriteEndElement()
                writer.WriteEndElement()
            End Using
            Return stream.ToArray()
        End Using
    End Function

    Private Function Connect(request As ConnectRequest, response As HttpListenerResponse) As String
        If request Is Nothing OrElse request.databaseId <> data.@databaseId OrElse request.password <> data.@password Then
            Throw New UnauthorizedAccessException("Invalid database id or password")
        End If
        Dim id = Guid.NewGuid().ToString("N")
        SyncLock sessions
            sessions.Add(id)
        End SyncLock
        response.SetCookie(New Cookie(SessionCookie, id, "/"))
        Return id
    End Function

    Private Function ContactMethods() As DefinedValue()
        Return data.<contactMethod>.Select(Function(c) New DefinedValue With {.value = c.@value, .valueRef = c.@valueRef}).ToArray()
    End Function

    Private Function ToAccount(a As XElement) As Account
        Return New Account With {.ref = a.@ref, .name = a.@name, .email = a.@email, .personaType = a.@personaType}
    End Function

    ''' <summary>Accounts whose name matches name, or whose email matches one of the ";"-separated
    ''' emails; partial: containment, else equality; a name in double quotes: that exact name.</summary>
    Private Function FindAccounts(name As String, emails As String, partialMatch As Boolean) As Account()
        name = If(name, "").Trim()
        Dim exact = name.Length >= 2 AndAlso name.StartsWith("""") AndAlso name.EndsWith("""")
        If exact Then name = name.Substring(1, name.Length - 2)
        Dim addresses = If(emails, "").Split(";"c).Select(Function(e) e.Trim()).Where(Function(e) e <> "").ToArray()
        Dim matches = Function(value As String, wanted As String) As Boolean
                          If wanted = "" Then Return False
                          If partialMatch AndAlso Not exact Then Return value.IndexOf(wanted, StringComparison.OrdinalIgnoreCase) >= 0
                          Return String.Equals(value, wanted, StringComparison.OrdinalIgnoreCase)
                      End Function
        Return data.<account>.Where(Function(a) matches(a.@name, name) OrElse addresses.Any(Function(e) matches(a.@email, e))).
            Select(AddressOf ToAccount).ToArray()
    End Function

    ''' <summary>Keeps the email, with its attachments, for each account under the mail folder.</summary>
    Private Function AddEmail(email As OutlookIntegrationEmail, accounts As Account()) As String
        If email Is Nothing OrElse accounts Is Nothing OrElse accounts.Length = 0 Then Throw New ArgumentException("No account was given for the email.")
        Dim known = accounts.Select(Function(a) data.<account>.FirstOrDefault(Function(x) x.@ref = a.ref)).ToList()
        Dim unknown = known.IndexOf(Nothing)
        If unknown >= 0 Then Throw New ArgumentException("Unknown account ref: " & accounts(unknown).ref)
        Dim subject = Encoding.UTF8.GetString(If(email.subject, {}))
        Dim attachments = If(email.attachments, {})
        Dim text = String.Join(Environment.NewLine, {"From: " & email.from, "To: " & email.to, "Cc: " & email.CC, "Bcc: " & email.BCC,
            "Date: " & email.date.ToString("s"), "Contact method: " & email.contactMethodRef, "Subject: " & subject}.
            Concat(attachments.Select(Function(a) "Attachment: " & a.filename & " (" & a.mimeType & ")")).
            Concat({"", Encoding.UTF8.GetString(If(email.message, {}))}))
        Dim number = Threading.Interlocked.Increment(emailCount)
        For Each account In known
            Dim folder = Path.Combine(mailFolder, account.@ref, Date.Now.ToString("yyyyMMdd-HHmmss") & "-" & number)
            Directory.CreateDirectory(folder)
            File.WriteAllText(Path.Combine(folder, "email.txt"), text)
            For Each attachment In attachments
                File.WriteAllBytes(Path.Combine(folder, Path.GetFileName(attachment.filename)), If(attachment.fileContent, {}))
            Next
        Next
        Dim names = String.Join(", ", known.Select(Function(a) a.@name))
        Console.WriteLine("Email '" & subject & "' from " & email.from & " kept for " & names)
        Return "Email '" & subject & "' added to " & known.Count & If(known.Count = 1, " account: ", " accounts: ") & names
    End Function
End Class
