' Declares the designer-side part of a form class derived from frmZaiSwZaimu2InputBase, together
' with the form's own state fields. The controls are a multi-row sheet, labels, lines and layout
' controls for totals and the month range, and a filter panel with twenty filter controls plus
' filter and clear buttons. Dispose releases the designer component container before handing off
' to the base class. Two format strings build row-filter expressions for the Kari and Kashi sides,
' and the constructor runs InitializeComponent before any later setup.
#Region "Imports"

Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw2.UI
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Sw.Data

#End Region

#If ExcludeNotImplementedForms = 0 Then

''' <summary>
'''　日記帳入力クラス
''' </summary>
''' <remarks></remarks>
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmZaiSwNikkichoInput
    Inherits frmZaiSwZaimu2InputBase

#Region "Windows Form デザイナで生成されたコード "

    'コンポーネント デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Because these fields are declared WithEvents, Handles clauses elsewhere in the partial class
    ''' can bind to the controls' events. Assigning a new instance to a field moves those handlers
    ''' onto it.
    ''' </summary>
    Friend WithEvents btnBack As Jalnorex.Ixvorio.Framework.UI.JalnorexButton
    Friend WithEvents ZaiFw2ShoriSettei1 As Jalnorex.Ixvorio.Zai.Fw2.UI.ZaiFw2ShoriSettei
    Friend WithEvents dgdNikkiChoList As Jalnorex.Ixvorio.Framework.UI.JalnorexMultiRowSheetEx
    Friend WithEvents lblDenpyoGokei As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents uclDenpyoGokei As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents lblKariKei As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents uclKariKei As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents uclKashiKei As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents lblKashiKei As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblGokei As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents uclGokei As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents lblDenpyoMonthFrom As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents uclDenpyoDate As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents lblMonthFrom As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblDenpyoMonthTo As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblMonthTo As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblMonthFromTo As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblDisdlayKamoku As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblDisdlayKamokuCode As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblDisdlayKamokuCodeColon As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblHyojiName As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents uclDisplayMaisu As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents lblDisplayMaisu As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblMai As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents linDenpyoGokei As JalnorexLine
    Friend WithEvents linGokei As JalnorexLine
    Friend WithEvents linKashiKei As JalnorexLine
    Friend WithEvents linKariKei As JalnorexLine
    ''' <summary>
    ''' The filter panel groups twenty ZaiFwShiwakeFilterControl fields, uclFilter01 to uclFilter20,
    ''' with lblFilterKari and lblFilterKashi among them. They are not declared in numeric order: 16
    ''' and 17 come before 10.
    ''' </summary>
    Friend WithEvents pnlFilter As ZaiFwShiwakeFilterPanel
    Friend WithEvents uclFilter01 As ZaiFwShiwakeFilterControl
    Friend WithEvents uclFilter02 As ZaiFwShiwakeFilterControl
    Friend WithEvents uclFilter03 As ZaiFwShiwakeFilterControl
    Friend WithEvents lblFilterKari As JalnorexLabel
    Friend WithEvents uclFilter04 As ZaiFwShiwakeFilterControl
    Friend WithEvents uclFilter05 As ZaiFwShiwakeFilterControl
    Friend WithEvents uclFilter06 As ZaiFwShiwakeFilterControl
    Friend WithEvents uclFilter07 As ZaiFwShiwakeFilterControl
    Friend WithEvents uclFilter08 As ZaiFwShiwakeFilterControl
    Friend WithEvents uclFilter09 As ZaiFwShiwakeFilterControl
    Friend WithEvents lblFilterKashi As JalnorexLabel
    Friend WithEvents uclFilter16 As ZaiFwShiwakeFilterControl
    Friend WithEvents uclFilter17 As ZaiFwShiwakeFilterControl
    Friend WithEvents uclFilter10 As ZaiFwShiwakeFilterControl
    Friend WithEvents uclFilter11 As ZaiFwShiwakeFilterControl
    Friend WithEvents uclFilter12 As ZaiFwShiwakeFilterControl
    Friend WithEvents uclFilter13 As ZaiFwShiwakeFilterControl
    Friend WithEvents uclFilter14 As ZaiFwShiwakeFilterControl
    Friend WithEvents uclFilter15 As ZaiFwShiwakeFilterControl
    Friend WithEvents uclFilter18 As ZaiFwShiwakeFilterControl
    Friend WithEvents uclFilter19 As ZaiFwShiwakeFilterControl
    Friend WithEvents uclFilter20 As ZaiFwShiwakeFilterControl
    Friend WithEvents btnFilterClear As Jalnorex.Ixvorio.Framework.UI.JalnorexButton
    Friend WithEvents btnFilter As Jalnorex.Ixvorio.Framework.UI.JalnorexButton

    'Windows フォーム デザイナを使って変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes sure the base class Dispose still runs if disposing the component
        ' container throws.
        Try
            ' The container is released only when disposing is True, meaning an explicit Dispose
            ' call rather than finalization. It is skipped when the field is Nothing.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' The same disposing flag is passed on, so the base class follows the same
            ' explicit-versus-finalizer rule for its own resources.
            MyBase.Dispose(disposing)
        End Try

    End Sub
