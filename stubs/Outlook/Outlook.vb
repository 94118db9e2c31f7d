' Stand-in for the Outlook object model (Microsoft.Office.Interop.Outlook), which can't be had here.
' Only the members that the add-in calls, plus what the host program needs to show mails in windows.
Imports System.Text.RegularExpressions

Namespace Microsoft.Office.Interop.Outlook

    ''' <summary>
    ''' Imitates the Outlook object model in memory: an Application owns a NameSpace session with an
    ''' address book, and mails are read from text files. The To, CC and BCC strings and the
    ''' Recipients collection are two views of one list, split by recipient type 1, 2 and 3.
    ''' </summary>
    Public Enum OlRecipientSelectors
        olShowNone = 0
        olShowTo = 1
        olShowToCc = 2
        olShowToCcBcc = 3
    End Enum

    Public Enum OlMailRecipientType
        olTo = 1
        olCC = 2
        olBCC = 3
    End Enum

    Public Class Application
        Implements IServiceProvider

        Public ReadOnly Property Session As [NameSpace]
        Public ReadOnly Property Mails As New List(Of MailItem)
        Friend addIn As Microsoft.Office.Tools.Outlook.OutlookAddInBase
        Friend explorerWindow As Explorer
        Friend inspectorWindow As Inspector
        Friend activeWin As Object

        Public Sub New(currentUserAddress As String)
            Session = New [NameSpace](Me, currentUserAddress)
        End Sub

        ''' <summary>The Outlook window (Explorer or Inspector) that was activated last.</summary>
        Public ReadOnly Property ActiveWindow As Object
            Get
                Return activeWin
            End Get
        End Property

        Public ReadOnly Property ActiveExplorer As Explorer
            Get
                Return explorerWindow
            End Get
        End Property

        Public ReadOnly Property ActiveInspector As Inspector
            Get
                Return inspectorWindow
            End Get
        End Property

        Private Function GetService(serviceType As Type) As Object Implements IServiceProvider.GetService
            Return If(serviceType Is GetType(Application), Me, Nothing)
        End Function
    End Class

    Public Class [NameSpace]
        Friend ReadOnly app As Application
        Friend ReadOnly addressBook As New Dictionary(Of String, AddressEntry)(StringComparer.OrdinalIgnoreCase)
        Public ReadOnly Property CurrentUser As Recipient

        Friend Sub New(app As Application, currentUserAddress As String)
            Me.app = app
            CurrentUser = New Recipient(Me, currentUserAddress)
        End Sub

        Public Function GetSelectNamesDialog() As SelectNamesDialog
            Return New SelectNamesDialog(Me)
        End Function
    End Class

    Public Class AddressEntry
        Public Const PR_SMTP_ADDRESS As String = "http://schemas.microsoft.com/mapi/proptag/0x39FE001E"
        Public ReadOnly Property Name As String
        Public ReadOnly Property Type As String
        Public ReadOnly Property Address As String
        Public ReadOnly Property PropertyAccessor As PropertyAccessor
        Friend ReadOnly smtp As String

        Friend Sub New(name As String, exchange As Boolean, smtp As String)
            Me.Name = If(name = "", smtp, name)
            Me.smtp = smtp
            Type = If(exchange, "EX", "SMTP")
            Address = If(exchange, "/o=fendaZa/ou=Exchange Administrative Group/cn=Recipients/cn=" & smtp.Split("@"c)(0), smtp)
            PropertyAccessor = New PropertyAccessor(Me)
        End Sub

        ''' <summary>"Name &lt;a@b.org&gt;" or "a@b.org"; "EX:" before the address makes an Exchange entry.
        ''' Nothing when the text holds no SMTP address.</summary>
        Friend Shared Function Parse(text As String) As AddressEntry
            Dim m = Regex.Match(text, "^\s*(?:(?<name>[^<]*?)\s*<)?\s*(?<ex>EX:)?(?<smtp>[^\s<>@;:]+@[^\s<>@;]+\.[^\s<>@;]+)\s*>?\s*$", RegexOptions.IgnoreCase)
            If Not m.Success Then Return Nothing
            Return New AddressEntry(m.Groups("name").Value, m.Groups("ex").Success, m.Groups("smtp").Value)
        End Function

        ''' <summary>The text that resolves to this entry again.</summary>
        Friend ReadOnly Property Text As String
            Get
                Return Name & " <" & If(Type = "EX", "EX:", "") & smtp & ">"
            End Get
        End Property

        Public Function GetExchangeUser() As ExchangeUser
            Return If(Type = "EX", New ExchangeUser(smtp), Nothing)
        End Function
    End Class

    Public Class ExchangeUser
        Public ReadOnly Property PrimarySmtpAddress As String

        Friend Sub New(smtp As String)
            PrimarySmtpAddress = smtp
        End Sub
    End Class

    Public Class PropertyAccessor
        Private ReadOnly entry As AddressEntry

        Friend Sub New(entry As AddressEntry)
            Me.entry = entry
        End Sub

        Public Function GetProperty(schemaName As String) As Object
            ' This stub answers only the SMTP-address tag and throws ArgumentException for any
            ' other name, whereas Outlook's PropertyAccessor reads other MAPI properties too.
            If String.Equals(schemaName, AddressEntry.PR_SMTP_ADDRESS, StringComparison.OrdinalIgnoreCase) Then Return entry.smtp
            Throw New ArgumentException("The property " & schemaName & " is unknown.")
        End Function
    End Class

    Public Class Recipient
        Private ReadOnly session As [NameSpace]
        Private ReadOnly rawText As String
        Public Property Name As String
        Public Property Type As Integer = 1
        Public Property Resolved As Boolean
        Public Property AddressEntry As AddressEntry

        Friend Sub New(session As [NameSpace], text As String)
            Me.session = session
            rawText = text.Trim()
            Name = rawText
            ' Until it resolves, the entry holds the text as it was typed.
            AddressEntry = New AddressEntry(rawText, False, rawText)
            ' Outlook leaves a newly added recipient unresolved until Resolve or ResolveAll runs,
            ' but this stub resolves each recipient as soon as it is created.
            Resolve()
        End Sub

        ''' <summary>Succeeds when the text holds an SMTP address, or names an entry already known.</summary>
        Public Function Resolve() As Boolean
            ' Outlook searches its address lists, but this stub only parses the text or looks it
            ' up among entries already parsed. Any text that matches the SMTP pattern resolves and
            ' is added to the session's address book.
            Dim entry = AddressEntry.Parse(rawText)
            If entry Is Nothing Then session.addressBook.TryGetValue(rawText, entry)
            If entry IsNot Nothing Then
                session.addressBook(entry.Name) = entry
                Name = entry.Name
                AddressEntry = entry
                Resolved = True
            End If
            Return Resolved
        End Function

        Friend ReadOnly Property Text As String
            Get
                Return If(Resolved, AddressEntry.Text, rawText)
            End Get
        End Property
    End Class

    Public Class Recipients
        Implements IEnumerable
        Private ReadOnly session As [NameSpace]
        Private ReadOnly list As New List(Of Recipient)

        Friend Sub New(session As [NameSpace])
            Me.session = session
        End Sub

        Public ReadOnly Property Count As Integer
            Get
                Return list.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(index As Integer) As Recipient
            Get
                Return list(index - 1)
            End Get
        End Property

        Public Function Add(name As String) As Recipient
            Dim r As New Recipient(session, name)
            list.Add(r)
            Return r
        End Function

        Public Sub Remove(index As Integer)
            list.RemoveAt(index - 1)
        End Sub

        Public Function ResolveAll() As Boolean
            Return list.Where(Function(r) Not r.Resolve()).Count() = 0
        End Function

        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return list.ToList().GetEnumerator()
        End Function

        Friend Function Joined(type As Integer) As String
            Return String.Join("; ", list.Where(Function(r) r.Type = type).Select(Function(r) r.Name))
        End Function

        Friend Sub Replace(type As Integer, value As String)
            list.RemoveAll(Function(r) r.Type = type)
            For Each part In If(value, "").Split(";"c).Where(Function(p) p.Trim() <> "")
                Add(part).Type = type
            Next
        End Sub
    End Class

    Public Class Attachment
        Public ReadOnly Property FileName As String
        Public ReadOnly Property DisplayName As String
        Friend ReadOnly bytes As Byte()

        Friend Sub New(fileName As String, bytes As Byte())
            Me.FileName = fileName
            DisplayName = fileName
            Me.bytes = bytes
        End Sub

        Public Sub SaveAsFile(path As String)
            File.WriteAllBytes(path, bytes)
        End Sub
    End Class

    Public Class Attachments
        Friend ReadOnly list As New List(Of Attachment)

        Public ReadOnly Property Count As Integer
            Get
                Return list.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(index As Integer) As Attachment
            Get
                Return list(index - 1)
            End Get
        End Property
    End Class

    Public Class MailItem
        Public ReadOnly Property Session As [NameSpace]
        Public ReadOnly Property Recipients As Recipients
        Public ReadOnly Property Attachments As New Attachments
        Public Property Subject As String = ""
        Public Property Body As String = ""
        ''' <summary>
        ''' In this stub Sent and Saved can be set, unlike Outlook, where both are read-only.
        ''' </summary>
        Public Property Sent As Boolean
        Public Property Saved As Boolean
        Public Property Sender As AddressEntry
        Public Property CreationTime As Date = Now
        Friend inspector As Inspector

        Public Sub New(session As [NameSpace])
            Me.Session = session
            Recipients = New Recipients(session)
        End Sub

        Public Property [To] As String
            Get
                Return Recipients.Joined(1)
            End Get
            Set(value As String)
                Recipients.Replace(1, value)
            End Set
        End Property

        Public Property CC As String
            Get
                Return Recipients.Joined(2)
            End Get
            Set(value As String)
                Recipients.Replace(2, value)
            End Set
        End Property

        Public Property BCC As String
            Get
                Return Recipients.Joined(3)
            End Get
            Set(value As String)
                Recipients.Replace(3, value)
            End Set
        End Property

        Public Sub Save()
            Saved = True
        End Sub

        ''' <summary>Marks the mail sent by the current user and closes its window.</summary>
        Public Sub Send()
            ' Outlook's Send queues the mail in the Outbox. This stub instead marks the mail sent
            ' and saved at once, makes the current user its sender and closes its Inspector.
            Sent = True
            Saved = True
            Sender = Session.CurrentUser.AddressEntry
            If inspector IsNot Nothing Then inspector.Close()
        End Sub

        ''' <summary>Opens the mail in an Inspector window.</summary>
        Public Sub Display()
            If inspector Is Nothing OrElse inspector.IsDisposed Then inspector = New Inspector(Session.app, Me)
            inspector.Show()
            inspector.Activate()
        End Sub

        ''' <summary>Reads a mail file: header lines (From, To, Cc, Bcc, Subject, Sent: yes/no, Attach: file),
        ''' a blank line, then the body.</summary>
        Public Shared Function FromFile(path As String, session As [NameSpace]) As MailItem
            Dim mail As New MailItem(session)
            Dim lines = File.ReadAllLines(path)
            Dim i = 0
            While i < lines.Length AndAlso lines(i).Trim() <> ""
                Dim colon = lines(i).IndexOf(":"c)
                Dim value = lines(i).Substring(colon + 1).Trim()
                Select Case lines(i).Substring(0, colon).Trim().ToLowerInvariant()
                    Case "from" : mail.Sender = New Recipient(session, value).AddressEntry
                    Case "to" : mail.To = value
                    Case "cc" : mail.CC = value
                    Case "bcc" : mail.BCC = value
                    Case "subject" : mail.Subject = value
                    Case "sent" : mail.Sent = value.Equals("yes", StringComparison.OrdinalIgnoreCase)
                    Case "attach"
                        Dim file = IO.Path.Combine(IO.Path.GetDirectoryName(IO.Path.GetFullPath(path)), value)
                        mail.Attachments.list.Add(New Attachment(IO.Path.GetFileName(file), IO.File.ReadAllBytes(file)))
                End Select
                i += 1
            End While
            mail.Saved = mail.Sent
            mail.Body = String.Join(Environment.NewLine, lines.Skip(i + 1))
            Return mail
        End Function

        Public Overrides Function ToString() As String
            Return If(Sent, "", "[Draft] ") & Subject & If(Sender Is Nothing, "", "  (" & Sender.Name & ")")
        End Function
    End Class

    Public Class Selection
        Private ReadOnly items As List(Of Object)

        Friend Sub New(items As IEnumerable)
            Me.items = items.Cast(Of Object).ToList()
        End Sub

        Public ReadOnly Property Count As Integer
            Get
                Return items.Count
            End Get
        End Property

        ''' <summary>1-based; an empty selection throws.</summary>
        Public Function Item(index As Integer) As Object
            Return items(index - 1)
        End Function
    End Class

    ''' <summary>Shows the recipients one per line ("To: …", "Cc: …", "Bcc: …") for the user to correct.</summary>
    Public Class SelectNamesDialog
        Private ReadOnly session As [NameSpace]
        Public Property Recipients As Recipients
        ''' <summary>
        ''' Display never reads this property, so every recipient is listed with its To/Cc/Bcc
        ''' prefix, whereas Outlook shows only the selector boxes the setting names.
        ''' </summary>
        Public Property NumberOfRecipientSelectors As OlRecipientSelectors
        Public Property ForceResolution As Boolean

        Friend Sub New(session As [NameSpace])
            Me.session = session
            Recipients = New Recipients(session)
        End Sub

        Public Function Display() As Boolean
            Dim prefixes = {"", "To: ", "Cc: ", "Bcc: "}
            Dim form As New Form With {.Text = "Select Names", .Name = "SelectNames", .Size = New Size(420, 260)}
            Dim txtNames As New TextBox With {.Name = "txtNames", .Multiline = True, .Dock = DockStyle.Fill}
            Dim btnOK As New Button With {.Name = "btnOK", .Text = "OK", .Dock = DockStyle.Bottom}
            Dim btnCancel As New Button With {.Name = "btnCancel", .Text = "Cancel", .Dock = DockStyle.Bottom, .DialogResult = DialogResult.Cancel}
            form.Controls.AddRange({txtNames, btnOK, btnCancel})
            form.CancelButton = btnCancel
            txtNames.Text = String.Join(Environment.NewLine, Recipients.Cast(Of Recipient).Select(Function(r) prefixes(r.Type) & r.Text))
            Dim chosen As Recipients = Nothing
            AddHandler btnOK.Click,
                Sub()
                    chosen = New Recipients(session)
                    For Each line In txtNames.Lines.Where(Function(l) l.Trim() <> "")
                        Dim m = Regex.Match(line, "^\s*(?:(To|Cc|Bcc)\s*:)?(.*)$", RegexOptions.IgnoreCase)
                        Dim r = chosen.Add(m.Groups(2).Value)
                        Dim kind = m.Groups(1).Value.ToLowerInvariant()
                        r.Type = If(kind = "cc", 2, If(kind = "bcc", 3, 1))
                        If ForceResolution AndAlso Not r.Resolved Then
                            MsgBox("Outlook does not recognize """ & r.Name & """.", MsgBoxStyle.Exclamation, "Select Names")
                            Exit Sub
                        End If
                    Next
                    form.DialogResult = DialogResult.OK
                End Sub
            If form.ShowDialog() <> DialogResult.OK Then Return False
            Recipients = chosen
            Return True
        End Function
    End Class
End Namespace
