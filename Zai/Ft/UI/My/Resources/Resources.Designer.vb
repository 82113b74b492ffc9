Option Strict On
Option Explicit On

Imports System

Namespace My.Resources
    
    '''<summary>
    '''  ローカライズされた文字列などを検索するための、厳密に型指定されたリソース クラスです。
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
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
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("Jalnorex.Ixvorio.Zai.Ft.UI.Resources", GetType(Resources).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property
        
        '''<summary>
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
        
        Friend ReadOnly Property frmZaiFtReceiptDataImport_AllCloseError() As String
            Get
                Return ResourceManager.GetString("frmZaiFtReceiptDataImport_AllCloseError", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property frmZaiFtReceiptDataImport_Analyzing() As String
            Get
                Return ResourceManager.GetString("frmZaiFtReceiptDataImport_Analyzing", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property frmZaiFtReceiptDataImport_ImageLock() As String
            Get
                Return ResourceManager.GetString("frmZaiFtReceiptDataImport_ImageLock", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property frmZaiFtReceiptDataImport_JournalAnalysing() As String
            Get
                Return ResourceManager.GetString("frmZaiFtReceiptDataImport_JournalAnalysing", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property frmZaiFtReceiptDataImport_NotExclusive() As String
            Get
                Return ResourceManager.GetString("frmZaiFtReceiptDataImport_NotExclusive", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property frmZaiFtReceiptDataImport_SwapKariKashi() As String
            Get
                Return ResourceManager.GetString("frmZaiFtReceiptDataImport_SwapKariKashi", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property frmZaiFtSharedImport_AfterInsert() As String
            Get
                Return ResourceManager.GetString("frmZaiFtSharedImport_AfterInsert", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property frmZaiFtSharedImport_BeforeInsert() As String
            Get
                Return ResourceManager.GetString("frmZaiFtSharedImport_BeforeInsert", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property frmZaiFtSharedImport_NoSetKamokuMapping() As String
            Get
                Return ResourceManager.GetString("frmZaiFtSharedImport_NoSetKamokuMapping", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property frmZaiFtSharedImport_ReMapping() As String
            Get
                Return ResourceManager.GetString("frmZaiFtSharedImport_ReMapping", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property frmZaiFtSharedImport_ShokuchiKamokuMapping() As String
            Get
                Return ResourceManager.GetString("frmZaiFtSharedImport_ShokuchiKamokuMapping", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property frmZaiFtSharedImport_UserAddShiwakeMapping() As String
            Get
                Return ResourceManager.GetString("frmZaiFtSharedImport_UserAddShiwakeMapping", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property frmZaiFtSharedMappingJiKamoku_AiteKamokuUnConditions() As String
            Get
                Return ResourceManager.GetString("frmZaiFtSharedMappingJiKamoku_AiteKamokuUnConditions", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property frmZaiFtSharedMappingJiKamoku_AiteKamokuUnRegist() As String
            Get
                Return ResourceManager.GetString("frmZaiFtSharedMappingJiKamoku_AiteKamokuUnRegist", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property frmZaiFtSharedMappingJiKamoku_DepositCancellCopy() As String
            Get
                Return ResourceManager.GetString("frmZaiFtSharedMappingJiKamoku_DepositCancellCopy", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property frmZaiFtSharedMappingJiKamoku_DepositCancellMapping() As String
            Get
                Return ResourceManager.GetString("frmZaiFtSharedMappingJiKamoku_DepositCancellMapping", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property frmZaiFtSharedMappingJiKamoku_OverpaymentMapping() As String
            Get
                Return ResourceManager.GetString("frmZaiFtSharedMappingJiKamoku_OverpaymentMapping", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
