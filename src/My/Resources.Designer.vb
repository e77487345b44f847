Option Strict On
Option Explicit On


Namespace My.Resources
    
    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(),  _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()>  _
    Friend Module Resources
        
        Private resourceMan As Global.System.Resources.ResourceManager
        
        '''<summary>
        '''  Returns the cached ResourceManager instance used by this class.
        '''</summary>
        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("PneumSize.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property
        
        Friend ReadOnly Property MXP_Cover_1_CRW_2224angle() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("MXP_Cover_1_CRW_2224angle"), System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property SwitchSpecsMX_v3() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("SwitchSpecsMX_v3"), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
