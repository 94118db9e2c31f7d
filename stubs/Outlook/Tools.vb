' Stand-in for the VSTO runtime (Microsoft.Office.Tools): the ribbon types and the add-in base class,
' with the members that the add-in's generated code calls and the host program needs.
Imports System.Reflection

Namespace Microsoft.Office.Tools.Ribbon

    ''' <summary>
    ''' Imitates the VSTO ribbon types and add-in base class. Each window asks CreateRibbons for
    ''' fresh instances of the add-in's ribbon classes whose RibbonType lists that window's ribbon
    ''' ID, and records them in a shared table that GetRibbon searches by window.
    ''' </summary>
    Public Enum RibbonControlIdType
        Custom
        Office
    End Enum

    Public Class RibbonControlId
        Public Property ControlIdType As RibbonControlIdType
    End Class

    Public Class RibbonControlEventArgs
        Inherits EventArgs
    End Class

    Public Delegate Sub RibbonControlEventHandler(sender As Object, e As RibbonControlEventArgs)

    Public MustInherit Class RibbonComponent
        Public Property Label As String
        Public Property Name As String

        ''' <summary>
        ''' SuspendLayout, ResumeLayout and PerformLayout do nothing in this stub, whereas in VSTO
        ''' they suspend and resume the ribbon's layout logic.
        ''' </summary>
        Public Sub SuspendLayout()
        End Sub

        Public Sub ResumeLayout(performLayout As Boolean)
        End Sub

        Public Sub PerformLayout()
        End Sub
    End Class

    Public Class RibbonTab
        Inherits RibbonComponent
        Public ReadOnly Property ControlId As New RibbonControlId
        Public ReadOnly Property Groups As New List(Of RibbonGroup)
    End Class

    Public Class RibbonGroup
        Inherits RibbonComponent
        Public ReadOnly Property Items As New List(Of RibbonComponent)
    End Class

    Public Class RibbonButton
        Inherits RibbonComponent
        Public Property KeyTip As String
        Public Property OfficeImageId As String
        Public Property ShowImage As Boolean
        Public Event Click As RibbonControlEventHandler

        ''' <summary>What Office does when the user clicks the button.</summary>
        Public Sub PerformClick()
            RaiseEvent Click(Me, New RibbonControlEventArgs)
        End Sub
    End Class

    Public Class RibbonFactory
        ''' <summary>The ribbons shown in each window, keyed by the window.</summary>
        Friend Shared ReadOnly shown As New Dictionary(Of Object, List(Of RibbonBase))

        Public Function CreateRibbonTab() As RibbonTab
            Return New RibbonTab
        End Function

        Public Function CreateRibbonGroup() As RibbonGroup
            Return New RibbonGroup
        End Function

        Public Function CreateRibbonButton() As RibbonButton
            Return New RibbonButton
        End Function
    End Class

    Public Class RibbonBase
        Inherits ComponentModel.Component
        Public ReadOnly Property Factory As RibbonFactory
        Public Property Name As String
        Public Property RibbonType As String = ""
        Public ReadOnly Property Tabs As New List(Of RibbonTab)
        Public Property Context As Object

        Protected Sub New(factory As RibbonFactory)
            Me.Factory = factory
        End Sub

        Friend Function ShowsIn(ribbonId As String) As Boolean
            Return RibbonType.Split(","c).Any(Function(t) t.Trim() = ribbonId)
        End Function
    End Class

    Public Class RibbonCollectionBase
        Private ReadOnly factory As RibbonFactory
        Private context As Object

        Protected Sub New(factory As RibbonFactory)
            Me.factory = factory
        End Sub

        ''' <summary>The ribbon of type T shown in this collection's window (any window when it has none).</summary>
        Protected Function GetRibbon(Of T As RibbonBase)() As T
            Return RibbonFactory.shown.Where(Function(w) context Is Nothing OrElse w.Key Is context).
                SelectMany(Function(w) w.Value).OfType(Of T)().FirstOrDefault()
        End Function

        Protected Function GetRibbonContextCollection(Of T As RibbonCollectionBase)(context As Object) As T
            Dim collection As T = Activator.CreateInstance(GetType(T), BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic, Nothing, {factory}, Nothing)
            collection.context = context
            Return collection
        End Function
    End Class
End Namespace

Namespace Microsoft.Office.Tools.Outlook

    Public Class Factory
        Private ReadOnly ribbonFactory As New Ribbon.RibbonFactory

        Public Function GetRibbonFactory() As Ribbon.RibbonFactory
            Return ribbonFactory
        End Function
    End Class

    Public MustInherit Class OutlookAddInBase
        Private ReadOnly serviceProvider As IServiceProvider
        Public Event Startup As EventHandler

        Protected Sub New(factory As Factory, serviceProvider As IServiceProvider, primaryCookie As String, identifier As String)
            Me.serviceProvider = serviceProvider
        End Sub

        Protected Overridable Sub Initialize()
        End Sub

        Protected Overridable Sub FinishInitialization()
        End Sub

        Protected Sub OnStartup()
            RaiseEvent Startup(Me, EventArgs.Empty)
        End Sub

        Protected Function GetHostItem(Of T)(type As Type, name As String) As T
            Return serviceProvider.GetService(type)
        End Function

        ''' <summary>Creates one of each ribbon class of the add-in's assembly.</summary>
        Protected Overridable Function CreateRibbonObjects() As Ribbon.RibbonBase()
            Return [GetType]().Assembly.GetTypes().Where(Function(t) t.IsSubclassOf(GetType(Ribbon.RibbonBase)) AndAlso Not t.IsAbstract).
                Select(Function(t) CType(Activator.CreateInstance(t), Ribbon.RibbonBase)).ToArray()
        End Function

        ''' <summary>The host's start of the add-in, as the VSTO runtime does it.</summary>
        Public Sub Start()
            Initialize()
            FinishInitialization()
        End Sub

        ''' <summary>The add-in's ribbons whose RibbonType names ribbonId, created for one window.</summary>
        Public Function CreateRibbons(window As Object, ribbonId As String) As List(Of Ribbon.RibbonBase)
            Dim ribbons = CreateRibbonObjects().Where(Function(r) r.ShowsIn(ribbonId)).ToList()
            ribbons.ForEach(Sub(r) r.Context = window)
            Ribbon.RibbonFactory.shown(window) = ribbons
            Return ribbons
        End Function
    End Class
End Namespace
