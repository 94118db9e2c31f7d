Imports fendaZa

''' <summary>The compose ribbon on the sample draft: "Send &amp; Add to fenmeFen" and "Search fenmeFen".</summary>
Public Class ComposeTests
    Inherits AddInTest

    Private Shared Sub Search(f As frmSearch, phrase As String)
        f.txtSearchPhrase.Text = phrase
        f.btnSearch.PerformClick()
    End Sub

    ''' <summary>
    ''' The first cell of each grid row as text; CStr turns an empty cell into an empty string.
    ''' </summary>
    Private Shared Function GridNames(f As frmSearch) As String()
        Return f.searchGrid.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells(0).Value)).ToArray()
    End Function

    ''' <summary>
    ''' Moving the current cell to the row's first cell is how a row is chosen before btnTo, btnCC
    ''' or btnBCC act on it.
    ''' </summary>
    Private Shared Sub SelectRow(f As frmSearch, row As Integer)
        f.searchGrid.CurrentCell = f.searchGrid.Rows(row).Cells(0)
    End Sub

    <Fact>
    Public Sub SendAndAddChecksTheNamesFilesTheDraftAndSendsIt()
        ' The draft is mail 3, that is app.Mails(2); its To holds one recipient that does not
        ' resolve, which the names dialog asks about.
        Dim draft = app.Mails(2)
        Dim inspector = OpenMail(app, 3)
        Drive(Sub() Click(inspector, "Send && Add to fenmeFen"),
              NamesDialog(Sub(names, form)
                              ' The unresolved recipient is rewritten to a full name and address
                              ' before OK, so both accounts can then be chosen.
                              names.Text = names.Text.Replace("To: bob", "To: Bob Jones <bob.jones@example.net>")
                              form.Controls.OfType(Of Button).Single(Function(b) b.Text = "OK").PerformClick()
                          End Sub),
              OnAddContact(Sub(f)
                               Assert.Equal({"Bob Jones", "Riverside Library"}, Names(f.lstAccountsChosen))
                               f.btnSave.PerformClick()
                           End Sub),
              OnMessage(Sub(text) Assert.Equal("Email 'Reading room opening' added to 2 accounts: Bob Jones, Riverside Library", text)))
        ' Send & Add sends the draft and closes its inspector.
        Assert.True(draft.Sent)
        Assert.True(inspector.IsDisposed)
        For Each account In {"ACC-1003", "ACC-1004"}
            ' The kept To lists the recipients in the draft's order, with the corrected one under
            ' its display name.
            Assert.Contains("To: Riverside Library; Bob Jones", File.ReadAllText(Path.Combine(Kept(account).Single(), "email.txt")))
        Next
    End Sub

    <Fact>
    Public Sub CancellingTheNamesDialogSendsNothing()
        ' Cancel in the names dialog stops before the add-contact dialog: the draft stays unsent
        ' and the server keeps no email.
        Drive(Sub() Click(OpenMail(app, 3), "Send && Add to fenmeFen"),
              NamesDialog(Sub(names, form) form.CancelButton.PerformClick()))
        Assert.False(app.Mails(2).Sent)
        Assert.Empty(Directory.GetDirectories(emailFolder))
    End Sub

    <Fact>
    Public Sub SearchAddsPeopleFoundToTheListsAndOkWritesThemToTheDraft()
        ' The To list starts from the draft's recipients; the unresolved one shows its typed text
        ' as both name and address.
        Dim inspector = OpenMail(app, 3)
        Drive(Sub() Click(inspector, "Search fenmeFen"),
              OnSearch(Sub(f)
                           Assert.Equal({"Riverside Library <info@riverside-library.example>", "bob <bob>"}, Texts(f.lstTo))
                           Search(f, "smith")
                           Assert.Equal({"Ann Smith", "John Smith"}, GridNames(f))
                           ' Grid row 0 goes to CC; row 1 is double-clicked and also sent by To,
                           ' yet appears in To once, and the To index 1 later removed by
                           ' double-click is the unresolved entry.
                           SelectRow(f, 0)
                           f.btnCC.PerformClick()
                           SelectRow(f, 1)
                           Raise(f.searchGrid, "OnCellDoubleClick", New DataGridViewCellEventArgs(0, 1))
                           f.btnTo.PerformClick()
                           Search(f, "bob.jones@example.net")
                           SelectRow(f, 0)
                           f.btnBCC.PerformClick()
                           f.lstTo.SelectedIndex = 1
                           Raise(f.lstTo, "OnDoubleClick")
                           Assert.Equal({"Riverside Library <info@riverside-library.example>", "John Smith <john.smith@example.org>"}, Texts(f.lstTo))
                           f.btnOK.PerformClick()
                       End Sub))
        Dim draft = app.Mails(2)
        ' OK writes bare addresses joined by "; " into To, CC and BCC, and the open inspector's
        ' view shows the new To.
        Assert.Equal("info@riverside-library.example; john.smith@example.org", draft.To)
        Assert.Equal("ann.smith@example.org", draft.CC)
        Assert.Equal("bob.jones@example.net", draft.BCC)
        Assert.Contains("To: info@riverside-library.example; john.smith@example.org", inspector.View.Text)
    End Sub

    <Fact>
    Public Sub SearchRefusesAnEmptyPhraseTheNoItemsRowAndEmptyLists()
        Drive(Sub() Click(OpenMail(app, 3), "Search fenmeFen"),
              OnSearch(Sub(f) Search(f, "")),
              OnMessage(Sub(text) Assert.Equal("Please provide a search name.", text)),
              OnSearch(Sub(f)
                           ' A quoted name that matches no account exactly yields the
                           ' NO_ITEMS_FOUND row, which To does not add, so the two draft entries
                           ' remain.
                           Search(f, """Nobody Here""")
                           Assert.Equal({fendaZa.My.Resources.NO_ITEMS_FOUND}, GridNames(f))
                           SelectRow(f, 0)
                           f.btnTo.PerformClick()
                           Assert.Equal(2, f.lstTo.Items.Count)
                           ' To is emptied by double-clicking index 0 until none remain; OK then
                           ' keeps the dialog open, and Cancel leaves the draft's To as it was.
                           While f.lstTo.Items.Count > 0
                               f.lstTo.SelectedIndex = 0
                               Raise(f.lstTo, "OnDoubleClick")
                           End While
                           f.btnOK.PerformClick()
                           Assert.True(f.Visible)
                           f.btnCancel.PerformClick()
                       End Sub))
        Assert.Equal("Riverside Library; bob", app.Mails(2).To)
    End Sub
