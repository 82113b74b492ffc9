' Drives one page of the frmZaiKsInput form, moving paired name and amount rows between the
' parent's data sets and this page's text editors, and deriving four totals from them. Each time
' the page is selected, PageAfterSelect caches the data sets from the parent into fields, SetData
' fills the controls, Calculate derives the totals, and SetFunnction sets the function-key
' captions. When the page is left, PageBeforeSelect runs GetData to write the editable names,
' amounts, title and overwrite flags back into the cached sets. The cached fields and the
' mishobunRieki and jikiKurikoshi fields are shared by these methods, so PageAfterSelect must run
' before GetData, and SetData must load the amounts before Calculate reads them.
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Ks.Data
Imports Jalnorex.Ixvorio.Framework.Library


Partial Public Class frmZaiKsRiekikinShobun
    Inherits Framework.UI.TreePageBase2

    ''' <summary>親フォーム</summary>
    Public ReadOnly Property ParentForm() As frmZaiKsInput
        Get
            ' Returns the base ParentForm cast to frmZaiKsInput, or Nothing when there is no
            ' parent or the parent is another form type; PageAfterSelect uses the result without a
            ' Nothing check, so the page must be hosted in frmZaiKsInput before it is selected.
            If TypeOf MyBase.ParentForm Is frmZaiKsInput AndAlso MyBase.ParentForm IsNot Nothing Then
                Return DirectCast(MyBase.ParentForm, frmZaiKsInput)
            End If
            Return Nothing
        End Get
    End Property

    Private Sub frmZaiKsRiekikinShobun_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' LoopAllControl is run once over the whole page at load. Any exception it throws is
            ' caught and shown in an error message box rather than propagated, and the load
            ' handler then simply ends.
            LoopAllControl(Me)

        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage("画面をロードするときにエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
            Return
        End Try
    End Sub

#Region "ページ処理"
    ''' <summary>ページ選択直後</summary>
    Protected Overrides Sub PageAfterSelect()

        ' The fields are reassigned on every selection, so SetData and GetData always work on the
        ' objects the parent holds at that moment rather than on references cached from an earlier
        ' visit.
        m_RiekikinData = ParentForm.ResultData.ZaiKessanshoRiekikinShobunData
        m_RiekikinNameData = ParentForm.ResultData.ZaiKessanshoRiekikinShobunNameData
        m_KessanData = ParentForm.ResultData.ZaiKessanshoData
        ' Unlike the three sets above, this one is read from a property of the parent form itself,
        ' not from its ResultData.
        m_RiekikinNameGenponData = ParentForm.ZaiKessanshoRiekikinShobunNameGenponData

        ' SetData also runs Calculate, so all derived totals are current before the function keys
        ' are relabelled.
        SetData()
        SetFunnction()
    End Sub

    ''' <summary>ページ選択直前</summary>
    Protected Overrides Function PageBeforeSelect() As Boolean
        ' Copies every editable control value back into the cached data sets before the selection
        ' moves to another page.
        GetData()
        ' Nothing converted to Boolean is False, so this function always returns False.
        Return Nothing
    End Function
#End Region

#Region "表示処理"

    ''' <summary>コントロールにデータを設定</summary>
    Private Sub SetData()

        ' The starting balance is the parent's total for the KurikoshiRiekiJoyokin key. It is kept
        ' unbounded in the mishobunRieki field; only the copy shown in the editor passes through
        ' CutDecimal with that editor's MaxValue and MinValue, and Calculate adds the field, not
        ' the displayed value.
        mishobunRieki = ParentForm.GetGokeiZandaka("KurikoshiRiekiJoyokin")
        txtRiekiTokiMishobunRiekiKingaku.DBValue = DecimalUtil.CutDecimal( _
            mishobunRieki, _
            txtRiekiTokiMishobunRiekiKingaku.MaxValue, txtRiekiTokiMishobunRiekiKingaku.MinValue)

        ' Each row is loaded as a name from NameValue and an amount from this class's default
        ' indexer Me(key), both keyed by the same RiekiKomokuName constant. This row gets only its
        ' name, because its amount editor receives the Torikuzushi subtotal from Calculate.
        txtRiekiNiniTsumitateTorikuzushiName.DBValue = NameValue(ZaiKsConst.RiekiKomokuName.RiekiKomoku_NiniTsumitateTorikuzushi)
        txtRiekiKaigaiToshiTorikuzushiName.DBValue = NameValue(ZaiKsConst.RiekiKomokuName.RiekiKomoku_KaigaiToshiTorikuzushi)
        txtRiekiKaigaiToshiTorikuzushiKingaku.DBValue = Me(ZaiKsConst.RiekiKomokuName.RiekiKomoku_KaigaiToshiTorikuzushi)
        txtRiekiTokuShokyakuTorikuzushiName.DBValue = NameValue(ZaiKsConst.RiekiKomokuName.RiekiKomoku_TokuShokyakuTorikuzushi)
        txtRiekiTokuShokyakuTorikuzushiKingaku.DBValue = Me(ZaiKsConst.RiekiKomokuName.RiekiKomoku_TokuShokyakuTorikuzushi)
        txtRiekiKoteiShisanTorikuzushiName.DBValue = NameValue(ZaiKsConst.RiekiKomokuName.RiekiKomoku_KoteiShisanTorikuzushi)
        txtRiekiKoteiShisanTorikuzushiKingaku.DBValue = Me(ZaiKsConst.RiekiKomokuName.RiekiKomoku_KoteiShisanTorikuzushi)
        txtRiekiKaikaeShisanTorikuzushiName.DBValue = NameValue(ZaiKsConst.RiekiKomokuName.RiekiKomoku_KaikaeShisanTorikuzushi)
        txtRiekiKaikaeShisanTorikuzushiKingaku.DBValue = Me(ZaiKsConst.RiekiKomokuName.RiekiKomoku_KaikaeShisanTorikuzushi)
        txtRiekiAsshukuKanjoTorikuzushiName.DBValue = NameValue(ZaiKsConst.RiekiKomokuName.RiekiKomoku_AsshukuKanjoTorikuzushi)
        txtRiekiAsshukuKanjoTorikuzushiKingaku.DBValue = Me(ZaiKsConst.RiekiKomokuName.RiekiKomoku_AsshukuKanjoTorikuzushi)
        txtRiekiHaitoJunbiTorikuzushiName.DBValue = NameValue(ZaiKsConst.RiekiKomokuName.RiekiKomoku_HaitoJunbiTorikuzushi)
        txtRiekiHaitoJunbiTorikuzushiKingaku.DBValue = Me(ZaiKsConst.RiekiKomokuName.RiekiKomoku_HaitoJunbiTorikuzushi)
        txtRiekiTaishokuKyufuTorikuzushiName.DBValue = NameValue(ZaiKsConst.RiekiKomokuName.RiekiKomoku_TaishokuKyufuTorikuzushi)
        txtRiekiTaishokuKyufuTorikuzushiKingaku.DBValue = Me(ZaiKsConst.RiekiKomokuName.RiekiKomoku_TaishokuKyufuTorikuzushi)
        txtRiekiBettoTsumitateTorikuzushiName.DBValue = NameValue(ZaiKsConst.RiekiKomokuName.RiekiKomoku_BettoTsumitateTorikuzushi)
        txtRiekiBettoTsumitateTorikuzushiKingaku.DBValue = Me(ZaiKsConst.RiekiKomokuName.RiekiKomoku_BettoTsumitateTorikuzushi)

        ' Only the label of the total row is loaded; its amount is derived in Calculate from
        ' mishobunRieki plus the Torikuzushi subtotal.
        txtRiekiTotalName.DBValue = NameValue(ZaiKsConst.RiekiKomokuName.RiekiKomoku_TotalName)

        ' The RiekikinShobunNaiyo entry is a heading text with no amount of its own.
        txtRiekiBunshoNaiyo.DBValue = NameValue(ZaiKsConst.RiekiKomokuName.RiekiKomoku_RiekikinShobunNaiyo)
        txtRiekiRiekiJunbiName.DBValue = NameValue(ZaiKsConst.RiekiKomokuName.RiekiKomoku_RiekiJunbi)
        txtRiekiRiekiJunbiKingaku.DBValue = Me(ZaiKsConst.RiekiKomokuName.RiekiKomoku_RiekiJunbi)
        txtRiekiYakuinShoyoName.DBValue = NameValue(ZaiKsConst.RiekiKomokuName.RiekiKomoku_YakuinSyoyo)
        txtRiekiYakuinShoyoKingaku.DBValue = Me(ZaiKsConst.RiekiKomokuName.RiekiKomoku_YakuinSyoyo)
        txtRiekiNiniTsumitateName.DBValue = NameValue(ZaiKsConst.RiekiKomokuName.RiekiKomoku_NiniTsumitate)
        txtRiekiNiniTsumitateKingaku.DBValue = Me(ZaiKsConst.RiekiKomokuName.RiekiKomoku_NiniTsumitate)
        txtRiekiKaigaiToshiName.DBValue = NameValue(ZaiKsConst.RiekiKomokuName.RiekiKomoku_KaigaiToshi)
        txtRiekiKaigaiToshiKingaku.DBValue = Me(ZaiKsConst.RiekiKomokuName.RiekiKomoku_KaigaiToshi)
        txtRiekiTokuShokyakuName.DBValue = NameValue(ZaiKsConst.RiekiKomokuName.RiekiKomoku_TokuShokyaku)
        txtRiekiTokuShokyakuKingaku.DBValue = Me(ZaiKsConst.RiekiKomokuName.RiekiKomoku_TokuShokyaku)
        txtRiekiKoteiShisanName.DBValue = NameValue(ZaiKsConst.RiekiKomokuName.RiekiKomoku_KoteiShisan)
        txtRiekiKoteiShisanKingaku.DBValue = Me(ZaiKsConst.RiekiKomokuName.RiekiKomoku_KoteiShisan)
        txtRiekiKaikaeShisanName.DBValue = NameValue(ZaiKsConst.RiekiKomokuName.RiekiKomoku_KaikaeShisan)
        txtRiekiKaikaeShisanKingaku.DBValue = Me(ZaiKsConst.RiekiKomokuName.RiekiKomoku_KaikaeShisan)
        txtRiekiAsshukuKanjoName.DBValue = NameValue(ZaiKsConst.RiekiKomokuName.RiekiKomoku_AsshukuKanjo)
        txtRiekiAsshukuKanjoKingaku.DBValue = Me(ZaiKsConst.RiekiKomokuName.RiekiKomoku_AsshukuKanjo)
        txtRiekiHaitoJunbiName.DBValue = NameValue(ZaiKsConst.RiekiKomokuName.RiekiKomoku_HaitoJunbi)
        txtRiekiHaitoJunbiKingaku.DBValue = Me(ZaiKsConst.RiekiKomokuName.RiekiKomoku_HaitoJunbi)
        txtRiekiTaishokuKyufuName.DBValue = NameValue(ZaiKsConst.RiekiKomokuName.RiekiKomoku_TaishokuKyufu)
        txtRiekiTaishokuKyufuKingaku.DBValue = Me(ZaiKsConst.RiekiKomokuName.RiekiKomoku_TaishokuKyufu)
        txtRiekiBettoTsumitateName.DBValue = NameValue(ZaiKsConst.RiekiKomokuName.RiekiKomoku_BettoTsumitate)
        txtRiekiBettoTsumitateKingaku.DBValue = Me(ZaiKsConst.RiekiKomokuName.RiekiKomoku_BettoTsumitate)
        txtRiekiSonotaNiniTsumitateName.DBValue = NameValue(ZaiKsConst.RiekiKomokuName.RiekiKomoku_SonotaNiniTsumitate)
        txtRiekiSonotaNiniTsumitateKingaku.DBValue = Me(ZaiKsConst.RiekiKomokuName.RiekiKomoku_SonotaNiniTsumitate)

        ' Calculate sums the CalculateValue of the amount editors, so it has to run after every
        ' amount above is loaded; called earlier, it would total whatever the editors held before.
        Calculate()

        '▼タイトル、摘要及び摘要計金額
        txtTitle.IsOverWrite = m_KessanData.M_ZaiKessansho(0).RiekiTitleKbn
        ' The title and its overwrite flag are read from the first M_ZaiKessansho row's
        ' RiekiTitleKbn and RiekiTitle, so that row must exist; GetData writes them to
        ' NRiekiTitleKbn and NRiekiTitle instead.
        SetTitleString(m_KessanData.M_ZaiKessansho(0).RiekiTitle)
        ' For the TokiMishobunRieki and JikiKurikoshi rows the overwrite flag is set on the name
        ' editor first, and the stored name, passed through NullReplace.NStr, is then handed to
        ' SetMishobunRieki or SetJikiKurikoshi.
        txtRiekiTokiMishobunRiekiName.IsOverWrite = OverWriteValue(ZaiKsConst.RiekiKomokuName.RiekiKomoku_TokiMishobunRieki)
        SetMishobunRieki(NullReplace.NStr(NameValue(ZaiKsConst.RiekiKomokuName.RiekiKomoku_TokiMishobunRieki)))

        txtRiekiJikiKurikoshiName.IsOverWrite = OverWriteValue(ZaiKsConst.RiekiKomokuName.RiekiKomoku_JikiKurikoshi)
        SetJikiKurikoshi(NullReplace.NStr(NameValue(ZaiKsConst.RiekiKomokuName.RiekiKomoku_JikiKurikoshi)))

    End Sub

    ''' <summary>再計算</summary>
    Private Sub Calculate()
        ' tmpKin is reused: first it holds the sum of the eight Torikuzushi amounts, then the sum
        ' of the twelve amounts below the RiekikinShobunNaiyo heading. Example: mishobunRieki
        ' 1,000,000 and Torikuzushi amounts summing to 200,000 give gokei 1,200,000; the twelve
        ' amounts summing to 500,000 then give jikiKurikoshi 700,000.
        Dim tmpKin As Decimal
        Dim gokei As Decimal

        tmpKin = txtRiekiKaigaiToshiTorikuzushiKingaku.CalculateValue _
               + txtRiekiTokuShokyakuTorikuzushiKingaku.CalculateValue _
               + txtRiekiKoteiShisanTorikuzushiKingaku.CalculateValue _
               + txtRiekiKaikaeShisanTorikuzushiKingaku.CalculateValue _
               + txtRiekiAsshukuKanjoTorikuzushiKingaku.CalculateValue _
               + txtRiekiHaitoJunbiTorikuzushiKingaku.CalculateValue _
               + txtRiekiTaishokuKyufuTorikuzushiKingaku.CalculateValue _
               + txtRiekiBettoTsumitateTorikuzushiKingaku.CalculateValue

        ' The Torikuzushi subtotal is written into the NiniTsumitateTorikuzushi amount editor,
        ' which is why SetData loads no amount for that row and GetData stores none.
        txtRiekiNiniTsumitateTorikuzushiKingaku.DBValue = DecimalUtil.CutDecimal(tmpKin, _
                                txtRiekiNiniTsumitateTorikuzushiKingaku.MaxValue, txtRiekiNiniTsumitateTorikuzushiKingaku.MinValue)
        ' gokei adds the unbounded mishobunRieki and tmpKin, so the displayed total can differ
        ' from gokei when a CutDecimal bound applies, and the carry-forward below is computed from
        ' gokei, not from the displayed total.
        gokei = mishobunRieki + tmpKin
        txtRiekiTotalKingaku.DBValue = DecimalUtil.CutDecimal(gokei, _
                     txtRiekiTotalKingaku.MaxValue, txtRiekiTotalKingaku.MinValue)

        ' After this line the Torikuzushi subtotal survives only inside gokei; tmpKin now holds
        ' the twelve-amount sum shown in txtRiekiShobunKingaku.
        tmpKin = txtRiekiRiekiJunbiKingaku.CalculateValue _
               + txtRiekiYakuinShoyoKingaku.CalculateValue _
               + txtRiekiNiniTsumitateKingaku.CalculateValue _
               + txtRiekiKaigaiToshiKingaku.CalculateValue _
               + txtRiekiTokuShokyakuKingaku.CalculateValue _
               + txtRiekiKoteiShisanKingaku.CalculateValue _
               + txtRiekiKaikaeShisanKingaku.CalculateValue _
               + txtRiekiAsshukuKanjoKingaku.CalculateValue _
               + txtRiekiHaitoJunbiKingaku.CalculateValue _
               + txtRiekiTaishokuKyufuKingaku.CalculateValue _
               + txtRiekiBettoTsumitateKingaku.CalculateValue _
               + txtRiekiSonotaNiniTsumitateKingaku.CalculateValue

        txtRiekiShobunKingaku.DBValue = DecimalUtil.CutDecimal(tmpKin, _
                            txtRiekiShobunKingaku.MaxValue, txtRiekiShobunKingaku.MinValue)

        ' jikiKurikoshi is kept unbounded in a field and goes negative when the twelve amounts
        ' exceed gokei, e.g. gokei 300 and a sum of 500 give -200; only the displayed copy passes
        ' through CutDecimal.
        jikiKurikoshi = gokei - tmpKin
        txtRiekiJikiKurikoshiKingaku.DBValue = DecimalUtil.CutDecimal(jikiKurikoshi, _
                txtRiekiJikiKurikoshiKingaku.MaxValue, txtRiekiJikiKurikoshiKingaku.MinValue)
    End Sub

    ''' <summary>コントロールからDo(ロジック用データ)に値を設定</summary>
    Friend Sub GetData()
        'タイトル
        m_KessanData.M_ZaiKessansho(0).NRiekiTitleKbn = txtTitle.IsOverWrite
        ' DBValue is read as declared on JalnorexTextEditor, the same way as the two other
        ' cast labels below.
        m_KessanData.M_ZaiKessansho(0).NRiekiTitle = DirectCast(txtTitle, Framework.UI.JalnorexTextEditor).DBValue

        '当期未処分損益
        OverWriteValue(ZaiKsConst.RiekiKomokuName.RiekiKomoku_TokiMishobunRieki) = txtRiekiTokiMishobunRiekiName.IsOverWrite
        ' The TokiMishobunRieki row stores only its overwrite flag and name; its amount is taken
        ' from the parent total on every SetData and is not written back here.
        NameValue(ZaiKsConst.RiekiKomokuName.RiekiKomoku_TokiMishobunRieki) = DirectCast(txtRiekiTokiMishobunRiekiName, Framework.UI.JalnorexTextEditor).DBValue               '名称

        '積立の取崩
        NameValue(ZaiKsConst.RiekiKomokuName.RiekiKomoku_NiniTsumitateTorikuzushi) = txtRiekiNiniTsumitateTorikuzushiName.DBValue
        ' Each row writes its name through NameValue and its amount through the default indexer,
        ' in the same order and with the same keys as SetData, so a row added to one method needs
        ' the matching line in the other.
        NameValue(ZaiKsConst.RiekiKomokuName.RiekiKomoku_KaigaiToshiTorikuzushi) = txtRiekiKaigaiToshiTorikuzushiName.DBValue
        Me(ZaiKsConst.RiekiKomokuName.RiekiKomoku_KaigaiToshiTorikuzushi) = txtRiekiKaigaiToshiTorikuzushiKingaku.DBValue

        NameValue(ZaiKsConst.RiekiKomokuName.RiekiKomoku_TokuShokyakuTorikuzushi) = txtRiekiTokuShokyakuTorikuzushiName.DBValue
        Me(ZaiKsConst.RiekiKomokuName.RiekiKomoku_TokuShokyakuTorikuzushi) = txtRiekiTokuShokyakuTorikuzushiKingaku.DBValue

        NameValue(ZaiKsConst.RiekiKomokuName.RiekiKomoku_KoteiShisanTorikuzushi) = txtRiekiKoteiShisanTorikuzushiName.DBValue
        Me(ZaiKsConst.RiekiKomokuName.RiekiKomoku_KoteiShisanTorikuzushi) = txtRiekiKoteiShisanTorikuzushiKingaku.DBValue

        NameValue(ZaiKsConst.RiekiKomokuName.RiekiKomoku_KaikaeShisanTorikuzushi) = txtRiekiKaikaeShisanTorikuzushiName.DBValue
        Me(ZaiKsConst.RiekiKomokuName.RiekiKomoku_KaikaeShisanTorikuzushi) = txtRiekiKaikaeShisanTorikuzushiKingaku.DBValue

        NameValue(ZaiKsConst.RiekiKomokuName.RiekiKomoku_AsshukuKanjoTorikuzushi) = txtRiekiAsshukuKanjoTorikuzushiName.DBValue
        Me(ZaiKsConst.RiekiKomokuName.RiekiKomoku_AsshukuKanjoTorikuzushi) = txtRiekiAsshukuKanjoTorikuzushiKingaku.DBValue

        NameValue(ZaiKsConst.RiekiKomokuName.RiekiKomoku_HaitoJunbiTorikuzushi) = txtRiekiHaitoJunbiTorikuzushiName.DBValue
        Me(ZaiKsConst.RiekiKomokuName.RiekiKomoku_HaitoJunbiTorikuzushi) = txtRiekiHaitoJunbiTorikuzushiKingaku.DBValue

        NameValue(ZaiKsConst.RiekiKomokuName.RiekiKomoku_TaishokuKyufuTorikuzushi) = txtRiekiTaishokuKyufuTorikuzushiName.DBValue
        Me(ZaiKsConst.RiekiKomokuName.RiekiKomoku_TaishokuKyufuTorikuzushi) = txtRiekiTaishokuKyufuTorikuzushiKingaku.DBValue
        NameValue(ZaiKsConst.RiekiKomokuName.RiekiKomoku_BettoTsumitateTorikuzushi) = txtRiekiBettoTsumitateTorikuzushiName.DBValue
        Me(ZaiKsConst.RiekiKomokuName.RiekiKomoku_BettoTsumitateTorikuzushi) = txtRiekiBettoTsumitateTorikuzushiKingaku.DBValue

        '計
        NameValue(ZaiKsConst.RiekiKomokuName.RiekiKomoku_TotalName) = txtRiekiTotalName.DBValue

        '利益処分
        NameValue(ZaiKsConst.RiekiKomokuName.RiekiKomoku_RiekikinShobunNaiyo) = txtRiekiBunshoNaiyo.DBValue
        ' The heading and TotalName entries carry text only; the total, the twelve-amount sum and
        ' the carry-forward computed by Calculate are not stored by this method.
        NameValue(ZaiKsConst.RiekiKomokuName.RiekiKomoku_RiekiJunbi) = txtRiekiRiekiJunbiName.DBValue
        Me(ZaiKsConst.RiekiKomokuName.RiekiKomoku_RiekiJunbi) = txtRiekiRiekiJunbiKingaku.DBValue
        NameValue(ZaiKsConst.RiekiKomokuName.RiekiKomoku_YakuinSyoyo) = txtRiekiYakuinShoyoName.DBValue
        Me(ZaiKsConst.RiekiKomokuName.RiekiKomoku_YakuinSyoyo) = txtRiekiYakuinShoyoKingaku.DBValue
        NameValue(ZaiKsConst.RiekiKomokuName.RiekiKomoku_NiniTsumitate) = txtRiekiNiniTsumitateName.DBValue
        Me(ZaiKsConst.RiekiKomokuName.RiekiKomoku_NiniTsumitate) = txtRiekiNiniTsumitateKingaku.DBValue
        NameValue(ZaiKsConst.RiekiKomokuName.RiekiKomoku_KaigaiToshi) = txtRiekiKaigaiToshiName.DBValue
        Me(ZaiKsConst.RiekiKomokuName.RiekiKomoku_KaigaiToshi) = txtRiekiKaigaiToshiKingaku.DBValue
        NameValue(ZaiKsConst.RiekiKomokuName.RiekiKomoku_TokuShokyaku) = txtRiekiTokuShokyakuName.DBValue
        Me(ZaiKsConst.RiekiKomokuName.RiekiKomoku_TokuShokyaku) = txtRiekiTokuShokyakuKingaku.DBValue
        NameValue(ZaiKsConst.RiekiKomokuName.RiekiKomoku_KoteiShisan) = txtRiekiKoteiShisanName.DBValue
        Me(ZaiKsConst.RiekiKomokuName.RiekiKomoku_KoteiShisan) = txtRiekiKoteiShisanKingaku.DBValue
        NameValue(ZaiKsConst.RiekiKomokuName.RiekiKomoku_KaikaeShisan) = txtRiekiKaikaeShisanName.DBValue
        Me(ZaiKsConst.RiekiKomokuName.RiekiKomoku_KaikaeShisan) = txtRiekiKaikaeShisanKingaku.DBValue
        NameValue(ZaiKsConst.RiekiKomokuName.RiekiKomoku_AsshukuKanjo) = txtRiekiAsshukuKanjoName.DBValue
        Me(ZaiKsConst.RiekiKomokuName.RiekiKomoku_AsshukuKanjo) = txtRiekiAsshukuKanjoKingaku.DBValue
        NameValue(ZaiKsConst.RiekiKomokuName.RiekiKomoku_HaitoJunbi) = txtRiekiHaitoJunbiName.DBValue
        Me(ZaiKsConst.RiekiKomokuName.RiekiKomoku_HaitoJunbi) = txtRiekiHaitoJunbiKingaku.DBValue
        NameValue(ZaiKsConst.RiekiKomokuName.RiekiKomoku_TaishokuKyufu) = txtRiekiTaishokuKyufuName.DBValue
        Me(ZaiKsConst.RiekiKomokuName.RiekiKomoku_TaishokuKyufu) = txtRiekiTaishokuKyufuKingaku.DBValue
        NameValue(ZaiKsConst.RiekiKomokuName.RiekiKomoku_BettoTsumitate) = txtRiekiBettoTsumitateName.DBValue
        Me(ZaiKsConst.RiekiKomokuName.RiekiKomoku_BettoTsumitate) = txtRiekiBettoTsumitateKingaku.DBValue
        NameValue(ZaiKsConst.RiekiKomokuName.RiekiKomoku_SonotaNiniTsumitate) = txtRiekiSonotaNiniTsumitateName.DBValue
        Me(ZaiKsConst.RiekiKomokuName.RiekiKomoku_SonotaNiniTsumitate) = txtRiekiSonotaNiniTsumitateKingaku.DBValue

        '次期繰越
        OverWriteValue(ZaiKsConst.RiekiKomokuName.RiekiKomoku_JikiKurikoshi) = txtRiekiJikiKurikoshiName.IsOverWrite
        ' Only the overwrite flag and name of the JikiKurikoshi row are stored; the jikiKurikoshi
        ' amount from Calculate stays in the field.
        NameValue(ZaiKsConst.RiekiKomokuName.RiekiKomoku_JikiKurikoshi) = DirectCast(txtRiekiJikiKurikoshiName, Framework.UI.JalnorexTextEditor).DBValue

    End Sub

    ''' <summary>ファンクションキー制御</summary>
    Private Sub SetFunnction()
        ' Runs on every selection of this page and sets captions and enabled states on
        ' FunctionControler; the key actions themselves are not bound in this method.
        With FunctionControler
            '▼F5キー
            .F5KeyText = "上書切替"
            ' F5 is captioned 上書切替 and F6 項目初期, and both are enabled.
            .F5Enabled = True

            '▼F6キー
            .F6KeyText = "項目初期"
            .F6Enabled = True

            '▼F7キー
            .F7KeyText = ""
            ' F7 and F8 get empty captions and are disabled, so neither is offered while this page
            ' is shown.
            .F7Enabled = False

            '▼F8キー
            .F8KeyText = ""
            .F8Enabled = False

            '▼F9キー
            .F9KeyText = "出力指示"
            ' F9 出力指示, F10 確認へ and F12 終了 are enabled with their captions.
            .F9Enabled = True

            '▼F10キー
            .F10KeyText = "確認へ"
            .F10Enabled = True

            '▼F12キー
            .F12KeyText = "終了"
            ' Shift+F5 to Shift+F7 only have their captions cleared, with no enabled state set
            ' here, and Shift+F12 is given the 全終了 caption.
            .F12Enabled = True

            '▼SHIFT+F5キー
            .SF5KeyText = String.Empty

            '▼SHIFT+F6キー
            .SF6KeyText = String.Empty

            '▼SHIFT+F7キー
            .SF7KeyText = String.Empty

            '▼SHIFT+F12キー
            .SF12KeyText = "全終了"
        End With
    End Sub

#End Region

End Class
