' Declares the keyboard and menu events that this form base exposes to its subclasses, along with
' a calculator control field. The remaining regions of this partial class are empty. Each event is
' Protected Friend, so derived screens and code in the same assembly can attach handlers with
' AddHandler or a Handles MyBase clause. Under Visual Basic rules, however, only code inside this
' class can RaiseEvent them. A derived screen therefore reacts to a key or menu command by
' subscribing, not by raising it itself.
Imports System.Windows.Forms
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library.CSV
Imports Jalnorex.Ixvorio.Framework.ServiceGateway
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Framework.Library
Imports System.ServiceModel
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway.Proxy
Imports Jalnorex.Ixvorio.Framework.Data.Proxy
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Newtonsoft.Json.Linq
Imports System.Web
Imports Newtonsoft.Json
Imports Jalnorex.Ixvorio.Framework.Library.Dtos

Partial Public Class frmZaiFwShiwakeInputBase
    Inherits Jalnorex.Ixvorio.Framework.UI.FormBase

#Region "●■　画面に関連するデータ"

#Region "・'作成中のみ'使用可能なコントロールなどのアノテーション"

#End Region

#End Region

#Region "●■　イベント"

#Region "・スーパークラスからの引き上げ"

    ''' <summary>
    ''' There is one event per plain function key, F4 through F12. Raising one with no subscribers
    ''' does nothing, and a handler attached twice runs twice per raise, so derived screens should
    ''' attach each handler once.
    ''' </summary>
    Protected Friend Event F4KeyDown As F4KeyDownEventHandler
    Protected Friend Event F5KeyDown As F5KeyDownEventHandler
    Protected Friend Event F6KeyDown As F6KeyDownEventHandler
    Protected Friend Event F7KeyDown As F7KeyDownEventHandler
    Protected Friend Event F8KeyDown As F8KeyDownEventHandler
    Protected Friend Event F9KeyDown As F9KeyDownEventHandler
    Protected Friend Event F10KeyDown As F10KeyDownEventHandler
    Protected Friend Event F11KeyDown As F11KeyDownEventHandler
    Protected Friend Event F12KeyDown As F12KeyDownEventHandler

    ''' <summary>
    ''' The shifted keys SF1 to SF12 have their own events, separate from the plain ones above. A
    ''' handler on F5KeyDown is not run when SF5KeyDown is raised, so a screen wanting both must
    ''' subscribe to both.
    ''' </summary>
    Protected Friend Event SF1KeyDown As SF1KeyDownEventHandler
    Protected Friend Event SF2KeyDown As SF2KeyDownEventHandler
    Protected Friend Event SF3KeyDown As SF3KeyDownEventHandler
    Protected Friend Event SF4KeyDown As SF4KeyDownEventHandler
    Protected Friend Event SF5KeyDown As SF5KeyDownEventHandler
    Protected Friend Event SF6KeyDown As SF6KeyDownEventHandler
    Protected Friend Event SF7KeyDown As SF7KeyDownEventHandler
    Protected Friend Event SF8KeyDown As SF8KeyDownEventHandler
    Protected Friend Event SF9KeyDown As SF9KeyDownEventHandler
    Protected Friend Event SF10KeyDown As SF10KeyDownEventHandler
    Protected Friend Event SF11KeyDown As SF11KeyDownEventHandler
    Protected Friend Event SF12KeyDown As SF12KeyDownEventHandler


    '点検
    Protected Friend Event mnuCheckShiryoItemClick As mnuCheckShiryoItemClickEventHandler
    ''' <summary>
    ''' The two check menu commands are separate events, so a screen can support one without the
    ''' other.
    ''' </summary>
    Protected Friend Event mnuKaikeiCheckItemClick As mnuKaikeiCheckItemClickEventHandler

    '帳票（Y軸集計表）
    Protected Friend Event mnuChohyoSelectItemClick As mnuChohyoSelectItemClickEventHandler

    '入力モード選択
    Protected Friend Event mnuInputItemSelectItemClick As mnuInputItemSelectItemClickEventHandler
    '入力モード選択
    Protected Friend Event mnuInputModeSelectItemClick As mnuInputModeSelectItemClickEventHandler

    '表示
    Protected Friend Event mnuDisplayItemClick As mnuDisplayItemClickEventHandler


    'グラフ
    'グラフ：経営＞BSPL
    Protected Friend Event mnuKbBsPlGraphItemClick As mnuKbBsPlGraphItemClickEventHandler
    '　　　　＞期間比較
    Protected Friend Event mnuKbHikakuSonekiGraphItemClick As mnuKbHikakuSonekiGraphItemClickEventHandler
    '　　　　＞年月別
    Protected Friend Event mnuKbSankiTsukiBetuGraphItemClick As mnuKbSankiTsukiBetuGraphItemClickEventHandler
    '　　　　＞前期比較(売上)
    Protected Friend Event mnuKbGokiHikakuGraphItemClick As mnuKbGokiHikakuGraphItemClickEventHandler
    '　　　　＞経費
    Protected Friend Event mnuKbGraphItemClick As mnuKbGraphItemClickEventHandler
    ''' <summary>
    ''' Each graph menu item has its own event rather than one shared event with a parameter. A
    ''' derived screen therefore subscribes only to the graphs it supports, and unsubscribed graph
    ''' items do nothing when raised.
    ''' </summary>
    Protected Friend Event mnuKbSankiHikakuSonekiGraphItemClick As mnuKbSankiHikakuSonekiGraphItemClickEventHandler
    '　　　　＞前期比較(貸借)
    Protected Friend Event mnuKbSankiHikakuTaishakuGraphItemClick As mnuKbSankiHikakuTaishakuGraphItemClickEventHandler
    '　　　　＞Ｚグラフ
    Protected Friend Event mnuKbZChartGraphItemClick As mnuKbZChartGraphItemClickEventHandler
    '　　　　＞業績推移
    Protected Friend Event mnuKbGyosekiSuiiGraphItemClick As mnuKbGyosekiSuiiGraphItemClickEventHandler


    '帳票グループ：元帳
    Protected Friend Event mnuGtMotochoOutputItemClick As mnuGtMotochoOutputItemClickEventHandler
    '帳票グループ：補助元帳
    Protected Friend Event mnuGtHojoMotochoOutputItemClick As mnuGtHojoMotochoOutputItemClickEventHandler
    '帳票グループ：仕訳日記帳
    Protected Friend Event mnuGtShiwakeNikkichoOutputItemClick As mnuGtShiwakeNikkichoOutputItemClickEventHandler
    '帳票グループ：試算表
    Protected Friend Event mnuGtShisanhyoOutputItemClick As mnuGtShisanhyoOutputItemClickEventHandler
    '帳票グループ：補助科目試算表
    Protected Friend Event mnuGtHojoShukeihyoOutputItemClick As mnuGtHojoShukeihyoOutputItemClickEventHandler
    '帳票グループ：連月推移一覧表
    Protected Friend Event mnuGtRengetsuSonekiOutputItemClick As mnuGtRengetsuSonekiOutputItemClickEventHandler
    '帳票グループ：残高を比較
    Protected Friend Event mnuGtNikiHikakuShisanhyoOutputItemClick As mnuGtNikiHikakuShisanhyoOutputItemClickEventHandler

    'コラム
    Protected Friend Event mnuKcGokeiZandaka1ItemClick As mnuKcGokeiZandaka1ItemClickEventHandler
    ''' <summary>
    ''' The two totals-and-balance column commands are separate events, so each needs its own
    ''' handler.
    ''' </summary>
    Protected Friend Event mnuKcGokeiZandaka2ItemClick As mnuKcGokeiZandaka2ItemClickEventHandler
    '帳票グループ：月別
    Protected Friend Event mnuKcKamokuZandakaRengetsuItemClick As mnuKcKamokuZandakaRengetsuItemClickEventHandler
    ''' <summary>
    ''' The same-month and period-end comparison events share a name prefix but remain distinct, so
    ''' a subscriber to one is not notified of the other.
    ''' </summary>
    Protected Friend Event mnuKcNikiHikakuShisanDogetsuItemClick As mnuKcNikiHikakuShisanDogetsuItemClickEventHandler
    Protected Friend Event mnuKcNikiHikakuShisanKimatsuItemClick As mnuKcNikiHikakuShisanKimatsuItemClickEventHandler
    Protected Friend Event mnuKcYosanhiRengetsuItemClick As mnuKcYosanhiRengetsuItemClickEventHandler
    Protected Friend Event mnuKcYosanJissekiHikakuItemClick As mnuKcYosanJissekiHikakuItemClickEventHandler

    '点検
    Protected Friend Event mnuKcShiwakeErrorCheckItemClick As mnuKcShiwakeErrorCheckItemClickEventHandler
    ''' <summary>
    ''' Journal error checking and consumption tax error checking are raised independently, so a
    ''' screen may handle either or both.
    ''' </summary>
    Protected Friend Event mnuKcShohizeiErrorCheckItemClick As mnuKcShohizeiErrorCheckItemClickEventHandler


    ''' <summary>
    ''' WithEvents lets methods in this class bind the calculator's events through Handles clauses.
    ''' Assigning another instance moves those bindings to it automatically, and Nothing leaves them
    ''' unbound. Because the field is Private, derived screens cannot reach it directly.
    ''' </summary>
    Private WithEvents Calculator1 As GrapeCity.Win.Input.Calculator

#End Region

#End Region

#Region "●■　プロパティ"

#End Region

#Region "●■　フィールド"

#End Region

#Region "●■　メソッド"

#End Region

#Region "●■　ライブラリ"

#End Region
End Class