End Class

''' <summary>Help in both dialogs: its icon shows the "Help" caption.</summary>
Public Class HelpTests
    Inherits AddInTest

    ''' <summary>
    ''' Renders the icon into a bitmap and reports whether any pixel has HSL brightness under 0.3,
    ''' taking dark pixels as the drawn caption: black scores 0.0, white 1.0.
    ''' </summary>
    Private Shared Function CaptionDrawn(icon As PictureBox) As Boolean
        Using picture As New Bitmap(icon.Width, icon.Height)
            icon.DrawToBitmap(picture, New Rectangle(0, 0, icon.Width, icon.Height))
            Return Enumerable.Range(0, icon.Width).Any(Function(x) Enumerable.Range(0, icon.Height).Any(Function(y) picture.GetPixel(x, y).GetBrightness() < 0.3))
        End Using
    End Function

    <Fact>
    Public Sub HelpIconShowsItsCaptionInBothDialogs()
        ' Both dialogs are checked in one test: the add-contact dialog from the explorer and the
        ' search dialog from a draft's inspector.
        SelectMail(app, 1)
        Drive(Sub() Click(app.ActiveExplorer, "Add to fenmeFen"),
              OnAddContact(Sub(f)
                               Assert.True(CaptionDrawn(f.imgHelp))
                               f.btnCancel.PerformClick()
                           End Sub))
        Drive(Sub() Click(OpenMail(app, 3), "Search fenmeFen"),
              OnSearch(Sub(f)
                           Assert.True(CaptionDrawn(f.imgHelp))
                           f.btnCancel.PerformClick()
                       End Sub))
    End Sub
End Class
