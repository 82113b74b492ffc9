' Holds the shared part of this form class: constants, per-instance fields for result data, input
' holders and flags, the constructor that builds the designer controls, and disposal of the
' designer's component container.
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw2.UI
Imports Jalnorex.Ixvorio.Zai.Fw2.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Sw.Data
Imports Jalnorex.Ixvorio.Zai.Sw.UI.ServiceGateway

Partial Public Class frmZaiSwMotochoHyojiShiji
    Inherits Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwFormBase

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

#Region "定数定義"
    '【E003】定数
    Private Const EmptyCode As Integer = -1                           '空値
    ''' <summary>
    ''' This value and the next differ only by value (0 and 1), so code comparing against them must
    ''' use these constants rather than literals.
    ''' </summary>
    Private Const KinoMotochoKbn As Integer = 0                           'MENJ機能区分(元帳)
    Private Const KinoSearchMotochoKbn As Integer = 1                           'MENJ機能区分(元帳)
    Private Const KazeiKbnMenzei As String = "0"                              '課税区分(免)
    Private Const KessanTsuki As Integer = 13  '決算月
#End Region

#Region "メンバー変数"
    Private m_MotochoHyojiShijiResultData As ZaiSwMotochoHyojiShijiResultData
    Private isChagePattern As Boolean = True '最初の１度目だけ、検索パターンMastがセットされるとTagにイベントが発動し、オレンジの警告色がサーチ後、検索パターン検索パターンがセットされたら色をなくす。
    Private maxSerialNumber As Integer
    ''' <summary>
    ''' Parsed once per instance when the field is initialised, before the constructor body runs.
    ''' </summary>
    Private errDate As DateTime = DateTime.Parse("1900/01/01")
    Private isDataModified As Boolean = False     'データ更新
    Private motochoInputHolder As ZaiSwMotochoInputHolder

    ''' <summary>
    ''' 仕訳入力画面のBaseコントロール格納クラス
    ''' </summary>
    ''' <remarks></remarks>
    Private m_ShiwakeInputBaseDataHolder As Zai.Fw.UI.ZaiFwShiwakeInputBaseDataHolder

    ''' <summary>
    ''' A class-level Dim is Private in Visual Basic, the same as the Private fields above.
    ''' </summary>
    Dim myDataHolder As ZaiSwMotochoHyojiShijiHolder

    Private m_HasOptionLicenceVer27 As Boolean = False

#Region " Windows フォーム デザイナで生成されたコードの定義 "

    'Windows フォーム デザイナで生成されたコードの定義
    Public Sub New()
        ' The base form is constructed before InitializeComponent creates this form's controls.
        MyBase.New()

        'この呼び出しは Windows フォーム デザイナで必要です。
        InitializeComponent()

        'InitializeComponent() 呼び出しの後で初期化を追加します。

    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The components container may be Nothing, and it is released only on an explicit Dispose,
        ' not during finalization.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base class is always disposed, whether or not components existed.
        MyBase.Dispose(disposing)
    End Sub

#End Region

#End Region

End Class
