' Shows the page of a tree-style input form where other capital surplus is divided among twelve
' reserve and disposal items, and the remainder is carried forward. PageAfterSelect pulls shared
' result data from the parent frmZaiKsInput into the member fields and fills the controls through
' SetData. Each edit to an editable numeric box runs Calculate again through the Validated
' handlers attached at Load. PageBeforeSelect rejects a negative carry-forward and then writes
' names and amounts back with GetData. CalcSonotaJikiKurikoshiKin repeats the same subtraction
' over stored data, without any controls.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Ks.Data
Imports System.Windows.Forms
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

Partial Public Class frmZaiKsShihonJoyokin
    Inherits TreePageBase2

#Region "プロパティ"
    ''' <summary>
    ''' Shadows the base ParentForm. It returns the host form typed as frmZaiKsInput, or Nothing
    ''' when the page sits in any other container. Most members here dereference it without a check,
    ''' so they assume the page is hosted by frmZaiKsInput.
    ''' </summary>
    Public ReadOnly Property ParentForm() As frmZaiKsInput
        Get
            ' TypeOf already yields False for Nothing, so the Nothing branch covers both a missing
            ' parent and a parent of another type.
            If TypeOf MyBase.ParentForm Is frmZaiKsInput AndAlso MyBase.ParentForm IsNot Nothing Then
                Return DirectCast(MyBase.ParentForm, frmZaiKsInput)
            Else
                Return Nothing
            End If
        End Get
    End Property
#End Region

#Region "メンバー変数"
#End Region

#Region "画面処理"

#Region "イベント系"

    ''' <summary>
    ''' Runs once per load of the page. Any failure, including a Nothing ParentForm, is reported in
    ''' a message box instead of being thrown to the caller.
    ''' </summary>
    Private Sub frmZaiKsRiekikinShobun_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' The user context is cached before any data is filled in, because SetData and GetData
            ' pass m_usercontext to every KingakuValue call.
            m_usercontext = ParentForm.UserContext

            ' Attaches the recalculation handler to every numeric editor on the page, nested ones
            ' included. Without it, totals would only refresh when SetData runs.
            LoopAllControl(Me)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面をロードするときにエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' Runs when this page's tree node becomes selected. The three data references are taken again
    ''' on every visit, so the page always edits the parent's current result objects rather than a
    ''' stale copy.
    ''' </summary>
    Protected Overrides Sub PageAfterSelect()
        m_RiekikinData = ParentForm.ResultData.ZaiKessanshoRiekikinShobunData
        m_RiekikinNameData = ParentForm.ResultData.ZaiKessanshoRiekikinShobunNameData
        m_RiekikinNameGenponData = ParentForm.ZaiKessanshoRiekikinShobunNameGenponData

        ' SetData must come after the fields above are assigned, because it reads amounts from
        ' m_RiekikinData and finishes by calling Calculate.
        SetData()

        ' Function-key labels are reset on each visit, since other pages of the same parent form
        ' can set them differently.
        SetFunnction()
    End Sub

    ''' <summary>
    ''' TreeNodeが選択される前にコールされます。
    ''' </summary>
    ''' <remarks></remarks>
    Protected Overrides Function PageBeforeSelect() As Boolean
        ' Validate fires Validated on the focused editor, which runs Calculate. The check below
        ' therefore sees a jikiKurikoshi that includes the last keystroke. True is returned on
        ' each failure path, while False is returned only after the data has been saved.
        If Not Me.Validate() Then
            Return True
        End If

        '金額計算の最終チェック
        If shihonJoyokin > 0 Then
            ' The carry-forward is checked only when the surplus is positive. With surplus 1,000
            ' and disposals totalling 1,200, jikiKurikoshi is -200, so the message shows and the
            ' page is kept. With a surplus of 0 or less, a negative carry-forward passes.
            If jikiKurikoshi < 0 Then
                '*** 2014.01.14 次期繰越 で メッセージ更新 ***
                UIUtil.ShowMessage(ParentForm.UserContext, ErrorMessageID, "SonotaShihonJoyoName", txtSonotaJikiKurikoshiName.Text)
                ' 剰余金処分明細の合計金額が資本剰余金処分額より大きい場合はエラーメッセージを表示する
                txtSonotaRiekiJunbiKingaku.Select()
                ' Focus goes to the first disposal amount so the user can reduce the items before
                ' leaving the page again.
                Return True
            End If
        End If

        ' Data is written back only after both checks pass, so the shared result data never
        ' receives a split that leaves a negative carry-forward from a positive surplus.
        GetData()

        Return False
    End Function

    ''' <summary>
    ''' 他画面、項目にFocusを設定する
    ''' </summary>
    ''' <remarks></remarks>
    Friend Sub SetFocus_txtSonotaRiekiJunbiKingaku()
        '利益準備金：額にフォーカスをあてる
        txtSonotaRiekiJunbiKingaku.Select()
    End Sub

