Namespace My.Resources
    ''' <summary>The program's resources: its strings, and one blank placeholder icon (no art ships).</summary>
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources
        Private resourceMan As Global.System.Resources.ResourceManager
        Private resourceCulture As Global.System.Globalization.CultureInfo
        Private blankIcon As Global.System.Drawing.Icon

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then
                    resourceMan = New Global.System.Resources.ResourceManager("Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property Icon() As Global.System.Drawing.Icon
            Get
                If blankIcon Is Nothing Then
                    blankIcon = Global.System.Drawing.Icon.FromHandle(New Global.System.Drawing.Bitmap(16, 16).GetHicon())
                End If
                Return blankIcon
            End Get
        End Property

        Friend ReadOnly Property NDS_CT_State_File() As Byte()
            Get
                Return CType(ResourceManager.GetObject("NDS_CT_State_File", resourceCulture), Byte())
            End Get
        End Property

        Friend ReadOnly Property Help() As String
            Get
                Return ResourceManager.GetString("Help", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property help_ff1() As String
            Get
                Return ResourceManager.GetString("help_ff1", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ResourceName() As String
            Get
                Return ResourceManager.GetString("ResourceName", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property help_ff4() As String
            Get
                Return ResourceManager.GetString("help_ff4", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property txtInterfaceFF6() As String
            Get
                Return ResourceManager.GetString("txtInterfaceFF6", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property FF4_Resource_Help() As String
            Get
                Return ResourceManager.GetString("FF4_Resource_Help", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Filter_SGA() As String
            Get
                Return ResourceManager.GetString("Filter_SGA", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Filter_All() As String
            Get
                Return ResourceManager.GetString("Filter_All", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Filter_SaveState() As String
            Get
                Return ResourceManager.GetString("Filter_SaveState", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Feedback_Error_SaveMissing() As String
            Get
                Return ResourceManager.GetString("Feedback_Error_SaveMissing", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property FF4_Message_NotSRAM() As String
            Get
                Return ResourceManager.GetString("FF4_Message_NotSRAM", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
