Imports System.Net
Imports System.Net.Sockets
Imports Outlook = Microsoft.Office.Interop.Outlook

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>One step of a modal dialog run: waits until the topmost open form matches, then acts on it.</summary>
Public Class DialogStep
    Public ReadOnly Matches As Func(Of Form, Boolean)
    Public ReadOnly Act As Action(Of Form)

    Public Sub New(matches As Func(Of Form, Boolean), act As Action(Of Form))
        Me.Matches = matches
        Me.Act = act
    End Sub
End Class

''' <summary>The service stand-in, settings that point at it, and the host with the add-in, for one test.</summary>
Public MustInherit Class AddInTest
    Implements IDisposable
    Protected server As fenmeFenServer.Server
    Protected ReadOnly emailFolder As String = NewFolder()
    Protected ReadOnly url As String
    Protected ReadOnly app As Outlook.Application

    Protected Sub New(Optional dataFile As String = Nothing)
        url = StartServer(server, emailFolder, dataFile)
        KeepSettings(url)
        app = StartHost()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        CloseWindows()
        server.Stop()
    End Sub

    ''' <summary>The folders of the emails that the stand-in kept for an account.</summary>
    Protected Function Kept(accountRef As String) As String()
        Dim folder = Path.Combine(emailFolder, accountRef)
        Return If(Directory.Exists(folder), Directory.GetDirectories(folder), New String() {})
    End Function
End Class