#End Region

    ''' <summary>
    ''' Fills the controls in a fixed pattern. Item names come from the page's default indexer, and
    ''' amounts come from KingakuValue over m_RiekikinData. Only the twelve disposal items have
    ''' stored amounts. The surplus amount is read from the parent's balances, and the two totals
    ''' are derived by Calculate.
    ''' </summary>
    Private Sub SetData()
        '項目データの設定
        '*** 2014.01.17 順序変更 ***
        txtSonotaShihonJoyokinName.DBValue = Me(ZaiKsConst.RiekiKomokuName.SonotaShihonJoyokinName)
        '金額
        With txtSonotaShihonJoyokinKingaku
            ' The surplus is the parent form's total balance for "SonotaShihonJoyokin", not a
            ' value saved with this page. The uncut value stays in shihonJoyokin and is later used
            ' by Calculate and PageBeforeSelect.
            shihonJoyokin = ParentForm.GetGokeiZandaka("SonotaShihonJoyokin")
            ' CutDecimal receives the control's own MaxValue and MinValue. Only the displayed
            ' value is affected, and the arithmetic keeps using the field.
            .DBValue = DecimalUtil.CutDecimal(shihonJoyokin, .MaxValue, .MinValue)
        End With
        '*** 2014.01.17 順序変更 ***

        '処分予定株式数（項目）
        txtSonotaBunshoNaiyo.DBValue = Me(ZaiKsConst.RiekiKomokuName.SonotaBunshoNaiyo)

        '利益準備金：額
        txtSonotaRiekiJunbiName.DBValue = Me(ZaiKsConst.RiekiKomokuName.SonotaRiekiJunbiName)
        '金額
        txtSonotaRiekiJunbiKingaku.DBValue = KingakuValue(ZaiKsConst.RiekiKomokuName.SonotaRiekiJunbiName, m_RiekikinData, m_usercontext)
        '役員賞与：額
        txtSonotaYakuinShoyoName.DBValue = Me(ZaiKsConst.RiekiKomokuName.SonotaYakuinShoyoName)
        '金額
        txtSonotaYakuinShoyoKingaku.DBValue = KingakuValue(ZaiKsConst.RiekiKomokuName.SonotaYakuinShoyoName, m_RiekikinData, m_usercontext)
        '新築積立金：額
        txtSonotaNiniTsumitateName.DBValue = Me(ZaiKsConst.RiekiKomokuName.SonotaNiniTsumitateName)
        '金額
        txtSonotaNiniTsumitateKingaku.DBValue = KingakuValue(ZaiKsConst.RiekiKomokuName.SonotaNiniTsumitateName, m_RiekikinData, m_usercontext)
        '海外市場開拓準備金：額
        txtSonotaKaigaiToshiName.DBValue = Me(ZaiKsConst.RiekiKomokuName.SonotaKaigaiToshiName)
        '金額
        txtSonotaKaigaiToshiKingaku.DBValue = KingakuValue(ZaiKsConst.RiekiKomokuName.SonotaKaigaiToshiName, m_RiekikinData, m_usercontext)
        '特定渇損失準備金：額
        txtSonotaTokuShokyakuName.DBValue = Me(ZaiKsConst.RiekiKomokuName.SonotaTokuShokyakuName)
        '金額
        txtSonotaTokuShokyakuKingaku.DBValue = KingakuValue(ZaiKsConst.RiekiKomokuName.SonotaTokuShokyakuName, m_RiekikinData, m_usercontext)
        '固定資産圧縮積立金：額
        txtSonotaKoteiShisanName.DBValue = Me(ZaiKsConst.RiekiKomokuName.SonotaKoteiShisanName)
        '金額
        txtSonotaKoteiShisanKingaku.DBValue = KingakuValue(ZaiKsConst.RiekiKomokuName.SonotaKoteiShisanName, m_RiekikinData, m_usercontext)
        '買換資産圧縮積立金：額
        txtSonotaKaikaeShisanName.DBValue = Me(ZaiKsConst.RiekiKomokuName.SonotaKaikaeShisanName)
        '金額
        txtSonotaKaikaeShisanKingaku.DBValue = KingakuValue(ZaiKsConst.RiekiKomokuName.SonotaKaikaeShisanName, m_RiekikinData, m_usercontext)
        '厚縮記帳積立金：額
        txtSonotaAsshukuKanjoName.DBValue = Me(ZaiKsConst.RiekiKomokuName.SonotaAsshukuKanjoName)
        '金額
        txtSonotaAsshukuKanjoKingaku.DBValue = KingakuValue(ZaiKsConst.RiekiKomokuName.SonotaAsshukuKanjoName, m_RiekikinData, m_usercontext)
        '配当準備金：額
        txtSonotaHaitoJunbiName.DBValue = Me(ZaiKsConst.RiekiKomokuName.SonotaHaitoJunbiName)
        '金額
        txtSonotaHaitoJunbiKingaku.DBValue = KingakuValue(ZaiKsConst.RiekiKomokuName.SonotaHaitoJunbiName, m_RiekikinData, m_usercontext)
        '退職給付：額
        txtSonotaTaishokuKyufuName.DBValue = Me(ZaiKsConst.RiekiKomokuName.SonotaTaishokuKyufuName)
        '金額
        txtSonotaTaishokuKyufuKingaku.DBValue = KingakuValue(ZaiKsConst.RiekiKomokuName.SonotaTaishokuKyufuName, m_RiekikinData, m_usercontext)
        ''Ver.1.1.0追加 START
        '別途積立金：額
        txtSonotaBettoTsumitateName.DBValue = Me(ZaiKsConst.RiekiKomokuName.SonotaBettoTsumitateName)
        '金額
        txtSonotaBettoTsumitateKingaku.DBValue = KingakuValue(ZaiKsConst.RiekiKomokuName.SonotaBettoTsumitateName, m_RiekikinData, m_usercontext)
        '別途積立金以外の任意積立金：額
        txtSonotaSonotaNiniTsumitateName.DBValue = Me(ZaiKsConst.RiekiKomokuName.SonotaSonotaNiniTsumitateName)
        '金額
        txtSonotaSonotaNiniTsumitateKingaku.DBValue = KingakuValue(ZaiKsConst.RiekiKomokuName.SonotaSonotaNiniTsumitateName, m_RiekikinData, m_usercontext)
        ''Ver.1.1.0追加 END
        '次期繰越：前B/Sの資本剰余金における供用資産の名称
        txtSonotaJikiKurikoshiName.DBValue = Me(ZaiKsConst.RiekiKomokuName.SonotaJikiKurikoshiName)

        '資本剰余金計算
        Calculate()
    End Sub

    ''' <summary>
    ''' 資本剰余金処分額と次期繰越金額を計算する
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub Calculate()
        '資本剰余金処分額の計算
        Dim ShihonJoyokinShobunKin As Decimal =
                                    txtSonotaRiekiJunbiKingaku.CalculateValue _
                                  + txtSonotaYakuinShoyoKingaku.CalculateValue _
                                  + txtSonotaNiniTsumitateKingaku.CalculateValue _
                                  + txtSonotaKaigaiToshiKingaku.CalculateValue _
                                  + txtSonotaTokuShokyakuKingaku.CalculateValue _
                                  + txtSonotaKoteiShisanKingaku.CalculateValue _
                                  + txtSonotaKaikaeShisanKingaku.CalculateValue _
                                  + txtSonotaAsshukuKanjoKingaku.CalculateValue _
                                  + txtSonotaHaitoJunbiKingaku.CalculateValue _
                                  + txtSonotaTaishokuKyufuKingaku.CalculateValue _
                                  + txtSonotaBettoTsumitateKingaku.CalculateValue _
                                  + txtSonotaSonotaNiniTsumitateKingaku.CalculateValue
        '資本剰余金処分額
        '*** 2011.05.11 数量案の文字数オーバーへの対応 ***
        With txtSonotaShihonJoyokinShobunKingaku
            ' The disposal total is the sum of the CalculateValue of all twelve amount editors.
            ' For example, with 1,000,000 in the legal reserve, 500,000 in the dividend reserve
            ' and the rest empty, the total is 1,500,000. Only the displayed copy passes through
            ' CutDecimal with the editor's limits.
            .DBValue = DecimalUtil.CutDecimal(ShihonJoyokinShobunKin, .MaxValue, .MinValue)
        End With
        '*** 2011.05.11 数量案の文字数オーバーへの対応 ***

        '次期繰越金額
        jikiKurikoshi = shihonJoyokin - ShihonJoyokinShobunKin
        '*** 2011.05.11 数量案の文字数オーバーへの対応 ***
        With txtSonotaJikiKurikoshiKingaku
            ' The carry-forward is the uncut surplus minus the uncut disposal total. A surplus of
            ' 5,000,000 with the 1,500,000 above gives 3,500,000. The field keeps the exact figure
            ' for PageBeforeSelect, and the editor shows the cut copy.
            .DBValue = DecimalUtil.CutDecimal(jikiKurikoshi, .MaxValue, .MinValue)
        End With
        '*** 2011.05.11 数量案の文字数オーバーへの対応 ***
    End Sub

    ''' <summary>
    ''' Reverses SetData. All fifteen names go back through the indexer, and the twelve disposal
    ''' amounts go back through the KingakuValue setter into m_RiekikinData. The surplus, disposal
    ''' total and carry-forward amounts are not stored, because they are derived again on each
    ''' visit.
    ''' </summary>
    Friend Sub GetData()
        '集約データの取得
        '資本剰余金：項目名
        Me(ZaiKsConst.RiekiKomokuName.SonotaShihonJoyokinName) = txtSonotaShihonJoyokinName.DBValue
        '処分予定株式数（項目）
        Me(ZaiKsConst.RiekiKomokuName.SonotaBunshoNaiyo) = txtSonotaBunshoNaiyo.DBValue

        '項目データの取得
        '利益準備金：項目名
        Me(ZaiKsConst.RiekiKomokuName.SonotaRiekiJunbiName) = txtSonotaRiekiJunbiName.DBValue
        ' The setter form of KingakuValue updates the shared result data object held in
        ' m_RiekikinData, which was taken from the parent form in PageAfterSelect.
        KingakuValue(ZaiKsConst.RiekiKomokuName.SonotaRiekiJunbiName, m_RiekikinData, m_usercontext) = txtSonotaRiekiJunbiKingaku.DBValue
        '役員賞与：項目名
        Me(ZaiKsConst.RiekiKomokuName.SonotaYakuinShoyoName) = txtSonotaYakuinShoyoName.DBValue
        KingakuValue(ZaiKsConst.RiekiKomokuName.SonotaYakuinShoyoName, m_RiekikinData, m_usercontext) = txtSonotaYakuinShoyoKingaku.DBValue
        '新築積立金：項目名
        Me(ZaiKsConst.RiekiKomokuName.SonotaNiniTsumitateName) = txtSonotaNiniTsumitateName.DBValue
        KingakuValue(ZaiKsConst.RiekiKomokuName.SonotaNiniTsumitateName, m_RiekikinData, m_usercontext) = txtSonotaNiniTsumitateKingaku.DBValue
        '海外市場開拓準備金：項目名
        Me(ZaiKsConst.RiekiKomokuName.SonotaKaigaiToshiName) = txtSonotaKaigaiToshiName.DBValue
        KingakuValue(ZaiKsConst.RiekiKomokuName.SonotaKaigaiToshiName, m_RiekikinData, m_usercontext) = txtSonotaKaigaiToshiKingaku.DBValue
        '特定渇損失準備金：項目名
        Me(ZaiKsConst.RiekiKomokuName.SonotaTokuShokyakuName) = txtSonotaTokuShokyakuName.DBValue
        KingakuValue(ZaiKsConst.RiekiKomokuName.SonotaTokuShokyakuName, m_RiekikinData, m_usercontext) = txtSonotaTokuShokyakuKingaku.DBValue
        '固定資産圧縮積立金：項目名
        Me(ZaiKsConst.RiekiKomokuName.SonotaKoteiShisanName) = txtSonotaKoteiShisanName.DBValue
        KingakuValue(ZaiKsConst.RiekiKomokuName.SonotaKoteiShisanName, m_RiekikinData, m_usercontext) = txtSonotaKoteiShisanKingaku.DBValue
        '買換資産圧縮積立金：項目名
        Me(ZaiKsConst.RiekiKomokuName.SonotaKaikaeShisanName) = txtSonotaKaikaeShisanName.DBValue
        KingakuValue(ZaiKsConst.RiekiKomokuName.SonotaKaikaeShisanName, m_RiekikinData, m_usercontext) = txtSonotaKaikaeShisanKingaku.DBValue
        '厚縮記帳積立金：項目名
        Me(ZaiKsConst.RiekiKomokuName.SonotaAsshukuKanjoName) = txtSonotaAsshukuKanjoName.DBValue
        KingakuValue(ZaiKsConst.RiekiKomokuName.SonotaAsshukuKanjoName, m_RiekikinData, m_usercontext) = txtSonotaAsshukuKanjoKingaku.DBValue
        '配当準備金：項目名
        Me(ZaiKsConst.RiekiKomokuName.SonotaHaitoJunbiName) = txtSonotaHaitoJunbiName.DBValue
        KingakuValue(ZaiKsConst.RiekiKomokuName.SonotaHaitoJunbiName, m_RiekikinData, m_usercontext) = txtSonotaHaitoJunbiKingaku.DBValue
        '退職給付：項目名
        Me(ZaiKsConst.RiekiKomokuName.SonotaTaishokuKyufuName) = txtSonotaTaishokuKyufuName.DBValue
        KingakuValue(ZaiKsConst.RiekiKomokuName.SonotaTaishokuKyufuName, m_RiekikinData, m_usercontext) = txtSonotaTaishokuKyufuKingaku.DBValue
        ''Ver.1.1.0追加 START
        '別途積立金：項目名
        Me(ZaiKsConst.RiekiKomokuName.SonotaBettoTsumitateName) = txtSonotaBettoTsumitateName.DBValue
        KingakuValue(ZaiKsConst.RiekiKomokuName.SonotaBettoTsumitateName, m_RiekikinData, m_usercontext) = txtSonotaBettoTsumitateKingaku.DBValue
        '別途積立金以外の任意項目積立金：項目名
        Me(ZaiKsConst.RiekiKomokuName.SonotaSonotaNiniTsumitateName) = txtSonotaSonotaNiniTsumitateName.DBValue
        KingakuValue(ZaiKsConst.RiekiKomokuName.SonotaSonotaNiniTsumitateName, m_RiekikinData, m_usercontext) = txtSonotaSonotaNiniTsumitateKingaku.DBValue
        ''Ver.1.1.0追加 END
        '次期繰越：項目名
        Me(ZaiKsConst.RiekiKomokuName.SonotaJikiKurikoshiName) = txtSonotaJikiKurikoshiName.DBValue

    End Sub

    ''' <summary>
    ''' Only F6, F9, F10, F12 and Shift+F12 get labels and are enabled. Of these, F6 is handled in
    ''' this file.
    ''' </summary>
    Private Sub SetFunnction()
        With FunctionControler
            .F5KeyText = ""
            .F5Enabled = False
            .F6KeyText = "項目初期"
            .F6Enabled = True
            .F7KeyText = ""
            .F7Enabled = False
            .F8KeyText = ""
            .F8Enabled = False
            .F9KeyText = "出力指示"
            .F9Enabled = True
            .F10KeyText = "確認へ"
            .F10Enabled = True
            .F12KeyText = "終了"
            .F12Enabled = True
            .SF5KeyText = String.Empty
            .SF6KeyText = String.Empty
            .SF7KeyText = String.Empty
            .SF12KeyText = "全終了"
        End With
    End Sub

