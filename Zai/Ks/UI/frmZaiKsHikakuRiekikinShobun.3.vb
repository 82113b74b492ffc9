' Fills a comparative retained-earnings disposition page from the data held by its parent input
' form. When the page is about to be shown, PageBeforeSelect calls GetData. PageAfterSelect then
' runs SetData, SetFunnction and a scroll reset. SetData reads the parent's result data, sets the
' prior-period amount option, and picks which two fiscal periods fill the left and right amount
' columns. It then loads each row's name and two amounts, runs Calculate, and finally applies the
' title and overwrite flags. The handler detach/reattach around the option buttons keeps
' programmatic changes from triggering their shared event handler.
Option Strict Off
Option Explicit On

Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Ks.Data
Imports Jalnorex.Ixvorio.Zai.Ks.UI.ServiceGateway

Partial Public Class frmZaiKsHikakuRiekikinShobun
    Inherits Framework.UI.TreePageBase2


    ''' <summary>
    ''' Hides the base ParentForm with a typed version. SetData dereferences it with no Nothing
    ''' check, so this page only works while hosted by frmZaiKsInput.
    ''' </summary>
    Public ReadOnly Property ParentForm() As frmZaiKsInput
        Get
            '出力フォームを取得
            If TypeOf MyBase.ParentForm Is frmZaiKsInput AndAlso Not MyBase.ParentForm Is Nothing Then

                Return CType(MyBase.ParentForm, frmZaiKsInput)

            End If

            ' Any other kind of parent, or no parent, gives Nothing.
            Return Nothing
        End Get
    End Property


