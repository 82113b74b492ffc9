' Declares part of a Windows Forms dialog built on frmZaiFwFormBase. It holds a designer-style
' constructor and disposal, radio buttons arranged in group boxes, sets of short string code
' constants, and private fields for the dialog's state. The class is Partial, so its other
' declarations combine with these into a single form type.
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Sp.Data
Imports Jalnorex.Ixvorio.Zai.Sp.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

<ClassVersionAttribute("1.2.4")>
Partial Public Class frmZaiSpShosaiSettei
    Inherits frmZaiFwFormBase

#Region "Windows フォーム デザイナで生成されたコード "

    ''' <summary>
    ''' The base constructor runs first and InitializeComponent runs second, so the controls exist
    ''' before anything else in the form touches them.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The components container is released only on an explicit Dispose (disposing is True),
        ' not during finalization, when other managed objects may already be gone.
        If disposing Then
            ' The container can be Nothing if no component ever needed it, so it is checked before
            ' it is disposed.
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        ' The base class is called whatever disposing is, so the form's own resources are always
        ' released.
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナで必要です
    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' WithEvents lets Handles clauses in the class attach to these controls' events, and Friend
    ''' makes the controls reachable from elsewhere in the same assembly.
    ''' </summary>
    Friend WithEvents gpbNameKbn As Framework.UI.JalnorexGroupBox
    Friend WithEvents lblNameKbn1 As Framework.UI.JalnorexLabel
    Friend WithEvents lblNameKbn2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblNameKbn3 As Framework.UI.JalnorexLabel
    ''' <summary>
    ''' The numeric suffixes on the radio buttons in each group parallel the "0" to "3" string
    ''' values of the constant groups below, e.g. optNameKakkoKbn0 to optNameKakkoKbn3 and
    ''' NameKakkoNashi to NameMarukakko.
    ''' </summary>
    Friend WithEvents optNameKbn0 As Framework.UI.JalnorexRadioButton
    Friend WithEvents optNameKbn1 As Framework.UI.JalnorexRadioButton
    Friend WithEvents gpbSeiFuKbn As Framework.UI.JalnorexGroupBox
    Friend WithEvents optSeiFuKbn0 As Framework.UI.JalnorexRadioButton
    Friend WithEvents optSeiFuKbn1 As Framework.UI.JalnorexRadioButton
    Friend WithEvents lblSeiFuKbn As Framework.UI.JalnorexLabel
    Friend WithEvents gpbNameKakkoKbn As Framework.UI.JalnorexGroupBox
    Friend WithEvents optNameKakkoKbn0 As Framework.UI.JalnorexRadioButton
    Friend WithEvents optNameKakkoKbn1 As Framework.UI.JalnorexRadioButton
    Friend WithEvents optNameKakkoKbn2 As Framework.UI.JalnorexRadioButton
    Friend WithEvents optNameKakkoKbn3 As Framework.UI.JalnorexRadioButton
    Friend WithEvents gpbKingakuKakkoKbn As Framework.UI.JalnorexGroupBox
    Friend WithEvents optKingakuKakkoKbn3 As Framework.UI.JalnorexRadioButton
    Friend WithEvents optKingakuKakkoKbn2 As Framework.UI.JalnorexRadioButton
    Friend WithEvents optKingakuKakkoKbn0 As Framework.UI.JalnorexRadioButton
    Friend WithEvents optKingakuKakkoKbn1 As Framework.UI.JalnorexRadioButton
    Friend WithEvents gpbKasenKbn As Framework.UI.JalnorexGroupBox
    Friend WithEvents optKasenKbn2 As Framework.UI.JalnorexRadioButton
#End Region