#Region "F6 項目初期"

    ''' <summary>
    ''' Restores the item names to their defaults. It changes only the name editors, leaving amounts
    ''' alone, and nothing is stored until GetData runs on leaving the page.
    ''' </summary>
    Private Sub frmZaiKsRiekikinShobun_F6KeyDown() Handles Me.F6KeyDown
        Try
            ' This guard follows the enabled flag set in SetFunnction, so the key has no effect
            ' whenever F6 has been disabled.
            If Not FunctionControler.F6Enabled Then
                Return
            End If

            ' The user must confirm the reset. Answering No leaves every name as typed.
            If UIUtil.ShowMessage(ParentForm.UserContext, "Zai_Con_BackDefaultKomokuName", "", "", "", "", "", "") = DialogResult.No Then
                Return
            End If

            '展開項目をデフォルト項目名に置き換え
            txtSonotaShihonJoyokinName.DBValue = GenponNameValue(ZaiKsConst.RiekiKomokuName.SonotaShihonJoyokinName)
            ' All fifteen names shown by SetData are replaced with the GenponNameValue for the
            ' same key, so the reset covers exactly the fields that SetData fills.
            txtSonotaBunshoNaiyo.DBValue = GenponNameValue(ZaiKsConst.RiekiKomokuName.SonotaBunshoNaiyo)
            txtSonotaRiekiJunbiName.DBValue = GenponNameValue(ZaiKsConst.RiekiKomokuName.SonotaRiekiJunbiName)
            txtSonotaYakuinShoyoName.DBValue = GenponNameValue(ZaiKsConst.RiekiKomokuName.SonotaYakuinShoyoName)
            txtSonotaNiniTsumitateName.DBValue = GenponNameValue(ZaiKsConst.RiekiKomokuName.SonotaNiniTsumitateName)
            txtSonotaKaigaiToshiName.DBValue = GenponNameValue(ZaiKsConst.RiekiKomokuName.SonotaKaigaiToshiName)
            txtSonotaTokuShokyakuName.DBValue = GenponNameValue(ZaiKsConst.RiekiKomokuName.SonotaTokuShokyakuName)
            txtSonotaKoteiShisanName.DBValue = GenponNameValue(ZaiKsConst.RiekiKomokuName.SonotaKoteiShisanName)
            txtSonotaKaikaeShisanName.DBValue = GenponNameValue(ZaiKsConst.RiekiKomokuName.SonotaKaikaeShisanName)
            txtSonotaAsshukuKanjoName.DBValue = GenponNameValue(ZaiKsConst.RiekiKomokuName.SonotaAsshukuKanjoName)
            txtSonotaHaitoJunbiName.DBValue = GenponNameValue(ZaiKsConst.RiekiKomokuName.SonotaHaitoJunbiName)
            txtSonotaTaishokuKyufuName.DBValue = GenponNameValue(ZaiKsConst.RiekiKomokuName.SonotaTaishokuKyufuName)
            txtSonotaBettoTsumitateName.DBValue = GenponNameValue(ZaiKsConst.RiekiKomokuName.SonotaBettoTsumitateName)
            txtSonotaSonotaNiniTsumitateName.DBValue = GenponNameValue(ZaiKsConst.RiekiKomokuName.SonotaSonotaNiniTsumitateName)
            txtSonotaJikiKurikoshiName.DBValue = GenponNameValue(ZaiKsConst.RiekiKomokuName.SonotaJikiKurikoshiName)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("項目初期の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

#End Region

#Region "F10 確認"

    ''' <summary>
    ''' Confirm button. On the last tree node it closes the whole parent form. Otherwise it moves to
    ''' the next page.
    ''' </summary>
    Private Sub btnAffirmation_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAffirmation.Click
        Try
            ' IsLastNode decides whether any page is left, so this button both advances through
            ' the pages and finishes on the last one.
            If IsLastNode Then
                ParentForm.Close()
                Return
            End If

            ' Moving on leaves this page's node, which is the point where PageBeforeSelect is
            ' called on this page.
            MoveNext()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("確認ボタンが押されたときの処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

#End Region

#Region "Control_Validated"
    ''' <summary>
    ''' Walks the control tree depth-first and hooks Validated only on JalnorexNumericEditor
    ''' controls. The name text boxes do not trigger recalculation.
    ''' </summary>
    Private Sub LoopAllControl(ByVal c As Control)
        For Each childControl As Control In c.Controls
            Select Case True
                Case TypeOf childControl Is JalnorexNumericEditor
                    AddHandler childControl.Validated, AddressOf Control_Validated
            End Select
            ' Recursion reaches controls inside panels and group boxes, where the amount editors
            ' may sit.
            If c.Controls.Count > 0 Then
                LoopAllControl(childControl)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Common Validated handler for all hooked numeric editors. Any edited amount runs one full
    ''' Calculate rather than updating a single term.
    ''' </summary>
    Private Sub Control_Validated(ByVal sender As Object, ByVal e As EventArgs)
        Select Case True
            Case TypeOf sender Is JalnorexNumericEditor

                Dim txtbox As JalnorexNumericEditor = DirectCast(sender, JalnorexNumericEditor)

                ' 読み取り専用のときは処理対象外
                If txtbox.ReadOnly = True Then
                    ' Read-only editors are skipped, so only editors the user can change cause
                    ' recalculation.
                    Return
                End If

                Calculate()
        End Select
    End Sub

#End Region

#End Region

#Region "メソッド"
    ''' <summary>
    ''' 繰越利益剰余金合計金額を計算する
    ''' </summary>
    ''' <returns>繰越利益剰余金合計金額</returns>
    ''' <remarks></remarks>
    Friend Shared Function CalcSonotaJikiKurikoshiKin(ByVal riekikinShobunData As ZaiKessanshoRiekikinShobunData,
                                                      ByVal usercontext As UserContextData,
                                                      ByVal sonotaShihonJoyokin As Decimal) As Decimal
        ' Computes the carry-forward from stored data, using the same twelve items as Calculate.
        ' Because it is Shared, it does not need this page to be open.
        Dim shobunRows As ZaiKessanshoRiekikinShobunData.M_ZaiKessanshoRiekikinShobunRow
        '処分合計金額
        Dim kingakuTotal As Decimal = 0
        '繰越金額
        Dim jikiKurikoshi As Decimal = 0


        ' If the data is Nothing or has no rows, the result is 0, not the surplus. For example, a
        ' surplus of 1,000 with no rows returns 0.
        If Not riekikinShobunData Is Nothing Then
            ' The twelve amounts are read through KingakuValue over the whole data set.
            ' NullReplace.NDec is applied to each one before adding, so the same twelve terms
            ' appear as in Calculate.
            If riekikinShobunData.M_ZaiKessanshoRiekikinShobun.Count > 0 Then
                '利益処分
                shobunRows = riekikinShobunData.M_ZaiKessanshoRiekikinShobun(0)

                '合計金額の計算
                '*** 2010.09.13 追加 ***
                kingakuTotal = NullReplace.NDec(KingakuValue(ZaiKsConst.RiekiKomokuName.SonotaRiekiJunbiName, riekikinShobunData, usercontext)) _
                        + NullReplace.NDec(KingakuValue(ZaiKsConst.RiekiKomokuName.SonotaYakuinShoyoName, riekikinShobunData, usercontext)) _
                        + NullReplace.NDec(KingakuValue(ZaiKsConst.RiekiKomokuName.SonotaNiniTsumitateName, riekikinShobunData, usercontext)) _
                        + NullReplace.NDec(KingakuValue(ZaiKsConst.RiekiKomokuName.SonotaKaigaiToshiName, riekikinShobunData, usercontext)) _
                        + NullReplace.NDec(KingakuValue(ZaiKsConst.RiekiKomokuName.SonotaTokuShokyakuName, riekikinShobunData, usercontext)) _
                        + NullReplace.NDec(KingakuValue(ZaiKsConst.RiekiKomokuName.SonotaKoteiShisanName, riekikinShobunData, usercontext)) _
                        + NullReplace.NDec(KingakuValue(ZaiKsConst.RiekiKomokuName.SonotaKaikaeShisanName, riekikinShobunData, usercontext)) _
                        + NullReplace.NDec(KingakuValue(ZaiKsConst.RiekiKomokuName.SonotaAsshukuKanjoName, riekikinShobunData, usercontext)) _
                        + NullReplace.NDec(KingakuValue(ZaiKsConst.RiekiKomokuName.SonotaHaitoJunbiName, riekikinShobunData, usercontext)) _
                        + NullReplace.NDec(KingakuValue(ZaiKsConst.RiekiKomokuName.SonotaTaishokuKyufuName, riekikinShobunData, usercontext)) _
                        + NullReplace.NDec(KingakuValue(ZaiKsConst.RiekiKomokuName.SonotaBettoTsumitateName, riekikinShobunData, usercontext)) _
                        + NullReplace.NDec(KingakuValue(ZaiKsConst.RiekiKomokuName.SonotaSonotaNiniTsumitateName, riekikinShobunData, usercontext))

                '*** 2010.09.13 追加 ***
                jikiKurikoshi = sonotaShihonJoyokin - kingakuTotal
            End If
        End If

        ' For a surplus of 800 with disposal amounts of 300 and 200, the result is 300. A negative
        ' result is returned as is, and this function does not check it.
        Return jikiKurikoshi

    End Function
#End Region

End Class
