Imports fendaZa

''' <summary>"Add to fenmeFen" from the read ribbon, in the host stand-in against the service stand-in.</summary>
Public Class AddContactTests
    Inherits AddInTest

    ''' <summary>
    ''' Selects the mail by its number, counting from one (mail 1 is app.Mails(0), whose body the
    ''' save test finds in the kept email), then clicks the explorer's button while Drive meets the
    ''' prompts, dialogs and messages that the steps describe, in their order.
    ''' </summary>
    Private Sub AddFromExplorer(mail As Integer, ParamArray steps As DialogStep())
        SelectMail(app, mail)
        Drive(Sub() Click(app.ActiveExplorer, "Add to fenmeFen"), steps)
    End Sub

    ''' <summary>
    ''' Closes the add-contact dialog without saving; tests end with it when they only check what
    ''' happened before or inside the dialog.
    ''' </summary>
    Private Shared Function Cancel() As DialogStep
        Return OnAddContact(Sub(f) f.btnCancel.PerformClick())
    End Function

    <Fact>
    Public Sub FirstLoginAsksForTheSettingsAndKeepsThemOnceAccepted()
        ' With nothing kept, the first run asks for the address, database id and password in turn;
        ' the wrong password ends in a message instead of the dialog.
        KeepSettings(Nothing)
        AddFromExplorer(1, Answer(url), Answer(DatabaseId), Answer("wrong"), OnMessage())
        ' A refused login keeps nothing: an unset setting reads back as an empty string, for the
        ' address as for the password.
        Assert.Equal("", Utils.getRegistrySetting("ServiceUrl"))
        Assert.Equal("", Utils.getRegistrySetting("Password"))
        ' The second run asks for all three again, so the failed run kept none of them, and each
        ' prompt's text is checked against what it asks for.
        AddFromExplorer(1,
            Answer(url, Sub(prompt) Assert.Contains("address", prompt)),
            Answer(DatabaseId, Sub(prompt) Assert.Contains("database id", prompt)),
            Answer(Password, Sub(prompt) Assert.Contains("password", prompt)),
            Cancel())
        ' The settings are kept once the login succeeds, even though the dialog was then
        ' cancelled.
        Assert.Equal(url, Utils.getRegistrySetting("ServiceUrl"))
        Assert.Equal(DatabaseId, Utils.getRegistrySetting("DatabaseId"))
        Assert.Equal(Password, Utils.getRegistrySetting("Password"))
        ' The next time nothing is asked.
        AddFromExplorer(1, Cancel())
    End Sub

    <Fact>
    Public Sub AnEmptyAnswerCancelsTheLogin()
        KeepSettings(Nothing)
        ' Answering the first prompt with an empty string is the only step: no further prompt,
        ' message or dialog is expected, and no address is kept.
        AddFromExplorer(1, Answer(""))
        Assert.Equal("", Utils.getRegistrySetting("ServiceUrl"))
    End Sub

    <Fact>
    Public Sub ShowsTheVersionContactMethodsAccountsAndAttachmentsOfTheMail()
        ' The version label reads from the add-in's resources, and the contact methods come from
        ' the server's contactMethod entries with Email preselected.
        AddFromExplorer(1, OnAddContact(
            Sub(f)
                Assert.Equal("Version " & fendaZa.My.Resources.CURRENT_VERSION, f.lblVersion.Text)
                Assert.Same(f.statusStrip, f.statusBar.Owner)
                Assert.Equal({"Email", "Letter", "Phone"}, f.cbContactMethod.Items.Cast(Of Object).Select(Function(i) i.ToString()))
                Assert.Equal("Email", f.cbContactMethod.Text)
                ' A received mail: the sender's account is chosen; the recipients' (an Exchange one too) are offered.
                Assert.Equal({"Ann Smith"}, Names(f.lstAccountsChosen))
                Assert.Equal({"Dana Lee", "John Smith"}, Names(f.lstAccounts))
                ' Attachments are listed with their position, starting at 1, before the file name.
                Assert.Equal({"1) budget.csv", "2) Attachment2.gitignore"}, Texts(f.lstAttachments))
                f.btnCancel.PerformClick()
            End Sub))
    End Sub

    <Fact>
    Public Sub SentMailChoosesTheSendersAccountAndUnsentAllButTheUsers()
        ' A sent mail also gets its sender's account chosen, and only the other party's account is
        ' offered.
        AddFromExplorer(2, OnAddContact(
            Sub(f)
                Assert.Equal({"Dana Lee"}, Names(f.lstAccountsChosen))
                Assert.Equal({"Bob Jones"}, Names(f.lstAccounts))
                f.btnCancel.PerformClick()
            End Sub))
        ' Giving the unsent draft (mail 3) two resolvable addresses lets both recipients' accounts
        ' be chosen, while the user's own account is only offered.
        app.Mails(2).To = "Riverside Library <info@riverside-library.example>; John Smith <john.smith@example.org>"
        AddFromExplorer(3, OnAddContact(
            Sub(f)
                Assert.Equal({"John Smith", "Riverside Library"}, Names(f.lstAccountsChosen))
                Assert.Equal({"Dana Lee"}, Names(f.lstAccounts))
                Assert.Empty(f.lstAttachments.Items)
                Assert.False(f.btnRemoveAttachment.Enabled)
                f.btnCancel.PerformClick()
            End Sub))
        ' Cancelling the dialog leaves the draft unsent.
        Assert.False(app.Mails(2).Sent)
    End Sub

    <Fact>
    Public Sub SearchesAccountsByNameAddressAndExactName()
        AddFromExplorer(1, OnAddContact(
            Sub(f)
                ' Each search replaces the offered list with the server's matches, as the lists
                ' asserted below differ from the one the dialog opened with.
                Dim search = Function(phrase As String) As ListBox
                                 f.txtSearchPhrase.Text = phrase
                                 f.btnSearch.PerformClick()
                                 Return f.lstAccounts
                             End Function
                ' Neither name equals the phrase, so both accounts come from the server's
                ' containment matching, which ignores case.
                Assert.Equal({"Ann Smith", "John Smith"}, Names(search("smith")))
                ' The address is matched ignoring case (OrdinalIgnoreCase); an offered entry shows
                ' name, address in angle brackets, a tab and the account ref.
                Assert.Equal({"Bob Jones <bob.jones@example.net> " & vbTab & "ACC-1003"}, Texts(search("BOB.jones@example.net")))
                ' The server strips the quotes and compares the whole name for equality, so only
                ' the account with exactly that name is returned, not the other one sharing the
                ' surname.
                Assert.Equal({"John Smith"}, Names(search("""John Smith""")))
                ' No match gives an empty array from the server, and the add-in then offers the
                ' NO_ITEMS_FOUND text as the only entry.
                Assert.Equal({fendaZa.My.Resources.NO_ITEMS_FOUND}, Texts(search("nobody")))
                ' The placeholder is no account to choose.
                f.lstAccounts.SelectedIndex = 0
                f.btnAdd.PerformClick()
                Assert.Equal({"Ann Smith"}, Names(f.lstAccountsChosen))
                f.btnCancel.PerformClick()
            End Sub))
    End Sub

    <Fact>
    Public Sub MovesAccountsBetweenTheListsAndRemovesAnAttachment()
        AddFromExplorer(1, OnAddContact(
            Sub(f)
                ' Trace: chosen starts with the sender's account and two are offered; offered
                ' index 1 moves by Add and index 0 by double-click, leaving nothing offered;
                ' chosen index 0 goes back by Remove and the new index 0 by double-click, and both
                ' lists stay in name order after each move.
                f.lstAccounts.SelectedIndex = 1
                f.btnAdd.PerformClick()
                Assert.Equal({"Ann Smith", "John Smith"}, Names(f.lstAccountsChosen))
                f.lstAccounts.SelectedIndex = 0
                Raise(f.lstAccounts, "OnDoubleClick")
                Assert.Equal({"Ann Smith", "Dana Lee", "John Smith"}, Names(f.lstAccountsChosen))
                Assert.Empty(f.lstAccounts.Items)
                f.lstAccountsChosen.SelectedIndex = 0
                f.btnRemove.PerformClick()
                f.lstAccountsChosen.SelectedIndex = 0
                Raise(f.lstAccountsChosen, "OnDoubleClick")
                Assert.Equal({"John Smith"}, Names(f.lstAccountsChosen))
                Assert.Equal({"Ann Smith", "Dana Lee"}, Names(f.lstAccounts))

                ' Removing the first attachment keeps the other one's number 2 rather than
                ' renumbering it.
                f.lstAttachments.SelectedIndex = 0
                f.btnRemoveAttachment.PerformClick()
                Assert.Equal({"2) Attachment2.gitignore"}, Texts(f.lstAttachments))
                f.btnCancel.PerformClick()
            End Sub))
    End Sub

    <Fact>
    Public Sub SaveSendsTheMailWithItsAttachmentsToEachChosenAccount()
        ' Opening the mail in an inspector tests that window's button; the second offered account
        ' is added and contact method index 1, Letter, is chosen before saving.
        Dim inspector = OpenMail(app, 1)
        Drive(Sub() Click(inspector, "Add to fenmeFen"),
              OnAddContact(Sub(f)
                               f.lstAccounts.SelectedIndex = 1
                               f.btnAdd.PerformClick()
                               f.cbContactMethod.SelectedIndex = 1
                               f.btnSave.PerformClick()
                           End Sub),
              OnMessage(Sub(text) Assert.Equal("Email 'Budget for the spring appeal' added to 2 accounts: Ann Smith, John Smith", text)))
        ' The server gives each chosen account ref a folder per kept email holding email.txt and
        ' the attachments, so Single fails if the save wrote none or more than one.
        For Each account In {"ACC-1001", "ACC-1002"}
            Dim folder = Kept(account).Single()
            Dim email = File.ReadAllText(Path.Combine(folder, "email.txt"))
            Assert.Contains("From: ann.smith@example.org", email)
            Assert.Contains("To: Dana Lee", email)
            Assert.Contains("Cc: John Smith", email)
            ' The kept text carries the ref of the chosen method, not its display name.
            Assert.Contains("Contact method: CM-LETTER", email)
            Assert.Contains("Subject: Budget for the spring appeal", email)
            ' The server writes the decoded message last, after a blank line, so the mail's body
            ' must end the file.
            Assert.EndsWith(app.Mails(0).Body, email)
            Assert.Equal(File.ReadAllBytes(Path.Combine(BaseDir, "mails", "budget.csv")), File.ReadAllBytes(Path.Combine(folder, "budget.csv")))
            ' The server names a kept attachment by the file name the add-in sends, so this shows
            ' the source .gitignore went out as Attachment2.gitignore with its bytes unchanged.
            Assert.Equal(File.ReadAllBytes(Path.Combine(BaseDir, "mails", ".gitignore")), File.ReadAllBytes(Path.Combine(folder, "Attachment2.gitignore")))
        Next
        ' An account that was not chosen gets no folder.
        Assert.Empty(Kept("ACC-1005"))
        ' A mail that was sent already is not sent again.
        Assert.Equal("Ann Smith", app.Mails(0).Sender.Name)
        ' Filing a received mail leaves its inspector open, unlike Send & Add on a draft.
        Assert.False(inspector.IsDisposed)
    End Sub

    <Fact>
    Public Sub AnAttachmentWithoutADotIsSentWithTheOnesAfterIt()
        ' The mail file lists two attachments, the first with no dot in its name; both must reach
        ' the kept folder with their content.
        Dim folder = NewFolder()
        File.WriteAllText(Path.Combine(folder, "agenda"), "1. Budget")
        File.Copy(Path.Combine(BaseDir, "mails", "budget.csv"), Path.Combine(folder, "budget.csv"))
        File.WriteAllLines(Path.Combine(folder, "mail.txt"), {"From: Ann Smith <ann.smith@example.org>", "Subject: Minutes", "Sent: yes", "Attach: agenda", "Attach: budget.csv"})
        Microsoft.Office.Interop.Outlook.MailItem.FromFile(Path.Combine(folder, "mail.txt"), app.Session).Display()
        ' Saving without changes files the mail for the sender's account alone, and with one
        ' account the server's reply says "1 account: ", singular.
        Drive(Sub() Click(app.ActiveInspector, "Add to fenmeFen"),
              OnAddContact(Sub(f) f.btnSave.PerformClick()),
              OnMessage(Sub(text) Assert.Equal("Email 'Minutes' added to 1 account: Ann Smith", text)))
        Dim saved = Kept("ACC-1001").Single()
        Assert.Equal("1. Budget", File.ReadAllText(Path.Combine(saved, "agenda")))
        Assert.Equal(File.ReadAllBytes(Path.Combine(folder, "budget.csv")), File.ReadAllBytes(Path.Combine(saved, "budget.csv")))
    End Sub

    <Fact>
    Public Sub MakeDefaultKeepsTheContactMethodForTheNextTime()
        ' Contact method index 2 is Phone; Make default is kept even though the dialog is
        ' cancelled, and another mail then opens with Phone preselected.
        AddFromExplorer(1, OnAddContact(Sub(f)
                                            f.cbContactMethod.SelectedIndex = 2
                                            f.chkMakeDefault.Checked = True
                                            f.btnCancel.PerformClick()
                                        End Sub))
        AddFromExplorer(2, OnAddContact(Sub(f)
                                            Assert.Equal("Phone", f.cbContactMethod.Text)
                                            f.btnCancel.PerformClick()
                                        End Sub))
    End Sub

    <Fact>
    Public Sub SaveWithoutAccountOrContactMethodAndSearchWithoutPhraseSayWhy()
        ' Removing the only chosen account, then typing a method that is not in the list, then
        ' searching with a blank phrase each gives its message, after which the dialog is used
        ' again.
        AddFromExplorer(1,
            OnAddContact(Sub(f)
                             f.lstAccountsChosen.SelectedIndex = 0
                             f.btnRemove.PerformClick()
                             f.btnSave.PerformClick()
                         End Sub),
            OnMessage(Sub(text) Assert.Equal("Choose at least one Account!", text)),
            OnAddContact(Sub(f)
                             f.lstAccounts.SelectedIndex = 0
                             f.btnAdd.PerformClick()
                             ' A method typed in, not chosen from the list.
                             f.cbContactMethod.SelectedIndex = -1
                             f.cbContactMethod.Text = "Fax"
                             f.btnSave.PerformClick()
                         End Sub),
            OnMessage(Sub(text) Assert.Equal("Please choose a Contact Method", text)),
            OnAddContact(Sub(f)
                             ' A phrase of spaces counts as no phrase.
                             f.txtSearchPhrase.Text = "  "
                             f.btnSearch.PerformClick()
                         End Sub),
            OnMessage(Sub(text) Assert.Equal("Please provide a search name.", text)),
            Cancel())
        ' The server creates folders under the mail folder only when it keeps an email, so an
        ' empty folder means nothing was saved.
        Assert.Empty(Directory.GetDirectories(emailFolder))
    End Sub

    <Fact>
    Public Sub ServiceErrorsWhileOpenAreReportedAndTheDialogStaysOpen()
        ' Closing the listener while the dialog is open makes the search and then the save fail;
        ' each failure shows a message and leaves the dialog usable, with the default cursor back
        ' and the offered accounts as before the search.
        AddFromExplorer(1,
            OnAddContact(Sub(f)
                             server.Stop()
                             f.txtSearchPhrase.Text = "smith"
                             f.btnSearch.PerformClick()
                         End Sub),
            OnMessage(Sub(text) Assert.NotEmpty(text)),
            OnDialog(Of frmAddContact)(Sub(f)
                                           Assert.Equal(Cursors.Default, f.Cursor)
                                           Assert.Equal({"Dana Lee", "John Smith"}, Names(f.lstAccounts))
                                           f.btnSave.PerformClick()
                                       End Sub),
            OnMessage(Sub(text) Assert.NotEmpty(text)),
            OnDialog(Of frmAddContact)(Sub(f) f.btnCancel.PerformClick()))
    End Sub

    <Fact>
    Public Sub AKeptPasswordThatIsRefusedIsReportedAndAskedForAgain()
        ' Connect refuses the kept wrong password with UnauthorizedAccessException, Handle turns
        ' its message into the SOAP fault string, and that text is the only step: no prompt and no
        ' dialog.
        SaveSetting(fendaZa.My.Resources.PROG_ID, "Settings", "Password", "wrong")
        AddFromExplorer(1, OnMessage(Sub(text) Assert.Equal("Invalid database id or password", text)))
        ' The next run asks only for the password, since the address and database id are still
        ' kept, and then opens the dialog.
        AddFromExplorer(1, Answer(Password, Sub(prompt) Assert.Contains("password", prompt)),
            OnAddContact(Sub(f)
                             Assert.Equal({"Ann Smith"}, Names(f.lstAccountsChosen))
                             f.btnCancel.PerformClick()
                         End Sub))
        Assert.Equal(Password, Utils.getRegistrySetting("Password"))
    End Sub

    <Fact>
    Public Sub AStoppedServiceIsReportedAndTheDialogCloses()
        ' With the server stopped before the click, connecting fails: a message shows, no dialog
        ' opens, and the kept password is left as it was.
        server.Stop()
        AddFromExplorer(1, OnMessage(Sub(text) Assert.NotEmpty(text)))
        Assert.Equal(Password, Utils.getRegistrySetting("Password"))
    End Sub