#Region " フォームイベント処理 "
    Private Sub frmZaiKsHikakuRiekikinShobun_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' LoopAllControl is the shared per-control setup for the whole page.
        Try
            '共通の処理
            LoopAllControl(Me)
        Catch ex As Exception
            ' Errors during load are shown to the user in a dialog and do not propagate out of the
            ' Load handler.
            Framework.UI.UIUtil.ShowErrorMessage("画面をロードするときにエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

#Region " ページ選択制御処理 "
    ''' <summary>
    ''' 初期設定と数値設定
    ''' </summary>
    ''' <remarks></remarks>
    Protected Overrides Sub PageAfterSelect()

        '初期設定とデータ設定
        SetData()
        '初期設定とボタン設定
        SetFunnction()
        'スクロールを初期値に戻す
        pnlHyoshi.AutoScrollPosition = New Point(0, 0)

    End Sub

    ''' <summary>
    ''' データをロードする
    ''' </summary>
    ''' <remarks></remarks>
    Protected Overrides Function PageBeforeSelect() As Boolean

        'データ取得
        GetData()

    End Function


    ''' <summary>
    ''' 初期設定とデータ設定
    ''' </summary>
    ''' <remarks></remarks>
    Friend Sub SetData()

        'データ取得
        m_RiekikinData = ParentForm.ResultData.ZaiKessanshoRiekikinShobunData
        '利益項目取得
        m_RiekikinNameData = ParentForm.ResultData.ZaiKessanshoRiekikinShobunNameData

        '原本の利益項目取得
        m_RiekikinNameGenponData = ParentForm.ZaiKessanshoRiekikinShobunNameGenponData
        'マスター準拠
        m_KessanData = ParentForm.ResultData.ZaiKessanshoData
        ' m_OutputStyle supplies HikakuKessanTaishoNendo, which chooses the compared periods
        ' further down.
        m_OutputStyle = ParentForm.ResultData.ZaiOutputStyleData

        '前期金額区分の設定
        Try
            ' Both option buttons share optZenkimatsu_CheckedChanged. Detaching it here stops the
            ' Checked assignments below from running the handler while the page is being filled.
            RemoveHandler optZenkimatsu.CheckedChanged, AddressOf optZenkimatsu_CheckedChanged
            RemoveHandler optZenkidogetsu.CheckedChanged, AddressOf optZenkimatsu_CheckedChanged

            ' When KessanKbn is 2, the choice is locked to the same-month option and the user
            ' cannot change it.
            If ParentForm.InputHolder.KessanKbn = 2 Then
                '第2四半期は使用不可
                pnlZenkiKingaku.Enabled = False
                optZenkidogetsu.Checked = True
            Else
                pnlZenkiKingaku.Enabled = True

                ' A true ZenkiKingakuKbn selects the prior period-end option. False selects the
                ' prior same-month option.
                If ParentForm.InputHolder.ZenkiKingakuKbn Then
                    optZenkimatsu.Checked = True
                Else
                    optZenkidogetsu.Checked = True
                End If
            End If

        Finally
            ' This is in Finally, so the handler is reattached even if reading ParentForm throws.
            ' Each handler is removed once and added once, so at most one subscription per button
            ' remains.
            AddHandler optZenkimatsu.CheckedChanged, AddressOf optZenkimatsu_CheckedChanged
            AddHandler optZenkidogetsu.CheckedChanged, AddressOf optZenkimatsu_CheckedChanged
        End Try


        '当期/前期 期区分の初期設定
        Select Case m_OutputStyle.M_ZaiOutputStyle(0).HikakuKessanTaishoNendo
            ' kikbn1 feeds every Toki textbox (left column) and kikbn2 every Zenki textbox (right
            ' column). For example, a value of "1" makes the Toki boxes show prior-period amounts
            ' and the Zenki boxes show amounts from the period before that, with the labels
            ' renamed to match.
            Case "0"   '当期・前期
                kikbn1 = Framework.Data.Kessan_Kbn.Toki
                kikbn2 = Framework.Data.Kessan_Kbn.Zenki
                Me.lblTokiKingaku.Text = Toki
                Me.lblZenkiKingaku.Text = Zenki
            Case "1"   '前期・前々期
                kikbn1 = Framework.Data.Kessan_Kbn.Zenki
                kikbn2 = Framework.Data.Kessan_Kbn.Zenzenki
                Me.lblTokiKingaku.Text = Zenki
                Me.lblZenkiKingaku.Text = Zenzenki
            ' Any value other than "0" or "1", including an empty one, falls back to the
            ' current/prior pairing.
            Case Else
                kikbn1 = Framework.Data.Kessan_Kbn.Toki
                kikbn2 = Framework.Data.Kessan_Kbn.Zenki
                Me.lblTokiKingaku.Text = Toki
                Me.lblZenkiKingaku.Text = Zenki
        End Select

        '繰越利益剰余金
        With txtRiekiTokiMishobunRiekiKingaku
            ' The raw total for the left-column period is kept in tokiMishobunRieki. The textbox
            ' receives it through DecimalUtil.CutDecimal, bounded by the control's own MaxValue
            ' and MinValue.
            tokiMishobunRieki = ParentForm.GetGokeiZandaka("KurikoshiRiekiJoyokin", kikbn1)
            .DBValue = DecimalUtil.CutDecimal(tokiMishobunRieki _
                                   , .MaxValue _
                                   , .MinValue)
        End With

        '前期繰越利益剰余金
        SetZenkiMishobunRiekiKingaku()

        '任意積立金取崩
        txtRiekiNiniTsumitateTorikuzushiName.DBValue = NameValue(ZaiKsConst.RiekiKomokuName.六_三)
        '　海外投資等損失準備金
        txtRiekiKaigaiToshiTorikuzushiName.DBValue = NameValue(ZaiKsConst.RiekiKomokuName.六_四)
        ' Each row follows the same pattern. NameValue gives its caption, and the default indexer,
        ' called with the same item key, gives the amount for kikbn1 and then for kikbn2.
        txtRiekiTokiKaigaiToshiTorikuzushiKingaku.DBValue = Me(ZaiKsConst.RiekiKomokuName.六_四, kikbn1)
        txtRiekiZenkiKaigaiToshiTorikuzushiKingaku.DBValue = Me(ZaiKsConst.RiekiKomokuName.六_四, kikbn2)
        '　特別償却準備金
        txtRiekiTokuShokyakuTorikuzushiName.DBValue = NameValue(ZaiKsConst.RiekiKomokuName.六_五)
        ' The same item key must be used for the name and both amounts. A mismatched key would put
        ' one item's amount under another item's caption.
        txtRiekiTokiTokuShokyakuTorikuzushiKingaku.DBValue = Me(ZaiKsConst.RiekiKomokuName.六_五, kikbn1)
        txtRiekiZenkiTokuShokyakuTorikuzushiKingaku.DBValue = Me(ZaiKsConst.RiekiKomokuName.六_五, kikbn2)
        '　固定資産圧縮特別勘定
        txtRiekiKoteiShisanTorikuzushiName.DBValue = NameValue(ZaiKsConst.RiekiKomokuName.六_六)
        txtRiekiTokiKoteiShisanTorikuzushiKingaku.DBValue = Me(ZaiKsConst.RiekiKomokuName.六_六, kikbn1)
        txtRiekiZenkiKoteiShisanTorikuzushiKingaku.DBValue = Me(ZaiKsConst.RiekiKomokuName.六_六, kikbn2)
        '　買換資産圧縮特別勘定
        txtRiekiKaikaeShisanTorikuzushiName.DBValue = NameValue(ZaiKsConst.RiekiKomokuName.六_七)
        txtRiekiTokiKaikaeShisanTorikuzushiKingaku.DBValue = Me(ZaiKsConst.RiekiKomokuName.六_七, kikbn1)
        txtRiekiZenkiKaikaeShisanTorikuzushiKingaku.DBValue = Me(ZaiKsConst.RiekiKomokuName.六_七, kikbn2)
        '　圧縮勘定
        txtRiekiAsshukuKanjoTorikuzushiName.DBValue = NameValue(ZaiKsConst.RiekiKomokuName.六_八)
        txtRiekiTokiAsshukuKanjoTorikuzushiKingaku.DBValue = Me(ZaiKsConst.RiekiKomokuName.六_八, kikbn1)
        txtRiekiZenkiAsshukuKanjoTorikuzushiKingaku.DBValue = Me(ZaiKsConst.RiekiKomokuName.六_八, kikbn2)
        '配当積立金
        txtRiekiHaitoJunbiTorikuzushiName.DBValue = NameValue(ZaiKsConst.RiekiKomokuName.六_九)
        ' These rows reuse the reversal group's key prefix, while the similarly named
        ' appropriation rows below use a different group of keys.
        txtRiekiTokiHaitoJunbiTorikuzushiKingaku.DBValue = Me(ZaiKsConst.RiekiKomokuName.六_九, kikbn1)
        txtRiekiZenkiHaitoJunbiTorikuzushiKingaku.DBValue = Me(ZaiKsConst.RiekiKomokuName.六_九, kikbn2)
        '退職給与積立金
        txtRiekiTaishokuKyufuTorikuzushiName.DBValue = NameValue(ZaiKsConst.RiekiKomokuName.六_十)
        txtRiekiTokiTaishokuKyufuTorikuzushiKingaku.DBValue = Me(ZaiKsConst.RiekiKomokuName.六_十, kikbn1)
        txtRiekiZenkiTaishokuKyufuTorikuzushiKingaku.DBValue = Me(ZaiKsConst.RiekiKomokuName.六_十, kikbn2)

        '別途積立金
        txtRiekiBettoTsumitateTorikuzushiName.DBValue = NameValue(ZaiKsConst.RiekiKomokuName.六_十一)
        txtRiekiTokiBettoTsumitateTorikuzushiKingaku.DBValue = Me(ZaiKsConst.RiekiKomokuName.六_十一, kikbn1)
        txtRiekiZenkiBettoTsumitateTorikuzushiKingaku.DBValue = Me(ZaiKsConst.RiekiKomokuName.六_十一, kikbn2)

        '合計
        txtRiekiTotalName.DBValue = NameValue(ZaiKsConst.RiekiKomokuName.七)

        '文章内容
        txtRiekiBunshoNaiyo.DBValue = NameValue(ZaiKsConst.RiekiKomokuName.備考)

        '利益準備金
        txtRiekiRiekiJunbiName.DBValue = NameValue(ZaiKsConst.RiekiKomokuName.一_一)
        ' The appropriation section starts here. Its keys come from a different enum group than
        ' the reversal rows above.
        txtRiekiTokiRiekiJunbiKingaku.DBValue = Me(ZaiKsConst.RiekiKomokuName.一_一, kikbn1)
        txtRiekiZenkiRiekiJunbiKingaku.DBValue = Me(ZaiKsConst.RiekiKomokuName.一_一, kikbn2)

        '役員賞与
        txtRiekiYakuinShoyoName.DBValue = NameValue(ZaiKsConst.RiekiKomokuName.一_二)
        txtRiekiTokiYakuinShoyoKingaku.DBValue = Me(ZaiKsConst.RiekiKomokuName.一_二, kikbn1)
        txtRiekiZenkiYakuinShoyoKingaku.DBValue = Me(ZaiKsConst.RiekiKomokuName.一_二, kikbn2)

        '任意積立金
        txtRiekiNiniTsumitateName.DBValue = NameValue(ZaiKsConst.RiekiKomokuName.二_一)
        txtRiekiTokiNiniTsumitateKingaku.DBValue = Me(ZaiKsConst.RiekiKomokuName.二_一, kikbn1)
        txtRiekiZenkiNiniTsumitateKingaku.DBValue = Me(ZaiKsConst.RiekiKomokuName.二_一, kikbn2)

        '海外投資等損失準備金
        txtRiekiKaigaiToshiName.DBValue = NameValue(ZaiKsConst.RiekiKomokuName.二_二)
        txtRiekiTokiKaigaiToshiKingaku.DBValue = Me(ZaiKsConst.RiekiKomokuName.二_二, kikbn1)
        txtRiekiZenkiKaigaiToshiKingaku.DBValue = Me(ZaiKsConst.RiekiKomokuName.二_二, kikbn2)

        '特別償却準備金
        txtRiekiTokuShokyakuName.DBValue = NameValue(ZaiKsConst.RiekiKomokuName.二_三)
        txtRiekiTokiTokuShokyakuKingaku.DBValue = Me(ZaiKsConst.RiekiKomokuName.二_三, kikbn1)
        txtRiekiZenkiTokuShokyakuKingaku.DBValue = Me(ZaiKsConst.RiekiKomokuName.二_三, kikbn2)

        '固定資産圧縮特別勘定
        txtRiekiKoteiShisanName.DBValue = NameValue(ZaiKsConst.RiekiKomokuName.二_四)
        txtRiekiTokiKoteiShisanKingaku.DBValue = Me(ZaiKsConst.RiekiKomokuName.二_四, kikbn1)
        txtRiekiZenkiKoteiShisanKingaku.DBValue = Me(ZaiKsConst.RiekiKomokuName.二_四, kikbn2)

        '買換資産圧縮特別勘定
        txtRiekiKaikaeShisanName.DBValue = NameValue(ZaiKsConst.RiekiKomokuName.二_五)
        txtRiekiTokiKaikaeShisanKingaku.DBValue = Me(ZaiKsConst.RiekiKomokuName.二_五, kikbn1)
        txtRiekiZenkiKaikaeShisanKingaku.DBValue = Me(ZaiKsConst.RiekiKomokuName.二_五, kikbn2)

        '圧縮勘定
        txtRiekiAsshukuKanjoName.DBValue = NameValue(ZaiKsConst.RiekiKomokuName.二_六)
        txtRiekiTokiAsshukuKanjoKingaku.DBValue = Me(ZaiKsConst.RiekiKomokuName.二_六, kikbn1)
        txtRiekiZenkiAsshukuKanjoKingaku.DBValue = Me(ZaiKsConst.RiekiKomokuName.二_六, kikbn2)

        '配当積立金
        txtRiekiHaitoJunbiName.DBValue = NameValue(ZaiKsConst.RiekiKomokuName.二_七)
        txtRiekiTokiHaitoJunbiKingaku.DBValue = Me(ZaiKsConst.RiekiKomokuName.二_七, kikbn1)
        txtRiekiZenkiHaitoJunbiKingaku.DBValue = Me(ZaiKsConst.RiekiKomokuName.二_七, kikbn2)

        '退職給与積立金
        txtRiekiTaishokuKyufuName.DBValue = NameValue(ZaiKsConst.RiekiKomokuName.二_八)
        txtRiekiTokiTaishokuKyufuKingaku.DBValue = Me(ZaiKsConst.RiekiKomokuName.二_八, kikbn1)
        txtRiekiZenkiTaishokuKyufuKingaku.DBValue = Me(ZaiKsConst.RiekiKomokuName.二_八, kikbn2)

        '別途積立金
        txtRiekiBettoTsumitateName.DBValue = NameValue(ZaiKsConst.RiekiKomokuName.二_九)
        txtRiekiTokiBettoTsumitateKingaku.DBValue = Me(ZaiKsConst.RiekiKomokuName.二_九, kikbn1)
        txtRiekiZenkiBettoTsumitateKingaku.DBValue = Me(ZaiKsConst.RiekiKomokuName.二_九, kikbn2)

        'その他任意積立金
        txtRiekiSonotaNiniTsumitateName.DBValue = NameValue(ZaiKsConst.RiekiKomokuName.二_零)

        ' This is the last amount pair before Calculate runs. New rows should be added above the
        ' Calculate call so they are filled before it runs.
        txtRiekiTokiSonotaNiniTsumitateKingaku.DBValue = Me(ZaiKsConst.RiekiKomokuName.二_零, kikbn1)
        txtRiekiZenkiSonotaNiniTsumitateKingaku.DBValue = Me(ZaiKsConst.RiekiKomokuName.二_零, kikbn2)

        '期末合計金額計算されるもの
        Calculate()

        'タイトルのオーバーライトをセット
        Me.txtTitle.IsOverWrite = m_KessanData.M_ZaiKessansho(0).HikakuRiekiTitleKbn
        '無理やり再取得
        SetTitleString(m_KessanData.M_ZaiKessansho(0).HikakuRiekiTitle)
        '未処分利益剰余金
        Me.txtRiekiTokiMishobunRiekiName.IsOverWrite = OverWriteValue(ZaiKsConst.RiekiKomokuName.一_零)
        ' The overwrite flag is set before the caption text, the same order used for the title
        ' above. NullReplace.NStr turns the stored name into a string before SetMishobunRieki
        ' receives it.
        SetMishobunRieki(NullReplace.NStr(NameValue(ZaiKsConst.RiekiKomokuName.一_零)))
        '次期繰越利益剰余金
        Me.txtRiekiKurikoshiName.IsOverWrite = OverWriteValue(ZaiKsConst.RiekiKomokuName.四_零)

        ' The same flag-then-text order applies to the carried-forward caption, using the item key
        ' for that row.
        SetKurikoshi(NullReplace.NStr(NameValue(ZaiKsConst.RiekiKomokuName.四_零)))

    End Sub

#End Region

End Class