#Region "定数"

    ''' <summary>
    ''' These codes are Strings, not numbers, so any comparison must use "0" rather than 0, or it
    ''' will compare different types.
    ''' </summary>
    Private Const NameAuto As String = "0"                      '-- 名称出力区分：自動
    Private Const NameShitei As String = "1"                     '-- 名称出力区分：指定
    ''' <summary>
    ''' This group uses the letters "P" and "M" instead of digits, unlike most of the other code
    ''' groups.
    ''' </summary>
    Private Const SeifuKbnP As String = "P"                      '-- 正負区分：プラス
    Private Const SeifuKbnM As String = "M"                      '-- 正負区分：マイナス

    Private Const NameKakkoNashi As String = "0"                 '-- 名称括弧区分：なし
    Private Const NameSumiKakko As String = "1"                 '-- 名称括弧区分：スミカッコ
    Private Const NameKameKakko As String = "2"                 '-- 名称括弧区分：カメカッコ
    Private Const NameMarukakko As String = "3"                 '-- 名称括弧区分：ﾏﾙｶｯｺ

    Private Const KingakuKakkoNashi As String = "0"              '-- 金額括弧区分：なし
    Private Const KingakuSumiKakko As String = "1"              '-- 金額括弧区分：スミカッコ
    Private Const KingakuKameKakko As String = "2"              '-- 金額括弧区分：カメカッコ
    Private Const KingakuMaruKakko As String = "3"              '-- 金額括弧区分：ﾏﾙｶｯｺ

    Private Const KasenKbnHasen As String = "0"              '-- 括線区分：破線
    Private Const KasenKbnJitsusen As String = "1"              '-- 括線区分：実線
    Private Const KasenKbnFutosen As String = "2"              '-- 括線区分：太線

    Private Const HasseiKihon As String = "0"              '-- 発生額表現区分：基本項目
    Private Const HasseiTaishaku As String = "1"              '-- 発生額表現区分：貸借
    Private Const HasseiGokei As String = "2"              '-- 発生額表現区分：合計
    Private Const HasseiGyakuten As String = "3"              '-- 発生額表現区分：逆転項目

    Private Const ZeroOutputKbnNoPrint As String = "0"              '-- ゼロ出力：金額があれば表示
    Private Const ZeroOutputKbnMeisho As String = "1"              '-- ゼロ出力：その他項目時は表示
    Private Const ZeroOutputKbnZeroOutput As String = "2"              '-- ゼロ出力：常に表示

    Private Const CodeOutputKbn0 As String = "0"              '-- 補助科目コード出力区分：なし
    Private Const CodeOutputKbnSento As String = "1"              '-- 補助科目コード出力区分：【】先頭

    ''' <summary>
    ''' The alignment codes are the letters "L", "R" and "C", not digits.
    ''' </summary>
    Private Const HaichiKbnLeft As String = "L"              '-- 配置区分：左揃え
    Private Const HaichiKbnRight As String = "R"              '-- 配置区分：右揃え
    Private Const HaichiKbnCenter As String = "C"              '-- 配置区分：中揃え
#End Region

#Region "メンバー変数"

    ''' <summary>
    ''' The Integer fields start at 0 and the String fields start as Nothing until the class assigns
    ''' them.
    ''' </summary>
    Private m_ChohyoNumber As Integer                                    '-- 帳票番号
    Private m_HyoKbn As Integer                                                    '-- 表区分
    Private m_GyoRenban As Integer                                             '-- 行連番
    Private m_InyoKamokuKbn As Integer                                          '-- 引用科目区分
    Private m_InyoKamokuName As String                                          '-- 引用科目名称
    Private m_NameKbn As String                                             '-- 名称区分
    Private m_ShiteiNamePlus As String                                         '-- 指定名称(プラス用)
    Private m_NameKakkoKbn As String                                          '-- 名称括弧区分
    ''' <summary>
    ''' This reference field is Nothing until it is set, so code that reads it should check for
    ''' Nothing first.
    ''' </summary>
    Private m_ZaiChohyoOrder As ZaiChohyoOrderData                                   '-- 帳票項目順序マスタデータ
    ''' <summary>
    ''' This flag starts as False and stays False unless the class sets it.
    ''' </summary>
    Private m_HasUpdate As Boolean                                 '-- 更新ボタンを押されたかチェックするフラグ
    ''' <summary>
    ''' Like m_ZaiChohyoOrder, this result object stays Nothing until it is assigned.
    ''' </summary>
    Private m_ShosaiSetteiData As ZaiSpShosaiSetteiResultData
#End Region

End Class