#End Region

#Region "▼使用クラス・変数"
    'UI関連の定数クラス
    'UI関連定数
    Private Const SetColorFilter1 As String = "(KariInputKbn='{0}' OR KariZeiritsuKbn='{1}' OR (KariKazeiKbn>={2} AND KariKazeiKbn<={3}) OR KariSeikyuKbn='{4}')"
    'データグリット色指定用
    Private Const SetColorFilter2 As String = "(KashiInputKbn='{0}' OR KashiZeiritsuKbn='{1}' OR (KashiKazeiKbn>={2} AND KashiKazeiKbn<={3}) OR KashiSeikyuKbn='{4}')"

    'クローズ時に保存を行うかどうかのフラグを表します
    Private isCloseAt As Boolean = True

    Private m_ShiwakeSearchKekkaInfoData As CZaiShiwakeSearchKekkaInfoData

    '軽減税率対象者のインスタンスを保持します。
    Private m_KeigenZeiritsuData As List(Of ZaiZeiritsuData.M_ZaiZeiritsuRow)

    '行単位で変更が行われていた行番号を追加します。
    Private modifiedSerialNumber As New List(Of Integer)

    'アイテムヘルプをモードを保持するフラグです。初期値ではアイテムヘルプモードではありません。
    Private isItemHelpMode As Boolean = False

    '出力形式マスタを保持する変数
    Private m_outputStyleData As ZaiOutputStyleData

    'ボタンごとの仕訳行番号を保持するフィールドです。
    Private colorSerialNumber As New Dictionary(Of Integer, Integer)

    '仮払い消費税のフラグチェック
    Private haveVer31License As Boolean = False
    ''' <summary>
    ''' SetColorFilter1 and SetColorFilter2 fit a DataView RowFilter. They select a row when any of
    ''' four tests holds: input kbn equal to {0}, zeiritsu kbn equal to {1}, kazei kbn within the
    ''' inclusive range {2} to {3}, or seikyu kbn equal to {4}. For example,
    ''' String.Format(SetColorFilter1, "1", "2", 10, 19, "3") yields (KariInputKbn='1' OR
    ''' KariZeiritsuKbn='2' OR (KariKazeiKbn&gt;=10 AND KariKazeiKbn&lt;=19) OR KariSeikyuKbn='3').
    ''' Placeholders {2} and {3} are unquoted, so they compare as numbers, while the others compare
    ''' as quoted strings.
    ''' </summary>
    Private m_shiwakeDataView As DataView
    Private isInsertPositionAfter As Boolean = False
    ''' <summary>
    ''' 日記帳入力画面表示時点のデータを保持します
    ''' </summary>
    ''' <remarks></remarks>
    Private backupDataHolder As ZaiSwNikkichoInputHolder

    ''' <summary>
    ''' VB runs field initializers after the base constructor and before the constructor body. This
    ''' gateway instance and the two New lists therefore already exist when InitializeComponent
    ''' runs.
    ''' </summary>
    Private shohizeiLogic As New ZaiFwShohizeiKbnLogicGW

#End Region

#Region "コンストラクタ"
    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    ''' <remarks></remarks>
    Sub New()

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。

    End Sub
#End Region

End Class
#End If
