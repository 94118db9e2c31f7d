''' <summary>
''' Add-in class whose Startup handler runs nothing when it starts.
''' </summary>
Public Class ThisAddIn

    Private Sub ThisAddIn_Startup() Handles Me.Startup
    End Sub

End Class
