Imports System

Namespace My.Resources
    
    '''<summary>
    '''  ローカライズされた文字列などを検索するための、厳密に型指定されたリソース クラスです。
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(),  _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()>  _
    Friend Module Resources
        
        Private resourceMan As Global.System.Resources.ResourceManager
        
        Private resourceCulture As Global.System.Globalization.CultureInfo
        
        '''<summary>
        '''  このクラスで使用されているキャッシュされた ResourceManager インスタンスを返します。
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("Jalnorex.Ixvorio.Zai.Sw.UI.Resources", GetType(Resources).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property
        
        '''<summary>
        '''  厳密に型指定されたこのリソース クラスを使用して、すべての検索リソースに対し、
        '''  現在のスレッドの CurrentUICulture プロパティをオーバーライドします。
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
        
        Friend ReadOnly Property frmZaiSwFurikaeDenpyoInput_DateChangeError() As String
            Get
                Return ResourceManager.GetString("frmZaiSwFurikaeDenpyoInput_DateChangeError", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property frmZaiSwProjectMiseiKojiShisyutsukinUse() As String
            Get
                Return ResourceManager.GetString("frmZaiSwProjectMiseiKojiShisyutsukinUse", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property frmZaiSwShiwakeInputBase_ShiwakeSelectDelete() As String
            Get
                Return ResourceManager.GetString("frmZaiSwShiwakeInputBase_ShiwakeSelectDelete", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property frmZaiSwShiwakeInputBase_ShiwakeSelectDeleteUndo() As String
            Get
                Return ResourceManager.GetString("frmZaiSwShiwakeInputBase_ShiwakeSelectDeleteUndo", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property frmZaiSwShiwakeInputBase_StackerClear() As String
            Get
                Return ResourceManager.GetString("frmZaiSwShiwakeInputBase_StackerClear", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property frmZaiSwSuitochoProjectMiseiKojiShisyutsukinUse() As String
            Get
                Return ResourceManager.GetString("frmZaiSwSuitochoProjectMiseiKojiShisyutsukinUse", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
