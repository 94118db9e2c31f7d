' Stand-in for Outlook's Explorer and Inspector windows: plain WinForms windows that show mails and,
' as buttons, the add-in's ribbon buttons whose RibbonType names the window.
Imports Microsoft.Office.Tools.Ribbon

Namespace Microsoft.Office.Interop.Outlook

    ''' <summary>
    ''' Imitates Outlook's Explorer and Inspector as WinForms forms. Each form turns its own ribbons
    ''' into buttons, and a click runs the ribbon handler, then redraws this window and the
    ''' Explorer's mail list. Activating or closing a form updates the Application's active window
    ''' and Inspector.
    ''' </summary>
    Public MustInherit Class OutlookWindow
        Inherits Form
        Friend ReadOnly app As Application
        Public ReadOnly Property RibbonBar As New FlowLayoutPanel With {.Dock = DockStyle.Top, .AutoSize = True}

        Protected Sub New(app As Application, ribbonId As String)
            Me.app = app
            Size = New Size(640, 420)
            Controls.Add(RibbonBar)
            For Each ribbon In app.addIn.CreateRibbons(Me, ribbonId)
                For Each button In ribbon.Tabs.SelectMany(Function(t) t.Groups).SelectMany(Function(g) g.Items).OfType(Of RibbonButton)()
                    Dim ribbonButton = button
                    Dim b As New Button With {.Text = ribbonButton.Label, .AutoSize = True, .Name = ribbonButton.Name}
                    AddHandler b.Click, Sub()
                                            ribbonButton.PerformClick()
                                            If Not IsDisposed Then ShowItem()
                                            app.explorerWindow.ShowItem()
                                        End Sub
                    RibbonBar.Controls.Add(b)
                Next
            Next
        End Sub

        Friend MustOverride Sub ShowItem()

        Protected Overrides Sub OnActivated(e As EventArgs)
            app.activeWin = Me
            MyBase.OnActivated(e)
        End Sub

        Protected Overrides Sub OnShown(e As EventArgs)
            app.activeWin = Me
            MyBase.OnShown(e)
        End Sub
    End Class

    ''' <summary>The main window: the list of mails; its selection is Selection.</summary>
    Public Class Explorer
        Inherits OutlookWindow
        Public ReadOnly Property MailList As New ListBox With {.Dock = DockStyle.Fill, .SelectionMode = SelectionMode.MultiExtended}

        Friend Sub New(app As Application)
            MyBase.New(app, "Microsoft.Outlook.Explorer")
            Text = "Inbox - Outlook"
            Controls.Add(MailList)
            MailList.BringToFront()
            MailList.Items.AddRange(app.Mails.ToArray())
            AddHandler MailList.DoubleClick, Sub() CType(MailList.SelectedItem, MailItem)?.Display()
        End Sub

        Public ReadOnly Property Selection As Selection
            Get
                Return New Selection(MailList.SelectedItems)
            End Get
        End Property

        Friend Overrides Sub ShowItem()
            MailList.Invalidate()
        End Sub
    End Class

    ''' <summary>One mail's window: its To, CC, BCC, Subject, Body and attachment names.</summary>
    Public Class Inspector
        Inherits OutlookWindow
        Public ReadOnly Property CurrentItem As Object
        Public ReadOnly Property View As New TextBox With {.Dock = DockStyle.Fill, .Multiline = True, .ReadOnly = True}

        Friend Sub New(app As Application, mail As MailItem)
            MyBase.New(app, If(mail.Sent, "Microsoft.Outlook.Mail.Read", "Microsoft.Outlook.Mail.Compose"))
            CurrentItem = mail
            app.inspectorWindow = Me
            Controls.Add(View)
            View.BringToFront()
            ShowItem()
        End Sub

        Friend Overrides Sub ShowItem()
            Dim mail As MailItem = CurrentItem
            Text = mail.Subject & If(mail.Sent, "", " - Draft")
            View.Text = String.Join(Environment.NewLine, {
                "To: " & mail.To, "CC: " & mail.CC, "BCC: " & mail.BCC, "Subject: " & mail.Subject,
                "Attachments: " & String.Join(", ", mail.Attachments.list.Select(Function(a) a.FileName)), "", mail.Body})
        End Sub

        Protected Overrides Sub OnActivated(e As EventArgs)
            app.inspectorWindow = Me
            MyBase.OnActivated(e)
        End Sub

        Protected Overrides Sub OnFormClosed(e As FormClosedEventArgs)
            If app.activeWin Is Me Then app.activeWin = app.explorerWindow
            If app.inspectorWindow Is Me Then app.inspectorWindow = Nothing
            MyBase.OnFormClosed(e)
        End Sub
    End Class
End Namespace
