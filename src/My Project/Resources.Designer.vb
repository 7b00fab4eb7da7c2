Namespace My.Resources

    '''<summary>
    ''' A strongly-typed resource module, for looking up the images of the forms.
    '''</summary>
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("factor.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property _1427129586_file_add() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("1427129586_file_add"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _1427129714_file_edit() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("1427129714_file_edit"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _1427129801_file_delete() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("1427129801_file_delete"), System.Drawing.Bitmap)
            End Get
        End Property
    End Module

End Namespace
