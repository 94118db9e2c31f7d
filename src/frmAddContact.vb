' Files an Outlook mail item against one or more accounts through the norriTixProxy types. On
' first activation the form logs in, loads the contact methods, looks up accounts matching the
' mail's recipients, its sender and the current Outlook user, and lists the attachments. The user
' then moves accounts between the found list and the chosen list, can search for more, and can
' drop attachments. Saving packs the addresses, body, subject, chosen method and the bytes of the
' listed attachments into an OutlookIntegrationEmail and passes it with the chosen accounts to
' addContact. The caller must set mailItem before the form is shown, and attachment labels must be
' built the same way in both handlers because saving finds each attachment again by rebuilding its
' label.
Imports Microsoft.Office.Interop

Friend Class frmAddContact
    ''' <summary>
    ''' The mail being filed; it must be set before the form is shown, since Activated and btnSave
    ''' both read it without a Nothing check.
    ''' </summary>
    Public mailItem As Outlook.MailItem
    ''' <summary>
    ''' Activated fires each time the form regains focus, so this flag keeps the login and lookups
    ''' to the first activation.
    ''' </summary>
    Private alreadyActivated As Boolean
    ''' <summary>
    ''' Accounts from the recipient lookup plus every later search's results; it stays Nothing until
    ''' a lookup returns something.
    ''' </summary>
    Private allReturnedAccounts() As norriTixProxy.Account
    ''' <summary>
    ''' Lower-cased SMTP address of the sender, or of the current user when the mail has no sender;
    ''' it picks which accounts start as chosen and is sent as the from address.
    ''' </summary>
    Private sSenderSMTP As String
    Private contactMethods() As norriTixProxy.DefinedValue

    Private Sub frmAddContact_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        lblVersion.Text &= My.Resources.CURRENT_VERSION              'SHOW CURRENT VERSION OF THE ADD-IN

        lstAccounts.Refresh()                                         'CLEAR ANY PREVIOUSLY RETRIEVED CONTENT
        lstAccountsChosen.Refresh()
        ' Enter therefore adds the selected account rather than saving, and Esc closes with
        ' Cancel.
        AcceptButton = btnAdd
        CancelButton = btnCancel
    End Sub

    Private Sub frmAddContact_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated
        Dim j As Short

        ' Any exit after this point still leaves the flag set, so a failed load is not retried
        ' when the form is reactivated.
        If alreadyActivated Then Exit Sub
        alreadyActivated = True

        currentForm = Me                                              'SET THE CURRENT FORM
        Cursor = Cursors.WaitCursor

        lstAccounts.Items.Clear()
        lstAccountsChosen.Items.Clear()
        lstAttachments.Items.Clear()
        cbContactMethod.Items.Clear()

        ' Lets the cleared lists and wait cursor paint before the blocking login and lookups.
        Application.DoEvents()

        statusBar.Text = "Logging in to fenmeFen..."                ' INITIALIZE THE CONNECTION TO fenmefen

        ' Setting DialogResult on a modal form closes it, so a failed login ends the dialog.
        If Not initializeConnection(True) Then
            DialogResult = DialogResult.Cancel
            Exit Sub
        End If

        statusBar.Text = "Getting Contact Methods..."                 'POPULATE CONTACT METHODS LIST
        contactMethods = getContactMethods(True)

        ' The shared flag is checked after each service call; the handler stops here and leaves
        ' the wait cursor showing.
        If criticalIssueOccurred Then Exit Sub

        ' With no methods there is nothing to choose, and btnSave requires a method, so the form
        ' is cancelled.
        If contactMethods.Count = 0 Then
            MsgBox(My.Resources.CONTACT_METHOD_MISSING, vbCritical, My.Resources.EOI)
            DialogResult = DialogResult.Cancel
            Exit Sub
        End If

        For j = LBound(contactMethods) To UBound(contactMethods)
            ' Blank values are skipped, so combo positions need not match positions in
            ' contactMethods.
            If contactMethods(j).value <> "" Then                                                                     ' WE EXCLUDE Nothing (BLANK) CONTACT METHODS
                cbContactMethod.Items.Add(New DefinedValueCarrier(contactMethods(j)))       'ADD ALL THEMS CONTACT METHODS TO THE COMBOBOX
            End If
        Next j

        ' The remembered method, stored under PROG_ID by chkMakeDefault_CheckedChanged; the
        ' default is "" when none was saved.
        Dim defaultContactMethod As String = GetSetting(My.Resources.PROG_ID, "Settings", "DefaultContactMethod", "")

        Dim dVCarrier As DefinedValueCarrier
        Dim I As Int16
        ' A saved method is matched by value, ignoring case; if it no longer exists nothing is
        ' selected and btnSave asks for one. Without a saved value, "Email" is preselected when
        ' present.
        If Len(defaultContactMethod) > 0 Then
            For I = 0 To cbContactMethod.Items.Count - 1
                If CType(cbContactMethod.Items(I), DefinedValueCarrier).ContactObject.value.Equals(defaultContactMethod, StringComparison.OrdinalIgnoreCase) Then
                    cbContactMethod.SelectedIndex = I
                    Exit For
                End If
            Next
        Else
            For I = 0 To cbContactMethod.Items.Count - 1
                dVCarrier = cbContactMethod.Items(I)
                If "Email".Equals(dVCarrier.ContactObject.value, StringComparison.OrdinalIgnoreCase) Then
                    cbContactMethod.SelectedIndex = I
                    Exit For
                End If
            Next
        End If

        statusBar.Text = "Searching for accounts..."               ' PROCEED WITH SEARCHING FOR THE CURRENT LIST OF ACCOUNTS
        Dim sCurrentOutlookUserAddress As String = ""
        Dim sSenderAddress As String = ""

        Dim sCurrentOutlookUserAddressType As String                                            'FIND THE TYPE OF THE CURRENT USER ADDRESS 
        Dim currentOutlookUserAE As Outlook.AddressEntry = Utils.GetCurrentOutlookUserAE  'ADDRESS ENTRY OF THE CURRENT USER
        sCurrentOutlookUserAddressType = currentOutlookUserAE.Type
        If sCurrentOutlookUserAddressType = "SMTP" Then                                  'IF ADDRESS TYPE IS SMTP GET THE email address FROM THE ADDRESS PROPERTY OF THE Outlook.AddressEntry OBJECT
            sCurrentOutlookUserAddress = currentOutlookUserAE.Address
        ElseIf sCurrentOutlookUserAddressType = "EX" Then
            sCurrentOutlookUserAddress = currentOutlookUserAE.GetExchangeUser.PrimarySmtpAddress  'IF ADDRESS TYPE IS Exchange GET THE email address FROM THE GetExchangeUser OBJECT
        Else                                                                                   'OTHER ADDRESS TYPES ARE NOT YET SUPPORTED
            ' The address stays "" here, and the fallback below then uses the sender's address.
            MsgBox("Error retrieving email address. Addresses must be either in the SMTP or Exchange format.")
        End If
        sCurrentOutlookUserAddress = LCase(sCurrentOutlookUserAddress)

        If mailItem.Sender IsNot Nothing Then                                                         'GET THE SMTP EQUIVALENT OF SENDER
            sSenderSMTP = LCase(Utils.GetSMTPForAddressEntry(mailItem.Sender))
        End If

        ' Each address fills in for the other when missing, so for a draft with no Sender both end
        ' up as the user's address.
        If sSenderSMTP = "" Then
            sSenderSMTP = sCurrentOutlookUserAddress
        End If

        If sCurrentOutlookUserAddress = "" Then
            sCurrentOutlookUserAddress = sSenderSMTP
        End If

        Dim sMessageStatus As String = "", sRecipient As String = "", sCurrentAddress As String = ""

        ' Three cases: a new draft is saved first so its body can be read, a saved draft counts as
        ' unsent, and anything sent counts as sent.
        If Not (mailItem.Sent Or mailItem.Saved) Then                                                     'WE ARE COMPOSING AN UNSENT ITEM AND MUST SAVE IT TO GET SAVED BODY
            sMessageStatus = eMessageStatus.Unsent
            mailItem.Save()
        ElseIf mailItem.Sent = False Then                                                                 'SAVED BUT NOT SENT
            sMessageStatus = eMessageStatus.Unsent
        Else                                                                                              ' WE ARE OPENING A SENT ITEM
            sMessageStatus = eMessageStatus.Sent
        End If

        ' Outlook's Recipients collection is 1-based; recipients that did not resolve are left out
        ' of the lookup.
        For j = 1 To mailItem.Recipients.Count
            If mailItem.Recipients.Item(j).Resolved Then              ' NOTE RESOLUTION IS NOT POSSIBLE FOR ALL RECIPIENTS IN THE GAL IN SOME COMPANIES
                sCurrentAddress = Utils.GetSMTPForAddressEntry(mailItem.Recipients.Item(j).AddressEntry)
                ' The duplicate check is an exact match against the addresses already joined.
                If Array.IndexOf(Split(sRecipient, "; "), sCurrentAddress) < 0 Then
                    ' Addresses are joined with "; ", the same separator used to split them in the
                    ' duplicate checks.
                    If sRecipient <> "" Then
                        sRecipient &= "; "
                    End If
                    sRecipient &= sCurrentAddress
                End If
            End If
        Next j

        If Array.IndexOf(Split(sRecipient, "; "), sCurrentOutlookUserAddress) < 0 Then
            ' Appending a space and trimming treats Nothing and blanks alike as empty, so an empty
            ' address is never joined.
            If Trim(sCurrentOutlookUserAddress & " ") = "" Then
            Else
                If sRecipient <> "" Then sRecipient &= "; "
                sRecipient &= sCurrentOutlookUserAddress
            End If
        End If

        If Array.IndexOf(Split(sRecipient, "; "), sSenderSMTP) < 0 Then
            If Trim(sSenderSMTP & " ") = "" Then
            Else
                If sRecipient <> "" Then sRecipient &= "; "
                sRecipient &= sSenderSMTP
            End If
        End If

        ' With no addresses at all the lookup is skipped and allReturnedAccounts stays Nothing.
        If sRecipient <> "" Then
            allReturnedAccounts = findAccounts("", sRecipient, False)
        End If

        If criticalIssueOccurred Then Exit Sub

        If IsNothing(allReturnedAccounts) = False Then
            For j = LBound(allReturnedAccounts) To UBound(allReturnedAccounts)
                Dim accountCarrierObject As New AccountCarrier(allReturnedAccounts(j))
                ' For a sent mail only the account whose email equals the sender starts as chosen;
                ' for an unsent mail every account except the current user's starts as chosen.
                ' Emails are trimmed and lower-cased before comparing.
                Select Case sMessageStatus
                    Case eMessageStatus.Sent
                        If LCase(Trim(allReturnedAccounts(j).email)) = sSenderSMTP Then
                            lstAccountsChosen.Items.Add(accountCarrierObject)                                    ' WE PREFER INTEGRATING WITH SENT ITEMS
                        Else
                            lstAccounts.Items.Add(accountCarrierObject)
                        End If
                    Case eMessageStatus.Unsent
                        If LCase(Trim(allReturnedAccounts(j).email)) = sCurrentOutlookUserAddress Then
                            lstAccounts.Items.Add(accountCarrierObject)
                        Else
                            lstAccountsChosen.Items.Add(accountCarrierObject)
                        End If
                End Select

            Next j
        End If

        Dim attachmentCount As Short = mailItem.Attachments.Count             'CHECK THE NUMBER OF ATTACHMENTS
        ' No attachments: removal is disabled and the cursor and status line are restored here, as
        ' at the end of the handler.
        If attachmentCount = 0 Then
            btnRemoveAttachment.Enabled = False
            Cursor = Cursors.Default
            statusBar.Text = "Subject: " & mailItem.Subject
            Exit Sub
        End If

        statusBar.Text = "Adding attachments..." ' ADD ANY ATTACHMENTS NAMES TO THE ATTACHMENTS LIST

        Dim attachmentOrder As Int16 = 1

        For j = 1 To attachmentCount
            ' Dot-named files get labels like "3) Attachment3.gitignore"; attachmentOrder and j
            ' rise together, so both numbers match. btnSave rebuilds these exact strings to find
            ' each attachment again.
            If Strings.Left(mailItem.Attachments(j).FileName, 1) = "." Then                          'SPECIAL HANDLING FOR DOT ATTACHMENTS LIKE .gitignore, .keep, e.t.c.
                lstAttachments.Items.Add(attachmentOrder & ") Attachment" & j & mailItem.Attachments(j).FileName)
            Else
                lstAttachments.Items.Add(attachmentOrder & ") " & mailItem.Attachments(j).FileName)
            End If
            attachmentOrder += 1
        Next j
        Cursor = Cursors.Default
        statusBar.Text = "Subject: " & mailItem.Subject
    End Sub

    Private Sub btnSearch_Click(eventSender As Object, eventArgs As EventArgs) Handles btnSearch.Click
        Dim j As Short

        Cursor = Cursors.WaitCursor

        ' An empty phrase is refused before any service call is made.
        If Trim(txtSearchPhrase.Text) = "" Then
            MsgBox("Please provide a search name.", MsgBoxStyle.Exclamation, "Search Name Required")
            Cursor = Cursors.Default
            statusBar.Text = "Subject: " & mailItem.Subject
            Exit Sub
        End If

        statusBar.Text = "Searching for accounts..."
        Dim tempAccounts() As norriTixProxy.Account

        ' An "@" after the first character means an address search; otherwise a name search with
        ' the third argument True.
        If InStr(txtSearchPhrase.Text, "@") > 1 Then     'IF THE USER ENTERS AN EMAIL ADDRESS SEARCH BY EMAIL ADDRESS
            tempAccounts = findAccounts("", txtSearchPhrase.Text, False)
        Else
            tempAccounts = findAccounts(txtSearchPhrase.Text, "", True)
        End If

        If criticalIssueOccurred Then Exit Sub

        ' The first search's array becomes the stored list whole; later results are appended one
        ' element at a time.
        For j = LBound(tempAccounts) To UBound(tempAccounts)
            ' The first search's results become the stored list; later searches' results are
            ' appended one by one.
            If IsNothing(allReturnedAccounts) Then
                allReturnedAccounts = tempAccounts
                Exit For
            End If

            ReDim Preserve allReturnedAccounts(UBound(allReturnedAccounts) + 1)
            allReturnedAccounts(UBound(allReturnedAccounts)) = tempAccounts(j)
        Next j

        ' The found list shows only this search's results; the chosen list keeps earlier choices.
        lstAccounts.Items.Clear()
        For j = LBound(tempAccounts) To UBound(tempAccounts)
            Dim accountCarrierObject As New AccountCarrier(tempAccounts(j))
            ' A phrase wrapped in double quotes keeps only names equal to the text inside,
            ' ignoring case; a quoted phrase "Acme Ltd" keeps "ACME LTD" but drops "Acme Ltd
            ' West". The quotes are still part of the phrase sent to the search.
            If Len(txtSearchPhrase.Text) > 1 And Strings.Left(txtSearchPhrase.Text, 1) = Chr(34) And Strings.Right(txtSearchPhrase.Text, 1) = Chr(34) Then
                If UCase(tempAccounts(j).name) = UCase(Mid(txtSearchPhrase.Text, 2, Len(txtSearchPhrase.Text) - 2)) Then
                    lstAccounts.Items.Add(accountCarrierObject)
                End If
            Else
                lstAccounts.Items.Add(accountCarrierObject)
            End If
        Next j

        ' The text placeholder keeps the list from looking unchanged; btnAdd refuses it because it
        ' is not an AccountCarrier.
        If lstAccounts.Items.Count = 0 Then
            lstAccounts.Items.Add(My.Resources.NO_ITEMS_FOUND)
        End If

        Cursor = Cursors.Default
        statusBar.Text = "Subject: " & mailItem.Subject
    End Sub

    ''' <summary>
    ''' Also runs on a double-click in the found list.
    ''' </summary>
    Private Sub btnAdd_Click(sender As Object, e As EventArgs) Handles btnAdd.Click, lstAccounts.DoubleClick
        Dim added As Object

        added = lstAccounts.SelectedItem

        ' The "no items found" placeholder is text, not an account, and is never added.
        If lstAccounts.Items.Count = 0 Or Not TypeOf added Is AccountCarrier Then Exit Sub
        ' The item is moved, not copied; Contains uses object equality, so the same carrier is
        ' never listed twice.
        If lstAccountsChosen.Items.Contains(added) = False Then
            lstAccountsChosen.Items.Add(added)
        End If
        lstAccounts.Items.Remove(added)

    End Sub

    Private Sub btnRemove_Click(sender As Object, e As EventArgs) Handles btnRemove.Click, lstAccountsChosen.DoubleClick
        Dim removed As Object

        removed = lstAccountsChosen.SelectedItem

        ' No type check is needed here, since only AccountCarrier objects ever reach the chosen
        ' list.
        If lstAccountsChosen.Items.Count = 0 Or IsNothing(removed) Then Exit Sub
        If lstAccounts.Items.Contains(removed) = False Then
            lstAccounts.Items.Add(removed)
        End If

        lstAccountsChosen.Items.Remove(removed)

    End Sub

    Private Sub btnRemoveAttachment_Click(sender As Object, e As EventArgs) Handles btnRemoveAttachment.Click

        ' Removing a label means that attachment is not sent, because btnSave walks only the
        ' labels left in the list.
        If lstAttachments.Items.Count = 0 Then
            Exit Sub
        End If

        lstAttachments.Items.Remove(lstAttachments.SelectedItem)
    End Sub


    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        Dim j As Int16, tempByte As Byte
        Dim fileName As String = "", fileExtension As String = "", tempString As String = "", mimeTypeString As String = ""
        Dim byteIndex As Integer, sentAttachmentCount As Integer, counter3 As Int16
        Dim actualIndexOfSelectedAttachment As Short
        Dim matchedAttachmentIndex As Short
        Dim sAttachmentName As String
        Dim allChosenAccounts() As norriTixProxy.Account

        Dim oiEmail As New norriTixProxy.OutlookIntegrationEmail
        ' Both checks run before any file work, so a refused save changes nothing.
        If lstAccountsChosen.Items.Count < 1 Then
            MsgBox("Choose at least one Account!", MsgBoxStyle.Exclamation, My.Resources.EOI)
            Exit Sub
        End If

        If cbContactMethod.SelectedItem Is Nothing Then
            MsgBox("Please choose a Contact Method", MsgBoxStyle.Exclamation, My.Resources.EOI)
            Exit Sub
        End If

        statusBar.Text = "Saving email..."
        Cursor = Cursors.WaitCursor

        With oiEmail
            .to = mailItem.To
            .BCC = mailItem.BCC
            .CC = mailItem.CC
            ' IIf guards the case where the sender address was never set.
            .from = IIf(IsNothing(sSenderSMTP), "", sSenderSMTP).ToString
            .contactMethodRef = CType(cbContactMethod.SelectedItem, DefinedValueCarrier).ContactObject.valueRef
            ' The mail's creation time is sent, not its sent time.
            .date = mailItem.CreationTime
            ' Blank or missing body and subject are replaced with fixed text; both are sent as
            ' UTF-8 bytes.
            If Trim(mailItem.Body & " ") = "" Then
                .message = System.Text.Encoding.UTF8.GetBytes("No body existed for this message")
            Else
                .message = System.Text.Encoding.UTF8.GetBytes(mailItem.Body)
            End If

            If Trim(mailItem.Subject & " ") = "" Then
                .subject = System.Text.Encoding.UTF8.GetBytes("No subject for this message")
            Else
                .subject = System.Text.Encoding.UTF8.GetBytes(mailItem.Subject)
            End If

            If lstAttachments.Items.Count > 0 Then

                ' For each remaining label, the mail's attachments are walked again to find the
                ' one that produced it.
                For j = 0 To lstAttachments.Items.Count - 1
                    actualIndexOfSelectedAttachment = 0
                    sAttachmentName = ""

                    ' Re-scans the mail's attachments to find which one produced this list label.
                    ' The running number counts every attachment, as the labels do.
                    For attachmentIndex As Int16 = 1 To mailItem.Attachments.Count
                        tempString = mailItem.Attachments(attachmentIndex).FileName
                        If Err.Number <> 0 Then Continue For
                            If Err.Number = 0 Then
                                ' Plain names use the "n) name" label; the counter rises for every
                                ' attachment, as attachmentOrder did when the list was built.
                                If Strings.Left(mailItem.Attachments(attachmentIndex).FileName, 1) <> "." Then
                                    actualIndexOfSelectedAttachment += 1
                                    Dim attachmentLabel As String = actualIndexOfSelectedAttachment & ") " & mailItem.Attachments(attachmentIndex).FileName
                                    If attachmentLabel <> lstAttachments.Items(j).ToString Then Continue For
                                    sAttachmentName = mailItem.Attachments(attachmentIndex).FileName
                                    matchedAttachmentIndex = attachmentIndex
                                    Exit For
                                Else
                                    ' Dot names use the "n) Attachmentn.name" label, and the
                                    ' rebuilt name without the number prefix is what gets sent.
                                    actualIndexOfSelectedAttachment += 1
                                    Dim attachmentLabel As String = actualIndexOfSelectedAttachment & ") Attachment" & actualIndexOfSelectedAttachment & mailItem.Attachments(attachmentIndex).FileName
                                    If attachmentLabel = lstAttachments.Items(j).ToString Then
                                        sAttachmentName = "Attachment" & actualIndexOfSelectedAttachment & mailItem.Attachments(attachmentIndex).FileName
                                        matchedAttachmentIndex = attachmentIndex
                                        Exit For
                                    End If
                                End If

                            End If

                    Next

                    If Err.Number = 0 Then
                        sentAttachmentCount += 1
                        ' The array grows by one before the match is known; it shrinks again below
                        ' when no attachment matched.
                        ReDim Preserve oiEmail.attachments(sentAttachmentCount - 1)
                        Dim tempAttachment As New norriTixProxy.Attachment()
                        tempAttachment.filename = sAttachmentName
                        ' Scans from the right for the last dot; for "report.final.pdf" the fourth
                        ' step gives ".pdf".
                        For counter3 = 1 To Len(sAttachmentName)                   ' FIND ATTACHMENT EXTENSION
                            If Strings.Left(Strings.Right(sAttachmentName, counter3), 1) = "." Then
                                fileExtension = Strings.Right(sAttachmentName, counter3)
                                Exit For
                            End If
                        Next counter3

                        If Strings.Left(fileExtension, 1) = "." Then                ' IF FILE EXTENSION WAS SUCCESSFULLY RETRIEVED
                            If Not String.IsNullOrEmpty(mimeTypeString) Then
                                tempAttachment.mimeType = mimeTypeString         ' THE RECIPIENT APPLICATION DICTATES THE APPLICATION WITH WHICH THIS FILE OPENS FROM FENMEFEN
                            Else
                                tempAttachment.mimeType = "application/octet-stream"  ' IN CASE NO MIME TYPE IS KNOWN WE SET THE MIMETYPE TO THE CORRECT DEFAULT VALUE
                            End If
                        Else
                            tempAttachment.mimeType = "application/octet-stream"  ' IN CASE THE FILE EXTENSION CANNOT BE RETRIEVED LOCALLY WE SET THE MIMETYPE TO THE CORRECT DEFAULT VALUE
                        End If

                        ' sAttachmentName stays "" when no attachment matched the label, so the slot
                        ' just added is given back.
                        If sAttachmentName = "" Then
                            sentAttachmentCount -= 1                                           ' ATTACHMENT DID NOT EXIST
                            ' When the count drops back to zero, ReDim to -1 leaves an empty
                            ' array.
                            ReDim Preserve oiEmail.attachments(sentAttachmentCount - 1)
                        Else
                            ' Timer is seconds since midnight, so times 100 gives hundredths,
                            ' making the name unlikely to clash with earlier temp files; the saved
                            ' copy is read back byte by byte.
                            fileName = Utils.getTempDir() & "eoi_" & DateAndTime.Timer * 100 & "_" & sAttachmentName
                            mailItem.Attachments(matchedAttachmentIndex).SaveAsFile(fileName)
                            counter3 = FreeFile()
                            FileOpen(counter3, fileName, OpenMode.Binary)
                            If FileLen(fileName) > 0 Then
                                ReDim tempAttachment.fileContent(FileLen(fileName) - 1)
                                For byteIndex = 0 To UBound(tempAttachment.fileContent)
                                    FileGet(counter3, tempByte)
                                    tempAttachment.fileContent(byteIndex) = tempByte
                                Next byteIndex
                            Else
                                ' A zero-length attachment is sent as a one-byte array holding a
                                ' zero byte.
                                ReDim tempAttachment.fileContent(0)     'SAVING ZERO LENGTH ATTACHMENT AS A ONE BYTE LONG FILE
                            End If
                            FileClose(counter3)
                            ' Clearing attributes first keeps a read-only flag from blocking the
                            ' delete.
                            SetAttr(fileName, FileAttribute.Normal)
                            Kill(fileName)
                            .attachments(sentAttachmentCount - 1) = tempAttachment
                        End If
                    End If
                Next j
            End If
        End With
        '-------------------------------------- sending to attachments array-------------------------

        ReDim allChosenAccounts(lstAccountsChosen.Items.Count - 1)
        ' Every chosen item can be cast to AccountCarrier, because both Activated and btnAdd put
        ' only carriers in this list.
        For j = 0 To lstAccountsChosen.Items.Count - 1
            Dim accountCarrierObject As AccountCarrier = CType(lstAccountsChosen.Items(j), AccountCarrier)
            allChosenAccounts(j) = accountCarrierObject.AccountObject
        Next j

        '-------------------------------------sending the array of accounts---------------------------
        statusBar.Text = "Sending information to fenmeFen..."
        Application.DoEvents()

        ' An empty array is sent rather than Nothing when no attachment was packed.
        If IsNothing(oiEmail.attachments) Then
            Dim oiAttachments(-1) As norriTixProxy.Attachment
            oiEmail.attachments = oiAttachments
        End If

        ' addContact returns the message shown to the user; if it raised the shared critical flag,
        ' the form stays open without showing it.
        Dim resultString As String = addContact(oiEmail, allChosenAccounts)
        Cursor = Cursors.Default
        statusBar.Text = ""
        If criticalIssueOccurred Then Exit Sub

        MsgBox(resultString, vbInformation, My.Resources.ADD_CONTACT_RESULTS)
        ' OK closes the modal form.
        DialogResult = DialogResult.OK
    End Sub

    Private Sub chkMakeDefault_CheckedChanged(sender As Object, e As EventArgs) Handles chkMakeDefault.CheckedChanged
        ' The combo's current text is saved only when the box becomes checked; choosing another
        ' method afterwards is not saved unless the box is toggled again. At load it is compared
        ' with each method's value, ignoring case.
        If chkMakeDefault.CheckState = CheckState.Checked Then
            SaveSetting(My.Resources.PROG_ID, "Settings", "DefaultContactMethod", cbContactMethod.Text)
        End If
    End Sub

    Private Sub imgHelp_Click(sender As Object, e As EventArgs) Handles imgHelp.Click
        ' Opens the help address with the system's default handler.
        Process.Start(My.Resources.HELP_URL)
    End Sub

    Private Sub imgHelp_Paint(sender As Object, e As PaintEventArgs) Handles imgHelp.Paint
        Dim drawString As String = "Help"
        Dim drawFont As New Font("Arial", 9)
        Dim stringSize As SizeF = e.Graphics.MeasureString(drawString, drawFont)
        ' Set up location for drawing the string. 
        Dim drawPoint As New PointF
        ' X is the width minus 1.25 times the text width, leaving a quarter of the text width as
        ' right margin; a 100-pixel box with 28-pixel text gives X = 65. Y stays 0.
        drawPoint.X = imgHelp.Width - (5.0F * stringSize.Width) / 4
        e.Graphics.DrawString(drawString, drawFont, Brushes.Black, drawPoint)
        ' The font is created on every paint, so it is disposed here; the black brush is a shared
        ' stock brush and is not.
        drawFont.Dispose()
    End Sub

End Class
