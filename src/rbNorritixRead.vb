' On rbNorritixRead, btnAdd passes Utils.GetCurrentMailItem's result to
' Connection.ShowAddContactForm.
Imports Microsoft.Office.Tools.Ribbon

Public Class rbNorritixRead

    Private Sub btnAdd_Click(sender As Object, e As RibbonControlEventArgs) Handles btnAdd.Click
        Connection.ShowAddContactForm(Utils.GetCurrentMailItem())
    End Sub
End Class
