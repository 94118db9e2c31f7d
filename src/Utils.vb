Imports Outlook = Microsoft.Office.Interop.Outlook

Module Utils


    Function GetCurrentMailItem() As Outlook.MailItem

        Dim olApp As Outlook.Application = Globals.ThisAddIn.Application
        Dim selObj As Object = Nothing
        Dim mailItem As Outlook.MailItem = Nothing

        Try

            'Get the currently selected item or active window for the application
            Select Case TypeName(olApp.ActiveWindow)
                Case "Explorer"
                    ' Outlook collections are 1-based, so an empty selection throws here and the
                    ' catch below returns Nothing.
                    selObj = olApp.ActiveExplorer.Selection.Item(1)
                Case "Inspector"
                    selObj = olApp.ActiveInspector.CurrentItem
                Case Else
                    selObj = Nothing
            End Select

            ' An item that is not a MailItem fails this cast, so the catch shows its message and
            ' Nothing is returned.
            mailItem = selObj
        Catch ex As Exception
            MsgBox("An error occured trying to get the current mail item. The current item is possibly not an email.")
        End Try

        Return mailItem
    End Function

    Function GetCurrentOutlookUserAE() As Outlook.AddressEntry
        Dim olApp As Outlook.Application = Globals.ThisAddIn.Application
        Return olApp.Session.CurrentUser.AddressEntry
    End Function

    Function GetSMTPForAddressEntry(ByVal anAddressEntry As Outlook.AddressEntry) As String
        Dim ans As String
        Select Case anAddressEntry.Type
            Case "SMTP"
                ans = anAddressEntry.Address
            Case "EX"
                ' Exchange entries hold a non-SMTP address in Address, so the SMTP form is read
                ' from a MAPI property instead.
                ans = anAddressEntry.PropertyAccessor.GetProperty("http://schemas.microsoft.com/mapi/proptag/0x39FE001E")
            Case Else
                MsgBox("Error retrieving email address. Addresses must be either in the SMTP or Exchange format.")
                ' Callers must handle Nothing for any other address type.
                ans = Nothing
        End Select

        Return ans
    End Function


    Function RunCheckNames(ByRef mailItem As Outlook.MailItem) As Boolean

        Dim nameCheckPassed As Boolean = True

        With mailItem

            .Save()
            If .Recipients Is Nothing Then
                Throw New ArgumentNullException
            End If

            Dim failedRes As Boolean = False

            ' Any single unresolved recipient is enough to open the dialog, so the loop stops at
            ' the first failure.
            For i = .Recipients.Count To 1 Step -1

                If .Recipients(i).Resolve() = False Then
                    failedRes = True
                    Exit For
                End If

            Next

            ' The dialog's recipients are copied here so the list survives clearing the email's
            ' own collection.
            Dim recipients As HashSet(Of Outlook.Recipient) = New HashSet(Of Outlook.Recipient)

            If failedRes = True Then
                nameCheckPassed = False ' if the name check failed then set this flag to no pass. If the user resolves names, set it back to pass.
                Dim namesDialog As Outlook.SelectNamesDialog = mailItem.Session.GetSelectNamesDialog

                namesDialog.Recipients = .Recipients
                namesDialog.NumberOfRecipientSelectors = Outlook.OlRecipientSelectors.olShowToCcBcc
                namesDialog.ForceResolution = True

                If namesDialog.Display() Then

                    For Each recip As Outlook.Recipient In namesDialog.Recipients
                        recipients.Add(recip)
                    Next

                    'Empty the recepients collection from the email, then add all the recipients from the returned recipients (namesDglog.Recipients)
                    'We don't do the following: namesDialog.Recipients = .Recipients, as it adds all recipients to the dialog including those that have failed and those that have already been resolved before this was called. Instead, we create a separate collection of recipients and add each directly to the email's recipient collection.
                    For j = .Recipients.Count To 1 Step -1
                        ' Removing from the end keeps the remaining indexes valid.
                        .Recipients.Remove(j)
                    Next

                    For Each recip As Outlook.Recipient In recipients
                        ' Recipients are re-added by name and type only and are resolved again by
                        ' ResolveAll below.
                        .Recipients.Add(recip.Name).Type = recip.Type
                    Next

                    ' If the dialog is cancelled, the result stays False.
                    nameCheckPassed = True ' if the user resolved the names, then set this flag to true (as if the names were resolved in the first place).
                    .Recipients.ResolveAll()
                End If
            End If

            .Save()
        End With

        Return nameCheckPassed

    End Function

    ' Return the value of a registry setting by its name
    Public Function getRegistrySetting(ByRef name As String) As String
        ' A missing setting comes back as an empty string, and surrounding spaces are dropped.
        Return Trim(GetSetting(My.Resources.PROG_ID, "Settings", name, ""))
    End Function

    ' Save a registry setting value by its name
    Public Sub saveRegistrySetting(ByRef name As String, ByRef value As String)
        SaveSetting(My.Resources.PROG_ID, "Settings", name, value)
    End Sub

    ' convert an account object to string representation
    Public Function convertAccountToString(ByRef acc As norriTixProxy.Account) As String
        Return acc.name + " " + "<" + acc.email + ">" + " " + vbTab + acc.ref
    End Function

    ' get the temp dir and make sure it ends in a DirSeparator char
    Public Function getTempDir() As String
        Return System.IO.Path.GetTempPath
    End Function

End Module