End Class

''' <summary>A service with no contact methods: the dialog says so and closes.</summary>
Public Class NoContactMethodsTests
    Inherits AddInTest

    ''' <summary>
    ''' Runs against a copy of the data without contact methods, so the server's ContactMethods
    ''' returns an empty array.
    ''' </summary>
    Public Sub New()
        MyBase.New(WithoutContactMethods())
    End Sub

    Private Shared Function WithoutContactMethods() As String
        Dim data = XElement.Load(Path.Combine(BaseDir, "fenmeFen.xml"))
        ' Removes the root's contactMethod children; the copy goes into a new folder so the shared
        ' data file stays as it is.
        data.Elements("contactMethod").Remove()
        Dim file = Path.Combine(NewFolder(), "fenmeFen.xml")
        data.Save(file)
        Return file
    End Function

    <Fact>
    Public Sub NoContactMethodsSaysSoAndTheDialogCloses()
        ' The only step is the CONTACT_METHOD_MISSING message, so the dialog does not stay open
        ' after it.
        SelectMail(app, 1)
        Drive(Sub() Click(app.ActiveExplorer, "Add to fenmeFen"),
              OnMessage(Sub(text) Assert.Equal(fendaZa.My.Resources.CONTACT_METHOD_MISSING, text)))
    End Sub
End Class