''' <summary>Starts the service stand-in and the host with the add-in, and drives modal dialogs.</summary>
Public Module TestHost
    Public Const CurrentUser As String = "Dana Lee <dana.lee@fendaza.example>"
    Public Const DatabaseId As String = "fendaza-demo"
    Public Const Password As String = "letmein"
    Public ReadOnly BaseDir As String = AppDomain.CurrentDomain.BaseDirectory

    Public Function NewFolder() As String
        Dim folder = Path.Combine(Path.GetTempPath(), "fendaZa.Tests", Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(folder)
        Return folder
    End Function

    Public Function FreePort() As Integer
        Dim listener As New TcpListener(IPAddress.Loopback, 0)
        listener.Start()
        Dim port = CType(listener.LocalEndpoint, IPEndPoint).Port
        listener.Stop()
        Return port
    End Function

    ''' <summary>Starts the service stand-in on a free loopback port; returns its address.</summary>
    Public Function StartServer(ByRef server As fenmeFenServer.Server, emailFolder As String, Optional dataFile As String = Nothing) As String
        Dim url = "http://127.0.0.1:" & FreePort() & "/service/"
        server = New fenmeFenServer.Server(If(dataFile, Path.Combine(BaseDir, "fenmeFen.xml")), emailFolder)
        server.Start(url)
        Return url
    End Function

    ''' <summary>Keeps the connection settings, as a first login would; Nothing clears them all.</summary>
    Public Sub KeepSettings(url As String)
        If GetAllSettings(fendaZa.My.Resources.PROG_ID, "Settings") IsNot Nothing Then DeleteSetting(fendaZa.My.Resources.PROG_ID)
        If url Is Nothing Then Exit Sub
        SaveSetting(fendaZa.My.Resources.PROG_ID, "Settings", "ServiceUrl", url)
        SaveSetting(fendaZa.My.Resources.PROG_ID, "Settings", "DatabaseId", DatabaseId)
        SaveSetting(fendaZa.My.Resources.PROG_ID, "Settings", "Password", Password)
    End Sub

    ''' <summary>The host with the add-in and the sample mails: received (1), sent (2), draft (3).</summary>
    Public Function StartHost() As Outlook.Application
        Dim mails = {"received.txt", "sent.txt", "draft.txt"}.Select(Function(m) Path.Combine(BaseDir, "mails", m)).ToArray()
        Return Host.Start(GetType(fendaZa.ThisAddIn).Assembly.Location, CurrentUser, mails)
    End Function

    Public Sub CloseWindows()
        For Each form In Application.OpenForms.Cast(Of Form).ToList()
            form.Close()
        Next
    End Sub

    ''' <summary>Selects mail n (1-based) in the Explorer, or opens it in an Inspector, and returns it.</summary>
    Public Function SelectMail(app As Outlook.Application, n As Integer) As Outlook.MailItem
        app.ActiveExplorer.MailList.ClearSelected()
        app.ActiveExplorer.MailList.SelectedIndex = n - 1
        Return app.Mails(n - 1)
    End Function

    Public Function OpenMail(app As Outlook.Application, n As Integer) As Outlook.Inspector
        app.Mails(n - 1).Display()
        Return app.ActiveInspector
    End Function

    Public Function RibbonButtons(window As Outlook.OutlookWindow) As String()
        Return window.RibbonBar.Controls.Cast(Of Control).Select(Function(c) c.Text).ToArray()
    End Function

    Public Function Texts(list As ListBox) As String()
        Return list.Items.Cast(Of Object).Select(Function(i) i.ToString()).ToArray()
    End Function

    ''' <summary>The account names in a list of accounts.</summary>
    Public Function Names(list As ListBox) As String()
        Return Texts(list).Select(Function(t) t.Split("<"c)(0).Trim()).ToArray()
    End Function

    ''' <summary>Raises a control's event as the user's mouse would (OnClick, OnDoubleClick, ...).</summary>
    Public Sub Raise(control As Control, eventMethod As String, Optional args As EventArgs = Nothing)
        control.GetType().GetMethod(eventMethod, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(control, {If(args, EventArgs.Empty)})
    End Sub

    Public Sub Click(window As Outlook.OutlookWindow, label As String)
        CType(window.RibbonBar.Controls.Cast(Of Control).Single(Function(c) c.Text = label), Button).PerformClick()
    End Sub

    ''' <summary>Runs act, which opens modal dialogs, while a timer runs the steps in order on them.</summary>
    Public Sub Drive(act As Action, ParamArray steps As DialogStep())
        Dim index = 0
        Dim failure As Exception = Nothing
        Dim deadline = Date.Now.AddSeconds(20)
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick,
            Sub()
                Dim top = Application.OpenForms.Cast(Of Form).LastOrDefault(Function(f) f.Visible)
                If index < steps.Length AndAlso top IsNot Nothing AndAlso steps(index).Matches(top) Then
                    Dim current = steps(index)
                    index += 1
                    top.BeginInvoke(New MethodInvoker(
                        Sub()
                            Try
                                current.Act(top)
                            Catch ex As Exception
                                If failure Is Nothing Then failure = ex
                            End Try
                        End Sub))
                ElseIf Date.Now > deadline OrElse failure IsNot Nothing Then
                    ' A step that is not reached, or that failed: close the dialogs so that act returns.
                    If failure Is Nothing Then failure = New TimeoutException("Dialog step " & (index + 1) & " was not reached; topmost form: " & top?.Text)
                    If top IsNot Nothing AndAlso Not TypeOf top Is Outlook.OutlookWindow Then top.Close()
                End If
            End Sub
        timer.Start()
        Try
            act()
        Finally
            timer.Stop()
        End Try
        If failure IsNot Nothing Then Throw New Exception(failure.Message, failure)
        Assert.True(index = steps.Length, "Only " & index & " of " & steps.Length & " dialog steps were reached.")
    End Sub

    ''' <summary>A step on a dialog of type T, once ready says it has finished loading.</summary>
    Public Function OnDialog(Of T As Form)(act As Action(Of T), Optional ready As Func(Of T, Boolean) = Nothing) As DialogStep
        Return New DialogStep(Function(f) TypeOf f Is T AndAlso (ready Is Nothing OrElse ready(f)), Sub(f) act(f))
    End Function

    ''' <summary>frmAddContact once its setup has run (its status bar shows the subject).</summary>
    Friend Function OnAddContact(act As Action(Of fendaZa.frmAddContact)) As DialogStep
        Return OnDialog(act, Function(f) f.statusBar.Text.StartsWith("Subject: "))
    End Function

    ''' <summary>The host's select-names dialog: act gets its text box and the dialog.</summary>
    Public Function NamesDialog(act As Action(Of TextBox, Form)) As DialogStep
        Return New DialogStep(Function(f) f.Name = "SelectNames", Sub(f) act(f.Controls.OfType(Of TextBox).Single(), f))
    End Function

    ''' <summary>frmSearch once its setup has listed the mail's recipients.</summary>
    Friend Function OnSearch(act As Action(Of fendaZa.frmSearch)) As DialogStep
        Return OnDialog(act, Function(f) f.lstTo.Items.Count > 0)
    End Function

    ''' <summary>A message box: check gets its text, then it is closed with OK.</summary>
    Public Function OnMessage(Optional check As Action(Of String) = Nothing) As DialogStep
        Return New DialogStep(Function(f) f.GetType().Name = "MessageBoxForm",
            Sub(f)
                Dim text = CStr(f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(f))
                f.Controls.OfType(Of Button).First().PerformClick()
                check?.Invoke(text)
            End Sub)
    End Function

    ''' <summary>An input box: answered with the text and OK.</summary>
    Public Function Answer(text As String, Optional check As Action(Of String) = Nothing) As DialogStep
        Return New DialogStep(Function(f) f.GetType() Is GetType(Form) AndAlso f.Controls.OfType(Of TextBox).Count = 1 AndAlso f.Controls.OfType(Of Label).Any(),
            Sub(f)
                check?.Invoke(f.Controls.OfType(Of Label).First().Text)
                f.Controls.OfType(Of TextBox).First().Text = text
                f.Controls.OfType(Of Button).First(Function(b) b.Text = "OK").PerformClick()
            End Sub)
    End Function
End Module
