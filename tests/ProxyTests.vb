Imports System.Text
Imports System.Web.Services.Protocols
Imports fendaZa.norriTixProxy

''' <summary>The SOAP client's calls through norriTixProxy.Service against the service stand-in.</summary>
Public Class ProxyTests
    Implements IDisposable
    ''' <summary>
    ''' StartServer assigns this through ByRef in the constructor, and Dispose stops it.
    ''' </summary>
    Private server As fenmeFenServer.Server
    Private ReadOnly emailFolder As String = NewFolder()
    Private ReadOnly service As Service

    Public Sub New()
        ' The CookieContainer keeps the cookies the service sets, so the login from connect can
        ' carry over to later calls. The fault test shows that calls fail before connecting.
        service = New Service With {.Url = StartServer(server, emailFolder), .CookieContainer = New System.Net.CookieContainer}
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        server.Stop()
    End Sub

    Private Function Connect(password As String) As String
        Return service.connect(New ConnectRequest With {.databaseId = DatabaseId, .password = password, .applicationContext = "tests"})
    End Function

    Private Function Names(accounts As Account()) As String
        ' Sorting the names makes the comparison independent of the order in which the service
        ' returns accounts.
        Return String.Join(", ", accounts.Select(Function(a) a.name).OrderBy(Function(n) n))
    End Function

    <Fact>
    Public Sub CarriesTheAddInsCallsToTheServiceAndBack()
        Assert.NotEmpty(Connect(Password))
        Dim methods = service.getOutlookIntegrationContactMethods()
        Assert.Equal({"Email", "Phone", "Letter", ""}, methods.Select(Function(m) m.value))
        Assert.Equal("CM-PHONE", methods(1).valueRef)
        ' The first argument is a name search: an upper-case term still matches, and a quoted
        ' phrase narrows the result to one full name. The second argument is a semicolon-separated
        ' address list with its spaces trimmed.
        Assert.Equal("Ann Smith, John Smith", Names(service.findAccountsForOutlookIntegration("SMITH", "", True)))
        Assert.Equal("John Smith", Names(service.findAccountsForOutlookIntegration("""john smith""", "", True)))
        Assert.Equal("Ann Smith, Bob Jones", Names(service.findAccountsForOutlookIntegration("", " ann.smith@example.org ;bob.jones@example.net", False)))

        ' The non-ASCII characters and the CRLF check that the UTF-8 bytes of the subject and
        ' message survive the round trip unchanged.
        Dim body = "Zahlen für den Frühling" & vbCrLf & "second line"
        Dim email As New OutlookIntegrationEmail With {
            .from = "ann.smith@example.org", .to = "Dana Lee", .CC = "", .BCC = "", .date = New Date(2026, 3, 1, 9, 30, 0), .contactMethodRef = "CM-EMAIL",
            .subject = Encoding.UTF8.GetBytes("Budget €"), .message = Encoding.UTF8.GetBytes(body),
            .attachments = {New Attachment With {.filename = "budget.bin", .mimeType = "application/octet-stream", .fileContent = {0, 1, 2, 255}}}}
        ' The accounts passed to the add call are the ones the service returned for the name
        ' search.
        Dim accounts = service.findAccountsForOutlookIntegration("Ann Smith", "", False)
        Assert.Equal("Email 'Budget €' added to 1 account: Ann Smith", service.addOutlookIntegrationEmail(email, accounts))

        Dim kept = Directory.GetDirectories(Path.Combine(emailFolder, "ACC-1001")).Single()
        Dim text = File.ReadAllText(Path.Combine(kept, "email.txt"))
        Assert.Contains("Subject: Budget €", text)
        Assert.EndsWith(body, text)
        ' The attachment's bytes, including 255, must come back exactly.
        Assert.Equal(New Byte() {0, 1, 2, 255}, File.ReadAllBytes(Path.Combine(kept, "budget.bin")))
    End Sub

    <Fact>
    Public Sub ServiceFaultsSurfaceWithTheirText()
        ' A service fault reaches the client as a SoapException, and its Message carries the
        ' service's fault text.
        Dim beforeConnect = Assert.Throws(Of SoapException)(Sub() service.getOutlookIntegrationContactMethods())
        Assert.Equal("Not logged in", beforeConnect.Message)
        Dim wrongPassword = Assert.Throws(Of SoapException)(Sub() Connect("wrong"))
        Assert.Equal("Invalid database id or password", wrongPassword.Message)
    End Sub
End Class
