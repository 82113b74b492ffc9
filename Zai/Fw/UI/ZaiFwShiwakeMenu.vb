' Sets up and runs the menu bar of its host form. InitMenuItem walks the menu tree into
' m_MenuList, using each item's original Text as its ID. It then reads mode flags and a per-menu
' control table from the host form, replaces each item's Text with its display name, sets Enabled
' from the table, attaches fonts and icons, hides the conditional items, and hooks one shared
' click handler. Every click goes through MenuItemClick, which finds the item in m_MenuList and
' raises the public event whose Case matches its ID, so the host form handles named events rather
' than raw MenuItem clicks. MenuEnabled, FindShiwakeMenuItem and GetDisabledMenuID all read
' m_MenuList, m_MenuBarData and the mode fields that InitMenuItem fills, so InitMenuItem must run
' before any of them. When the menu is disposed, every item is disposed recursively, children
' before parents.
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports System.Windows.Forms

Partial Public Class ZaiFwShiwakeMenu
    Inherits JalnorexMainMenu

#Region "定数定義"
    ''' <summary>
    ''' メニュー制御情報
    ''' </summary>
    ''' <remarks></remarks>
    Private Class MenuData
        ''' <summary>
        ''' Holds the item's Text as it was when MakeMenuList ran, before InitMenuItem replaces the
        ''' Text with a display name; lookup by ID, click dispatch and GetDisabledMenuID all compare
        ''' against this stored value, never the current Text.
        ''' </summary>
        Public Property MenuID As String
        ''' <summary>
        ''' The live menu object; MenuItemClick and SetChildItemMenuIDList find entries by reference
        ''' identity on this field, so two items with the same text are still told apart.
        ''' </summary>
        Public Property MenuItem As MenuItem
    End Class
#End Region

#Region "変数定義"
    ''' <summary>財務メニューバーコントロールデータ</summary>
    Private m_MenuBarData As ZaiMenuBarControlData
    ''' <summary>メニューリスト</summary>
    Private m_MenuList As MenuData()
    ''' <summary>システム区分</summary>
    Private m_SystemKbn As FwkConst.ZaiSystemKbn
    ''' <summary>主入力の場合、True</summary>
    Private m_MainInputKbn As Boolean
    ''' <summary>副入力の場合、True</summary>
    Private m_SubInputKbn As Boolean
    ''' <summary>
    ''' UserContext
    ''' </summary>
    ''' <remarks></remarks>
    Private m_UserContext As UserContextData

    ''' <summary>
    ''' Stays False unless InitMenuItem finds a frmZaiFwShiwakeInputBase host whose VerR07 value
    ''' converts to True; while it is False, InitMenuItem hides the three stacker items and the
    ''' separator grouped with them.
    ''' </summary>
    Dim hasLicenceVerR070 As Boolean = False    'R0.4.8変数の追加
#End Region

#Region "イベント定義"
    ''' <summary>
    ''' [検収資料チェックリスト出力]メニュー押下時に発生
    ''' </summary>
    ''' <param name="sender">イベント発生元オブジェクト</param>
    ''' <param name="e">イベント引数</param>
    ''' <remarks></remarks>
    Public Event mnuCheckShiryoItemClick(ByVal sender As Object, ByVal e As System.EventArgs)

    ''' <summary>
    ''' [帳票選択]メニュー押下時に発生
    ''' </summary>
    ''' <param name="sender">イベント発生元オブジェクト</param>
    ''' <param name="e">イベント引数</param>
    ''' <remarks></remarks>
    Public Event mnuChohyoSelectItemClick(ByVal sender As Object, ByVal e As System.EventArgs)

    ''' <summary>
    ''' [表示]メニュー押下時に発生
    ''' </summary>
    ''' <param name="sender">イベント発生元オブジェクト</param>
    ''' <param name="e">イベント引数</param>
    ''' <remarks></remarks>
    Public Event mnuDisplayItemClick(ByVal sender As Object, ByVal e As System.EventArgs)

    ''' <summary>
    ''' [補助明細元帳]メニュー押下時に発生
    ''' </summary>
    ''' <param name="sender">イベント発生元オブジェクト</param>
    ''' <param name="e">イベント引数</param>
    ''' <remarks></remarks>
    Public Event mnuGtHojoMotochoOutputItemClick(ByVal sender As Object, ByVal e As System.EventArgs)

    ''' <summary>
    ''' [補助科目集計表]メニュー押下時に発生
    ''' </summary>
    ''' <param name="sender">イベント発生元オブジェクト</param>
    ''' <param name="e">イベント引数</param>
    ''' <remarks></remarks>
    Public Event mnuGtHojoShukeihyoOutputItemClick(ByVal sender As Object, ByVal e As System.EventArgs)

    ''' <summary>
    ''' [仕訳日記帳]メニュー押下時に発生
    ''' </summary>
    ''' <param name="sender">イベント発生元オブジェクト</param>
    ''' <param name="e">イベント引数</param>
    ''' <remarks></remarks>
    Public Event mnuGtMotochoOutputItemClick(ByVal sender As Object, ByVal e As System.EventArgs)

    ''' <summary>
    ''' [科目月別分類集計表]メニュー押下時に発生
    ''' </summary>
    ''' <param name="sender">イベント発生元オブジェクト</param>
    ''' <param name="e">イベント引数</param>
    ''' <remarks></remarks>
    Public Event mnuGtNikiHikakuShisanhyoOutputItemClick(ByVal sender As Object, ByVal e As System.EventArgs)

    ''' <summary>
    ''' [月次収支表]メニュー押下時に発生
    ''' </summary>
    ''' <param name="sender">イベント発生元オブジェクト</param>
    ''' <param name="e">イベント引数</param>
    ''' <remarks></remarks>
    Public Event mnuGtRengetsuSonekiOutputItemClick(ByVal sender As Object, ByVal e As System.EventArgs)

    ''' <summary>
    ''' [末残試算表]メニュー押下時に発生
    ''' </summary>
    ''' <param name="sender">イベント発生元オブジェクト</param>
    ''' <param name="e">イベント引数</param>
    ''' <remarks></remarks>
    Public Event mnuGtShisanhyoOutputItemClick(ByVal sender As Object, ByVal e As System.EventArgs)

    ''' <summary>
    ''' [仕訳日計表]メニュー押下時に発生
    ''' </summary>
    ''' <param name="sender">イベント発生元オブジェクト</param>
    ''' <param name="e">イベント引数</param>
    ''' <remarks></remarks>
    Public Event mnuGtShiwakeNikkichoOutputItemClick(ByVal sender As Object, ByVal e As System.EventArgs)

    ''' <summary>
    ''' [項目選択]メニュー押下時に発生
    ''' </summary>
    ''' <param name="sender">イベント発生元オブジェクト</param>
    ''' <param name="e">イベント引数</param>
    ''' <remarks>財務2押下時にも発生</remarks>
    Public Event mnuInputItemSelectItemClick(ByVal sender As Object, ByVal e As System.EventArgs)

    ''' <summary>
    ''' [入力モード選択]メニュー押下時に発生
    ''' </summary>
    ''' <param name="sender">イベント発生元オブジェクト</param>
    ''' <param name="e">イベント引数</param>
    ''' <remarks></remarks>
    Public Event mnuInputModeSelectItemClick(ByVal sender As Object, ByVal e As System.EventArgs)

    ''' <summary>
    ''' [会計チェック]メニュー押下時に発生
    ''' </summary>
    ''' <param name="sender">イベント発生元オブジェクト</param>
    ''' <param name="e">イベント引数</param>
    ''' <remarks></remarks>
    Public Event mnuKaikeiCheckItemClick(ByVal sender As Object, ByVal e As System.EventArgs)

    ''' <summary>
    ''' [実績グラフ]押下時に発生
    ''' </summary>
    ''' <param name="sender">イベント発生元オブジェクト</param>
    ''' <param name="e">イベント引数</param>
    ''' <remarks></remarks>
    Public Event mnuKbBsPlGraphItemClick(ByVal sender As Object, ByVal e As System.EventArgs)
    ''' <summary>
    ''' [予実差異分析]押下時に発生
    ''' </summary>
    ''' <param name="sender">イベント発生元オブジェクト</param>
    ''' <param name="e">イベント引数</param>
    ''' <remarks></remarks>
    Public Event mnuKbGokiHikakuGraphItemClick(ByVal sender As Object, ByVal e As System.EventArgs)
    ''' <summary>
    ''' [経費分析]メニュー押下時に発生
    ''' </summary>
    ''' <param name="sender">イベント発生元オブジェクト</param>
    ''' <param name="e">イベント引数</param>
    ''' <remarks></remarks>
    Public Event mnuKbGraphItemClick(ByVal sender As Object, ByVal e As System.EventArgs)
    ''' <summary>
    ''' [ CVP分析グラフ ]押下時に発生
    ''' </summary>
    ''' <param name="sender">イベント発生元オブジェクト</param>
    ''' <param name="e">イベント引数</param>
    ''' <remarks></remarks>
    Public Event mnuKbGyosekiSuiiGraphItemClick(ByVal sender As Object, ByVal e As System.EventArgs)
    ''' <summary>
    ''' [月別]押下時に発生
    ''' </summary>
    ''' <param name="sender">イベント発生元オブジェクト</param>
    ''' <param name="e">イベント引数</param>
    ''' <remarks></remarks>
    Public Event mnuKbHikakuSonekiGraphItemClick(ByVal sender As Object, ByVal e As System.EventArgs)
    ''' <summary>
    ''' [ 月別 ]押下時に発生
    ''' </summary>
    ''' <param name="sender">イベント発生元オブジェクト</param>
    ''' <param name="e">イベント引数</param>
    ''' <remarks></remarks>
    Public Event mnuKbSankiHikakuSonekiGraphItemClick(ByVal sender As Object, ByVal e As System.EventArgs)
    ''' <summary>
    ''' [前期比(ｺｽﾄ)]押下時に発生
    ''' </summary>
    ''' <param name="sender">イベント発生元オブジェクト</param>
    ''' <param name="e">イベント引数</param>
    ''' <remarks></remarks>
    Public Event mnuKbSankiHikakuTaishakuGraphItemClick(ByVal sender As Object, ByVal e As System.EventArgs)
    ''' <summary>
    ''' [三期比較グラフ(損益項目)]メニュー押下時に発生
    ''' </summary>
    ''' <param name="sender">イベント発生元オブジェクト</param>
    ''' <param name="e">イベント引数</param>
    ''' <remarks></remarks>
    Public Event mnuKbSankiTsukiBetuGraphItemClick(ByVal sender As Object, ByVal e As System.EventArgs)
    ''' <summary>
    ''' [Ｚチャート]押下時に発生
    ''' </summary>
    ''' <param name="sender">イベント発生元オブジェクト</param>
    ''' <param name="e">イベント引数</param>
    ''' <remarks></remarks>
    Public Event mnuKbZChartGraphItemClick(ByVal sender As Object, ByVal e As System.EventArgs)
    ''' <summary>
    ''' [合計残高一覧表]メニュー押下時に発生
    ''' </summary>
    ''' <param name="sender">イベント発生元オブジェクト</param>
    ''' <param name="e">イベント引数</param>
    ''' <remarks></remarks>
    Public Event mnuKcGokeiZandaka1ItemClick(ByVal sender As Object, ByVal e As System.EventArgs)

    ''' <summary>
    ''' [合計残高試算表]メニュー押下時に発生
    ''' </summary>
    ''' <param name="sender">イベント発生元オブジェクト</param>
    ''' <param name="e">イベント引数</param>
    ''' <remarks></remarks>
    Public Event mnuKcGokeiZandaka2ItemClick(ByVal sender As Object, ByVal e As System.EventArgs)

    ''' <summary>
    ''' [月別科目分類集計表]押下時に発生
    ''' </summary>
    ''' <param name="sender">イベント発生元オブジェクト</param>
    ''' <param name="e">イベント引数</param>
    ''' <remarks></remarks>
    Public Event mnuKcNikiHikakuShisanDogetsuItemClick(ByVal sender As Object, ByVal e As System.EventArgs)

    ''' <summary>
    ''' [公式集計表]押下時に発生
    ''' </summary>
    ''' <param name="sender">イベント発生元オブジェクト</param>
    ''' <param name="e">イベント引数</param>
    ''' <remarks></remarks>
    Public Event mnuKcNikiHikakuShisanKimatsuItemClick(ByVal sender As Object, ByVal e As System.EventArgs)

    ''' <summary>
    ''' [科目別月次残高一覧表]メニュー押下時に発生
    ''' </summary>
    ''' <param name="sender">イベント発生元オブジェクト</param>
    ''' <param name="e">イベント引数</param>
    ''' <remarks></remarks>
    Public Event mnuKcKamokuZandakaRengetsuItemClick(ByVal sender As Object, ByVal e As System.EventArgs)

    ''' <summary>
    ''' [予実日数月次一覧表]メニュー押下時に発生
    ''' </summary>
    ''' <param name="sender">イベント発生元オブジェクト</param>
    ''' <param name="e">イベント引数</param>
    ''' <remarks></remarks>
    Public Event mnuKcYosanhiRengetsuItemClick(ByVal sender As Object, ByVal e As System.EventArgs)

    ''' <summary>
    ''' [予実対比表]メニュー押下時に発生
    ''' </summary>
    ''' <param name="sender">イベント発生元オブジェクト</param>
    ''' <param name="e">イベント引数</param>
    ''' <remarks></remarks>
    Public Event mnuKcYosanJissekiHikakuItemClick(ByVal sender As Object, ByVal e As System.EventArgs)

    ''' <summary>
    ''' [仕訳エラーチェック]メニュー押下時に発生
    ''' </summary>
    ''' <param name="sender">イベント発生元オブジェクト</param>
    ''' <param name="e">イベント引数</param>
    ''' <remarks></remarks>
    Public Event mnuKcShiwakeErrorCheckItemClick(ByVal sender As Object, ByVal e As System.EventArgs)

    ''' <summary>
    ''' [消費税エラーチェック]メニュー押下時に発生
    ''' </summary>
    ''' <param name="sender">イベント発生元オブジェクト</param>
    ''' <param name="e">イベント引数</param>
    ''' <remarks></remarks>
    Public Event mnuKcShohizeiErrorCheckItemClick(ByVal sender As Object, ByVal e As System.EventArgs)

    ''' <summary>
    ''' [消費税内訳チェック]メニュー押下時に発生
    ''' </summary>
    ''' <param name="sender">イベント発生元オブジェクト</param>
    ''' <param name="e">イベント引数</param>
    ''' <remarks></remarks>
    Public Event mnuKcShohizeiUchiwakeCheckItemClick(ByVal sender As Object, ByVal e As System.EventArgs)

    ''' <summary>
    ''' [比較決算書]メニュー押下時に発生
    ''' </summary>
    ''' <param name="sender">イベント発生元オブジェクト</param>
    ''' <param name="e">イベント引数</param>
    ''' <remarks></remarks>
    Public Event mnuKsHikakuKessanshoOutputItemClick(ByVal sender As Object, ByVal e As System.EventArgs)

    ''' <summary>
    ''' [決算書]メニュー押下時に発生
    ''' </summary>
    ''' <param name="sender">イベント発生元オブジェクト</param>
    ''' <param name="e">イベント引数</param>
    ''' <remarks></remarks>
    Public Event mnuKsKanrenItemClick(ByVal sender As Object, ByVal e As System.EventArgs)

    ''' <summary>
    ''' [比較貸借対照表]メニュー押下時に発生
    ''' </summary>
    ''' <param name="sender">イベント発生元オブジェクト</param>
    ''' <param name="e">イベント引数</param>
    ''' <remarks></remarks>
    Public Event mnuKsKessanshoOutputItemClick(ByVal sender As Object, ByVal e As System.EventArgs)

    ''' <summary>
    ''' [前期比較損益計算書（月別）]メニュー押下時に発生
    ''' </summary>
    ''' <param name="sender">イベント発生元オブジェクト</param>
    ''' <param name="e">イベント引数</param>
    ''' <remarks></remarks>
    Public Event mnuKsSankiHikakuSonekiOutputItemClick(ByVal sender As Object, ByVal e As System.EventArgs)

    ''' <summary>
    ''' [月系資料]メニュー押下時に発生
    ''' </summary>
    ''' <param name="sender">イベント発生元オブジェクト</param>
    ''' <param name="e">イベント引数</param>
    ''' <remarks></remarks>
    Public Event mnuMonthShiryoItemClick(ByVal sender As Object, ByVal e As System.EventArgs)

    ''' <summary>
    ''' [補助科目入力]メニュー押下時に発生
    ''' </summary>
    ''' <param name="sender">イベント発生元オブジェクト</param>
    ''' <param name="e">イベント引数</param>
    ''' <remarks></remarks>
    Public Event mnuMsHojoKamokuInputItemClick(ByVal sender As Object, ByVal e As System.EventArgs)

    ''' <summary>
    ''' [確認マスク登録]メニュー押下時に発生
    ''' </summary>
    ''' <param name="sender">イベント発生元オブジェクト</param>
    ''' <param name="e">イベント引数</param>
    ''' <remarks></remarks>
    Public Event mnuMsKakuninMarkInputItemClick(ByVal sender As Object, ByVal e As System.EventArgs)

    ''' <summary>
    ''' [勘定科目入力]メニュー押下時に発生
    ''' </summary>
    ''' <param name="sender">イベント発生元オブジェクト</param>
    ''' <param name="e">イベント引数</param>
    ''' <remarks></remarks>
    Public Event mnuMsKanjoKamokuInputItemClick(ByVal sender As Object, ByVal e As System.EventArgs)
    '[消費税の仮払]処理追加　START
    ''' <summary>
    ''' [消費税区分一覧]メニュー押下時に発生
    ''' </summary>
    ''' <param name="sender">イベント発生元オブジェクト</param>
    ''' <param name="e">イベント引数</param>
    ''' <remarks></remarks>
    Public Event mnuMsKazeiKubunSortSetteiItemClick(ByVal sender As Object, ByVal e As System.EventArgs)
    '[消費税の仮払]処理追加　END
    ''' <summary>
    ''' [仕訳辞書登録]メニュー押下時に発生
    ''' </summary>
    ''' <param name="sender">イベント発生元オブジェクト</param>
    ''' <param name="e">イベント引数</param>
    ''' <remarks></remarks>
    Public Event mnuMsShiwakeJishoInputItemClick(ByVal sender As Object, ByVal e As System.EventArgs)

    ''' <summary>
    ''' [摘要入力]メニュー押下時に発生
    ''' </summary>
    ''' <param name="sender">イベント発生元オブジェクト</param>
    ''' <param name="e">イベント引数</param>
    ''' <remarks></remarks>
    Public Event mnuMsTekiyoInputItemClick(ByVal sender As Object, ByVal e As System.EventArgs)

    ''' <summary>
    ''' [仕訳枚数]メニュー押下時に発生
    ''' </summary>
    ''' <param name="sender">イベント発生元オブジェクト</param>
    ''' <param name="e">イベント引数</param>
    ''' <remarks></remarks>
    Public Event mnuShiwakeMaisuItemClick(ByVal sender As Object, ByVal e As System.EventArgs)

    ''' <summary>
    ''' [仕訳一覧表]メニュー押下時に発生
    ''' </summary>
    ''' <param name="sender">イベント発生元オブジェクト</param>
    ''' <param name="e">イベント引数</param>
    ''' <remarks></remarks>
    Public Event mnuSwCheckListOutputItemClick(ByVal sender As Object, ByVal e As System.EventArgs)

    ''' <summary>
    ''' [仕訳複合入力]メニュー押下時に発生
    ''' </summary>
    ''' <param name="sender">イベント発生元オブジェクト</param>
    ''' <param name="e">イベント引数</param>
    ''' <remarks></remarks>
    Public Event mnuSwFukugoInputItemClick(ByVal sender As Object, ByVal e As System.EventArgs)

    ''' <summary>
    ''' [再振替伝票]メニュー押下時に発生
    ''' </summary>
    ''' <param name="sender">イベント発生元オブジェクト</param>
    ''' <param name="e">イベント引数</param>
    ''' <remarks></remarks>
    Public Event mnuSwFurikaeDenpyoOutputItemClick(ByVal sender As Object, ByVal e As System.EventArgs)

    ''' <summary>
    ''' [機能選択]メニュー押下時に発生
    ''' </summary>
    ''' <param name="sender">イベント発生元オブジェクト</param>
    ''' <param name="e">イベント引数</param>
    ''' <remarks></remarks>
    Public Event mnuSwKinoSelectItemClick(ByVal sender As Object, ByVal e As System.EventArgs)

    ''' <summary>
    ''' [元帳入力]メニュー押下時に発生
    ''' </summary>
    ''' <param name="sender">イベント発生元オブジェクト</param>
    ''' <param name="e">イベント引数</param>
    ''' <remarks></remarks>
    Public Event mnuSwMotochoInputItemClick(ByVal sender As Object, ByVal e As System.EventArgs)

    ''' <summary>
    ''' [日経会通信]メニュー押下時に発生
    ''' </summary>
    ''' <param name="sender">イベント発生元オブジェクト</param>
    ''' <param name="e">イベント引数</param>
    ''' <remarks></remarks>
    Public Event mnuSwNikkeihyoOutputItemClick(ByVal sender As Object, ByVal e As System.EventArgs)

    ''' <summary>
    ''' [仕訳入力]メニュー押下時に発生
    ''' </summary>
    ''' <param name="sender">イベント発生元オブジェクト</param>
    ''' <param name="e">イベント引数</param>
    ''' <remarks></remarks>
    Public Event mnuSwNikkichoInputItemClick(ByVal sender As Object, ByVal e As System.EventArgs)

    ''' <summary>
    ''' [連続仕訳入力]メニュー押下時に発生
    ''' </summary>
    ''' <param name="sender">イベント発生元オブジェクト</param>
    ''' <param name="e">イベント引数</param>
    ''' <remarks></remarks>
    Public Event mnuSwRenzokuSearchItemClick(ByVal sender As Object, ByVal e As System.EventArgs)

    ''' <summary>
    ''' [出納帳入力]メニュー押下時に発生
    ''' </summary>
    ''' <param name="sender">イベント発生元オブジェクト</param>
    ''' <param name="e">イベント引数</param>
    ''' <remarks></remarks>
    Public Event mnuSwSuitochoInputItemClick(ByVal sender As Object, ByVal e As System.EventArgs)

    ''' <summary>
    ''' [財務2入力]メニュー押下時に発生
    ''' </summary>
    ''' <param name="sender">イベント発生元オブジェクト</param>
    ''' <param name="e">イベント引数</param>
    ''' <remarks></remarks>
    Public Event mnuSwZaimu2InputItemClick(ByVal sender As Object, ByVal e As System.EventArgs)

    ''' <summary>
    ''' [登録訂正]メニュー押下時に発生
    ''' </summary>
    ''' <param name="sender">イベント発生元オブジェクト</param>
    ''' <param name="e">イベント引数</param>
    ''' <remarks></remarks>
    Public Event mnuTorokuTeiseiItemClick(ByVal sender As System.Object, ByVal e As System.EventArgs)

    ''' <summary>
    ''' [日別集計表]メニュー押下時に発生
    ''' </summary>
    ''' <param name="sender">イベント発生元オブジェクト</param>
    ''' <param name="e">イベント引数</param>
    ''' <remarks></remarks>
    Public Event mnuKcHibetsushukeiItemClick(ByVal sender As Object, ByVal e As EventArgs)

    ''' <summary>
    ''' [科目別月別集計表]メニュー押下時に発生
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Public Event mnuKcKamokubetsuRengetsuShukeiItemClick(ByVal sender As Object, ByVal e As EventArgs)
    ''' <summary>
    ''' [出納帳]メニュー押下時に発生
    ''' </summary>
    ''' <param name="sender">イベント発生元オブジェクト</param>
    ''' <param name="e">イベント引数</param>
    ''' <remarks></remarks>
    Public Event mnuGtSuitochoOutputItemClick(ByVal sender As Object, ByVal e As System.EventArgs)

    ''' <summary>
    ''' [機能リスト]メニュー押下時に発生
    ''' </summary>
    ''' <param name="sender">イベント発生元オブジェクト</param>
    ''' <param name="e">イベント引数</param>
    ''' <remarks></remarks>
    Public Event mnuSwKinoListMenuItemClick(ByVal sender As Object, ByVal e As System.EventArgs)

    ''' <summary>
    ''' [インボイス警告]メニュー押下時に発生
    ''' </summary>
    ''' <param name="sender">イベント発生元オブジェクト</param>
    ''' <param name="e">イベント引数</param>
    ''' <remarks></remarks>
    Public Event mnuSwInvoiceKeikasochiMenuItemClick(ByVal sender As Object, ByVal e As System.EventArgs)

	'R0.4.8の変更 111-S
	''' <summary>
	''' [スタッカー転写]メニュー押下時に発生
	''' </summary>
	''' <param name="sender">イベント発生元オブジェクト</param>
	''' <param name="e">イベント引数</param>
	''' <remarks></remarks>
	Public Event mnuSwStackerDuplicateMenuItemClick(ByVal sender As Object, ByVal e As EventArgs)

	''' <summary>
	''' [スタッカー引用]メニュー押下時に発生
	''' </summary>
	''' <param name="sender">イベント発生元オブジェクト</param>
	''' <param name="e">イベント引数</param>
	''' <remarks></remarks>
	Public Event mnuSwStackerQuoteMenuItemClick(ByVal sender As Object, ByVal e As EventArgs)

	''' <summary>
	''' [スタッカークリア]メニュー押下時に発生
	''' </summary>
	''' <param name="sender">イベント発生元オブジェクト</param>
	''' <param name="e">イベント引数</param>
	''' <remarks></remarks>
	Public Event mnuSwStackerClearMenuItemClick(ByVal sender As Object, ByVal e As EventArgs)
	'R0.4.8の変更 111-E

#End Region

#Region "メソッド定義"
    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub New()
        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
    End Sub

    ''' <summary>
    ''' Disposeイベントハンドラ
    ''' </summary>
    ''' <param name="sender">イベント発生元オブジェクト</param>
    ''' <param name="e">イベント引数</param>
    ''' <remarks>
    ''' 財務メニューの有効・無効制御変数をクリアします。
    ''' </remarks>
    Private Sub ZaiFwShiwakeMenu_Disposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Disposed
        ' Runs after the base menu raises Disposed and disposes every remaining item in the tree,
        ' children before parents, through the recursive MenuDispose.
        MenuDispose(MyBase.MenuItems)
    End Sub

    ''' <summary>
    ''' [共通]メニューアイテム押下イベントハンドラ
    ''' </summary>
    ''' <param name="sender">イベント発生元オブジェクト</param>
    ''' <param name="e">イベント引数</param>
    ''' <remarks>
    ''' メニューIDにより、押下された機能画面IDを特定し、
    ''' 該当する画面を起動します。
    ''' </remarks>
    Private Sub MenuItemClick(ByVal sender As Object, ByVal e As System.EventArgs)
        ' SetClickHandler is the only place this private handler is attached, and only to
        ' MenuItem.Click, so the DirectCast always receives a MenuItem here.
        Dim mnu As MenuItem = DirectCast(sender, MenuItem)
        ' The handler is attached only at the end of InitMenuItem, after m_MenuList is built, so
        ' the list exists by the time any click arrives.
        For Each mnuData As MenuData In m_MenuList
            ' Reference comparison, not text: after InitMenuItem the item's Text is a display
            ' name, while the entry keeps the original ID.
            If mnu Is mnuData.MenuItem Then
                '処理中ダイアログを閉じたい為、イベント捕捉前に実行
                Application.DoEvents()
                ' The switch keys on the design-time ID, not the current display text. For
                ' example, an item created with Text mnuKaikeiCheck and later renamed from its
                ' control row still raises mnuKaikeiCheckItemClick. An ID that matches no Case
                ' raises nothing.
                Select Case mnuData.MenuID
                    Case "mnuCheckShiryo"
                        RaiseEvent mnuCheckShiryoItemClick(sender, e)
                    Case "mnuChohyoSelect"
                        RaiseEvent mnuChohyoSelectItemClick(sender, e)
                    Case "mnuDisplay"
                        RaiseEvent mnuDisplayItemClick(sender, e)
                    Case "mnuGtHojoMotochoOutput"
                        RaiseEvent mnuGtHojoMotochoOutputItemClick(sender, e)
                    Case "mnuGtHojoShukeihyoOutput"
                        RaiseEvent mnuGtHojoShukeihyoOutputItemClick(sender, e)
                    Case "mnuGtMotochoOutput"
                        RaiseEvent mnuGtMotochoOutputItemClick(sender, e)
                    Case "mnuGtNikiHikakuShisanhyoOutput"
                        RaiseEvent mnuGtNikiHikakuShisanhyoOutputItemClick(sender, e)
                    Case "mnuGtRengetsuSonekiOutput"
                        RaiseEvent mnuGtRengetsuSonekiOutputItemClick(sender, e)
                    Case "mnuGtShisanhyoOutput"
                        RaiseEvent mnuGtShisanhyoOutputItemClick(sender, e)
                    Case "mnuGtShiwakeNikkichoOutput"
                        RaiseEvent mnuGtShiwakeNikkichoOutputItemClick(sender, e)
                    Case "mnuInputItemSelect"
                        RaiseEvent mnuInputItemSelectItemClick(sender, e)
                    Case "mnuInputModeSelect"
                        RaiseEvent mnuInputModeSelectItemClick(sender, e)
                    Case "mnuKaikeiCheck"
                        RaiseEvent mnuKaikeiCheckItemClick(sender, e)
                    Case "mnuKbBsPlGraph"
                        RaiseEvent mnuKbBsPlGraphItemClick(sender, e)
                    Case "mnuKbGokiHikakuGraph"
                        RaiseEvent mnuKbGokiHikakuGraphItemClick(sender, e)
                    Case "mnuKbGraph"
                        RaiseEvent mnuKbGraphItemClick(sender, e)
                    Case "mnuKbGyosekiSuiiGraph"
                        RaiseEvent mnuKbGyosekiSuiiGraphItemClick(sender, e)
                    Case "mnuKbHikakuSonekiGraph"
                        RaiseEvent mnuKbHikakuSonekiGraphItemClick(sender, e)
                    Case "mnuKbSankiHikakuSonekiGraph"
                        RaiseEvent mnuKbSankiHikakuSonekiGraphItemClick(sender, e)
                    Case "mnuKbSankiHikakuTaishakuGraph"
                        RaiseEvent mnuKbSankiHikakuTaishakuGraphItemClick(sender, e)
                    Case "mnuKbSankiTsukiBetuGraph"
                        RaiseEvent mnuKbSankiTsukiBetuGraphItemClick(sender, e)
                    Case "mnuKbZChartGraph"
                        RaiseEvent mnuKbZChartGraphItemClick(sender, e)
                    Case "mnuKcGokeiZandaka1"
                        RaiseEvent mnuKcGokeiZandaka1ItemClick(sender, e)
                    Case "mnuKcGokeiZandaka2"
                        RaiseEvent mnuKcGokeiZandaka2ItemClick(sender, e)
                    Case "mnuKcNikiHikakuShisanDogetsu"
                        RaiseEvent mnuKcNikiHikakuShisanDogetsuItemClick(sender, e)
                    Case "mnuKcNikiHikakuShisanKimatsu"
                        RaiseEvent mnuKcNikiHikakuShisanKimatsuItemClick(sender, e)
                    Case "mnuKcKamokuZandakaRengetsu"
                        RaiseEvent mnuKcKamokuZandakaRengetsuItemClick(sender, e)
                    Case "mnuKcYosanhiRengetsu"
                        RaiseEvent mnuKcYosanhiRengetsuItemClick(sender, e)
                    Case "mnuKcYosanJissekiHikaku"
                        RaiseEvent mnuKcYosanJissekiHikakuItemClick(sender, e)
                    Case "mnuKcShiwakeErrorCheck"
                        RaiseEvent mnuKcShiwakeErrorCheckItemClick(sender, e)
                    Case "mnuKcShohizeiErrorCheck"
                        RaiseEvent mnuKcShohizeiErrorCheckItemClick(sender, e)
                    Case "mnuKcShohizeiUchiwakeCheck"
                        RaiseEvent mnuKcShohizeiUchiwakeCheckItemClick(sender, e)
                    Case "mnuKsHikakuKessanshoOutput"
                        RaiseEvent mnuKsHikakuKessanshoOutputItemClick(sender, e)
                    Case "mnuKsKanren"
                        RaiseEvent mnuKsKanrenItemClick(sender, e)
                    Case "mnuKsKessanshoOutput"
                        RaiseEvent mnuKsKessanshoOutputItemClick(sender, e)
                    Case "mnuKsSankiHikakuSonekiOutput"
                        RaiseEvent mnuKsSankiHikakuSonekiOutputItemClick(sender, e)
                    Case "mnuMonthShiryo"
                        RaiseEvent mnuMonthShiryoItemClick(sender, e)
                    Case "mnuMsHojoKamokuInput"
                        RaiseEvent mnuMsHojoKamokuInputItemClick(sender, e)
                    Case "mnuMsKakuninMarkInput"
                        RaiseEvent mnuMsKakuninMarkInputItemClick(sender, e)
                    Case "mnuMsKanjoKamokuInput"
                        RaiseEvent mnuMsKanjoKamokuInputItemClick(sender, e)
                    Case "mnuMsKazeiKubunSortSettei" '[消費税の仮払]処理追加
                        RaiseEvent mnuMsKazeiKubunSortSetteiItemClick(sender, e) '[消費税の仮払]処理追加
                    Case "mnuMsShiwakeJishoInput"
                        RaiseEvent mnuMsShiwakeJishoInputItemClick(sender, e)
                    Case "mnuMsTekiyoInput"
                        RaiseEvent mnuMsTekiyoInputItemClick(sender, e)
                    Case "mnuShiwakeMaisu"
                        RaiseEvent mnuShiwakeMaisuItemClick(sender, e)
                    Case "mnuSwCheckListOutput"
                        RaiseEvent mnuSwCheckListOutputItemClick(sender, e)
                    Case "mnuSwFukugoInput"
                        RaiseEvent mnuSwFukugoInputItemClick(sender, e)
                    Case "mnuSwFurikaeDenpyoOutput"
                        RaiseEvent mnuSwFurikaeDenpyoOutputItemClick(sender, e)
                    Case "mnuSwKinoSelect"
                        RaiseEvent mnuSwKinoSelectItemClick(sender, e)
                    Case "mnuSwMotochoInput"
                        RaiseEvent mnuSwMotochoInputItemClick(sender, e)
                    Case "mnuSwNikkeihyoOutput"
                        RaiseEvent mnuSwNikkeihyoOutputItemClick(sender, e)
                    Case "mnuSwNikkichoInput"
                        RaiseEvent mnuSwNikkichoInputItemClick(sender, e)
                    Case "mnuSwRenzokuSearch"
                        RaiseEvent mnuSwRenzokuSearchItemClick(sender, e)
                    Case "mnuSwSuitochoInput"
                        RaiseEvent mnuSwSuitochoInputItemClick(sender, e)
                    Case "mnuSwZaimu2Input"
                        RaiseEvent mnuSwZaimu2InputItemClick(sender, e)
                    Case "mnuTorokuTeisei"
                        RaiseEvent mnuTorokuTeiseiItemClick(sender, e)
                    Case "mnuKcHibetsushukei"
                        RaiseEvent mnuKcHibetsushukeiItemClick(sender, e)
                    Case "mnuKcKamokubetsuRengetsuShukei"
                        RaiseEvent mnuKcKamokubetsuRengetsuShukeiItemClick(sender, e)
                    Case "mnuGtSuitochoOutput"
                        RaiseEvent mnuGtSuitochoOutputItemClick(sender, e)
                    Case "mnuSwKinoListMenu"
                        RaiseEvent mnuSwKinoListMenuItemClick(sender, e)
                    ' This ID is mnuInvoiceKeikasochi, without the Sw prefix that the event name
                    ' carries; the Case string must match the item's design-time Text, not the
                    ' event name.
                    Case "mnuInvoiceKeikasochi"
                        RaiseEvent mnuSwInvoiceKeikasochiMenuItemClick(sender, e)
                    ' The three stacker items are hidden by InitMenuItem unless hasLicenceVerR070
                    ' is True.
                    Case "mnuSwStackerDuplicate"
                        RaiseEvent mnuSwStackerDuplicateMenuItemClick(sender, e)
                    Case "mnuSwStackerQuote"
                        RaiseEvent mnuSwStackerQuoteMenuItemClick(sender, e)
                    Case "mnuSwStackerClear"
                        RaiseEvent mnuSwStackerClearMenuItemClick(sender, e)
                End Select
                ' Stopping at the first reference match means at most one event is raised per
                ' click, even if the same item were present in the list more than once.
                Exit For
            End If
        Next
    End Sub

    ''' <summary>
    ''' メニュー初期設定
    ''' </summary>
    ''' <param name="UserContext">ユーザコンテキスト</param>
    ''' <remarks>
    ''' メニューの名称、有効・無効制御、アイコンを設定します。
    ''' </remarks>
    Public Sub InitMenuItem(ByVal UserContext As UserContextData)
        'メニューリストにメニュー情報を追加
        MakeMenuList(MyBase.MenuItems)

        '呼出元の判断
        If TypeOf MyBase.GetForm() Is frmZaiFwShiwakeInputBase Then
            ' When hosted by frmZaiFwShiwakeInputBase, the mode values come from its
            ' ShiwakeInputBaseDataHolder. These four fields drive every later MenuEnabledControl
            ' decision, so they must be set before the enabling loop below. MakeMenuList above
            ' must also run first, because it captures each item's Text as its ID before that loop
            ' overwrites Text.
            With DirectCast(MyBase.GetForm(), frmZaiFwShiwakeInputBase).ShiwakeInputBaseDataHolder
                ' MenuBarData supplies the M_ZaiMenuBarControl table whose rows give each menu's
                ' display name, its sub-input permission and its eight per-system enable flags.
                m_MenuBarData = .MenuBarData
                m_SystemKbn = .SystemKbn
                m_MainInputKbn = .MainInputKbn
                m_SubInputKbn = .SubInputKbn
            End With
            ' The VerR07 value is read through the form's default indexer and implicitly converted
            ' to Boolean; only this host type can turn the stacker items on.
            hasLicenceVerR070 = DirectCast(MyBase.GetForm(), frmZaiFwShiwakeInputBase)("VerR07")    'R0.4.8変数の格納
            ' The user context taken from the host form is what the invoice-item visibility check
            ' below reads.
            Me.m_UserContext = DirectCast(MyBase.GetForm, frmZaiFwShiwakeInputBase).UserContext
        Else
            ' Any other host must be a frmZaiFwFormBase whose DataHolder is a
            ' ZaiFwShiwakeInputBaseDataHolder. Otherwise the DirectCast throws
            ' InvalidCastException after m_MenuList is built but before any item is renamed,
            ' enabled or given a click handler.
            With DirectCast(DirectCast(MyBase.GetForm, frmZaiFwFormBase).DataHolder, ZaiFwShiwakeInputBaseDataHolder)
                m_MenuBarData = .MenuBarData
                m_SystemKbn = .SystemKbn
                m_MainInputKbn = .MainInputKbn
                m_SubInputKbn = .SubInputKbn
            End With
            ' Hosts other than frmZaiFwShiwakeInputBase never show the stacker items.
            hasLicenceVerR070 = False   'R0.4.8変数の格納
            Me.m_UserContext = DirectCast(MyBase.GetForm, frmZaiFwFormBase).UserContext
        End If

        ' For each item, the first row whose MenuID equals the item's ID supplies the display name
        ' and the enable flags. An item with no row keeps its design-time Text and its current
        ' Enabled state.
        For Each mnuData As MenuData In m_MenuList
            ' DataTable.Select returns an empty array, not Nothing, when no row matches, so the
            ' Length test below is enough.
            Dim rows As ZaiMenuBarControlData.M_ZaiMenuBarControlRow() = _
                CType(m_MenuBarData.M_ZaiMenuBarControl.Select( _
                    "MenuID='" & mnuData.MenuID & "'"), ZaiMenuBarControlData.M_ZaiMenuBarControlRow())
            ' Enabled is passed as True, so the initial state depends only on the row's flags for
            ' the current system division and on the sub-input rule in MenuEnabledControl.
            If rows.Length <> 0 Then
                mnuData.MenuItem.Text = rows(0).MenuName
                MenuEnabledControl(mnuData, True, rows(0))
            End If
        Next

        'JalnorexMainMenuData配列の生成
        Dim menuDatas As JalnorexMainMenuData()
        ' Declared outside the Try so that the Finally block can reach it. On each loop pass it is
        ' reassigned to the icon chosen for that entry, or to Nothing.
        Dim icon As System.Drawing.Icon = Nothing
        Try
            ' There is one JalnorexMainMenuData per list entry, including submenu items and both
            ' separators, with indices matching m_MenuList.
            ReDim menuDatas(m_MenuList.Length - 1)
            For i As Integer = 0 To m_MenuList.Length - 1
                Dim item As MenuItem = m_MenuList(i).MenuItem
                ' result is always True, so each "result = item.Equals(x)" test below reduces to
                ' item.Equals(x); the first test that matches picks the icon, and every other item
                ' gets Nothing.
                Dim result As Boolean = True

                ' Each icon is loaded from a resource embedded in this assembly, located through
                ' the ZaiFwShiwakeMenu type and the file name given. If a resource is missing, the
                ' Icon constructor throws, and the Catch below rewraps that exception.
                If result = item.Equals(mnuDisplayItem) Then             '<<=====[表示]メニュー
                    icon = New System.Drawing.Icon(GetType(ZaiFwShiwakeMenu), "menu_1.ico")
                ElseIf result = item.Equals(mnuKaikeiCheckItem) Then     '<<=====[会計チェック]メニュー
                    icon = New System.Drawing.Icon(GetType(ZaiFwShiwakeMenu), "menu_2.ico")
                ElseIf result = item.Equals(mnuTorokuTeiseiItem) Then     '<<=====[登録訂正]メニュー
                    icon = New System.Drawing.Icon(GetType(ZaiFwShiwakeMenu), "menu_3.ico")
                ElseIf result = item.Equals(mnuInputModeSelectItem) Then '<<=====[入力モード選択]メニュー
                    icon = New System.Drawing.Icon(GetType(ZaiFwShiwakeMenu), "menu_4.ico")
                ElseIf result = item.Equals(mnuInputItemSelectItem) Then '<<=====[項目選択]メニュー
                    icon = New System.Drawing.Icon(GetType(ZaiFwShiwakeMenu), "menu_5.ico")
                ElseIf result = item.Equals(mnuSwOtherFunctionsMenuItem) Then
                    icon = New System.Drawing.Icon(GetType(ZaiFwShiwakeMenu), "menu_6.ico")
                ElseIf result = item.Equals(mnuSwKinoSelectItem) Then   '<<=====[機能選択]メニュー
                    icon = New System.Drawing.Icon(GetType(ZaiFwShiwakeMenu), "menu_7.ico")
                ElseIf result = item.Equals(mnuChohyoSelectItem) Then   '<<=====[帳票選択]メニュー
                    icon = New System.Drawing.Icon(GetType(ZaiFwShiwakeMenu), "menu_9.ico")
                Else
                    icon = Nothing
                End If
                ' Every entry gets the same 9.5-point MS UI Gothic font; only the eight items
                ' tested above can also carry an icon.
                If Not icon Is Nothing Then
                    menuDatas(i) = New JalnorexMainMenuData(m_MenuList(i).MenuItem, _
                            New System.Drawing.Font("MS UI Gothic", 9.5!), icon)
                Else
                    menuDatas(i) = New JalnorexMainMenuData(m_MenuList(i).MenuItem, _
                            New System.Drawing.Font("MS UI Gothic", 9.5!))
                End If
            Next

            '☆メニュー項目とヘルプコンテキストIDの設定
            DesingSetting(menuDatas)
            ' Hides the invoice item and separator 1 when Komonsaki.ToJigyoNendo is earlier than
            ' the date literal, or when the screen is neither main nor sub input. For example,
            ' with m_MainInputKbn and m_SubInputKbn both False they are hidden whatever the year.
            ' This runs after DesingSetting, so menuDatas still has entries for the items it
            ' hides.
            If m_UserContext.Komonsaki.ToJigyoNendo < #10/1/2023# OrElse _
                (Not m_MainInputKbn AndAlso Not m_SubInputKbn) Then
                '業務年度が2023年10月1日前、また、起動画面区分が主・副以外の場合
                'インボイス警告非表示　R06.04.01
                mnuSwInvoiceKeikasochiMenuItem.Visible = False
                mnuSepalet1Item.Visible = False
            End If

            ' Without the VerR07 flag, the three stacker items and separator 2 are hidden. With
            ' the flag, they keep whatever visibility they already had.
            If Not hasLicenceVerR070 Then                                'R0.4.8の変更 111-S
                mnuSepalet2Item.Visible = False
                mnuSwStackerDuplicateMenuItem.Visible = False
                mnuSwStackerQuoteMenuItem.Visible = False
                mnuSwStackerClearMenuItem.Visible = False
            End If                                                     'R0.4.8の変更 111-E

        Catch ex As Exception
            '例外がスローされた場合、呼出元にスロー
            Throw New Exception(ex.ToString)
        Finally
            ' Runs whether or not an exception occurred. It disposes the object the icon variable
            ' points to after the loop; when the last entry had no icon, the variable is Nothing
            ' and nothing is disposed.
            If Not icon Is Nothing Then
                '生成したIconをdispose
                icon.Dispose()
            End If
        End Try

        ' Click handlers are attached last, after every item is named and enabled. If anything
        ' above throws, including the rewrapped exception from the Catch, this step is skipped and
        ' clicks never reach MenuItemClick.
        SetClickHandler(MyBase.MenuItems)
    End Sub

    ''' <summary>
    ''' 指定メニューの有効・無効制御（1メニュー）
    ''' </summary>
    ''' <param name="MenuID">メニューID</param>
    ''' <param name="Enabled">有効にする場合Trueを指定</param>
    ''' <remarks></remarks>
    Public Sub MenuEnabled(ByVal MenuID As String, _
            ByVal Enabled As Boolean)
        ' m_MenuList is Nothing until InitMenuItem has run, so this overload requires InitMenuItem
        ' to run first; once the list exists, an empty list just returns.
        If m_MenuList.Length = 0 Then
            Return
        End If
        ' Only the first entry with a matching ID is changed; an ID that is not in the list
        ' changes nothing.
        For Each mnuData As MenuData In m_MenuList
            If mnuData.MenuID = MenuID Then
                ' Re-reads the control row so the mode rules still apply: passing True enables the
                ' item only if its row allows the current mode. For example, in sub-input mode
                ' with the row's SubInputKbn False, the item stays disabled.
                Dim Rows As ZaiMenuBarControlData.M_ZaiMenuBarControlRow() = _
                    CType(m_MenuBarData.M_ZaiMenuBarControl.Select( _
                           "MenuID='" & mnuData.MenuID & "'"), _
                            ZaiMenuBarControlData.M_ZaiMenuBarControlRow())
                ' An ID with no control row is left unchanged, even when Enabled is False.
                If Rows.Length = 0 Then Exit For
                MenuEnabledControl(mnuData, Enabled, Rows(0))
                Exit For
            End If
        Next
    End Sub

    ''' <summary>
    ''' 指定メニュー(複数）の有効・無効制御
    ''' </summary>
    ''' <param name="MenuID">メニューID</param>
    ''' <param name="Enabled">有効にする場合Trueを指定</param>
    ''' <remarks></remarks>
    Public Sub MenuEnabled(ByVal MenuID() As String, _
            ByVal Enabled As Boolean)
        ' Applies the single-ID overload to each ID in array order; an empty array changes
        ' nothing, and IDs that are unknown or have no row are skipped.
        For Each id As String In MenuID
            MenuEnabled(id, Enabled)
        Next
    End Sub

    ''' <summary>
    ''' 指定メニューIDをもつメニューアイテムを取得
    ''' </summary>
    ''' <param name="menuID">メニューID</param>
    ''' <returns>メニューアイテム</returns>
    ''' <remarks></remarks>
    Public Function FindShiwakeMenuItem(ByVal menuID As String) As MenuItem
        ' Matches on the design-time ID stored when the list was built, not the current display
        ' text; returns the first matching item, or Nothing when the ID is absent.
        For Each mnuData As MenuData In m_MenuList
            If mnuData.MenuID = menuID Then
                Return mnuData.MenuItem
            End If
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' 無効なメニューのメニューID一覧を取得
    ''' </summary>
    ''' <returns>戻り値：メニューID一覧</returns>
    ''' <remarks></remarks>
    Public Function GetDisabledMenuID() As List(Of String)
        Dim idList As New List(Of String)
        For Each mnuData As MenuData In m_MenuList
            ' The outer loop reports only the topmost disabled item of each disabled branch; any
            ' item with a disabled ancestor is skipped here and reported through that ancestor's
            ' descendant walk instead, so no ID is listed twice. For example, a disabled P with
            ' children A (enabled) and B (disabled) yields P, A, B, with B skipped in this loop
            ' because P is disabled.
            If Not mnuData.MenuItem.Enabled AndAlso Not HasDisabledAncestor(mnuData.MenuItem) Then
                ' The descendants added next are included whatever their own Enabled value is, so
                ' an enabled child under a disabled parent still appears.
                idList.Add(mnuData.MenuID)
                '下位メニュー
                SetChildItemMenuIDList(idList, mnuData.MenuItem.MenuItems)
            End If
        Next
        ' IDs come out in m_MenuList order, which is a pre-order walk of the tree, with each
        ' descendant group placed right after its topmost disabled item.
        Return idList
    End Function

    ''' <summary>
    ''' 上位メニューに無効なものがあるか判定
    ''' </summary>
    ''' <param name="item">メニューアイテム</param>
    ''' <returns>無効な上位メニューがある場合True</returns>
    ''' <remarks></remarks>
    Private Function HasDisabledAncestor(ByVal item As MenuItem) As Boolean
        ' Parent is typed as Menu; once the walk reaches the top-level menu object, which is not a
        ' MenuItem, TryCast yields Nothing and the loop ends.
        Dim p As MenuItem = TryCast(item.Parent, MenuItem)
        While p IsNot Nothing
            ' A single disabled ancestor at any depth is enough to return True.
            If Not p.Enabled Then Return True
            p = TryCast(p.Parent, MenuItem)
        End While
        Return False
    End Function

    ''' <summary>
    ''' 下位メニュー
    ''' </summary>
    ''' <param name="item">メニューアイテム</param>
    ''' <remarks>下位メニューをメニューリストに登録します。</remarks>
    Private Sub MakeMenuList(ByVal item As Menu.MenuItemCollection)
        ' A pre-order, depth-first walk: each item is appended before its own children, so parents
        ' always precede their descendants in m_MenuList. The array grows by one slot per item
        ' through ReDim Preserve.
        For Each tmi As MenuItem In item
            Dim cnt As Integer
            ' m_MenuList starts as Nothing, so the first append creates a one-element array. The
            ' list is never cleared here, so another call appends a second full pass after the
            ' existing entries.
            If m_MenuList Is Nothing Then
                cnt = 0
            Else
                cnt = m_MenuList.Length
            End If
            ReDim Preserve m_MenuList(cnt)
            m_MenuList(cnt) = New MenuData()
            ' The ID is the Text the item has at this moment. InitMenuItem later overwrites Text
            ' with the display name, so this walk must come first; a walk after renaming would
            ' record display names as IDs.
            m_MenuList(cnt).MenuID = tmi.Text
            m_MenuList(cnt).MenuItem = tmi
            MakeMenuList(tmi.MenuItems)
        Next
    End Sub

    ''' <summary>
    ''' 財務メニューの有効・無効制御変数を設定します。
    ''' </summary>
    ''' <param name="mnu">財務メニュー</param>
    ''' <param name="Enabled">メニュー表示制御フラグ</param>
    ''' <param name="Row">有効・無効制御情報</param>
    ''' <remarks></remarks>
    Private Sub MenuEnabledControl(ByVal mnu As MenuData, _
            ByVal Enabled As Boolean, _
            ByVal Row As ZaiMenuBarControlData.M_ZaiMenuBarControlRow)

        ' A False request, or sub-input mode on a row that does not permit sub-input, disables the
        ' item without consulting the per-system flags.
        If Not Enabled OrElse _
            (m_SubInputKbn AndAlso Not Row.SubInputKbn) Then
            mnu.MenuItem.Enabled = False
            Return
        End If

        'システム制御キーに対応するフィードを見て、Enabledの値を取得
        Select Case m_SystemKbn
            ' The system division selects which of the row's eight flags applies; for example, Pa3
            ' takes Row.MenuFlg3. A value outside Pa1 to Pa8 matches no Case and leaves Enabled as
            ' it was.
            Case FwkConst.ZaiSystemKbn.Pa1
                mnu.MenuItem.Enabled = Row.MenuFlg1
            Case FwkConst.ZaiSystemKbn.Pa2
                mnu.MenuItem.Enabled = Row.MenuFlg2
            Case FwkConst.ZaiSystemKbn.Pa3
                mnu.MenuItem.Enabled = Row.MenuFlg3
            Case FwkConst.ZaiSystemKbn.Pa4
                mnu.MenuItem.Enabled = Row.MenuFlg4
            Case FwkConst.ZaiSystemKbn.Pa5
                mnu.MenuItem.Enabled = Row.MenuFlg5
            Case FwkConst.ZaiSystemKbn.Pa6
                mnu.MenuItem.Enabled = Row.MenuFlg6
            Case FwkConst.ZaiSystemKbn.Pa7
                mnu.MenuItem.Enabled = Row.MenuFlg7
            Case FwkConst.ZaiSystemKbn.Pa8
                mnu.MenuItem.Enabled = Row.MenuFlg8
        End Select
    End Sub

    ''' <summary>
    ''' メニューの有効・無効表示設定内容を初期化
    ''' </summary>
    ''' <param name="mic"></param>
    ''' <remarks>重複防止のため再帰処理で１件ずつ削除してから戻る</remarks>
    Private Sub MenuDispose(ByVal mic As Menu.MenuItemCollection)
        If mic Is Nothing AndAlso mic.Count = 0 Then Exit Sub

        ' The upper bound is fixed at the starting count, and each pass takes index 0: disposing a
        ' MenuItem removes it from its parent's collection, so the next item moves to the front.
        For i As Integer = 0 To mic.Count - 1
            Dim mItem As MenuItem = mic(0)
            ' Each item's submenu is emptied first, so the tree is torn down from the leaves
            ' upward.
            MenuDispose(mItem.MenuItems)
            mItem.Dispose()
            mItem = Nothing
        Next
    End Sub

    ''' <summary>
    ''' メニュー押下時のイベントハンドラを設定
    ''' </summary>
    ''' <param name="mic"></param>
    ''' <remarks>再帰処理で各メニューに設定する</remarks>
    Private Sub SetClickHandler(ByVal mic As Menu.MenuItemCollection)
        ' Stops on a Nothing collection; an empty collection simply ends the loop below.
        If mic Is Nothing Then Exit Sub

        For Each tmi As MenuItem In mic
            ' Recursing first gives submenu items at every depth the same handler, so clicks on
            ' nested items are dispatched as well.
            SetClickHandler(tmi.MenuItems)
            ' Removing before adding keeps exactly one subscription per item even if this runs
            ' more than once. RemoveHandler on an item that has no subscription does nothing.
            RemoveHandler tmi.Click, AddressOf MenuItemClick
            AddHandler tmi.Click, AddressOf MenuItemClick
        Next

    End Sub

    ''' <summary>
    ''' 下位メニューIDをメニューリストに登録します。
    ''' </summary>
    ''' <param name="menuIDList">メニューIDリスト</param>
    ''' <param name="menuItem">メニューアイテムコレクション</param>
    ''' <remarks></remarks>
    Private Sub SetChildItemMenuIDList(ByVal menuIDList As List(Of String), _
        ByVal menuItem As Menu.MenuItemCollection)
        '下位メニュー
        For Each mnuItem As System.Windows.Forms.MenuItem In menuItem
            ' Looks up each child's entry by reference to get its stored ID; a child with no entry
            ' in m_MenuList is skipped together with its whole subtree.
            For Each mnuData As MenuData In m_MenuList
                If mnuItem Is mnuData.MenuItem Then
                    menuIDList.Add(mnuData.MenuID)
                    ' Recursing here includes grandchildren and deeper levels, each placed
                    ' directly after its parent, which keeps the result in the same pre-order as
                    ' m_MenuList.
                    SetChildItemMenuIDList(menuIDList, mnuItem.MenuItems)
                    Exit For
                End If
            Next
        Next
    End Sub
#End Region

End Class
