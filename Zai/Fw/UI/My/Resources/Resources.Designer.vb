Namespace My.Resources

    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()>  _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Private resourceCulture As Global.System.Globalization.CultureInfo

        '''<summary>
        '''  Returns the cached ResourceManager instance used by this class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("Jalnorex.Ixvorio.Zai.Fw.UI.Resources", GetType(Resources).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property

        '''<summary>
        '''  Overrides the current thread's CurrentUICulture property for all
        '''  resource lookups using this strongly typed resource class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set
                resourceCulture = value
            End Set
        End Property

        Friend ReadOnly Property frmZaiFwMenu_BeginInvoice() As String
            Get
                Return ResourceManager.GetString("frmZaiFwMenu_BeginInvoice", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmZaiFwMenu_ConfirmR5Shinkokusho() As String
            Get
                Return ResourceManager.GetString("frmZaiFwMenu_ConfirmR5Shinkokusho", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmZaiFwMenu_ConfirmR8Shinkokusho() As String
            Get
                Return ResourceManager.GetString("frmZaiFwMenu_ConfirmR8Shinkokusho", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmZaiFwMenu_KeikasochiSetting() As String
            Get
                Return ResourceManager.GetString("frmZaiFwMenu_KeikasochiSetting", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property LockIconToki() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LockIconToki", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property LockIconYokuki() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LockIconYokuki", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ZaiFwUIUtil_StackShiwakeOver() As String
            Get
                Return ResourceManager.GetString("ZaiFwUIUtil_StackShiwakeOver", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ZaiFwUIUtil_StackShiwakeOverAll() As String
            Get
                Return ResourceManager.GetString("ZaiFwUIUtil_StackShiwakeOverAll", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
