' Lets the user review and edit the recipients of the current Outlook mail through three list
' boxes (To, CC, BCC). It fills them from the mail on first activation and searches accounts
' through findAccounts into a grid, from which rows are added to a list. On OK it writes the lists
' back to the mail. Every list entry is held as "name <email>": the duplicate checks compare these
' strings, and getAllEmails cuts the address back out of them, so any new way of adding entries
' must keep that format.
Option Strict Off
Option Explicit On

Imports Microsoft.Office.Interop
Imports System.Windows.Forms
Imports fendaZa.norriTixProxy

Friend Class frmSearch
        Inherits System.Windows.Forms.Form

        ''' <summary>
        ''' Column positions in the grid, matching the order of values passed to searchGrid.Rows.Add
        ''' in populateSearchGrid (name, email, persona type).
        ''' </summary>
        Const NAME_INDEX As Short = 0
        Const EMAIL_INDEX As Short = 1
        ''' <summary>
        ''' Activated fires each time the form regains focus, so this flag limits setup to the first
        ''' time. Without it, switching windows would reload the lists and discard the user's edits.
        ''' </summary>
        Private alreadyActivated As Boolean

        Private Sub frmSearch_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load

            ' The resource version string is appended to whatever caption the label already holds.
            lblVersion.Text = lblVersion.Text & My.Resources.CURRENT_VERSION
            txtSearchPhrase.Text = "" 'removes the favorite from search box default low value state

            'gui controls: enter keypress = btnOK.click
            Me.AcceptButton = Me.btnOK
            ' Enter triggers btnOK and Esc triggers btnCancel.
            Me.CancelButton = Me.btnCancel


        End Sub

        Private Sub frmSearch_Activated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Activated
            If Not alreadyActivated Then
                alreadyActivated = True

                ' The shared currentForm is pointed at this dialog before the connection is
                ' opened.
                currentForm = Me

                ' If the connection cannot be set up, setting DialogResult closes the modal dialog
                ' as cancelled before any recipients are read.
                If initializeConnection(True) = False Then
                    Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
                    Exit Sub
                End If

                lstTo.Items.Clear()
                lstCC.Items.Clear()
                lstBCC.Items.Clear()
                'populate lists with existing recipients in the email

                Dim curMail As Outlook.MailItem = GetCurrentMailItem()

                Dim i As Short
                ' Outlook's Recipients collection is 1-based, so the loop runs from 1 to Count.
                For i = 1 To curMail.Recipients.Count
                    Dim name As String = curMail.Recipients.Item(i).Name
                    ' The SMTP address is looked up from the address entry rather than taken from
                    ' the display name, so getAllEmails later writes real addresses back to the
                    ' mail.
                    Dim email As String = GetSMTPForAddressEntry(curMail.Recipients.Item(i).AddressEntry)

                    ' Each recipient goes to the list matching its To, CC or BCC type, in the same
                    ' "name <email>" form the search grid produces, so the duplicate checks in the
                    ' add buttons also see recipients that were already on the mail.
                    Select Case curMail.Recipients.Item(i).Type
                        Case Outlook.OlMailRecipientType.olTo
                            lstTo.Items.Add(name & " <" & email & ">")
                        Case Outlook.OlMailRecipientType.olCC
                            lstCC.Items.Add(name & " <" & email & ">")
                        Case Outlook.OlMailRecipientType.olBCC
                            lstBCC.Items.Add(name & " <" & email & ">")
                        Case Else
                            MsgBox("Unknown Type")
                    End Select
                Next
            End If
        End Sub

        Private Sub btnSearch_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnSearch.Click
            Me.Cursor = Cursors.WaitCursor


            If Trim(txtSearchPhrase.Text) <> "" Then
                Dim accounts() As norriTixProxy.Account = Nothing
                ' A phrase with "@" after its first character searches by email. Otherwise,
                ' including an "@" in first position, it searches by name.
                If InStr(txtSearchPhrase.Text, "@") > 1 Then
                    accounts = findAccounts("", txtSearchPhrase.Text, False)
                Else
                    accounts = findAccounts(txtSearchPhrase.Text, "", True)
                End If
                ' When findAccounts flags a critical issue, the handler leaves at once without
                ' touching the grid or resetting the cursor.
                If criticalIssueOccurred Then
                    Exit Sub
                End If
                ' A phrase wrapped in double quotes narrows the results to one name. For the text
                ' "Pat" in quotes (length 5), Mid(text, 2, 3) gives Pat, which is compared without
                ' regard to case. The TextLength > 1 test keeps a lone quote character from
                ' counting as both ends.
                If txtSearchPhrase.TextLength > 1 And Strings.Left(txtSearchPhrase.Text, 1) = """" And Strings.Right(txtSearchPhrase.Text, 1) = """" Then
                    'do an exact name match
                    If accounts IsNot Nothing Then
                        For Each acct In accounts
                            If LCase(acct.name) = LCase(Mid(txtSearchPhrase.Text, 2, txtSearchPhrase.TextLength - 2)) Then
                                ' The first match replaces the whole array. If nothing matches,
                                ' the full result list is shown unchanged.
                                accounts = New norriTixProxy.Account() {acct}
                                Exit For
                            End If
                        Next
                    End If
                End If
                populateSearchGrid(accounts)
            Else
                MsgBox("Please provide a search name.", vbExclamation + vbOKOnly, "Search Name Required")
            End If


            Me.Cursor = Cursors.Default
        End Sub

        Private Sub populateSearchGrid(ByVal accounts() As norriTixProxy.Account)
            searchGrid.Rows.Clear()
            ' Adding rows is enabled only while filling, then turned off again so the user cannot
            ' type rows of their own.
            searchGrid.AllowUserToAddRows = True
            If IsNothing(accounts) OrElse accounts.Count = 0 Then
                ' An empty or missing result shows a placeholder row. getSelectedRowAccountString
                ' recognises it by its name and refuses to add it.
                searchGrid.Rows.Add(My.Resources.NO_ITEMS_FOUND, "", "")
            Else
                For Each oAccount In accounts
                    searchGrid.Rows.Add(oAccount.name, oAccount.email, oAccount.personaType)
                Next
            End If
            searchGrid.AllowUserToAddRows = False
        End Sub

        Public Function getSelectedRowAccountString() As String
            Dim rowToAdd As DataGridViewRow = searchGrid.CurrentRow()
            If rowToAdd Is Nothing Then
                Return ""
            End If
            Dim nameToAdd As String = rowToAdd.Cells(NAME_INDEX).Value.ToString()
            Dim emailToAdd As String = rowToAdd.Cells(EMAIL_INDEX).Value.ToString()
            ' Only rows with a non-empty email and a name other than the placeholder give a
            ' recipient string. Anything else returns "", which the callers treat as nothing to
            ' add.
            If nameToAdd <> My.Resources.NO_ITEMS_FOUND AndAlso emailToAdd <> "" Then
                Return nameToAdd & " <" & emailToAdd & ">"
            Else
                Return ""
            End If
        End Function

        Private Sub btnTo_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnTo.Click
            Dim toAdd As String = getSelectedRowAccountString()
            ' The Contains check is an exact string match, so the same "name <email>" text is
            ' never listed twice in one list.
            If toAdd <> "" AndAlso Not lstTo.Items.Contains(toAdd) Then
                lstTo.Items.Add(toAdd)
            End If
        End Sub

        Private Sub btnCC_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnCC.Click
            Dim toAdd As String = getSelectedRowAccountString()
            If toAdd <> "" AndAlso Not lstCC.Items.Contains(toAdd) Then
                lstCC.Items.Add(toAdd)
            End If
        End Sub

        Private Sub btnBCC_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnBCC.Click
            Dim toAdd As String = getSelectedRowAccountString()
            If toAdd <> "" AndAlso Not lstBCC.Items.Contains(toAdd) Then
                lstBCC.Items.Add(toAdd)
            End If
        End Sub

        Private Sub btnOK_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnOK.Click
            'replace the value of the current email's To, CC and BCC with the values in the 
            ' search form's To, CC, and BCC listboxes

            Dim curMail As Outlook.MailItem = GetCurrentMailItem()

            ' With all three lists empty, nothing is written and DialogResult stays unset, so the
            ' dialog stays open.
            If Not (lstTo.Items.Count = 0 And lstCC.Items.Count = 0 And lstBCC.Items.Count = 0) Then
                curMail.To = getAllEmails(lstTo)
                curMail.CC = getAllEmails(lstCC)
                curMail.BCC = getAllEmails(lstBCC)

                curMail = Nothing
                ' Setting DialogResult to OK closes the modal dialog.
                Me.DialogResult = System.Windows.Forms.DialogResult.OK
            End If
        End Sub

        Private Function getAllEmails(ByVal list As System.Windows.Forms.ListBox) As String
            Dim sAddress, sEmail As String
            Dim i, nPos As Short
            Dim res As String = ""
            For i = 0 To list.Items.Count - 1
                sAddress = list.Items(i).ToString()
                nPos = InStr(sAddress, "<")
                ' The address is the text between "<" and the final character. For "A <bc>", Len
                ' is 6 and nPos is 3, so Mid(s, 4, 2) gives bc. The addresses are then joined with
                ' "; ".
                sEmail = Mid(sAddress, nPos + 1, Len(sAddress) - nPos - 1)
                If sEmail <> "" Then
                    If res <> "" Then res = res & "; "
                    res = res & sEmail
                End If
            Next

            Return res
        End Function

        Private Sub lstTo_DoubleClick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lstTo.DoubleClick
            ' remove the current row from the current list
            lstTo.Items.Remove(lstTo.SelectedItem)

        End Sub

        Private Sub lstCC_DoubleClick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lstCC.DoubleClick
            ' remove the current row from the current list
            lstCC.Items.Remove(lstCC.SelectedItem)
        End Sub

        Private Sub lstBCC_DoubleClick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lstBCC.DoubleClick
            ' remove the current row from the current list
            lstBCC.Items.Remove(lstBCC.SelectedItem)
        End Sub

        Private Sub searchGrid_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles searchGrid.CellDoubleClick
            'adds the selected row to the To: list.
            Dim toAdd As String = getSelectedRowAccountString()
            ' Double-clicking a grid row does the same as btnTo, adding the row to the To list.
            If toAdd <> "" AndAlso Not lstTo.Items.Contains(toAdd) Then
                lstTo.Items.Add(toAdd)
            End If
        End Sub

        Private Sub imgHelp_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles imgHelp.Click
            Process.Start(My.Resources.HELP_URL)
        End Sub


        'draws the Help caption on the help/support icon.
        Private Sub imgHelp_Paint(sender As Object, e As PaintEventArgs) Handles imgHelp.Paint
            Dim aString As String = "Help"
            Dim aFont As Font = New Font("Arial", 9)
            Dim aSize As SizeF
            aSize = e.Graphics.MeasureString(aString, aFont)
            Dim aPoint As PointF
            aPoint = New PointF
            ' X is set so the caption ends a quarter of its own width before the right edge. For
            ' an icon 60 wide and a caption 24 wide, X = 60 - 30 = 30. Y stays 0, at the top.
            aPoint.X = Me.imgHelp.Width - (5.0F * aSize.Width / 4.0F)
            e.Graphics.DrawString(aString, aFont, System.Drawing.Brushes.Black, aPoint)
            ' The font is created on every paint, so it is disposed here to free it each time.
            aFont.Dispose()

        End Sub
    End Class
