'------------------------------------------------------------------------------
' Strongly typed resource module for Resource_UI.resx, in the form of a generated resource
' designer file.
'------------------------------------------------------------------------------

'''<summary>
'''  A strongly typed resource module, for looking up the images of Resource_UI.resx.
'''</summary>
<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
 Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(), _
 Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
Friend Module Resource_UI

    Private resourceMan As Global.System.Resources.ResourceManager

    '''<summary>
    '''  Returns the cached ResourceManager instance used by this module.
    '''</summary>
    <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
    Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
        Get
            If Object.ReferenceEquals(resourceMan, Nothing) Then
                resourceMan = New Global.System.Resources.ResourceManager("Resource_UI", GetType(Resource_UI).Assembly)
            End If
            Return resourceMan
        End Get
    End Property

    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend ReadOnly Property 닫기() As Global.System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("닫기"), Global.System.Drawing.Bitmap)
        End Get
    End Property

End Module
