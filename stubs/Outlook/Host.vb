' Stand-in for Outlook as the add-in's host: loads the add-in as the VSTO runtime would and opens an
' Explorer window on the mails given on the command line.
Imports System.Reflection
Imports Outlook = Microsoft.Office.Interop.Outlook

Public Module Host

    Sub Main(args As String())
        If args.Length < 2 Then
            Console.Error.WriteLine("usage: mono OutlookHost.exe <add-in dll> <current user address> [mail file ...]")
            Environment.Exit(2)
        End If
        ' As Office does, an add-in's unhandled error is shown and the host goes on.
        AddHandler System.Windows.Forms.Application.ThreadException,
            Sub(sender, e) MessageBox.Show(e.Exception.Message, "Add-in error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Dim app = Start(args(0), args(1), args.Skip(2).ToArray())
        System.Windows.Forms.Application.Run(app.ActiveExplorer)
    End Sub

    ''' <summary>Reads the mails, creates the add-in's ThisAddIn, hands it the Application, raises its
    ''' Startup, and shows the Explorer window with its ribbons.</summary>
    Public Function Start(addInPath As String, currentUserAddress As String, mailFiles As String()) As Outlook.Application
        Dim app As New Outlook.Application(currentUserAddress)
        app.Mails.AddRange(mailFiles.Select(Function(f) Outlook.MailItem.FromFile(f, app.Session)))
        ' As the VSTO runtime does, the add-in's own folder serves the assemblies it depends on, whatever their version.
        AddHandler AppDomain.CurrentDomain.AssemblyResolve,
            Function(sender, e)
                Dim file = Path.Combine(Path.GetDirectoryName(Path.GetFullPath(addInPath)), New AssemblyName(e.Name).Name & ".dll")
                Return If(IO.File.Exists(file), Assembly.LoadFrom(file), Nothing)
            End Function
        Dim addInType = Assembly.LoadFrom(addInPath).GetTypes().First(Function(t) t.IsSubclassOf(GetType(Microsoft.Office.Tools.Outlook.OutlookAddInBase)))
        app.addIn = Activator.CreateInstance(addInType, New Microsoft.Office.Tools.Outlook.Factory, app)
        app.addIn.Start()
        app.explorerWindow = New Outlook.Explorer(app)
        app.activeWin = app.explorerWindow
        app.explorerWindow.Show()
        Return app
    End Function
End Module
