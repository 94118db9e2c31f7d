'------------------------------------------------------------------------------
' Strongly typed access to My Project/Resources.resx, in the form that the resource designer writes.
'------------------------------------------------------------------------------

Namespace My.Resources

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()>
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("fendaZa.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property PROG_ID() As String
            Get
                Return ResourceManager.GetString("PROG_ID")
            End Get
        End Property

        Friend ReadOnly Property CURRENT_VERSION() As String
            Get
                Return ResourceManager.GetString("CURRENT_VERSION")
            End Get
        End Property

        Friend ReadOnly Property EOI() As String
            Get
                Return ResourceManager.GetString("EOI")
            End Get
        End Property

        Friend ReadOnly Property CONTACT_METHOD_MISSING() As String
            Get
                Return ResourceManager.GetString("CONTACT_METHOD_MISSING")
            End Get
        End Property

        Friend ReadOnly Property NO_ITEMS_FOUND() As String
            Get
                Return ResourceManager.GetString("NO_ITEMS_FOUND")
            End Get
        End Property

        Friend ReadOnly Property ADD_CONTACT_RESULTS() As String
            Get
                Return ResourceManager.GetString("ADD_CONTACT_RESULTS")
            End Get
        End Property

        Friend ReadOnly Property HELP_URL() As String
            Get
                Return ResourceManager.GetString("HELP_URL")
            End Get
        End Property

        Friend ReadOnly Property help_and_support_icon() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("help_and_support_icon"), Global.System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
