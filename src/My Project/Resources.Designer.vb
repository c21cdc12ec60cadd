Namespace My.Resources

    '''<summary>
    '''  A strongly-typed resource class, for looking up the images in Resources.resx.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()>
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("fertilizer_calc.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property combi_logo() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("combi_logo"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property logo_crop_e_bal_3_crop_ET() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("logo_crop_e_bal_3_crop_ET"), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
