''' <summary>
''' Each button passes the mail item from Utils.GetCurrentMailItem to a Connection form: btnAdd for
''' adding a contact, btnSearch for searching.
''' </summary>
Public Class rbNorritixCompose

    Private Sub btnAdd_Click(sender As Object, e As Microsoft.Office.Tools.Ribbon.RibbonControlEventArgs) Handles btnAdd.Click
        Connection.ShowAddContactForm(Utils.GetCurrentMailItem())
    End Sub

    Private Sub btnSearch_Click(sender As Object, e As Microsoft.Office.Tools.Ribbon.RibbonControlEventArgs) Handles btnSearch.Click
        Connection.ShowSearchForm(Utils.GetCurrentMailItem())
    End Sub
End Class
