Namespace My.Resources

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("RapidEmailSender.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        ''' <summary>
        ''' The image of the "Back to Main Window" items.
        ''' </summary>
        Friend ReadOnly Property Home() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Home"), Global.System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
