Imports Outlook = Microsoft.Office.Interop.Outlook

''' <summary>The add-in started in the host stand-in: its ribbons in each window, Globals, and Utils.</summary>
Public Class HostTests
    Implements IDisposable
    ''' <summary>
    ''' xUnit builds a new instance for each test, so every test gets a fresh host with the add-in
    ''' and the three sample mails. app.Mails is zero-based, while OpenMail and SelectMail take
    ''' 1-based numbers.
    ''' </summary>
    Private ReadOnly app As Outlook.Application = StartHost()

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Closing every open form keeps Inspectors and leftover dialogs from becoming the active
        ' window or topmost form in the next test.
        CloseWindows()
    End Sub

    <Fact>
    Public Sub StartsInTheHostWithEachRibbonWhereItsTypePutsIt()
        Assert.Same(app, fendaZa.Globals.ThisAddIn.Application)
        ' OpenMail returns app.ActiveInspector, so each call must come right after its own Display
        ' to capture that mail's window.
        Dim received = OpenMail(app, 1)
        Dim draft = OpenMail(app, 3)
        Assert.Equal({"Add to fenmeFen"}, RibbonButtons(app.ActiveExplorer))
        Assert.Equal({"Add to fenmeFen"}, RibbonButtons(received))
        ' The doubled ampersand is compared as the button's Text stores it; WinForms displays it
        ' as a single one.
        Assert.Equal({"Send && Add to fenmeFen", "Search fenmeFen"}, RibbonButtons(draft))

        ' Ribbons are looked up by window: Explorers and read Inspectors get only the read ribbon,
        ' compose Inspectors only the compose ribbon, and no two windows share an instance.
        Dim ribbons = fendaZa.Globals.Ribbons
        Assert.NotNull(ribbons(app.ActiveExplorer).rbNorritixRead)
        Assert.Null(ribbons(app.ActiveExplorer).rbNorritixCompose)
        Assert.NotNull(ribbons(draft).rbNorritixCompose)
        Assert.Null(ribbons(draft).rbNorritixRead)
        Assert.NotSame(ribbons(received).rbNorritixRead, ribbons(app.ActiveExplorer).rbNorritixRead)
    End Sub

    <Fact>
    Public Sub CurrentMailItemIsTheExplorerSelectionOrTheInspectorsMail()
        Dim sent = SelectMail(app, 2)
        Assert.Same(sent, fendaZa.Utils.GetCurrentMailItem())
        OpenMail(app, 3)
        ' app.Mails(2) is the draft opened just above, so an active Inspector's mail takes
        ' precedence over the Explorer selection.
        Assert.Same(app.Mails(2), fendaZa.Utils.GetCurrentMailItem())
    End Sub

    <Fact>
    Public Sub CurrentMailItemOfAnEmptySelectionIsNothingAndSaysWhy()
        app.ActiveExplorer.MailList.ClearSelected()
        ' result is seeded with a mail so that the Null assertion proves the call returned
        ' Nothing.
        Dim result As Outlook.MailItem = app.Mails(0)
        ' The message box is modal, so without this step the call would block until Drive's
        ' deadline.
        Drive(Sub() result = fendaZa.Utils.GetCurrentMailItem(),
              OnMessage(Sub(text) Assert.StartsWith("An error occured trying to get the current mail item.", text)))
        Assert.Null(result)
    End Sub

    <Fact>
    Public Sub SmtpAddressOfSmtpAndExchangeEntries()
        Dim received = app.Mails(0)
        Assert.Equal("dana.lee@fendaza.example", fendaZa.Utils.GetSMTPForAddressEntry(received.Recipients(1).AddressEntry))
        ' The second recipient is an Exchange entry, so its SMTP address must be looked up rather
        ' than passed through.
        Assert.Equal("EX", received.Recipients(2).AddressEntry.Type)
        Assert.Equal("john.smith@example.org", fendaZa.Utils.GetSMTPForAddressEntry(received.Recipients(2).AddressEntry))
    End Sub

    <Fact>
    Public Sub CheckNamesPassesResolvedRecipientsWithoutAsking()
        Dim passed As Boolean
        ' With no steps, any dialog the call opens is closed only at the deadline and fails the
        ' test, so resolved recipients must not prompt.
        Drive(Sub() passed = fendaZa.Utils.RunCheckNames(app.Mails(1)))
        Assert.True(passed)
        Assert.Equal("Bob Jones", app.Mails(1).To)
    End Sub

    <Fact>
    Public Sub CheckNamesLetsTheUserCorrectAnUnresolvedRecipient()
        Dim draft = app.Mails(2)
        Dim passed As Boolean
        Drive(Sub() passed = fendaZa.Utils.RunCheckNames(draft),
              NamesDialog(Sub(names, form)
                              ' Each recipient appears as one line with its field prefix: resolved
                              ' ones with their address, the unresolved one as typed.
                              Assert.Equal({"To: Riverside Library <info@riverside-library.example>", "To: bob"}, names.Lines)
                              ' Replacing the second line with a Cc line moves the corrected
                              ' recipient to CC, as the To and CC assertions confirm.
                              names.Text = names.Lines(0) & vbCrLf & "Cc: Bob Jones <bob.jones@example.net>"
                              form.Controls.OfType(Of Button).Single(Function(b) b.Text = "OK").PerformClick()
                          End Sub))
        Assert.True(passed)
        Assert.Equal("Riverside Library", draft.To)
        Assert.Equal("Bob Jones", draft.CC)
        Assert.True(draft.Recipients.Cast(Of Outlook.Recipient).All(Function(r) r.Resolved))
        Assert.True(draft.Saved)
    End Sub

    <Fact>
    Public Sub CheckNamesCancelledFails()
        Dim draft = app.Mails(2)
        ' passed starts True so that the False assertion proves the cancel path set it.
        Dim passed = True
        Drive(Sub() passed = fendaZa.Utils.RunCheckNames(draft),
              NamesDialog(Sub(names, form) form.CancelButton.PerformClick()))
        Assert.False(passed)
        ' Cancelling leaves the recipients as typed, including the unresolved entry.
        Assert.Equal("Riverside Library; bob", draft.To)
    End Sub
End Class
