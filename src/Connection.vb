Imports Outlook = Microsoft.Office.Interop.Outlook

Module Connection

    ' Set when the last call to fenmeFen failed; the dialogs stop what they are doing when it is set.
    Public criticalIssueOccurred As Boolean
    ' The dialog that is using the connection, whose cursor is reset when a call fails.
    Public currentForm As Form

    Private service As norriTixProxy.Service

    ' Connect to fenmeFen with the kept settings, asking once for any that is empty; what is typed is
    ' kept once the service accepts the login, and a kept password that it refuses is forgotten
    Public Function initializeConnection(ByVal showErrors As Boolean) As Boolean
        criticalIssueOccurred = False
        If service Is Nothing Then
            service = New norriTixProxy.Service()
            ' The session that connect starts is kept in a cookie.
            service.CookieContainer = New System.Net.CookieContainer()
        End If

        Dim typed As New Dictionary(Of String, String)
        Dim serviceUrl As String = askForSetting("ServiceUrl", "fenmeFen service address:", service.Url, typed)
        If serviceUrl = "" Then Return False
        service.Url = serviceUrl

        Dim databaseId As String = askForSetting("DatabaseId", "fenmeFen database id:", "", typed)
        If databaseId = "" Then Return False

        Dim password As String = askForSetting("Password", "fenmeFen password:", "", typed)
        If password = "" Then Return False

        Try
            Dim request As New norriTixProxy.ConnectRequest()
            request.databaseId = databaseId
            request.password = password
            request.applicationContext = My.Resources.PROG_ID
            service.connect(request)
            For Each setting In typed
                Utils.saveRegistrySetting(setting.Key, setting.Value)
            Next
            Return True
        Catch ex As System.Web.Services.Protocols.SoapException
            If Not typed.ContainsKey("Password") Then Utils.saveRegistrySetting("Password", "")
            reportFailure(ex, showErrors)
            Return False
        Catch ex As Exception
            reportFailure(ex, showErrors)
            Return False
        End Try
    End Function

    ' Return the setting, asking for it with an InputBox when it is empty; an empty answer gives "",
    ' another is added to typed
    Private Function askForSetting(ByVal name As String, ByVal prompt As String, ByVal defaultValue As String, ByVal typed As Dictionary(Of String, String)) As String
        Dim value As String = Utils.getRegistrySetting(name)
        If value = "" Then
            value = Trim(InputBox(prompt, My.Resources.EOI, defaultValue))
            If value <> "" Then typed(name) = value
        End If
        Return value
    End Function

    Public Function getContactMethods(ByVal showErrors As Boolean) As norriTixProxy.DefinedValue()
        criticalIssueOccurred = False
        Try
            Return If(service.getOutlookIntegrationContactMethods(), New norriTixProxy.DefinedValue() {})
        Catch ex As Exception
            reportFailure(ex, showErrors)
            Return New norriTixProxy.DefinedValue() {}
        End Try
    End Function

    Public Function findAccounts(ByVal name As String, ByVal emails As String, ByVal partialMatch As Boolean) As norriTixProxy.Account()
        criticalIssueOccurred = False
        Try
            Return If(service.findAccountsForOutlookIntegration(name, emails, partialMatch), New norriTixProxy.Account() {})
        Catch ex As Exception
            reportFailure(ex, True)
            Return New norriTixProxy.Account() {}
        End Try
    End Function

    Public Function addContact(ByVal email As norriTixProxy.OutlookIntegrationEmail, ByVal accounts() As norriTixProxy.Account) As String
        criticalIssueOccurred = False
        Try
            Return service.addOutlookIntegrationEmail(email, accounts)
        Catch ex As Exception
            reportFailure(ex, True)
            Return ""
        End Try
    End Function

    Private Sub reportFailure(ByVal ex As Exception, ByVal showErrors As Boolean)
        criticalIssueOccurred = True
        If currentForm IsNot Nothing Then currentForm.Cursor = Cursors.Default
        If showErrors Then MsgBox(ex.Message, MsgBoxStyle.Critical, My.Resources.EOI)
    End Sub

    ' Show the Add to fenmeFen dialog for a mail; an unsent mail has its names checked first and is
    ' sent when the dialog closes with OK
    Public Sub ShowAddContactForm(ByVal mailItem As Outlook.MailItem)
        If mailItem Is Nothing Then Exit Sub
        Dim unsent As Boolean = Not mailItem.Sent
        If unsent AndAlso Not Utils.RunCheckNames(mailItem) Then Exit Sub

        Dim form As New frmAddContact()
        form.mailItem = mailItem
        If form.ShowDialog() = DialogResult.OK AndAlso unsent Then
            mailItem.Send()
        End If
    End Sub

    ' Show the Search fenmeFen dialog; it works on the current mail item
    Public Sub ShowSearchForm(ByVal mailItem As Outlook.MailItem)
        If mailItem Is Nothing Then Exit Sub
        Dim form As New frmSearch()
        form.ShowDialog()
    End Sub

End Module
