' Gives typed access to the ribbons of one Outlook window. Each indexer asks the base
' RibbonCollectionBase for the ribbon context collection of an Inspector or an Explorer and
' returns it typed as ThisRibbonCollection. The constructor passes its factory straight to the
' base class.
<System.Diagnostics.DebuggerNonUserCode(), System.CodeDom.Compiler.GeneratedCode("Microsoft.VisualStudio.Tools.Office.ProgrammingModel.dll", "15.0.0.0")>
Partial Friend NotInheritable Class ThisRibbonCollection
    Inherits Microsoft.Office.Tools.Ribbon.RibbonCollectionBase

    Friend Sub New(ByVal factory As Microsoft.Office.Tools.Ribbon.RibbonFactory)
        MyBase.New(factory)
    End Sub

    Default Friend ReadOnly Property Item(ByVal inspector As Microsoft.Office.Interop.Outlook.Inspector) As ThisRibbonCollection
        Get
            ' In Outlook, an Inspector window shows a single item.
            Return Me.GetRibbonContextCollection(Of ThisRibbonCollection)(inspector)
        End Get
    End Property

    ''' <summary>
    ''' Same lookup for an Explorer window, where rbNorritixRead also appears.
    ''' </summary>
    Default Friend ReadOnly Property Item(ByVal explorer As Microsoft.Office.Interop.Outlook.Explorer) As ThisRibbonCollection
        Get
            Return Me.GetRibbonContextCollection(Of ThisRibbonCollection)(explorer)
        End Get
    End Property
End Class
