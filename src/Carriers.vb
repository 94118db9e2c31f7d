' List items for the dialogs: each carries the service's object and shows it as text.

' Whether the mail being added has been sent
Public Enum eMessageStatus
    Sent
    Unsent
End Enum

' An account in the account lists, shown as "name <email>  ref"
Public Class AccountCarrier
    Public AccountObject As norriTixProxy.Account

    Public Sub New(ByVal account As norriTixProxy.Account)
        AccountObject = account
    End Sub

    Public Overrides Function ToString() As String
        Return Utils.convertAccountToString(AccountObject)
    End Function
End Class

' A contact method in the contact method list, shown as its value
Public Class DefinedValueCarrier
    Public ContactObject As norriTixProxy.DefinedValue

    Public Sub New(ByVal contactMethod As norriTixProxy.DefinedValue)
        ContactObject = contactMethod
    End Sub

    Public Overrides Function ToString() As String
        Return ContactObject.value
    End Function
End Class
