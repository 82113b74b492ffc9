' A page of a tree-navigated form that edits item labels and two columns of amounts for the
' ZaiKsConst.RiekiKomokuName items. It also edits a title and two labels that carry an overwrite
' flag. GetData copies the editors into m_KessanData and into the page's NameValue, OverWriteValue
' and two-argument default property. The F5 key toggles the overwrite flag of the focused result
' editor, and F6 restores default labels from GenponNameValue. Changing the prior-period radio
' option writes ParentForm.InputHolder.ZenkiKingakuKbn, which GetData also writes, then refetches
' a balance from ParentForm and recalculates. The confirm button advances to the next node or
' closes the form.
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Ks.Data


Partial Public Class frmZaiKsHikakuRiekikinShobun
    Inherits Jalnorex.Ixvorio.Framework.UI.TreePageBase2

    ''' <summary>
    ''' Writes the editors' DBValue and IsOverWrite values back into shared data exactly as they
    ''' stand. Nothing is validated or recalculated here, so Calculate and the Set methods must
    ''' already have run for the stored amounts and labels to be current.
    ''' </summary>
    Friend Sub GetData()

        ' optZenkimatsu_CheckedChanged sets the same flag. Repeating it here keeps InputHolder in
        ' step with the radio button at the moment the data is collected.
        ParentForm.InputHolder.ZenkiKingakuKbn = optZenkimatsu.Checked

        ' Only row 0 of M_ZaiKessansho is written, so the title and its overwrite flag live on
        ' that first row.
        m_KessanData.M_ZaiKessansho(0).NHikakuRiekiTitleKbn = Me.txtTitle.IsOverWrite
        m_KessanData.M_ZaiKessansho(0).NHikakuRiekiTitle = Me.txtTitle.DBValue
        ' Only the title and two labels save an overwrite flag: this one and 次期繰越利益金. Every other
        ' item saves just its text and amounts.
        OverWriteValue(ZaiKsConst.RiekiKomokuName.当期未処分利益の区分名) = txtRiekiTokiMishobunRiekiName.IsOverWrite
        NameValue(ZaiKsConst.RiekiKomokuName.当期未処分利益の区分名) = txtRiekiTokiMishobunRiekiName.DBValue
        ' 若里の前期繰越利益金 gets a label only, and it is filled from the NiniTsumitateTorikuzushi editor.
        ' Unlike the other 若里の items below, no amounts are saved for it.
        NameValue(ZaiKsConst.RiekiKomokuName.若里の前期繰越利益金) = txtRiekiNiniTsumitateTorikuzushiName.DBValue

        NameValue(ZaiKsConst.RiekiKomokuName.若里の海外投資等取崩額) = txtRiekiKaigaiToshiTorikuzushiName.DBValue
        ' In each amount pair, kikbn1 takes the editor whose name contains Toki and kikbn2 takes
        ' the one containing Zenki. SetZenkiMishobunRiekiKingaku reads its balance under the same
        ' kikbn2 key.
        Me(ZaiKsConst.RiekiKomokuName.若里の海外投資等取崩額, kikbn1) = txtRiekiTokiKaigaiToshiTorikuzushiKingaku.DBValue
        Me(ZaiKsConst.RiekiKomokuName.若里の海外投資等取崩額, kikbn2) = txtRiekiZenkiKaigaiToshiTorikuzushiKingaku.DBValue

        NameValue(ZaiKsConst.RiekiKomokuName.若里の特別償却準備金取崩額) = txtRiekiTokuShokyakuTorikuzushiName.DBValue
        Me(ZaiKsConst.RiekiKomokuName.若里の特別償却準備金取崩額, kikbn1) = txtRiekiTokiTokuShokyakuTorikuzushiKingaku.DBValue
        Me(ZaiKsConst.RiekiKomokuName.若里の特別償却準備金取崩額, kikbn2) = txtRiekiZenkiTokuShokyakuTorikuzushiKingaku.DBValue

        NameValue(ZaiKsConst.RiekiKomokuName.若里の固定資産圧縮積立金取崩額) = txtRiekiKoteiShisanTorikuzushiName.DBValue
        Me(ZaiKsConst.RiekiKomokuName.若里の固定資産圧縮積立金取崩額, kikbn1) = txtRiekiTokiKoteiShisanTorikuzushiKingaku.DBValue
        Me(ZaiKsConst.RiekiKomokuName.若里の固定資産圧縮積立金取崩額, kikbn2) = txtRiekiZenkiKoteiShisanTorikuzushiKingaku.DBValue

        NameValue(ZaiKsConst.RiekiKomokuName.若里の国庫補助金等特別積立金取崩額) = txtRiekiKaikaeShisanTorikuzushiName.DBValue
        Me(ZaiKsConst.RiekiKomokuName.若里の国庫補助金等特別積立金取崩額, kikbn1) = txtRiekiTokiKaikaeShisanTorikuzushiKingaku.DBValue
        Me(ZaiKsConst.RiekiKomokuName.若里の国庫補助金等特別積立金取崩額, kikbn2) = txtRiekiZenkiKaikaeShisanTorikuzushiKingaku.DBValue

        NameValue(ZaiKsConst.RiekiKomokuName.若里の圧縮特別勘定取崩額) = txtRiekiAsshukuKanjoTorikuzushiName.DBValue
        Me(ZaiKsConst.RiekiKomokuName.若里の圧縮特別勘定取崩額, kikbn1) = txtRiekiTokiAsshukuKanjoTorikuzushiKingaku.DBValue
        Me(ZaiKsConst.RiekiKomokuName.若里の圧縮特別勘定取崩額, kikbn2) = txtRiekiZenkiAsshukuKanjoTorikuzushiKingaku.DBValue

        NameValue(ZaiKsConst.RiekiKomokuName.若里の配当準備積立金取崩額) = txtRiekiHaitoJunbiTorikuzushiName.DBValue
        Me(ZaiKsConst.RiekiKomokuName.若里の配当準備積立金取崩額, kikbn1) = txtRiekiTokiHaitoJunbiTorikuzushiKingaku.DBValue
        Me(ZaiKsConst.RiekiKomokuName.若里の配当準備積立金取崩額, kikbn2) = txtRiekiZenkiHaitoJunbiTorikuzushiKingaku.DBValue

        NameValue(ZaiKsConst.RiekiKomokuName.若里の退職給与積立金取崩額) = txtRiekiTaishokuKyufuTorikuzushiName.DBValue
        Me(ZaiKsConst.RiekiKomokuName.若里の退職給与積立金取崩額, kikbn1) = txtRiekiTokiTaishokuKyufuTorikuzushiKingaku.DBValue
        Me(ZaiKsConst.RiekiKomokuName.若里の退職給与積立金取崩額, kikbn2) = txtRiekiZenkiTaishokuKyufuTorikuzushiKingaku.DBValue

        NameValue(ZaiKsConst.RiekiKomokuName.若里の別途積立金取崩額) = txtRiekiBettoTsumitateTorikuzushiName.DBValue
        Me(ZaiKsConst.RiekiKomokuName.若里の別途積立金取崩額, kikbn1) = txtRiekiTokiBettoTsumitateTorikuzushiKingaku.DBValue
        Me(ZaiKsConst.RiekiKomokuName.若里の別途積立金取崩額, kikbn2) = txtRiekiZenkiBettoTsumitateTorikuzushiKingaku.DBValue

        ' The total row and the sentence text are label-only entries, so neither has a kikbn1 or
        ' kikbn2 amount.
        NameValue(ZaiKsConst.RiekiKomokuName.若里用合計) = txtRiekiTotalName.DBValue
        NameValue(ZaiKsConst.RiekiKomokuName.文章の内容) = txtRiekiBunshoNaiyo.DBValue

        NameValue(ZaiKsConst.RiekiKomokuName.利益準備金の積立額) = txtRiekiRiekiJunbiName.DBValue
        Me(ZaiKsConst.RiekiKomokuName.利益準備金の積立額, kikbn1) = txtRiekiTokiRiekiJunbiKingaku.DBValue
        Me(ZaiKsConst.RiekiKomokuName.利益準備金の積立額, kikbn2) = txtRiekiZenkiRiekiJunbiKingaku.DBValue

        NameValue(ZaiKsConst.RiekiKomokuName.役員賞与の額) = txtRiekiYakuinShoyoName.DBValue
        Me(ZaiKsConst.RiekiKomokuName.役員賞与の額, kikbn1) = txtRiekiTokiYakuinShoyoKingaku.DBValue
        Me(ZaiKsConst.RiekiKomokuName.役員賞与の額, kikbn2) = txtRiekiZenkiYakuinShoyoKingaku.DBValue

        NameValue(ZaiKsConst.RiekiKomokuName.前期繰越利益金) = txtRiekiNiniTsumitateName.DBValue
        Me(ZaiKsConst.RiekiKomokuName.前期繰越利益金, kikbn1) = txtRiekiTokiNiniTsumitateKingaku.DBValue
        Me(ZaiKsConst.RiekiKomokuName.前期繰越利益金, kikbn2) = txtRiekiZenkiNiniTsumitateKingaku.DBValue

        NameValue(ZaiKsConst.RiekiKomokuName.海外投資等積立額) = txtRiekiKaigaiToshiName.DBValue
        Me(ZaiKsConst.RiekiKomokuName.海外投資等積立額, kikbn1) = txtRiekiTokiKaigaiToshiKingaku.DBValue
        Me(ZaiKsConst.RiekiKomokuName.海外投資等積立額, kikbn2) = txtRiekiZenkiKaigaiToshiKingaku.DBValue

        NameValue(ZaiKsConst.RiekiKomokuName.特別償却準備金の積立額) = txtRiekiTokuShokyakuName.DBValue
        Me(ZaiKsConst.RiekiKomokuName.特別償却準備金の積立額, kikbn1) = txtRiekiTokiTokuShokyakuKingaku.DBValue
        Me(ZaiKsConst.RiekiKomokuName.特別償却準備金の積立額, kikbn2) = txtRiekiZenkiTokuShokyakuKingaku.DBValue

        NameValue(ZaiKsConst.RiekiKomokuName.固定資産圧縮積立金の積立額) = txtRiekiKoteiShisanName.DBValue
        Me(ZaiKsConst.RiekiKomokuName.固定資産圧縮積立金の積立額, kikbn1) = txtRiekiTokiKoteiShisanKingaku.DBValue
        Me(ZaiKsConst.RiekiKomokuName.固定資産圧縮積立金の積立額, kikbn2) = txtRiekiZenkiKoteiShisanKingaku.DBValue

        NameValue(ZaiKsConst.RiekiKomokuName.国庫補助金等特別積立金の積立額) = txtRiekiKaikaeShisanName.DBValue
        Me(ZaiKsConst.RiekiKomokuName.国庫補助金等特別積立金の積立額, kikbn1) = txtRiekiTokiKaikaeShisanKingaku.DBValue
        Me(ZaiKsConst.RiekiKomokuName.国庫補助金等特別積立金の積立額, kikbn2) = txtRiekiZenkiKaikaeShisanKingaku.DBValue

        NameValue(ZaiKsConst.RiekiKomokuName.圧縮特別勘定積立額) = txtRiekiAsshukuKanjoName.DBValue
        Me(ZaiKsConst.RiekiKomokuName.圧縮特別勘定積立額, kikbn1) = txtRiekiTokiAsshukuKanjoKingaku.DBValue
        Me(ZaiKsConst.RiekiKomokuName.圧縮特別勘定積立額, kikbn2) = txtRiekiZenkiAsshukuKanjoKingaku.DBValue

        NameValue(ZaiKsConst.RiekiKomokuName.配当準備積立金の積立額) = txtRiekiHaitoJunbiName.DBValue
        Me(ZaiKsConst.RiekiKomokuName.配当準備積立金の積立額, kikbn1) = txtRiekiTokiHaitoJunbiKingaku.DBValue
        Me(ZaiKsConst.RiekiKomokuName.配当準備積立金の積立額, kikbn2) = txtRiekiZenkiHaitoJunbiKingaku.DBValue

        NameValue(ZaiKsConst.RiekiKomokuName.退職給与積立金の積立額) = txtRiekiTaishokuKyufuName.DBValue
        Me(ZaiKsConst.RiekiKomokuName.退職給与積立金の積立額, kikbn1) = txtRiekiTokiTaishokuKyufuKingaku.DBValue
        Me(ZaiKsConst.RiekiKomokuName.退職給与積立金の積立額, kikbn2) = txtRiekiZenkiTaishokuKyufuKingaku.DBValue

        NameValue(ZaiKsConst.RiekiKomokuName.別途積立金の積立額) = txtRiekiBettoTsumitateName.DBValue
        Me(ZaiKsConst.RiekiKomokuName.別途積立金の積立額, kikbn1) = txtRiekiTokiBettoTsumitateKingaku.DBValue
        Me(ZaiKsConst.RiekiKomokuName.別途積立金の積立額, kikbn2) = txtRiekiZenkiBettoTsumitateKingaku.DBValue

        NameValue(ZaiKsConst.RiekiKomokuName.その他二ニ積立金額) = txtRiekiSonotaNiniTsumitateName.DBValue
        Me(ZaiKsConst.RiekiKomokuName.その他二ニ積立金額, kikbn1) = txtRiekiTokiSonotaNiniTsumitateKingaku.DBValue
        Me(ZaiKsConst.RiekiKomokuName.その他二ニ積立金額, kikbn2) = txtRiekiZenkiSonotaNiniTsumitateKingaku.DBValue

        ' For 次期繰越利益金 this page saves only the label and its overwrite flag, with no amount.
        OverWriteValue(ZaiKsConst.RiekiKomokuName.次期繰越利益金) = txtRiekiKurikoshiName.IsOverWrite
        NameValue(ZaiKsConst.RiekiKomokuName.次期繰越利益金) = txtRiekiKurikoshiName.DBValue
    End Sub

    ''' <summary>
    ''' Sets the label and enabled state of the function-key bar. F5 and F6 drive the handlers
    ''' below, F9 and F10 are labelled and enabled, and F7 and F8 are blanked and disabled. The
    ''' shift keys only get text, so their enabled state is left as it was.
    ''' </summary>
    Private Sub SetFunnction()
        With FunctionControler
            .F5KeyText = "上書切替"
            .F5Enabled = True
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
            ' SF12 is the only shift key given a label here.
            .SF12KeyText = "全終了"
        End With
    End Sub

    ''' <summary>
    ''' Does nothing when F5 is disabled or when focus is on anything other than a
    ''' JalnorexResultTextEditor. Any other focused control is ignored without a message.
    ''' </summary>
    Private Sub frmZaiKsHikakuRiekikinShobun_F5KeyDown() Handles Me.F5KeyDown
        Try
            If ((Not FunctionControler.F5Enabled) _
                        OrElse (Not TypeOf Me.ActiveControl Is JalnorexResultTextEditor)) Then
                Exit Sub
            End If

            ' The cast cannot fail, because the TypeOf test above has already returned for any
            ' other control type.
            Dim ed As JalnorexResultTextEditor = DirectCast(Me.ActiveControl, JalnorexResultTextEditor)
            ' GetData stores IsOverWrite only for txtTitle, txtRiekiTokiMishobunRiekiName and
            ' txtRiekiKurikoshiName. Toggling any other result editor changes nothing this page
            ' saves.
            ed.IsOverWrite = Not ed.IsOverWrite
        Catch ex As Exception
            ' Errors are shown in a dialog and not rethrown, so a failure simply ends the key
            ' press.
            UIUtil.ShowErrorMessage("上書切替の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' Resets item labels to their defaults after a confirmation prompt. Any answer other than No
    ''' goes ahead. Only label editors are touched; all amount editors keep their values.
    ''' </summary>
    Private Sub frmZaiKsHikakuRiekikinShobun_F6KeyDown() Handles Me.F6KeyDown
        Try
            If Not FunctionControler.F6Enabled Then
                Exit Sub
            End If

            ' メッセージ「（C）項目の初期化を行いますか？」
            If UIUtil.ShowMessage(ParentForm.UserContext, "Zai_Con_BackDefaultKomokuName", "", "", "", "", "", "") = DialogResult.No Then
                Exit Sub
            End If

            ' Each label editor gets GenponNameValue for the same item GetData maps it to, so a
            ' following GetData stores these defaults.
            txtRiekiNiniTsumitateTorikuzushiName.DBValue = GenponNameValue(ZaiKsConst.RiekiKomokuName.若里の前期繰越利益金)

            txtRiekiKaigaiToshiTorikuzushiName.DBValue = GenponNameValue(ZaiKsConst.RiekiKomokuName.若里の海外投資等取崩額)

            txtRiekiTokuShokyakuTorikuzushiName.DBValue = GenponNameValue(ZaiKsConst.RiekiKomokuName.若里の特別償却準備金取崩額)

            txtRiekiKoteiShisanTorikuzushiName.DBValue = GenponNameValue(ZaiKsConst.RiekiKomokuName.若里の固定資産圧縮積立金取崩額)

            txtRiekiKaikaeShisanTorikuzushiName.DBValue = GenponNameValue(ZaiKsConst.RiekiKomokuName.若里の国庫補助金等特別積立金取崩額)

            txtRiekiAsshukuKanjoTorikuzushiName.DBValue = GenponNameValue(ZaiKsConst.RiekiKomokuName.若里の圧縮特別勘定取崩額)

            txtRiekiHaitoJunbiTorikuzushiName.DBValue = GenponNameValue(ZaiKsConst.RiekiKomokuName.若里の配当準備積立金取崩額)

            txtRiekiTaishokuKyufuTorikuzushiName.DBValue = GenponNameValue(ZaiKsConst.RiekiKomokuName.若里の退職給与積立金取崩額)

            txtRiekiBettoTsumitateTorikuzushiName.DBValue = GenponNameValue(ZaiKsConst.RiekiKomokuName.若里の別途積立金取崩額)

            ' The total label and the sentence text are restored too, even though they have no
            ' amounts.
            txtRiekiTotalName.DBValue = GenponNameValue(ZaiKsConst.RiekiKomokuName.若里用合計)

            txtRiekiBunshoNaiyo.DBValue = GenponNameValue(ZaiKsConst.RiekiKomokuName.文章の内容)

            txtRiekiRiekiJunbiName.DBValue = GenponNameValue(ZaiKsConst.RiekiKomokuName.利益準備金の積立額)
            txtRiekiYakuinShoyoName.DBValue = GenponNameValue(ZaiKsConst.RiekiKomokuName.役員賞与の額)
            txtRiekiNiniTsumitateName.DBValue = GenponNameValue(ZaiKsConst.RiekiKomokuName.前期繰越利益金)
            txtRiekiKaigaiToshiName.DBValue = GenponNameValue(ZaiKsConst.RiekiKomokuName.海外投資等積立額)
            txtRiekiTokuShokyakuName.DBValue = GenponNameValue(ZaiKsConst.RiekiKomokuName.特別償却準備金の積立額)
            txtRiekiKoteiShisanName.DBValue = GenponNameValue(ZaiKsConst.RiekiKomokuName.固定資産圧縮積立金の積立額)
            txtRiekiKaikaeShisanName.DBValue = GenponNameValue(ZaiKsConst.RiekiKomokuName.国庫補助金等特別積立金の積立額)
            txtRiekiAsshukuKanjoName.DBValue = GenponNameValue(ZaiKsConst.RiekiKomokuName.圧縮特別勘定積立額)
            txtRiekiHaitoJunbiName.DBValue = GenponNameValue(ZaiKsConst.RiekiKomokuName.配当準備積立金の積立額)
            txtRiekiTaishokuKyufuName.DBValue = GenponNameValue(ZaiKsConst.RiekiKomokuName.退職給与積立金の積立額)
            txtRiekiBettoTsumitateName.DBValue = GenponNameValue(ZaiKsConst.RiekiKomokuName.別途積立金の積立額)
            txtRiekiSonotaNiniTsumitateName.DBValue = GenponNameValue(ZaiKsConst.RiekiKomokuName.その他二ニ積立金額)

            ' The title and the two flagged labels are not taken from GenponNameValue. Each flag
            ' is cleared first, then its Set method rebuilds the text from the editor's current
            ' content, so GetData afterwards records all three as not overwritten.
            txtTitle.IsOverWrite = False
            SetTitleString(txtTitle.Text)

            txtRiekiTokiMishobunRiekiName.IsOverWrite = False
            SetMishobunRieki(txtRiekiTokiMishobunRiekiName.Text)

            txtRiekiKurikoshiName.IsOverWrite = False
            SetKurikoshi(txtRiekiKurikoshiName.Text)

        Catch ex As Exception
            ' As with F5, the error is reported and swallowed. Labels already reset before the
            ' failure stay reset.
            UIUtil.ShowErrorMessage("項目初期の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' On the last tree node the confirm button closes the whole parent form; otherwise it moves to
    ''' the next page.
    ''' </summary>
    Private Sub btnAffirmation_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAffirmation.Click
        Try
            If Me.IsLastNode Then
                ParentForm.Close()
            Else
                MoveNext()
            End If


        Catch ex As Exception
            UIUtil.ShowErrorMessage("確認ボタンが押されたときの処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' Reacts to the prior-period option. The choice is stored first, then the prior balance is
    ''' refetched so the new amount is already in its editor when Calculate runs.
    ''' </summary>
    Private Sub optZenkimatsu_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' 【UI】前期の金額チェックがつけられたら、表示が切り替わる
        Try
            ParentForm.InputHolder.ZenkiKingakuKbn = optZenkimatsu.Checked

            SetZenkiMishobunRiekiKingaku()

            Calculate()
            ' The title and the two flagged labels are rebuilt from their current text, using the
            ' same calls F6 makes, but IsOverWrite is left as it is.
            SetTitleString(txtTitle.Text)
            SetMishobunRieki(txtRiekiTokiMishobunRiekiName.Text)
            SetKurikoshi(txtRiekiKurikoshiName.Text)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("前期の金額のチェック状態が変更されたときの処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 前期未処分のの金額を設定
    ''' </summary>
    Private Sub SetZenkiMishobunRiekiKingaku()
        '【UI】貸借対照表の繰越利益積立金の計額を設定する
        With Me.txtRiekiZenkiMishobunRiekiKingaku
            ' The branch depends on optZenkidogetsu, not on optZenkimatsu, whose change triggers
            ' this call. Both branches ask GetGokeiZandaka for the KurikoshiRiekiJoyokin total
            ' under kikbn2. The unchecked case adds 13 as a third argument.
            If optZenkidogetsu.Checked Then
                ' The zenkiMishobunRieki field keeps the figure as returned. Only the editor
                ' receives the value passed through CutDecimal below.
                zenkiMishobunRieki = ParentForm.GetGokeiZandaka("KurikoshiRiekiJoyokin", kikbn2)
            Else
                zenkiMishobunRieki = ParentForm.GetGokeiZandaka("KurikoshiRiekiJoyokin", kikbn2, 13)
            End If
            ' CutDecimal gets this editor's own MaxValue and MinValue, so changing those limits on
            ' the control changes the value stored in DBValue.
            .DBValue = DecimalUtil.CutDecimal(zenkiMishobunRieki, .MaxValue, .MinValue)

        End With
    End Sub


End Class
