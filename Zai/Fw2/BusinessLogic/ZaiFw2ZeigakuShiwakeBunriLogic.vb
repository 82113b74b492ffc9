' Splits one journal entry row into a net-amount row and a consumption-tax row, working only on
' master data the caller passes in. The single public function copies the input row into the
' output dataset and resolves the tax settings for the slip date. It then validates accounts,
' input kinds, tax categories and request categories. It returns early with Code 2 on invalid
' input, Code 1 when either side's tax category is 99, or Code 0 with BunriKbn False when no split
' applies. When a split applies, it adds a second row booked to a tax account, computes tax from
' the larger of the two sides' rates, rounds it by the client's rounding setting and rewrites the
' first row's amounts and tax fields.
Imports System.Collections.ObjectModel
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.BusinessLogic


''' <summary>
''' 税額分離ロジック
''' </summary>
''' <remarks>
''' 税額分離のロジック部分をDBに依存しない形で提供する。
''' </remarks>
Public Class ZaiFw2ZeigakuShiwakeBunriLogic
    Inherits BusinessLogicBase


    ''' <summary>消費税額の課税区分の初期値一覧</summary>
    Private ReadOnly kazeiKamotsuKazeiKbn As ReadOnlyCollection(Of Integer) = New ReadOnlyCollection(Of Integer)(New Integer() {45, _
     55, 65})

    ''' <summary>
    '''  [税額分離のDBを使わないロジック]
    ''' </summary>
    ''' <param name="userContextData">ユーザコンテキスト</param>
    ''' <param name="zeigakuShiwakeBunriInputData">税額分離画面の処理パラメータ</param>
    ''' <param name="kanjoKamokuDs">勘定科目マスタの全件のデータセット</param>
    ''' <param name="komonsakiEarlyShohizeiDS">消費税のマスタデータセット</param>
    ''' <param name="kariukeShohizeiNaibuID">カリウケ消費税科目内部ID</param>
    ''' <param name="karibaraiShohizeiNaibuID">カリバライ消費税科目内部ID</param>
    ''' <returns>
    '''  ResultData.Code
    '''   0 : 正常終了
    '''   1 : 借方または貸方の課税区分が99の場合
    '''   2 : その他エラーの場合
    ''' </returns>
    ''' <remarks>
    ''' 税額分離のDBを使わないロジックを提供する。
    ''' </remarks>
    Public Function ZeigakuShiwakeBunriDBLess( _
     ByVal userContextData As UserContextData, _
     ByVal zeigakuShiwakeBunriInputData As ZaiFw2ZeigakuShiwakeBunriInputData, _
     ByVal kanjoKamokuDs As ZaiKanjoKamokuData, _
     ByVal komonsakiEarlyShohizeiDS As CmmKomonsakiEarlyShohizeiInfoData, _
     ByVal kariukeShohizeiNaibuID As Integer, _
     ByVal karibaraiShohizeiNaibuID As Integer _
     ) As ZaiFw2ZeigakuShiwakeBunriOutputData
        ' Working copy of the input row; it becomes row 0 of the output dataset and carries the
        ' net amount once a split is made.
        Dim shiwakeRow As ZaiShiwakeDenpyoData.M_ZaiShiwakeDenpyoRow

        '出力データ
        Dim zeigakuShiwakeBunriOutputData As ZaiFw2ZeigakuShiwakeBunriOutputData = New ZaiFw2ZeigakuShiwakeBunriOutputData

        '消費税分離区分　初期値は、分離無しで設定
        zeigakuShiwakeBunriOutputData.BunriKbn = False

        '判定区分　初期値
        zeigakuShiwakeBunriOutputData.HanteiKbn = "　"

        ''エラーコード
        zeigakuShiwakeBunriOutputData.Code = 0

        ' Only the first row of the input dataset is read, so the input must hold at least one
        ' row; indexing an empty table throws before any error code can be set.
        Dim zeigakuShiwakeRow As ZaiShiwakeDenpyoData.M_ZaiShiwakeDenpyoRow = zeigakuShiwakeBunriInputData.CShiwakeDs.M_ZaiShiwakeDenpyo(0)

        '--現在の仕訳の行を、画面上に表示させるデータセットにコピーする。（金額の上書き用）
        shiwakeRow = zeigakuShiwakeBunriOutputData.CShiwakeDs.M_ZaiShiwakeDenpyo.NewM_ZaiShiwakeDenpyoRow()
        ' ItemArray copies every column value into a new row, so later edits to the output row
        ' leave the input row as it was.
        shiwakeRow.ItemArray = zeigakuShiwakeRow.ItemArray()
        ' Later code reaches this row as index 0 of the output table and the added tax row as
        ' index 1, so this row must be added before the tax row.
        zeigakuShiwakeBunriOutputData.CShiwakeDs.M_ZaiShiwakeDenpyo.AddM_ZaiShiwakeDenpyoRow(shiwakeRow)
        '画面で再計算されるとは思うが、出力値の項目に使われるので入れておく
        shiwakeRow.KariHasseigaku = zeigakuShiwakeRow.Kingaku
        ' Tax columns on both sides start at zero and only the split path fills them, so every
        ' early return hands back a row with full occurrence amounts and no tax.
        shiwakeRow.KariKariUkeShohizei = 0
        shiwakeRow.KariKariBaraiShohizei = 0
        shiwakeRow.KashiHasseigaku = zeigakuShiwakeRow.Kingaku
        shiwakeRow.KashiKariUkeShohizei = 0
        shiwakeRow.KashiKariBaraiShohizei = 0

        '税額分離情報（消費税関連の設定）を設定する
        '分離処理を行うならば、いずれかに消費税額が発生することになる。
        '消費税額が発生しないなら、分離する必要はない。
        ' 年度内１－２－６．仕訳入力時の税額分離については、【伝票計上用事業年度】を用いる。
        ' ただし月次処理（【第二伝票】計上事業年度）の場合に限り、【会計期間】を用いる。

        Dim denpyoDate As DateTime
        ' A null slip date falls back to Komonsaki.ToJigyoNendo. That date then drives the tax
        ' settings, the request-category list and both rate lookups below.
        If zeigakuShiwakeRow.NDenpyoDate Is DBNull.Value Then
            denpyoDate = userContextData.Komonsaki.ToJigyoNendo
        Else
            denpyoDate = zeigakuShiwakeRow.DenpyoDate
        End If

        Dim komonsakiShohizeiInfo As ZaiShohizeiSetting.ShohizeiInfo
        ' Tax settings are resolved as of denpyoDate from the client, basic-info and early-tax
        ' datasets; the result supplies the exempt flag, DirectDebitKbn and the rounding mode used
        ' later.
        komonsakiShohizeiInfo = (New ZaiShohizeiSetting(zeigakuShiwakeBunriInputData.CmmKomonsakiDs, zeigakuShiwakeBunriInputData.ZaiBasicInfoDs, komonsakiEarlyShohizeiDS)).GetShohizeiSetting(denpyoDate)

        '免税事業者の場合は分離しない
        If komonsakiShohizeiInfo.IsMenzei Then
            ' An exempt business gets the copied row back with Code 0 and BunriKbn False; none of
            ' the validation below runs, so invalid accounts are not reported in this case.
            Return zeigakuShiwakeBunriOutputData
        End If

        ' One instance serves both sides' tax-category lookups and both rate lookups.
        Dim shohizeiKbnLogic As ZaiFwShohizeiKbnLogic = New ZaiFwShohizeiKbnLogic


        Dim kanjoKamokuRows As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow()

        '借方金額側の科目の存在確認
        kanjoKamokuRows = CType(kanjoKamokuDs.M_ZaiKanjoKamoku.Select("KamokuNaibuID = " & zeigakuShiwakeRow.KariKamokuNaibuID), ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow())
        ' Zero matches means the debit account is unknown, which ends the call with Code 2 before
        ' any credit-side check.
        If kanjoKamokuRows.Length <= 0 Then
            ''科目内部ID指定が不正
            zeigakuShiwakeBunriOutputData.Code = 2
            Return zeigakuShiwakeBunriOutputData
        End If

        '貸方金額側の科目の存在確認
        kanjoKamokuRows = CType(kanjoKamokuDs.M_ZaiKanjoKamoku.Select("KamokuNaibuID = " & zeigakuShiwakeRow.KashiKamokuNaibuID), ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow())
        ' Same existence check for the credit account; it is reached only after the debit account
        ' was found.
        If kanjoKamokuRows.Length <= 0 Then
            ''科目内部ID指定が不正
            zeigakuShiwakeBunriOutputData.Code = 2
            Return zeigakuShiwakeBunriOutputData
        End If

        '消費税区分の取得
        Dim seikyuKbnDatas As ReadOnlyCollection(Of ZaiFwSeikyuKbnData) = (New ZaiFwSeikyuKbnLogic).GetSeikyuKbn(userContextData, denpyoDate, zeigakuShiwakeBunriInputData.ZaiBasicInfoDs.M_ZaiBasicInfo(0).UseKeikasochiOutSide, zeigakuShiwakeBunriInputData.ZaiBasicInfoDs.M_ZaiBasicInfo(0).UseKeikasochiKimatsu)

        '伝票日付が事業年度より後ならば期中　それ以外の場合は期末
        ' 年度内１－２－６．仕訳入力時の税額分離については、【伝票計上用事業年度】をもとに判定する。
        ' ただし月次処理（【第二伝票】計上事業年度）の場合に限り、【会計期間】を用いる。
        Dim kiKbn As ZaiFwConst.KiKbn
        ' Kichu applies only when a slip date exists and is strictly later than ToJigyoNendo; an
        ' equal or null date gives Kimatsu. For example, a slip dated the day after ToJigyoNendo
        ' gives Kichu.
        If Not zeigakuShiwakeRow.IsDenpyoDateNull AndAlso userContextData.Komonsaki.ToJigyoNendo < zeigakuShiwakeRow.DenpyoDate Then
            '期中
            kiKbn = ZaiFwConst.KiKbn.Kichu
        Else
            '期末
            kiKbn = ZaiFwConst.KiKbn.Kimatsu
        End If

        ' Debit input kind must be the string "0", "1" or "2"; anything else, including Nothing,
        ' returns Code 2. Below, "1" and "2" mark a side that carries an amount.
        If Not "0".Equals(zeigakuShiwakeRow.KariInputKbn) AndAlso Not "1".Equals(zeigakuShiwakeRow.KariInputKbn) AndAlso Not "2".Equals(zeigakuShiwakeRow.KariInputKbn) Then
            zeigakuShiwakeBunriOutputData.Code = 2
            Return zeigakuShiwakeBunriOutputData
        End If
        '借方課税区分の課税区分有効区分の取得
        Dim kazeiKbnInfo As ZaiFwKazeiKbnData
        ''２．課税区分（設定）有効区分=”無効”の場合、課税区分=”非課税”、消費税コントロール区分=”0”（非課税）、消費税率=”0.00"となる。
        ''３．課税区分（設定）の取扱い
        ' 詳細については別紙「仕様書－別紙２課税区分テーブル（2_ZZZ_04-11_01）」を参照する。
        kazeiKbnInfo = shohizeiKbnLogic.GetKazeiKbnInfo(userContextData, zeigakuShiwakeBunriInputData.KazeiKbnDs, True, "1", CInt(zeigakuShiwakeRow.KariKazeiKbn), "0", kiKbn, New ZaiFwInvalidKazeiKbnUseSettingData(True))
        ' Any nonzero result code from GetKazeiKbnInfo is reported as Code 2; CInt requires
        ' KariKazeiKbn to convert to an integer.
        If kazeiKbnInfo.Code <> 0 Then
            zeigakuShiwakeBunriOutputData.Code = 2
            Return zeigakuShiwakeBunriOutputData
        End If
        ' KazeiYukoKbn feeds the split decision, where both sides being "0" means no split;
        ' SeikyuYukoKbn picks which tax account the added row uses on this side.
        Dim kariKazeiKbnKazeiYukoKbn As String = kazeiKbnInfo.KazeiYukoKbn
        Dim kariKazeiKbnSeikyuKbn As String = kazeiKbnInfo.SeikyuYukoKbn
        ' The debit request category must appear in the list loaded for the slip date; the same
        ' match is looked up again later to read ControlKbn and Remarks.
        If seikyuKbnDatas.FirstOrDefault(Function(x) x.SeikyuKbn = zeigakuShiwakeRow.KariSeikyuKbn) Is Nothing Then
            ''請求区分指定が不正
            zeigakuShiwakeBunriOutputData.Code = 2
            Return zeigakuShiwakeBunriOutputData
        End If
        ' Credit-side checks repeat the debit checks in the same order, so a bad debit value is
        ' always the one reported.
        If Not "0".Equals(zeigakuShiwakeRow.KashiInputKbn) AndAlso Not "1".Equals(zeigakuShiwakeRow.KashiInputKbn) _
               AndAlso Not "2".Equals(zeigakuShiwakeRow.KashiInputKbn) Then
            zeigakuShiwakeBunriOutputData.Code = 2
            Return zeigakuShiwakeBunriOutputData
        End If
        '貸方課税区分の課税区分有効区分の取得
        Dim kashiKazeiKbnInfo As ZaiFwKazeiKbnData
        ''２．課税区分（設定）有効区分=”無効”の場合、課税区分=”非課税”、消費税コントロール区分=”0”（非課税）、消費税率=”0.00"となる。
        kashiKazeiKbnInfo = shohizeiKbnLogic.GetKazeiKbnInfo(userContextData, zeigakuShiwakeBunriInputData.KazeiKbnDs, _
                                                             True, "1", CInt(zeigakuShiwakeRow.KashiKazeiKbn), _
                                                             "0", kiKbn, New ZaiFwInvalidKazeiKbnUseSettingData(True))
        If kashiKazeiKbnInfo.Code <> 0 Then
            zeigakuShiwakeBunriOutputData.Code = 2
            Return zeigakuShiwakeBunriOutputData
        End If
        Dim kashiKazeiKbnKazeiYukoKbn As String = kashiKazeiKbnInfo.KazeiYukoKbn
        Dim kashiKazeiKbnSeikyuKbn As String = kashiKazeiKbnInfo.SeikyuYukoKbn
        If seikyuKbnDatas.FirstOrDefault(Function(x) x.SeikyuKbn = zeigakuShiwakeRow.KashiSeikyuKbn) Is Nothing Then
            ''請求区分指定が不正
            zeigakuShiwakeBunriOutputData.Code = 2
            Return zeigakuShiwakeBunriOutputData
        End If

        ' The 99 check runs only after both sides validate, so invalid input returns Code 2 even
        ' when one side is 99; Code 1 comes back with the copied row and no split.
        If zeigakuShiwakeRow.KariKazeiKbn = 99 OrElse _
           zeigakuShiwakeRow.KashiKazeiKbn = 99 Then
            zeigakuShiwakeBunriOutputData.Code = 1
            Return zeigakuShiwakeBunriOutputData
        End If

        Dim SeikyuZeigakuRensuShoriKbn As String ''税額分離，一貫ルーチン用
        ' Combined input kind: "2" on either side wins over "1", and "0" results only when both
        ' sides are "0". For example, debit "1" with credit "2" gives "2".
        If "2".Equals(zeigakuShiwakeRow.KariInputKbn) OrElse "2".Equals(zeigakuShiwakeRow.KashiInputKbn) Then
            SeikyuZeigakuRensuShoriKbn = "2"
        ElseIf "1".Equals(zeigakuShiwakeRow.KariInputKbn) OrElse "1".Equals(zeigakuShiwakeRow.KashiInputKbn) Then
            SeikyuZeigakuRensuShoriKbn = "1"
        Else
            SeikyuZeigakuRensuShoriKbn = "0"
        End If

        ''消費税標準設定の判定区分
        If komonsakiShohizeiInfo.IsMenzei Then
            zeigakuShiwakeBunriOutputData.HanteiKbn = "　"
        ElseIf "0".Equals(SeikyuZeigakuRensuShoriKbn) Then
            ' HanteiKbn labels the combined kind: blank for "0", 外 for "1" (tax added on top
            ' below) and 内 for "2" (tax extracted from the gross below).
            zeigakuShiwakeBunriOutputData.HanteiKbn = "　"
        ElseIf "1".Equals(SeikyuZeigakuRensuShoriKbn) Then
            zeigakuShiwakeBunriOutputData.HanteiKbn = "外"
        Else
            zeigakuShiwakeBunriOutputData.HanteiKbn = "内"
        End If


        '■■■　仕訳分離判定　■■■
        Dim KazeiKbnKbn As String  ''課税区分不正区分
        ' Split decision, first match wins: both KazeiYukoKbn "0" or combined kind "0" means no
        ' split. ShoriKbn 0 splits regardless of kind, and ShoriKbn 2 splits only kind "2".
        ' ShoriKbn 1 splits kind "2" only when DirectDebitKbn is "1", and any other ShoriKbn does
        ' not split.
        If "0".Equals(kariKazeiKbnKazeiYukoKbn) AndAlso "0".Equals(kashiKazeiKbnKazeiYukoKbn) Then
            KazeiKbnKbn = "0"
        ElseIf "0".Equals(SeikyuZeigakuRensuShoriKbn) Then
            KazeiKbnKbn = "0"
        ElseIf zeigakuShiwakeBunriInputData.ShoriKbn = 0 Then
            ''金額を上書きして税額分離処理
            KazeiKbnKbn = "1"
        ElseIf zeigakuShiwakeBunriInputData.ShoriKbn = 2 Then
            ''内税ならば、仕訳分離有効
            If SeikyuZeigakuRensuShoriKbn.Equals("2") Then
                KazeiKbnKbn = "1"
            Else
                KazeiKbnKbn = "0"
            End If
        ElseIf zeigakuShiwakeBunriInputData.ShoriKbn = 1 Then
            ' DirectDebitKbn is compared with an instance Equals call, so it must not be Nothing
            ' whenever this branch is reached.
            If komonsakiShohizeiInfo.DirectDebitKbn.Equals("1") AndAlso _
             SeikyuZeigakuRensuShoriKbn.Equals("2") Then
                KazeiKbnKbn = "1"
            Else
                KazeiKbnKbn = "0"
            End If
        Else
            KazeiKbnKbn = "0"
        End If

        ' No split: the output keeps only the copied row, with Code 0 and BunriKbn False.
        If KazeiKbnKbn.Equals("0") Then
            zeigakuShiwakeBunriOutputData.BunriKbn = False
            Return zeigakuShiwakeBunriOutputData
        End If

        ' Code is not changed after this point, so every split result carries Code 0.
        zeigakuShiwakeBunriOutputData.BunriKbn = True

        Dim shiwakeMeisaiRow As ZaiShiwakeDenpyoData.M_ZaiShiwakeDenpyoRow
        '--仕訳行を追加し、保持しておく。
        shiwakeMeisaiRow = zeigakuShiwakeBunriOutputData.CShiwakeDs.M_ZaiShiwakeDenpyo.NewM_ZaiShiwakeDenpyoRow()
        ' The tax row starts as a full copy of the input row, so a side without an amount keeps
        ' its original account and input kind; SerialNumber is one higher than the source row's.
        shiwakeMeisaiRow.ItemArray = zeigakuShiwakeRow.ItemArray()
        shiwakeMeisaiRow.SerialNumber += 1
        zeigakuShiwakeBunriOutputData.CShiwakeDs.M_ZaiShiwakeDenpyo.AddM_ZaiShiwakeDenpyoRow(shiwakeMeisaiRow)

        ' 全て"0"をセットする
        '発生額
        shiwakeMeisaiRow.KariHasseigaku = 0
        ' All amount and tax columns of the tax row are cleared; only its Kingaku is set later, so
        ' its occurrence amounts stay zero.
        shiwakeMeisaiRow.KariKariUkeShohizei = 0
        shiwakeMeisaiRow.KariKariBaraiShohizei = 0
        shiwakeMeisaiRow.KashiHasseigaku = 0
        shiwakeMeisaiRow.KashiKariUkeShohizei = 0
        shiwakeMeisaiRow.KashiKariBaraiShohizei = 0


        ''--消費税額自動計算
        ''借方、貸方がある場合、消費税額を計算
        If "1".Equals(zeigakuShiwakeRow.KariInputKbn) OrElse "2".Equals(zeigakuShiwakeRow.KariInputKbn) Then
            ' 借方に金額がある場合又は両方にある場合、仕訳2行目の借方を消費税科目で設定
            zeigakuShiwakeBunriOutputData.CShiwakeDs.M_ZaiShiwakeDenpyo(0).KariInputKbn = "1"
            ' The debit tax account is kariukeShohizeiNaibuID when SeikyuYukoKbn is "0", otherwise
            ' karibaraiShohizeiNaibuID. A side with input kind "0" keeps the copied account, which
            ' the later account comparisons depend on.
            zeigakuShiwakeBunriOutputData.CShiwakeDs.M_ZaiShiwakeDenpyo(1).KariInputKbn = "0"
            If "0".Equals(kariKazeiKbnSeikyuKbn) Then
                zeigakuShiwakeBunriOutputData.CShiwakeDs.M_ZaiShiwakeDenpyo(1).KariKamokuNaibuID = kariukeShohizeiNaibuID
            Else
                zeigakuShiwakeBunriOutputData.CShiwakeDs.M_ZaiShiwakeDenpyo(1).KariKamokuNaibuID = karibaraiShohizeiNaibuID
            End If
        End If

        If "1".Equals(zeigakuShiwakeRow.KashiInputKbn) OrElse "2".Equals(zeigakuShiwakeRow.KashiInputKbn) Then
            ' 貸方に金額がある場合又は両方にある場合、仕訳2行目の貸方を消費税科目で設定
            zeigakuShiwakeBunriOutputData.CShiwakeDs.M_ZaiShiwakeDenpyo(0).KashiInputKbn = "1"
            ' The credit side follows the same rule, using the credit tax category's
            ' SeikyuYukoKbn.
            zeigakuShiwakeBunriOutputData.CShiwakeDs.M_ZaiShiwakeDenpyo(1).KashiInputKbn = "0"
            If "0".Equals(kashiKazeiKbnSeikyuKbn) Then
                zeigakuShiwakeBunriOutputData.CShiwakeDs.M_ZaiShiwakeDenpyo(1).KashiKamokuNaibuID = kariukeShohizeiNaibuID
            Else
                zeigakuShiwakeBunriOutputData.CShiwakeDs.M_ZaiShiwakeDenpyo(1).KashiKamokuNaibuID = karibaraiShohizeiNaibuID
            End If
        End If

        'この追加行には補助、部門は設定されないようにする
        If "1".Equals(zeigakuShiwakeRow.KariInputKbn) OrElse "2".Equals(zeigakuShiwakeRow.KariInputKbn) Then
            ' Sub-account is reset to 0 and department to null only on sides that were switched to
            ' a tax account.
            zeigakuShiwakeBunriOutputData.CShiwakeDs.M_ZaiShiwakeDenpyo(1).KariHojoNaibuID = 0
            zeigakuShiwakeBunriOutputData.CShiwakeDs.M_ZaiShiwakeDenpyo(1).SetKariBumonNaibuIDNull()
        End If
        If "1".Equals(zeigakuShiwakeRow.KashiInputKbn) OrElse "2".Equals(zeigakuShiwakeRow.KashiInputKbn) Then
            zeigakuShiwakeBunriOutputData.CShiwakeDs.M_ZaiShiwakeDenpyo(1).KashiHojoNaibuID = 0
            zeigakuShiwakeBunriOutputData.CShiwakeDs.M_ZaiShiwakeDenpyo(1).SetKashiBumonNaibuIDNull()
        End If

        ' 大きい方の税率を選択し税額計算
        Dim kariZeiritsu As Decimal, kashiZeiritsu As Decimal, max_zeiritsu As Decimal
        Dim zeiritsuData As ZaiFwZeiritsuListData
        ' 借方の税率を取得
        zeiritsuData = shohizeiKbnLogic.GetZeiritsu(userContextData, zeigakuShiwakeBunriInputData.ZaiZeiritsuDs, zeigakuShiwakeBunriInputData.ZaiBasicInfoDs.M_ZaiBasicInfo(0).UseBeforeTermNewTax, denpyoDate, zeigakuShiwakeRow.KariZeiritsuKbn)
        ' Each side's rate comes from its own rate kind, with the same slip date and
        ' UseBeforeTermNewTax flag. The rate is a percentage, as the divisions by 100 below show.
        kariZeiritsu = zeiritsuData.Zeiritsu
        ' 貸方の税率を取得
        zeiritsuData = shohizeiKbnLogic.GetZeiritsu(userContextData, zeigakuShiwakeBunriInputData.ZaiZeiritsuDs, zeigakuShiwakeBunriInputData.ZaiBasicInfoDs.M_ZaiBasicInfo(0).UseBeforeTermNewTax, denpyoDate, zeigakuShiwakeRow.KashiZeiritsuKbn)
        kashiZeiritsu = zeiritsuData.Zeiritsu
        ' 大きい方の税率を使用するための判定
        If kariZeiritsu > kashiZeiritsu Then
            ' Ties take the credit rate, which is the same number; for example, debit 8 and credit
            ' 10 gives 10.
            max_zeiritsu = kariZeiritsu
        Else
            max_zeiritsu = kashiZeiritsu
        End If

        ' ２．消費税額計算
        ''課税側に非課税が選択されていた場合は、消費税額は計算されないため、
        ''変更後/変更前コントロール区分及びコントロール区分　( = "2"　※課税仕入)の抽出には、
        ''借方課税区分と貸方課税区分のいずれか非課税でない方の情報を参照する必要がある
        Dim kariSeikyuKbnData As ZaiFwSeikyuKbnData
        ' Both lookups repeat matches already confirmed during validation, and the IsNot Nothing
        ' checks below guard them as well.
        kariSeikyuKbnData = seikyuKbnDatas.FirstOrDefault(Function(x) x.SeikyuKbn = zeigakuShiwakeRow.KariSeikyuKbn)
        Dim kashiSeikyuKbnData As ZaiFwSeikyuKbnData
        kashiSeikyuKbnData = seikyuKbnDatas.FirstOrDefault(Function(x) x.SeikyuKbn = zeigakuShiwakeRow.KashiSeikyuKbn)

        ''2004.4.6 発生按分率の計算対応

        Dim hasseigakuAnbunritsu As Decimal = 1

        '貸方方向が仕入の場合は発生額按分率を掛ける
        If kashiSeikyuKbnData IsNot Nothing AndAlso kashiSeikyuKbnData.ControlKbn = "2" Then
            ' ControlKbn "2" marks that side as a purchase: the flag goes to the output and
            ' Remarks, read as a percentage, becomes the ratio, so "80" gives 0.8. The debit check
            ' runs second, so its ratio wins when both sides qualify.
            zeigakuShiwakeBunriOutputData.IsKashiMenzeiShiire = True
            hasseigakuAnbunritsu = CDec(kashiSeikyuKbnData.Remarks) / 100
        End If
        ' 借方方向が仕入の場合は発生額按分率を掛ける
        If kariSeikyuKbnData IsNot Nothing AndAlso kariSeikyuKbnData.ControlKbn = "2" Then
            zeigakuShiwakeBunriOutputData.IsKariMenzeiShiire = True
            hasseigakuAnbunritsu = CDec(kariSeikyuKbnData.Remarks) / 100
        End If

        Dim shiwakeMeisaiShohizeigaku As Decimal = 0
        ' Nothing means no override; when set, this amount replaces the computed tax and is not
        ' rounded.
        Dim percentInputShohizei As Decimal? = Nothing '上書きで指定する消費税額

        ' 税額上書きの場合（または伝票省略かつ外税の場合）は、指定された消費税額を使用する
        If zeigakuShiwakeRow.IsZeigakuOverWrite OrElse (zeigakuShiwakeRow.IsZeigakuDenpyoOmit AndAlso "1".Equals(SeikyuZeigakuRensuShoriKbn)) Then
            ' An override applies when the row asks for overwriting, or when the tax slip is
            ' omitted on a kind "1" entry, and only if OverWriteShohizeigaku was supplied. The
            ' ratio resets to 1 so the given amount is not scaled.
            If zeigakuShiwakeBunriInputData.OverWriteShohizeigaku IsNot Nothing Then
                percentInputShohizei = CDec(zeigakuShiwakeBunriInputData.OverWriteShohizeigaku)
                hasseigakuAnbunritsu = 1
            End If
        End If

        If SeikyuZeigakuRensuShoriKbn.Equals("2") _
         OrElse zeigakuShiwakeBunriOutputData.IsKariMenzeiShiire OrElse zeigakuShiwakeBunriOutputData.IsKashiMenzeiShiire Then
            ' Kind "2", or any purchase side, extracts tax from the gross: Kingaku 1100 at 10
            ' gives 1100 / 110 * 10 = 100. A purchase side uses this formula even for kind "1".
            shiwakeMeisaiShohizeigaku = zeigakuShiwakeRow.Kingaku / (100 + max_zeiritsu) * max_zeiritsu
        ElseIf SeikyuZeigakuRensuShoriKbn.Equals("1") Then
            ' Kind "1" without a purchase side adds tax on top: Kingaku 1000 at 10 gives 100. For
            ' kind "0" the tax stays 0.
            shiwakeMeisaiShohizeigaku = zeigakuShiwakeRow.Kingaku * max_zeiritsu / 100
        End If

        ' 外税・内税の場合に仕訳の分割処理を行う
        If Not SeikyuZeigakuRensuShoriKbn.Equals("0") Then
            ' unroundNebikiZeigaku is the full tax rounded without the ratio. nebikiZeigaku is the
            ' rounded tax after the ratio, or the override when one is given.
            Dim nebikiZeigaku As Decimal
            Dim unroundNebikiZeigaku As Decimal
            Dim hasseigakuHasuShori As String

            '値引税額計算
            hasseigakuHasuShori = komonsakiShohizeiInfo.ShohizeigakuHasuShori

            ' ShohizeigakuHasuShori "0" rounds half, "1" truncates and any other value rounds up.
            ' For example, 1000 at 8 inclusive gives 74.07, times 0.8 gives 59.26. nebikiZeigaku
            ' is then 59, 59 or 60, and unroundNebikiZeigaku is 74, 74 or 75.
            If "0".Equals(hasseigakuHasuShori) Then
                '四捨五入の場合
                unroundNebikiZeigaku = Math.ToHalfAjust(shiwakeMeisaiShohizeigaku, 0)
                If percentInputShohizei Is Nothing Then
                    nebikiZeigaku = Math.ToHalfAjust(shiwakeMeisaiShohizeigaku * hasseigakuAnbunritsu, 0)
                Else
                    nebikiZeigaku = CDec(percentInputShohizei)
                End If
            ElseIf "1".Equals(hasseigakuHasuShori) Then
                '切捨ての場合
                unroundNebikiZeigaku = Math.RoundDown(shiwakeMeisaiShohizeigaku, 0)
                If percentInputShohizei Is Nothing Then
                    nebikiZeigaku = Math.RoundDown(shiwakeMeisaiShohizeigaku * hasseigakuAnbunritsu, 0)
                Else
                    nebikiZeigaku = CDec(percentInputShohizei)
                End If
            Else
                '切り上げの場合
                unroundNebikiZeigaku = Math.RoundUp(shiwakeMeisaiShohizeigaku, 0)
                If percentInputShohizei Is Nothing Then
                    nebikiZeigaku = Math.RoundUp(shiwakeMeisaiShohizeigaku * hasseigakuAnbunritsu, 0)
                Else
                    nebikiZeigaku = CDec(percentInputShohizei)
                End If
            End If

            ' 消費税額計算　max_zeiritsuは上で計算したものを使用。
            Dim RchShiwakeRowKari As ZaiShiwakeDenpyoData.M_ZaiShiwakeDenpyoRow = zeigakuShiwakeBunriOutputData.CShiwakeDs.M_ZaiShiwakeDenpyo(0)
            ' RchShiwakeRowKari is output row 0, the net-amount row, and RchShiwakeRowKashi is row
            ' 1, the tax row; each holds both debit and credit columns.
            Dim RchShiwakeRowKashi As ZaiShiwakeDenpyoData.M_ZaiShiwakeDenpyoRow = zeigakuShiwakeBunriOutputData.CShiwakeDs.M_ZaiShiwakeDenpyo(1)

            ' Kind "2" entries and entries with a purchase side take this branch, so the else
            ' branch handles only kind "1" entries without a purchase side.
            If SeikyuZeigakuRensuShoriKbn.Equals("2") _
             OrElse (zeigakuShiwakeBunriOutputData.IsKariMenzeiShiire OrElse zeigakuShiwakeBunriOutputData.IsKashiMenzeiShiire) Then
                '1行目は消費税差し引き後の金額、2行目は消費税額を金額とする
                RchShiwakeRowKari.Kingaku = zeigakuShiwakeRow.Kingaku - nebikiZeigaku
                ' Row 0 keeps the gross minus nebikiZeigaku and the tax row takes nebikiZeigaku;
                ' for example, 1100 with tax 100 gives 1000 and 100.
                RchShiwakeRowKashi.Kingaku = nebikiZeigaku
                '貸借の消費税額を計算する
                If RchShiwakeRowKari.KariKamokuNaibuID <> RchShiwakeRowKashi.KariKamokuNaibuID Then

                    ' The accounts differ only when the debit side was switched to a tax account.
                    ' A purchase side takes the ratio-applied tax, and a non-purchase side takes
                    ' the full rounded tax, except that an override is used when neither side is a
                    ' purchase.
                    Dim anbunKariShohezei As Decimal
                    If zeigakuShiwakeBunriOutputData.IsKariMenzeiShiire Then
                        anbunKariShohezei = If(percentInputShohizei Is Nothing, nebikiZeigaku, CDec(percentInputShohizei))
                    Else
                        anbunKariShohezei = If(zeigakuShiwakeBunriOutputData.IsKashiMenzeiShiire OrElse percentInputShohizei Is Nothing _
                                               , unroundNebikiZeigaku, CDec(percentInputShohizei))
                    End If

                    ' In the 1100 example, KariHasseigaku drops to 1000. The 100 goes to
                    ' KariKariUkeShohizei when the tax row's debit account is
                    ' kariukeShohizeiNaibuID, otherwise to KariKariBaraiShohizei.
                    With RchShiwakeRowKari
                        '借方発生額-消費税額
                        .KariHasseigaku -= anbunKariShohezei
                        ''消費税額　⇒　借方消費税額にそのまま
                        If RchShiwakeRowKashi.KariKamokuNaibuID = kariukeShohizeiNaibuID Then
                            RchShiwakeRowKari.KariKariUkeShohizei = anbunKariShohezei
                        Else
                            RchShiwakeRowKari.KariKariBaraiShohizei = anbunKariShohezei
                        End If
                    End With
                End If

                If RchShiwakeRowKari.KashiKamokuNaibuID <> RchShiwakeRowKashi.KashiKamokuNaibuID Then

                    ' Credit side mirrors the debit calculation, with the roles of the two
                    ' purchase flags swapped.
                    Dim anbunKashiShohezei As Decimal
                    If zeigakuShiwakeBunriOutputData.IsKashiMenzeiShiire Then
                        anbunKashiShohezei = If(percentInputShohizei Is Nothing, nebikiZeigaku, CDec(percentInputShohizei))
                    Else
                        anbunKashiShohezei = If(zeigakuShiwakeBunriOutputData.IsKariMenzeiShiire OrElse percentInputShohizei Is Nothing _
                                               , unroundNebikiZeigaku, CDec(percentInputShohizei))
                    End If

                    With RchShiwakeRowKari
                        '貸方発生額-消費税額
                        .KashiHasseigaku -= anbunKashiShohezei
                        ''消費税額　⇒　貸方消費税額にそのまま
                        If RchShiwakeRowKashi.KashiKamokuNaibuID = kariukeShohizeiNaibuID Then
                            RchShiwakeRowKari.KashiKariUkeShohizei = anbunKashiShohezei
                        Else
                            RchShiwakeRowKari.KashiKariBaraiShohizei = anbunKashiShohezei
                        End If
                    End With
                End If

                '外税の場合、仕入でない側の発生額から値引税額を引く
                If (SeikyuZeigakuRensuShoriKbn.Equals("1") AndAlso (zeigakuShiwakeBunriOutputData.IsKariMenzeiShiire OrElse zeigakuShiwakeBunriOutputData.IsKashiMenzeiShiire)) Then
                    ' Reached only for kind "1" with a purchase side, where each side's kind is
                    ' "0" or "1". It subtracts nebikiZeigaku only from a non-purchase side that
                    ' kept its original account and so was not reduced above.
                    If (Not zeigakuShiwakeBunriOutputData.IsKariMenzeiShiire AndAlso zeigakuShiwakeRow.KariInputKbn <> "1") Then
                        With RchShiwakeRowKari
                            .KariHasseigaku -= nebikiZeigaku
                        End With
                    End If

                    If (Not zeigakuShiwakeBunriOutputData.IsKashiMenzeiShiire AndAlso zeigakuShiwakeRow.KashiInputKbn <> "1") Then
                        With RchShiwakeRowKari
                            .KashiHasseigaku -= nebikiZeigaku
                        End With
                    End If
                End If
            Else
                ' Kind "1" without a purchase side: row 0 keeps the full Kingaku and occurrence
                ' amounts, and the tax row's amount is the full rounded tax even when an override
                ' exists.
                If SeikyuZeigakuRensuShoriKbn.Equals("1") Then
                    '2行目の金額は消費税額とする
                    RchShiwakeRowKashi.Kingaku = unroundNebikiZeigaku
                    ' 課税外を計算し借方、貸方にいれる
                    If zeigakuShiwakeBunriOutputData.IsKariMenzeiShiire OrElse zeigakuShiwakeBunriOutputData.IsKashiMenzeiShiire Then
                        If Not zeigakuShiwakeBunriOutputData.IsKariMenzeiShiire AndAlso Not zeigakuShiwakeRow.KariInputKbn.Equals("1") Then
                            With RchShiwakeRowKari
                                .KariHasseigaku = .KariHasseigaku - unroundNebikiZeigaku
                            End With
                        End If
                        If Not zeigakuShiwakeBunriOutputData.IsKashiMenzeiShiire AndAlso Not zeigakuShiwakeRow.KashiInputKbn.Equals("1") Then
                            With RchShiwakeRowKari
                                .KashiHasseigaku = .KashiHasseigaku - unroundNebikiZeigaku
                            End With
                        End If
                    ElseIf zeigakuShiwakeRow.IsZeigakuDenpyoOmit Then
                        ' With the tax slip omitted, row 0 records tax only on sides whose tax-row
                        ' account is one of the two tax accounts, using the override when present,
                        ' else the full rounded tax. The other three columns become 0.
                        With RchShiwakeRowKari
                            .KariKariUkeShohizei = If(RchShiwakeRowKashi.KariKamokuNaibuID = kariukeShohizeiNaibuID, If(percentInputShohizei Is Nothing, unroundNebikiZeigaku, CDec(percentInputShohizei)), 0)
                            .KariKariBaraiShohizei = If(RchShiwakeRowKashi.KariKamokuNaibuID = karibaraiShohizeiNaibuID, If(percentInputShohizei Is Nothing, unroundNebikiZeigaku, CDec(percentInputShohizei)), 0)
                            .KashiKariUkeShohizei = If(RchShiwakeRowKashi.KashiKamokuNaibuID = kariukeShohizeiNaibuID, If(percentInputShohizei Is Nothing, unroundNebikiZeigaku, CDec(percentInputShohizei)), 0)
                            .KashiKariBaraiShohizei = If(RchShiwakeRowKashi.KashiKamokuNaibuID = karibaraiShohizeiNaibuID, If(percentInputShohizei Is Nothing, unroundNebikiZeigaku, CDec(percentInputShohizei)), 0)
                        End With
                    End If
                End If
            End If
        End If

        ' Every exit returns this same output object; callers tell outcomes apart by Code and
        ' BunriKbn, and a split shows as a second row in CShiwakeDs.
        Return zeigakuShiwakeBunriOutputData

    End Function


End Class
