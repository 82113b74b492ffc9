Option Explicit On 
Option Strict On

Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Sw.Data
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Framework.Library

Imports System

''' <summary>
'''資産出納帳（単一科目）ロジッククラス
''' </summary>
''' <remarks>資産出納帳（単一科目）ロジック処理を実行するクラスです</remarks>
Public Class ZaiSwSuitochoLogic
Inherits BusinessLogicBase
    ''' <summary>
    ''' Ledger-side code for a debit-side cash book. Both conversions compare kariKashiKbn against
    ''' it: in such a book an entry with the target account on the debit side lands in the deposit
    ''' column, and one with the target on the credit side lands in the withdrawal column.
    ''' </summary>
    Private Const KariKashiKbnKarikata As String = "0"
    ''' <summary>
    ''' Ledger-side code for a credit-side cash book, the mirror of "0": the target on the credit
    ''' side means a deposit, and the target on the debit side means a withdrawal. With any
    ''' kariKashiKbn other than "0" or "1", ConvertTannitsuToSuitocho sets neither amount column and
    ''' ConvertSuitochoToTannitsu copies neither side.
    ''' </summary>
    Private Const KarikashiKbnKashikata As String = "1"

    ''' <summary>
    ''' Sub-account sentinel. When choboHojoKamoku equals -1, the filter gets no sub-account clause
    ''' and side detection accepts any sub-account. ConvertSuitochoToTannitsu then writes
    ''' sub-account ID 0 instead of -1.
    ''' </summary>
    Private Const ChoboHojoNoUse As Integer = -1
    ''' <summary>
    ''' Despite the name, this -1 is only ever compared with choboBumon. It drops the department
    ''' clause from the filter and from amount matching, and ConvertSuitochoToTannitsu then writes a
    ''' null department ID.
    ''' </summary>
    Private Const ChoboProjectNoUse As Integer = -1

    ''' <summary>
    ''' Management number given to temp journal, sticky-note and history rows whose source row has
    ''' no DenpyoKanriNumber yet, that is, a voucher with no stored temp record. History rows also
    ''' get it as their history number.
    ''' </summary>
    Private Const INVALID_KANRI_NUMBER As Integer = -1

    ''' <summary>
    ''' Confirmation state stamped on every temporary journal row built in AddShiwakeDenpyoTemp,
    ''' whatever the stored record held before.
    ''' </summary>
    Private Const KAKUTEI_KBN_SAKUSEITYU As String = "0"
    ''' <summary>
    ''' Update kind marking a new voucher. The three temp-row builders leave SerialNumber null for
    ''' it, and any other KoshinKbn makes them copy the row's serial number.
    ''' </summary>
    Private Const KOSHIN_KBN_ADD As String = "0"
    Private Const KOSHIN_KBN_EDIT As String = "1"

    ''' <summary>
    ''' 単一科目データから出納帳データへ変換する処理
    ''' </summary>
    ''' <param name="usercontext">ユーザーコンテキスト</param>
    ''' <param name="choboKamoku">対象科目の4001From_Toに入っているID </param>
    ''' <param name="kariKashiKbn">貸借区分:1→貸方出納帳 0→借方出納帳</param>
    ''' <param name="choboHojoKamoku"> 対象科目の4009に入っているID -1or全項目or入力なし( ChoboHojoNoUse ) ：補助科目なしでデータ取得 以上の３パターンは全てnothing(VB側)になっているので、ChoboHojoNoUseは使われなくなった。とはいえ、CBL側には残しておいた</param>
    ''' <param name="choboBumon"> 対象科目の4010に入っているID  -1or全項目or入力なし：部門なしでデータ取得</param>
    ''' <param name="delDenpyoDispKbn">　削除伝票表示区分   未決,廃棄,削除,を表示するか</param>
    ''' <param name="suitouchoIchiranDispKbn">出納帳一覧表示区分　未入力分を表示するか</param>
    ''' <param name="shiwakeSortNumber"> 並び順は仕訳の「出納帳一覧表示順」</param>
    ''' <param name="tannitsuDs">単一科目データセット　単一科目情報取得で取得したもの</param>
    ''' <remarks>出納帳へ変換処理を行うメソッドです</remarks>
    Public Function ConvertTannitsuToSuitocho(ByVal usercontext As UserContextData _
        , ByVal choboKamoku As Integer _
        , ByVal kariKashiKbn As String _
        , ByVal choboHojoKamoku As Integer _
        , ByVal choboBumon As Integer _
        , ByVal delDenpyoDispKbn As Boolean _
        , ByVal suitouchoIchiranDispKbn As String _
        , ByVal shiwakeSortNumber As String _
        , ByVal tannitsuDs As CZaiTannitsuInfoData _
        ) As CZaiChoboInfoData

        ' where holds the account, sub-account and department part of a DataTable.Select filter
        ' expression. The three add* strings below append optional conditions and the sort key.
        Dim where As String
        ' addWhereInputStyle and addWhereDeleteKbn stay Nothing when their condition does not
        ' apply. String.Format renders Nothing as an empty string, so the combined filter then
        ' simply lacks that clause.
        Dim addWhereInputStyle As String
        Dim addWhereDeleteKbn As String
        Dim addWhereSort As String

        '該当科目のレコードを抽出
        If choboHojoKamoku.Equals(ChoboHojoNoUse) Then
            '補助科目なし（補助科目からCALLされた場合）
            If choboBumon.Equals(ChoboProjectNoUse) Then
                '部門なし
                where = String.Format("(KariKamokuNaibuID = {0} OR KashiKamokuNaibuID = {0})" _
                , choboKamoku)
            Else
                ' The department must sit on the same side as the account. With account 100 and
                ' department 5 the filter becomes ((KariKamokuNaibuID = 100 AND
                ' KariBumonNaibuID=5) OR (KashiKamokuNaibuID = 100 AND KashiBumonNaibuID=5)), so a
                ' row with account 100 on the debit side and department 5 only on the credit side
                ' is excluded.
                where = String.Format("((KariKamokuNaibuID = {0} AND KariBumonNaibuID={1}) OR (KashiKamokuNaibuID = {0} AND KashiBumonNaibuID={1}))" _
                , choboKamoku _
                , choboBumon)

            End If
        Else
            '補助科目あり
            If choboBumon.Equals(ChoboProjectNoUse) Then
                '部門なし
                where = String.Format("((KariKamokuNaibuID = {0} AND KariHojoNaibuID = {1}) OR (KashiKamokuNaibuID = {0} AND KashiHojoNaibuID = {1}))" _
                , choboKamoku _
                , choboHojoKamoku)
            Else
                ' All three of account, sub-account and department must match together on one
                ' side. A row that matches the account on the debit side and the sub-account only
                ' on the credit side does not pass.
                where = String.Format("((KariKamokuNaibuID = {0} AND KariHojoNaibuID = {1} AND KariBumonNaibuID= {2}) OR (KashiKamokuNaibuID = {0} AND KashiHojoNaibuID = {1} AND KashiBumonNaibuID= {2}))" _
                , choboKamoku _
                , choboHojoKamoku _
                , choboBumon)
            End If

        End If

        ' Only the exact string "1" restricts the rows to InputStyleKbn '1'. Any other value,
        ' including Nothing, keeps every input style.
        If "1".Equals(suitouchoIchiranDispKbn) Then
            addWhereInputStyle = " AND InputStyleKbn = '1'" ' 入力式区分が『仕訳』のもの
        End If

        ' When deleted vouchers are not to be shown, rows with DeleteKbn true are dropped. When
        ' the flag is true, no delete clause is added and deleted rows appear alongside the rest.
        If delDenpyoDispKbn.Equals(False) Then
            '未表示
            addWhereDeleteKbn = " AND DeleteKbn = FALSE"
        End If

        ' Chooses the Select sort string. InputSortNumber is the last tie-breaker in all three
        ' orders, so rows with the same date or voucher number keep their input order.
        If "0".Equals(shiwakeSortNumber) Then
            '並び順は仕訳の「仕訳入力にて設定された科目の出現順」

            addWhereSort = "InputSortNumber"
        ElseIf "1".Equals(shiwakeSortNumber) Then
            '並び順は仕訳の「伝票日順」
            addWhereSort = "DenpyoDate, DenpyoNumber, InputSortNumber"
        ElseIf "2".Equals(shiwakeSortNumber) Then
            '並び順は仕訳の「伝票番号順」
            addWhereSort = "DenpyoNumber, InputSortNumber"
        End If

        Dim choboRow As CZaiChoboInfoData.C_ZaiChoboInfoRow
        Dim tannitsuInfoRows() As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow
        ' Date order must put settlement entries (KessanKbn '2') after all others, which one sort
        ' string cannot express. So two Select calls run with the same filter and sort, and their
        ' results are concatenated. For example, a '2' row dated the 1st still follows an ordinary
        ' row dated the 31st.
        If "1".Equals(shiwakeSortNumber) Then

            ' 伝票日順の場合は決算処理のレコードは末尾にする
            Dim tannitsuInfoList As New ArrayList
            Dim tannitsuInfoRowsKaisan() As System.Data.DataRow
            Dim tannitsuInfoRowsOthers() As System.Data.DataRow

            ' First batch: the shared filter plus KessanKbn<>'2', sorted by date, voucher number
            ' and input order.
            Dim kessanWhere = String.Format("{0} {1} {2} AND KessanKbn<>'2'", where, addWhereInputStyle, addWhereDeleteKbn)
            tannitsuInfoRowsOthers = tannitsuDs.C_ZaiTannitsuInfo.Select(kessanWhere, addWhereSort)
            tannitsuInfoList.AddRange(tannitsuInfoRowsOthers)
            ' Second batch: only KessanKbn='2' rows, sorted the same way and appended after the
            ' first batch.
            kessanWhere = String.Format("{0} {1} {2} AND KessanKbn='2'", where, addWhereInputStyle, addWhereDeleteKbn)
            tannitsuInfoRowsKaisan = tannitsuDs.C_ZaiTannitsuInfo.Select(kessanWhere, addWhereSort)
            tannitsuInfoList.AddRange(tannitsuInfoRowsKaisan)

            ' ToArray with the row type builds a typed array. The cast holds because both Select
            ' calls read the typed C_ZaiTannitsuInfo table, so every element is a
            ' C_ZaiTannitsuInfoRow.
            tannitsuInfoRows = CType(tannitsuInfoList.ToArray(GetType(CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow)), CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow())
        Else
            ' For input order and voucher-number order, one Select returns the rows already in the
            ' requested order.
            tannitsuInfoRows = CType(tannitsuDs.C_ZaiTannitsuInfo.Select(String.Format("{0} {1} {2}", where, addWhereInputStyle, addWhereDeleteKbn), addWhereSort), CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow())
        End If

        ' Result data set. Rows are appended in the order of tannitsuInfoRows, so the cash book
        ' keeps the order chosen above.
        Dim choboInfoData As New CZaiChoboInfoData()

        ' Each filtered row produces exactly one cash-book row; none are merged or skipped.
        For Each tannitsuRow As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow In tannitsuInfoRows
            ' The new row stays detached from the table until AddC_ZaiChoboInfoRow, after both
            ' sides and the amount are filled in.
            choboRow = choboInfoData.C_ZaiChoboInfo.NewC_ZaiChoboInfoRow()
            ''---------------------------------
            '共通項目のデータコピー
            ''---------------------------------

            choboRow.NChoboUIKanriID = tannitsuRow.NTanitsuUIKanriID                   '伝票UI管理ID
            ' Voucher-level fields (IDs, flags, dates, summary, confirmation mark, sticky note,
            ' update info, tax values) are copied unchanged, whichever side holds the target
            ' account.
            choboRow.NJimushoID = tannitsuRow.NJimushoID                              '事務所ID:
            choboRow.NNaibuID = tannitsuRow.NNaibuID                                  '内部ID
            choboRow.NSerialNumber = tannitsuRow.NSerialNumber                        '通番
            choboRow.NDeleteKbn = tannitsuRow.NDeleteKbn                              '削除区分
            choboRow.NDeleteKbnName = tannitsuRow.NDeleteKbnName                      '削除区分
            choboRow.NKessanKbn = tannitsuRow.NKessanKbn                              '決算区分
            choboRow.NKessanKbnName = tannitsuRow.NKessanKbnName                      '決算区分
            choboRow.NNaibuTorihikiKbn = tannitsuRow.NNaibuTorihikiKbn                '内部取引区分
            choboRow.NInputSortNumber = tannitsuRow.NInputSortNumber                  '入力順序番号
            choboRow.NDenpyoNumber = tannitsuRow.NDenpyoNumber                        '伝票番号
            choboRow.NTsukisu = tannitsuRow.NTsukisu                                  '月数
            choboRow.NDenpyoYear = tannitsuRow.NDenpyoYear                            '伝票年月日(年)
            choboRow.NDenpyoMonth = tannitsuRow.NDenpyoMonth                          '伝票年月日(月)
            choboRow.NDenpyoDay = tannitsuRow.NDenpyoDay                              '伝票年月日(日)
            choboRow.NDenpyoDate = tannitsuRow.NDenpyoDate                            '取引日付
            choboRow.NTekiyo = tannitsuRow.NTekiyo                                    '摘要
            choboRow.NKakuninMarkNaibuID = tannitsuRow.NKakuninMarkNaibuID            '確認マーク
            choboRow.NKakuninMarkName = tannitsuRow.NKakuninMarkName                  '確認マーク
            choboRow.NActionKbn = tannitsuRow.NActionKbn                              'アクション区分
            choboRow.NFusenDeleteKbn = tannitsuRow.NFusenDeleteKbn                    '付箋削除区分
            choboRow.NFusenTitle = tannitsuRow.NFusenTitle                            '付箋タイトル
            choboRow.NFusenText = tannitsuRow.NFusenText                              '付箋本文
            choboRow.NFusenColorKbn = tannitsuRow.NFusenColorKbn                      '付箋色区分
            choboRow.NInputStyleKbn = tannitsuRow.NInputStyleKbn                      '入力様式区分
            choboRow.NModeKbn = tannitsuRow.NModeKbn                                  '修正モード区分
            choboRow.NSakuseiKbn = tannitsuRow.NSakuseiKbn                            '作成区分
            choboRow.NKoshinKbn = tannitsuRow.NKoshinKbn                              '更新区分
            choboRow.NRowVersion = tannitsuRow.NRowVersion                            'ROWVERSION
            choboRow.NLastUpdateUserID = tannitsuRow.NLastUpdateUserID                '最終更新ユーザーID
            choboRow.NLastUpdateTime = tannitsuRow.NLastUpdateTime                    '最終更新日時
            choboRow.NShohizeiTorihikiKbn = tannitsuRow.NShohizeiTorihikiKbn          '消費税取引区分
            choboRow.NShohizeiKingaku = tannitsuRow.NShohizeiKingaku                  '消費税金額
            choboRow.NTokureiName = tannitsuRow.NTokureiName                          '特例コード（特例式）
            ' The tax overwrite and tax omit flags are copied as they are;
            ' ConvertSuitochoToTannitsu copies them back the same way.
            choboRow.NIsZeigakuOverWrite = tannitsuRow.NIsZeigakuOverWrite
            choboRow.NIsZeigakuDenpyoOmit = tannitsuRow.NIsZeigakuDenpyoOmit

            ' Side detection tests the credit side first. Only when account, sub-account and
            ' department all match there does the credit side become the chobo side; every other
            ' row falls through to the debit-as-chobo block below.
            If choboKamoku.Equals(tannitsuRow.KashiKamokuNaibuID) Then
                ' -1 acts as a wildcard here, in the same way it removed the sub-account clause
                ' from the filter.
                If choboHojoKamoku.Equals(ChoboHojoNoUse) OrElse choboHojoKamoku.Equals(tannitsuRow.KashiHojoNaibuID) Then
                    If choboBumon.Equals(ChoboProjectNoUse) OrElse choboBumon.Equals(tannitsuRow.KashiBumonNaibuID) Then
                        ' The target is on the credit side, so the debit-side fields become the
                        ' counterpart (aite) columns.
                        choboRow.NAiteKamokuNaibuID = tannitsuRow.NKariKamokuNaibuID                      '相手科目：科目ID
                        choboRow.NAiteHojoNaibuID = tannitsuRow.NKariHojoNaibuID                          '相手科目：補助科目ID
                        choboRow.NAiteBumonNaibuID = tannitsuRow.NKariBumonNaibuID                        '相手科目：部門ID
                        choboRow.NAiteKamokuCode = tannitsuRow.NKariKamokuCode                            '相手科目：科目コード
                        choboRow.NAiteHojoCode = tannitsuRow.NKariHojoCode                                '相手科目：補助科目コード
                        choboRow.NAiteBumonCode = tannitsuRow.NKariBumonCode                              '相手科目：部門コード
                        choboRow.NAiteInputKbn = tannitsuRow.NKariInputKbn                                '相手科目：入力区分
                        choboRow.NAiteZeiritsuKbn = tannitsuRow.NKariZeiritsuKbn                          '相手科目：税率区分
                        choboRow.NAiteKazeiKbn = tannitsuRow.NKariKazeiKbn                                '相手科目：課税区分
                        choboRow.NAiteSeikyuKbn = tannitsuRow.NKariSeikyuKbn                              '相手科目：請求書区分
                        choboRow.NAiteKamokuName = tannitsuRow.NKariKamokuName                            '相手科目名称
                        choboRow.NAiteHojoName = tannitsuRow.NKariHojoName                                '相手科目：補助科目名称
                        choboRow.NAiteInputKbnName = tannitsuRow.NKariInputKbnName                        '相手科目：入力区分名称
                        choboRow.NAiteZeiritsuKbnName = tannitsuRow.NKariZeiritsuKbnName                  '相手科目：税率区分名称
                        choboRow.NAiteKazeiKbnName = tannitsuRow.NKariKazeiKbnName                        '相手科目：課税区分名称
                        choboRow.NAiteSeikyuKbnCode = tannitsuRow.NKariSeikyuKbnCode                      '相手科目：請求書区分コード
                        choboRow.NAiteSeikyuKbnName = tannitsuRow.NKariSeikyuKbnName                      '相手科目：請求書名称
                        ' The credit-side fields become the chobo columns. For example, debit
                        ' account 500 and credit account 100 with choboKamoku 100 give chobo 100
                        ' and counterpart 500.
                        choboRow.NChoboKamokuNaibuID = tannitsuRow.NKashiKamokuNaibuID                    '帳簿科目：科目ID
                        choboRow.NChoboHojoNaibuID = tannitsuRow.NKashiHojoNaibuID                        '帳簿科目：補助科目ID
                        choboRow.NChoboBumonNaibuID = tannitsuRow.NKashiBumonNaibuID                      '帳簿科目：部門ID
                        choboRow.NChoboKamokuCode = tannitsuRow.NKashiKamokuCode                          '帳簿科目：科目コード
                        choboRow.NChoboHojoCode = tannitsuRow.NKashiHojoCode                              '帳簿科目：補助科目コード
                        choboRow.NChoboBumonCode = tannitsuRow.NKashiBumonCode                            '帳簿科目：部門コード
                        choboRow.NChoboInputKbn = tannitsuRow.NKashiInputKbn                              '帳簿科目：入力区分
                        choboRow.NChoboZeiritsuKbn = tannitsuRow.NKashiZeiritsuKbn                        '帳簿科目：税率区分
                        choboRow.NChoboKazeiKbn = tannitsuRow.NKashiKazeiKbn                              '帳簿科目：課税区分
                        choboRow.NChoboSeikyuKbn = tannitsuRow.NKashiSeikyuKbn                            '帳簿科目：請求書区分
                        choboRow.NChoboKamokuName = tannitsuRow.NKashiKamokuName                          '帳簿科目名称
                        choboRow.NChoboHojoName = tannitsuRow.NKashiHojoName                              '帳簿科目：補助科目名称
                        choboRow.NChoboInputKbnName = tannitsuRow.NKashiInputKbnName                      '帳簿科目：入力区分名称
                        choboRow.NChoboZeiritsuKbnName = tannitsuRow.NKashiZeiritsuKbnName                '帳簿科目：税率区分名称
                        choboRow.NChoboKazeiKbnName = tannitsuRow.NKashiKazeiKbnName                      '帳簿科目：課税区分名称
                        choboRow.NChoboSeikyuKbnCode = tannitsuRow.NKashiSeikyuKbnCode                    '帳簿科目：請求書区分コード
                        choboRow.NChoboSeikyuKbnName = tannitsuRow.NKashiSeikyuKbnName                    '帳簿科目：請求書名称
                        ' Jumps past the default block so that it does not overwrite the mapping
                        ' just made.
                        GoTo NextItem
                    End If
                End If
            End If
            ' Default mapping: debit side as chobo, credit side as counterpart. It is reached when
            ' the target is on the debit side, and also when the account is on the credit side but
            ' its sub-account or department failed there. The filter admits such a row only if the
            ' combination matches on the debit side.
            choboRow.NChoboKamokuNaibuID = tannitsuRow.NKariKamokuNaibuID                    '帳簿科目：科目ID
            choboRow.NChoboHojoNaibuID = tannitsuRow.NKariHojoNaibuID                        '帳簿科目：補助科目ID
            choboRow.NChoboBumonNaibuID = tannitsuRow.NKariBumonNaibuID                      '帳簿科目：部門ID
            choboRow.NChoboKamokuCode = tannitsuRow.NKariKamokuCode                          '帳簿科目：科目コード
            choboRow.NChoboHojoCode = tannitsuRow.NKariHojoCode                              '帳簿科目：補助科目コード
            choboRow.NChoboBumonCode = tannitsuRow.NKariBumonCode                            '帳簿科目：部門コード
            choboRow.NChoboInputKbn = tannitsuRow.NKariInputKbn                              '帳簿科目：入力区分
            choboRow.NChoboZeiritsuKbn = tannitsuRow.NKariZeiritsuKbn                        '帳簿科目：税率区分
            choboRow.NChoboKazeiKbn = tannitsuRow.NKariKazeiKbn                              '帳簿科目：課税区分
            choboRow.NChoboSeikyuKbn = tannitsuRow.NKariSeikyuKbn                            '帳簿科目：請求書区分
            choboRow.NChoboKamokuName = tannitsuRow.NKariKamokuName                          '帳簿科目名称
            choboRow.NChoboHojoName = tannitsuRow.NKariHojoName                              '帳簿科目：補助科目名称
            choboRow.NChoboInputKbnName = tannitsuRow.NKariInputKbnName                      '帳簿科目：入力区分名称
            choboRow.NChoboZeiritsuKbnName = tannitsuRow.NKariZeiritsuKbnName                '帳簿科目：税率区分名称
            choboRow.NChoboKazeiKbnName = tannitsuRow.NKariKazeiKbnName                      '帳簿科目：課税区分名称
            choboRow.NChoboSeikyuKbnCode = tannitsuRow.NKariSeikyuKbnCode                    '帳簿科目：請求書区分コード
            choboRow.NChoboSeikyuKbnName = tannitsuRow.NKariSeikyuKbnName                    '帳簿科目：請求書名称
            ' The credit side fills the counterpart columns in this default mapping.
            choboRow.NAiteKamokuNaibuID = tannitsuRow.NKashiKamokuNaibuID                    '相手科目：科目ID
            choboRow.NAiteHojoNaibuID = tannitsuRow.NKashiHojoNaibuID                        '相手科目：補助科目ID
            choboRow.NAiteBumonNaibuID = tannitsuRow.NKashiBumonNaibuID                      '相手科目：部門ID
            choboRow.NAiteKamokuCode = tannitsuRow.NKashiKamokuCode                          '相手科目：科目コード
            choboRow.NAiteHojoCode = tannitsuRow.NKashiHojoCode                              '相手科目：補助科目コード
            choboRow.NAiteBumonCode = tannitsuRow.NKashiBumonCode                            '相手科目：部門コード
            choboRow.NAiteInputKbn = tannitsuRow.NKashiInputKbn                              '相手科目：入力区分
            choboRow.NAiteZeiritsuKbn = tannitsuRow.NKashiZeiritsuKbn                        '相手科目：税率区分
            choboRow.NAiteKazeiKbn = tannitsuRow.NKashiKazeiKbn                              '相手科目：課税区分
            choboRow.NAiteSeikyuKbn = tannitsuRow.NKashiSeikyuKbn                            '相手科目：請求書区分
            choboRow.NAiteKamokuName = tannitsuRow.NKashiKamokuName                          '相手科目名称
            choboRow.NAiteHojoName = tannitsuRow.NKashiHojoName                              '相手科目：補助科目名称
            choboRow.NAiteInputKbnName = tannitsuRow.NKashiInputKbnName                      '相手科目：入力区分名称
            choboRow.NAiteZeiritsuKbnName = tannitsuRow.NKashiZeiritsuKbnName                '相手科目：税率区分名称
            choboRow.NAiteKazeiKbnName = tannitsuRow.NKashiKazeiKbnName                      '相手科目：課税区分名称
            choboRow.NAiteSeikyuKbnName = tannitsuRow.NKashiSeikyuKbnName                    '相手科目：請求書名称
            choboRow.NAiteSeikyuKbnCode = tannitsuRow.NKashiSeikyuKbnCode                    '相手科目：請求書区分コード

            '対象科目が帳簿科目の場合
NextItem:
            ' Amount placement repeats the filter's combination of conditions for the chosen
            ' ledger side. Each ledger side tests its own side first, so a row with the target
            ' account on both sides counts as a deposit in either book.
            If choboHojoKamoku.Equals(ChoboHojoNoUse) Then
                ' 補助科目なし
                If choboBumon.Equals(ChoboProjectNoUse) Then
                    ' 部門なし
                    If kariKashiKbn.Equals(KariKashiKbnKarikata) Then
                        '借方出納帳の場合
                        If choboKamoku.Equals(NullReplace.NInt(tannitsuRow.KariKamokuNaibuID)) Then
                            'その科目が借方
                            choboRow.NNyukinKingaku = tannitsuRow.NKingaku                                   '入金金額
                            ' Exactly one amount column carries the amount and the other is set
                            ' null. ConvertSuitochoToTannitsu tells the sides apart by which
                            ' column is non-null.
                            choboRow.SetShukkinKingakuNull()
                        ElseIf choboKamoku.Equals(NullReplace.NInt(tannitsuRow.KashiKamokuNaibuID)) Then
                            'その科目が貸方
                            choboRow.NShukkinKingaku = tannitsuRow.NKingaku                                 '出金金額
                            ' Target on the credit side of a debit-side book. For example, amount
                            ' 3000 with the account only on the credit side gives withdrawal 3000
                            ' and a null deposit.
                            choboRow.SetNyukinKingakuNull()
                        End If
                    ElseIf kariKashiKbn.Equals(KarikashiKbnKashikata) Then
                        '貸方出納帳の場合
                        If choboKamoku.Equals(NullReplace.NInt(tannitsuRow.KashiKamokuNaibuID)) Then
                            'その科目が貸方
                            choboRow.NNyukinKingaku = tannitsuRow.NKingaku                                   '入金金額
                            ' The credit-side book mirrors the debit-side one: the target on the
                            ' credit side counts as a deposit.
                            choboRow.SetShukkinKingakuNull()
                        ElseIf choboKamoku.Equals(NullReplace.NInt(tannitsuRow.KariKamokuNaibuID)) Then
                            'その科目が借方
                            choboRow.NShukkinKingaku = tannitsuRow.NKingaku                                  '出金金額
                            ' Target on the debit side of a credit-side book, so the amount
                            ' becomes a withdrawal.
                            choboRow.SetNyukinKingakuNull()
                        End If
                    End If
                Else
                    ' 部門あり
                    If kariKashiKbn.Equals(KariKashiKbnKarikata) Then
                        '借方出納帳の場合
                        If choboKamoku.Equals(NullReplace.NInt(tannitsuRow.KariKamokuNaibuID)) AndAlso choboBumon.Equals(NullReplace.NInt((tannitsuRow.KariBumonNaibuID))) Then
                            '借方科目、部門が一致した場合
                            choboRow.NNyukinKingaku = tannitsuRow.NKingaku                                   '入金金額
                            ' With a department given, the department must match on the same side
                            ' as the account before the amount counts as a deposit.
                            choboRow.SetShukkinKingakuNull()
                        ElseIf choboKamoku.Equals(NullReplace.NInt(tannitsuRow.KashiKamokuNaibuID)) AndAlso choboBumon.Equals(NullReplace.NInt(tannitsuRow.KashiBumonNaibuID)) Then
                            '貸方科目、部門が一致した場合
                            choboRow.NShukkinKingaku = tannitsuRow.NKingaku                                  '出金金額
                            ' Account and department matched on the credit side, which in a
                            ' debit-side book means a withdrawal.
                            choboRow.SetNyukinKingakuNull()
                        End If
                    ElseIf kariKashiKbn.Equals(KarikashiKbnKashikata) Then
                        '貸方出納帳の場合
                        If choboKamoku.Equals(NullReplace.NInt(tannitsuRow.KashiKamokuNaibuID)) AndAlso choboBumon.Equals(NullReplace.NInt((tannitsuRow.KashiBumonNaibuID))) Then
                            '貸方科目、部門が一致した場合
                            choboRow.NNyukinKingaku = tannitsuRow.NKingaku                                   '入金金額
                            choboRow.SetShukkinKingakuNull()
                        ElseIf choboKamoku.Equals(NullReplace.NInt(tannitsuRow.KariKamokuNaibuID)) AndAlso choboBumon.Equals(NullReplace.NInt((tannitsuRow.KariBumonNaibuID))) Then
                            '借方科目、部門が一致した場合
                            choboRow.NShukkinKingaku = tannitsuRow.NKingaku                                  '出金金額
                            choboRow.SetNyukinKingakuNull()
                        End If
                    End If
                End If
            Else
                ' 補助科目あり
                If choboBumon.Equals(ChoboProjectNoUse) Then
                    ' 部門なし
                    If kariKashiKbn.Equals(KariKashiKbnKarikata) Then
                        '借方出納帳の場合
                        If choboKamoku.Equals(NullReplace.NInt(tannitsuRow.KariKamokuNaibuID)) AndAlso choboHojoKamoku.Equals(NullReplace.NInt((tannitsuRow.KariHojoNaibuID))) Then
                            '借方科目、補助科目が一致した場合
                            choboRow.NNyukinKingaku = tannitsuRow.NKingaku                                   '入金金額
                            ' With a sub-account given, account and sub-account must match on the
                            ' same side, as in the filter.
                            choboRow.SetShukkinKingakuNull()
                        ElseIf choboKamoku.Equals(NullReplace.NInt(tannitsuRow.KashiKamokuNaibuID)) AndAlso choboHojoKamoku.Equals(NullReplace.NInt(tannitsuRow.KashiHojoNaibuID)) Then
                            '貸方科目、補助科目が一致した場合
                            choboRow.NShukkinKingaku = tannitsuRow.NKingaku                                  '出金金額
                            ' Credit-side match in a debit-side book, so the amount becomes a
                            ' withdrawal.
                            choboRow.SetNyukinKingakuNull()
                        End If
                    ElseIf kariKashiKbn.Equals(KarikashiKbnKashikata) Then
                        '貸方出納帳の場合
                        If choboKamoku.Equals(NullReplace.NInt(tannitsuRow.KashiKamokuNaibuID)) AndAlso choboHojoKamoku.Equals(NullReplace.NInt(tannitsuRow.KashiHojoNaibuID)) Then
                            '貸方科目、補助科目が一致した場合
                            choboRow.NNyukinKingaku = tannitsuRow.NKingaku                                   '入金金額
                            choboRow.SetShukkinKingakuNull()
                        ElseIf choboKamoku.Equals(NullReplace.NInt(tannitsuRow.KariKamokuNaibuID)) AndAlso choboHojoKamoku.Equals(NullReplace.NInt((tannitsuRow.KariHojoNaibuID))) Then
                            '借方科目、補助科目が一致した場合
                            choboRow.NShukkinKingaku = tannitsuRow.NKingaku                                  '出金金額
                            choboRow.SetNyukinKingakuNull()
                        End If
                    End If
                Else
                    ' 部門あり
                    If kariKashiKbn.Equals(KariKashiKbnKarikata) Then
                        '借方出納帳の場合
                        If choboKamoku.Equals(NullReplace.NInt(tannitsuRow.KariKamokuNaibuID)) AndAlso choboHojoKamoku.Equals(NullReplace.NInt((tannitsuRow.KariHojoNaibuID))) _
                        AndAlso choboBumon.Equals(NullReplace.NInt((tannitsuRow.KariBumonNaibuID))) Then
                            '借方科目、補助科目、部門が一致した場合
                            choboRow.NNyukinKingaku = tannitsuRow.NKingaku                                   '入金金額
                            ' All three of account, sub-account and department must match on the
                            ' debit side for a deposit in the debit-side book.
                            choboRow.SetShukkinKingakuNull()
                        ElseIf choboKamoku.Equals(NullReplace.NInt(tannitsuRow.KashiKamokuNaibuID)) AndAlso choboHojoKamoku.Equals(NullReplace.NInt(tannitsuRow.KashiHojoNaibuID)) _
                        AndAlso choboBumon.Equals(NullReplace.NInt((tannitsuRow.KashiBumonNaibuID))) Then
                            '貸方科目、補助科目、部門が一致した場合
                            choboRow.NShukkinKingaku = tannitsuRow.NKingaku                                  '出金金額
                            choboRow.SetNyukinKingakuNull()
                        End If
                    ElseIf kariKashiKbn.Equals(KarikashiKbnKashikata) Then
                        '貸方出納帳の場合
                        If choboKamoku.Equals(NullReplace.NInt(tannitsuRow.KashiKamokuNaibuID)) AndAlso choboHojoKamoku.Equals(NullReplace.NInt(tannitsuRow.KashiHojoNaibuID)) _
                        AndAlso choboBumon.Equals(NullReplace.NInt((tannitsuRow.KashiBumonNaibuID))) Then
                            '貸方科目の場合、相手科目は借方科目、補助科目
                            choboRow.NNyukinKingaku = tannitsuRow.NKingaku
                            ' In a credit-side book, a full match on the credit side is a deposit.
                            choboRow.SetShukkinKingakuNull()
                        ElseIf choboKamoku.Equals(NullReplace.NInt(tannitsuRow.KariKamokuNaibuID)) AndAlso choboHojoKamoku.Equals(NullReplace.NInt((tannitsuRow.KariHojoNaibuID))) _
                        AndAlso choboBumon.Equals(NullReplace.NInt((tannitsuRow.KariBumonNaibuID))) Then
                            '借方科目の場合、相手科目は貸方科目、補助科目
                            choboRow.NShukkinKingaku = tannitsuRow.NKingaku
                            ' When neither side matches for the chosen ledger side, or
                            ' kariKashiKbn is neither code, no amount setter runs for this row.
                            choboRow.SetNyukinKingakuNull()
                        End If
                    End If
                End If
            End If

            ' Adding the row puts it in the Added state of the new data set.
            choboInfoData.C_ZaiChoboInfo.AddC_ZaiChoboInfoRow(choboRow)
        Next
        ' The returned table is empty when no source row passes the filter.
        Return choboInfoData
    End Function

    ''' <summary> 出納帳データから単一科目データへ変換する関数 </summary>
    ''' <param name="usercontext">ユーザーコンテキスト</param>
    ''' <param name="choboKamoku">対象科目の4001From_Toに入っているID </param>
    ''' <param name="kariKashiKbn">貸借区分:1→貸方出納帳 0→借方出納帳</param>
    ''' <param name="choboHojoKamoku"> 対象科目の4009に入っているID </param>
    ''' <param name="choboBumon"> 対象科目の4010に入っているID </param>
    ''' <param name="suitochoRow">出納帳情報データセット</param>
    ''' <remarks></remarks>
    Public Function ConvertSuitochoToTannitsu(ByVal usercontext As UserContextData _
        , ByVal choboKamoku As Integer _
        , ByVal kariKashiKbn As String _
        , ByVal choboHojoKamoku As Integer _
        , ByVal choboBumon As Integer _
        , ByVal suitochoRow As CZaiChoboInfoData _
        ) As CZaiTannitsuInfoData

        ' Fresh data set that receives a single row built from the cash-book row.
        Dim tannitsuData As New CZaiTannitsuInfoData()
        ' NewRow creates a detached typed row. It is added only at the end, which leaves it in the
        ' Added state; EntryTempTannitsuInfoAddData selects rows in that same state.
        Dim tannitsuRow As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow = CType(tannitsuData.C_ZaiTannitsuInfo.NewRow(), CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow)

        '帳簿科目と相手科目の設定を入れ替え
        Dim choboRow As CZaiChoboInfoData.C_ZaiChoboInfoRow = suitochoRow.C_ZaiChoboInfo(0)

        ' choboRow is row 0 of the passed cash-book table. Any further rows are ignored, and an
        ' empty table fails at that index. The voucher-level fields then copy straight back.
        tannitsuRow.NTanitsuUIKanriID = choboRow.NChoboUIKanriID                                   '伝票UI管理ID
        tannitsuRow.NJimushoID = choboRow.NJimushoID                              '事務所ID:
        tannitsuRow.NNaibuID = choboRow.NNaibuID                                  '内部ID
        tannitsuRow.NSerialNumber = choboRow.NSerialNumber                        '通番
        tannitsuRow.NDeleteKbn = choboRow.NDeleteKbn                              '削除区分
        tannitsuRow.NDeleteKbnName = choboRow.NDeleteKbnName                      '削除区分
        tannitsuRow.NKessanKbn = choboRow.NKessanKbn                              '決算区分
        tannitsuRow.NKessanKbnName = choboRow.NKessanKbnName                      '決算区分
        tannitsuRow.NNaibuTorihikiKbn = choboRow.NNaibuTorihikiKbn                '内部取引区分
        tannitsuRow.NInputSortNumber = choboRow.NInputSortNumber                  '入力順序番号
        tannitsuRow.NDenpyoNumber = choboRow.NDenpyoNumber                        '伝票番号
        tannitsuRow.NTsukisu = choboRow.NTsukisu                                  '月数
        tannitsuRow.NDenpyoYear = choboRow.NDenpyoYear                            '伝票年月日(年)
        tannitsuRow.NDenpyoMonth = choboRow.NDenpyoMonth                          '伝票年月日(月)
        tannitsuRow.NDenpyoDay = choboRow.NDenpyoDay                              '伝票年月日(日)
        tannitsuRow.NDenpyoDate = choboRow.NDenpyoDate                            '取引日付
        tannitsuRow.NTekiyo = choboRow.NTekiyo                                    '摘要
        tannitsuRow.NKakuninMarkNaibuID = choboRow.NKakuninMarkNaibuID            '確認マーク
        tannitsuRow.NKakuninMarkName = choboRow.NKakuninMarkName                  '確認マーク
        tannitsuRow.NActionKbn = choboRow.NActionKbn                              'アクション区分
        tannitsuRow.NFusenDeleteKbn = choboRow.NFusenDeleteKbn                    '付箋削除区分
        tannitsuRow.NFusenTitle = choboRow.NFusenTitle                            '付箋タイトル
        tannitsuRow.NFusenText = choboRow.NFusenText                              '付箋本文
        tannitsuRow.NFusenColorKbn = choboRow.NFusenColorKbn                      '付箋色区分
        tannitsuRow.NInputStyleKbn = choboRow.NInputStyleKbn                      '入力様式区分
        tannitsuRow.NModeKbn = choboRow.NModeKbn                                  '修正モード区分
        tannitsuRow.NSakuseiKbn = choboRow.NSakuseiKbn                            '作成区分
        tannitsuRow.NKoshinKbn = choboRow.NKoshinKbn                              '更新区分
        tannitsuRow.NRowVersion = choboRow.NRowVersion                            'ROWVERSION
        tannitsuRow.NLastUpdateUserID = choboRow.NLastUpdateUserID                '最終更新ユーザーID
        tannitsuRow.NLastUpdateTime = choboRow.NLastUpdateTime                    '最終更新日時
        tannitsuRow.NShohizeiTorihikiKbn = choboRow.NShohizeiTorihikiKbn          '消費税取引区分
        tannitsuRow.NShohizeiKingaku = choboRow.NShohizeiKingaku                  '消費税金額
        tannitsuRow.NTokureiName = choboRow.NTokureiName                          '特例コード（特例式）
        ' The tax overwrite and omit flags return unchanged, mirroring the forward conversion.
        tannitsuRow.NIsZeigakuOverWrite = choboRow.NIsZeigakuOverWrite  '税額上書サイン
        tannitsuRow.NIsZeigakuDenpyoOmit = choboRow.NIsZeigakuDenpyoOmit                '税額不要サイン

        '対象科目、補助科目が貸方科目だった場合
        If (kariKashiKbn.Equals(KariKashiKbnKarikata) AndAlso Not choboRow.IsShukkinKingakuNull) _
            OrElse (kariKashiKbn.Equals(KarikashiKbnKashikata) AndAlso Not choboRow.IsNyukinKingakuNull) Then
            ' In a debit-side book a withdrawal, and in a credit-side book a deposit, means the
            ' target sat on the credit side. This is the reverse of the placement in
            ' ConvertTannitsuToSuitocho, so the target account goes back into the credit-side
            ' account ID taken from the parameter.
            tannitsuRow.KashiKamokuNaibuID = choboKamoku

            ' With no sub-account the credit sub-account ID is written as 0, not null and not -1.
            If choboHojoKamoku.Equals(ChoboHojoNoUse) Then
                tannitsuRow.KashiHojoNaibuID = 0
            Else
                tannitsuRow.KashiHojoNaibuID = choboHojoKamoku
            End If


            ' With no department the credit department ID becomes null, unlike the sub-account,
            ' which becomes 0.
            If choboBumon.Equals(ChoboProjectNoUse) Then
                tannitsuRow.SetKashiBumonNaibuIDNull()

            Else
                tannitsuRow.KashiBumonNaibuID = choboBumon

            End If

            '相手科目を借方科目に設定
            tannitsuRow.NKariKamokuNaibuID = choboRow.NAiteKamokuNaibuID                            '相手科目：科目ID
            ' Together with the debit account ID just above, the counterpart columns refill the
            ' whole debit side.
            tannitsuRow.NKariHojoNaibuID = choboRow.NAiteHojoNaibuID                                '相手科目：補助科目ID
            tannitsuRow.NKariBumonNaibuID = choboRow.NAiteBumonNaibuID                              '相手科目：部門ID
            tannitsuRow.NKariKamokuCode = choboRow.NAiteKamokuCode                                  '相手科目：科目コード
            tannitsuRow.NKariHojoCode = choboRow.NAiteHojoCode                                      '相手科目：補助科目コード
            tannitsuRow.NKariBumonCode = choboRow.NAiteBumonCode                                    '相手科目：部門コード
            tannitsuRow.NKariInputKbn = choboRow.NAiteInputKbn                                      '相手科目：入力区分
            tannitsuRow.NKariZeiritsuKbn = choboRow.NAiteZeiritsuKbn                                '相手科目：税率区分
            tannitsuRow.NKariKazeiKbn = choboRow.NAiteKazeiKbn                                      '相手科目：課税区分
            tannitsuRow.NKariSeikyuKbn = choboRow.NAiteSeikyuKbn                                    '相手科目：請求書区分
            tannitsuRow.NKariKamokuName = choboRow.NAiteKamokuName                                  '相手科目名称
            tannitsuRow.NKariHojoName = choboRow.NAiteHojoName                                      '相手科目：補助科目名称
            tannitsuRow.NKariInputKbnName = choboRow.NAiteInputKbnName                              '相手科目：入力区分名称
            tannitsuRow.NKariZeiritsuKbnName = choboRow.NAiteZeiritsuKbnName                        '相手科目：税率区分名称
            tannitsuRow.NKariKazeiKbnName = choboRow.NAiteKazeiKbnName                              '相手科目：課税区分名称
            tannitsuRow.NKariSeikyuKbnCode = choboRow.NAiteSeikyuKbnCode                            '相手科目：請求書区分コード
            tannitsuRow.NKariSeikyuKbnName = choboRow.NAiteSeikyuKbnName                            '相手科目：請求書名称

            ' Chobo codes, names and tax settings go to the credit side. The credit IDs were
            ' already set from the parameters, so choboRow's chobo ID columns are never read here.
            tannitsuRow.NKashiKamokuCode = choboRow.NChoboKamokuCode                                '帳簿科目：科目コード
            tannitsuRow.NKashiHojoCode = choboRow.NChoboHojoCode                                    '帳簿科目：補助科目コード
            tannitsuRow.NKashiBumonCode = choboRow.NChoboBumonCode                                  '帳簿科目：部門コード
            tannitsuRow.NKashiInputKbn = choboRow.NChoboInputKbn                                    '帳簿科目：入力区分
            tannitsuRow.NKashiZeiritsuKbn = choboRow.NChoboZeiritsuKbn                              '帳簿科目：税率区分
            tannitsuRow.NKashiKazeiKbn = choboRow.NChoboKazeiKbn                                    '帳簿科目：課税区分
            tannitsuRow.NKashiSeikyuKbn = choboRow.NChoboSeikyuKbn                                  '帳簿科目：請求書区分
            tannitsuRow.NKashiKamokuName = choboRow.NChoboKamokuName                                '帳簿科目名称
            tannitsuRow.NKashiHojoName = choboRow.NChoboHojoName                                    '帳簿科目：補助科目名称
            tannitsuRow.NKashiInputKbnName = choboRow.NChoboInputKbnName                            '帳簿科目：入力区分名称
            tannitsuRow.NKashiZeiritsuKbnName = choboRow.NChoboZeiritsuKbnName                      '帳簿科目：税率区分名称
            tannitsuRow.NKashiKazeiKbnName = choboRow.NChoboKazeiKbnName                            '帳簿科目：課税区分名称
            tannitsuRow.NKashiSeikyuKbnCode = choboRow.NChoboSeikyuKbnCode                          '帳簿科目：請求書区分コード
            tannitsuRow.NKashiSeikyuKbnName = choboRow.NChoboSeikyuKbnName                          '帳簿科目：請求書名称

        ElseIf (kariKashiKbn.Equals(KariKashiKbnKarikata) AndAlso Not choboRow.IsNyukinKingakuNull) _
            OrElse (kariKashiKbn.Equals(KarikashiKbnKashikata) AndAlso Not choboRow.IsShukkinKingakuNull) Then
            '対象科目、補助科目が借方科目だった場合
            tannitsuRow.KariKamokuNaibuID = choboKamoku

            ' The debit branch mirrors the credit branch: the target account from the parameter,
            ' and sub-account 0 when none is given.
            If choboHojoKamoku.Equals(ChoboHojoNoUse) Then
                tannitsuRow.KariHojoNaibuID = 0
            Else
                tannitsuRow.KariHojoNaibuID = choboHojoKamoku
            End If


            ' With no department the debit department ID is null.
            If choboBumon.Equals(ChoboProjectNoUse) Then
                tannitsuRow.SetKariBumonNaibuIDNull()
            Else
                tannitsuRow.KariBumonNaibuID = choboBumon
            End If

            '帳簿科目と相手科目の設定を入れ替える
            tannitsuRow.NKashiKamokuNaibuID = choboRow.NAiteKamokuNaibuID                           '相手科目：科目ID
            ' The counterpart columns become the credit side, which is the swap of the branch
            ' above.
            tannitsuRow.NKashiHojoNaibuID = choboRow.NAiteHojoNaibuID                               '相手科目：補助科目ID
            tannitsuRow.NKashiBumonNaibuID = choboRow.NAiteBumonNaibuID                             '相手科目：部門ID
            tannitsuRow.NKashiKamokuCode = choboRow.NAiteKamokuCode                                 '相手科目：科目コード
            tannitsuRow.NKashiHojoCode = choboRow.NAiteHojoCode                                     '相手科目：補助科目コード
            tannitsuRow.NKashiBumonCode = choboRow.NAiteBumonCode                                   '相手科目：部門コード
            tannitsuRow.NKashiInputKbn = choboRow.NAiteInputKbn                                     '相手科目：入力区分
            tannitsuRow.NKashiZeiritsuKbn = choboRow.NAiteZeiritsuKbn                               '相手科目：税率区分
            tannitsuRow.NKashiKazeiKbn = choboRow.NAiteKazeiKbn                                     '相手科目：課税区分
            tannitsuRow.NKashiSeikyuKbn = choboRow.NAiteSeikyuKbn                                   '相手科目：請求書区分
            tannitsuRow.NKashiKamokuName = choboRow.NAiteKamokuName                                 '相手科目名称
            tannitsuRow.NKashiHojoName = choboRow.NAiteHojoName                                     '相手科目：補助科目名称
            tannitsuRow.NKashiInputKbnName = choboRow.NAiteInputKbnName                             '相手科目：入力区分名称
            tannitsuRow.NKashiZeiritsuKbnName = choboRow.NAiteZeiritsuKbnName                       '相手科目：税率区分名称
            tannitsuRow.NKashiKazeiKbnName = choboRow.NAiteKazeiKbnName                             '相手科目：課税区分名称
            tannitsuRow.NKashiSeikyuKbnName = choboRow.NAiteSeikyuKbnName                           '相手科目：請求書名称
            tannitsuRow.NKashiSeikyuKbnCode = choboRow.NAiteSeikyuKbnCode                           '相手科目：請求書区分コード

            ' Chobo codes, names and tax settings fill the debit side; the debit IDs came from the
            ' parameters.
            tannitsuRow.NKariKamokuCode = choboRow.NChoboKamokuCode                                 '帳簿科目：科目コード
            tannitsuRow.NKariHojoCode = choboRow.NChoboHojoCode                                     '帳簿科目：補助科目コード
            tannitsuRow.NKariBumonCode = choboRow.NChoboBumonCode                                   '帳簿科目：部門コード
            tannitsuRow.NKariInputKbn = choboRow.NChoboInputKbn                                     '帳簿科目：入力区分
            tannitsuRow.NKariZeiritsuKbn = choboRow.NChoboZeiritsuKbn                               '帳簿科目：税率区分
            tannitsuRow.NKariKazeiKbn = choboRow.NChoboKazeiKbn                                     '帳簿科目：課税区分
            tannitsuRow.NKariSeikyuKbn = choboRow.NChoboSeikyuKbn                                   '帳簿科目：請求書区分
            tannitsuRow.NKariKamokuName = choboRow.NChoboKamokuName                                 '帳簿科目名称
            tannitsuRow.NKariHojoName = choboRow.NChoboHojoName                                     '帳簿科目：補助科目名称
            tannitsuRow.NKariInputKbnName = choboRow.NChoboInputKbnName                             '帳簿科目：入力区分名称
            tannitsuRow.NKariZeiritsuKbnName = choboRow.NChoboZeiritsuKbnName                       '帳簿科目：税率区分名称
            tannitsuRow.NKariKazeiKbnName = choboRow.NChoboKazeiKbnName                             '帳簿科目：課税区分名称
            tannitsuRow.NKariSeikyuKbnName = choboRow.NChoboSeikyuKbnName                           '帳簿科目：請求書名称
            tannitsuRow.NKariSeikyuKbnCode = choboRow.NChoboSeikyuKbnCode                           '帳簿科目：請求書区分コード

        End If

        ' The deposit is preferred and the withdrawal is the fallback; if both are null, Kingaku
        ' is left unset. For example, deposit 1200 gives Kingaku 1200, whichever side was chosen
        ' above.
        If Not choboRow.IsNyukinKingakuNull Then
            tannitsuRow.NKingaku = choboRow.NNyukinKingaku                                         '金額
        ElseIf Not choboRow.IsShukkinKingakuNull Then
            tannitsuRow.NKingaku = choboRow.NShukkinKingaku
        End If

        ' Clears the consumption-tax transaction kind copied earlier, so the returned row always
        ' has it null.
        tannitsuRow.SetShohizeiTorihikiKbnNull()


        ' The row joins the table here and takes the Added state.
        tannitsuData.C_ZaiTannitsuInfo.AddC_ZaiTannitsuInfoRow(tannitsuRow)

        ' Always a table holding that one converted row.
        Return tannitsuData

    End Function

    ''' <summary>
    ''' 自動保存された一時テーブルを確定する処理
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <remarks>一時テーブルを確定する処理のメソッドです</remarks>
    Public Sub FixedTempData(ByVal userContext As UserContextData)
        ' Delegates entirely to FixedKakuteiKbn with the user context. No rows are passed, so
        ' which temp data is affected is decided there.
        Dim tempResultDac As New Jalnorex.Ixvorio.Zai.Sw.DataAccess.ZaiSwTempResultDac
        tempResultDac.FixedKakuteiKbn(userContext)

    End Sub

    ''' <summary>
    ''' 追加伝票の自動保存を行う単一科目データ一時保存時の処理を行うメソッド
    ''' PK値を返す
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <param name="tannitsuData">単一科目データセット</param>
    ''' <param name="mainInputKbn">取引入力モード区分（仕訳/付箋)</param>
    ''' <remarks>単一科目データの自動保存を行うメソッドです</remarks>
    Public Function EntryTempTannitsuInfoAddData(ByVal userContext As UserContextData, _
                                                ByVal tannitsuData As CZaiTannitsuInfoData, _
                                                ByVal jigyoNendoFrom As Date, _
                                                ByVal jigyoNendoTo As Date, _
                                                ByVal mainInputKbn As Boolean, _
                                                ByVal isMultiUserEnable As Boolean) As CZaiTannitsuInfoData
        Dim tannitsuAddRows() As System.Data.DataRow

        ' Only rows in the Added state are taken, and the first one is treated as the voucher
        ' being saved. The indexing below fails if there is none.
        tannitsuAddRows = tannitsuData.C_ZaiTannitsuInfo.Select("", "", DataViewRowState.Added)

        Dim tannitsuRow As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow
        tannitsuRow = CType(tannitsuAddRows(0), CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow)

        ' Result container. Each builder appends one row to its own table inside it and returns
        ' the same container.
        Dim dataResult As New ZaiSwTempResultData()

        ' Builds the journal row, then the sticky-note row, then the history row stamped with the
        ' current user.
        dataResult = AddShiwakeDenpyoTemp(dataResult, tannitsuRow)
        dataResult = AddFusenTemp(dataResult, tannitsuRow)
        dataResult = AddHistoryTemp(dataResult, tannitsuRow, userContext.User.UserID)

        ' 更新行がある場合は入力順序番号を取得
        Dim chilHimokuno = -1
        ' If the data set also holds a modified row, the added row's InputSortNumber is passed to
        ' WriteData as chilHimokuno. Otherwise -1 is passed.
        If tannitsuData.C_ZaiTannitsuInfo.Select("", "", DataViewRowState.ModifiedCurrent).Length > 0 Then
            chilHimokuno = NullReplace.NInt(tannitsuAddRows(0)("InputSortNumber"))
        End If

        Dim tempResultDac = New Jalnorex.Ixvorio.Zai.Sw.DataAccess.ZaiSwTempResultDac()
        ' WriteData receives the built rows, the input sort number, the fiscal-year range and both
        ' flags. Its returned container replaces the local one.
        dataResult = tempResultDac.WriteData(userContext, dataResult, chilHimokuno, jigyoNendoFrom, jigyoNendoTo, mainInputKbn, isMultiUserEnable)

        '採番された伝票管理番号を更新
        If Not dataResult.ZaiShiwakeDenpyoTemp.T_ZaiShiwakeDenpyoTemp.Count.Equals(0) Then
            ' Copies the assigned management number back. On the next auto-save of this voucher
            ' the builders then load the stored temp records by that number instead of writing -1.
            tannitsuRow.DenpyoKanriNumber = dataResult.ZaiShiwakeDenpyoTemp.T_ZaiShiwakeDenpyoTemp(0).DenpyoKanriNumber
            ' ActionKbn is cleared only after WriteData, so the history row built above still
            ' carries it.
            tannitsuRow.SetActionKbnNull()
            ' AcceptChanges makes the row Unchanged, so a later Select on the Added state no
            ' longer returns it.
            tannitsuRow.AcceptChanges()
        End If
        ' Accepts every pending change in the data set, including modified rows, even when no
        ' journal row came back.
        tannitsuData.AcceptChanges()


        ' Returns the same data set instance that was passed in, now updated.
        Return tannitsuData

    End Function

    ''' <summary>
    ''' 修正伝票の自動保存を行う単一科目データ一時保存時の処理を行うメソッド
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <param name="tannitsuData">単一科目データセット</param>
    ''' <param name="isFusenOnly">付箋のみの更新かどうか</param>
    ''' <remarks>単一科目データの自動保存を行うメソッドです</remarks>
    Public Function EntryTempTannitsuInfoEditData(ByVal userContext As UserContextData, _
                                                ByVal tannitsuData As CZaiTannitsuInfoData, _
                                                ByVal isFusenOnly As Boolean) As CZaiTannitsuInfoData
        Dim tannitsuAddRows() As System.Data.DataRow

        ' Takes the first row in the ModifiedCurrent state; the indexing below fails if there is
        ' none.
        tannitsuAddRows = tannitsuData.C_ZaiTannitsuInfo.Select("", "", DataViewRowState.ModifiedCurrent)

        Dim tannitsuRow As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow
        tannitsuRow = CType(tannitsuAddRows(0), CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow)

        Dim dataResult As New ZaiSwTempResultData()

        ' 付箋のみの更新の場合
        If isFusenOnly Then
            ' A sticky-note-only update still writes both the journal and the sticky-note rows; it
            ' only skips the history row.
            dataResult = AddShiwakeDenpyoTemp(dataResult, tannitsuRow)
            dataResult = AddFusenTemp(dataResult, tannitsuRow)
        Else
            dataResult = AddShiwakeDenpyoTemp(dataResult, tannitsuRow)
            dataResult = AddFusenTemp(dataResult, tannitsuRow)
            ' A full edit also appends a history row carrying the user ID.
            dataResult = AddHistoryTemp(dataResult, tannitsuRow, userContext.User.UserID)
        End If


        Dim tempResultDac = New Jalnorex.Ixvorio.Zai.Sw.DataAccess.ZaiSwTempResultDac()
        ' Uses the shorter WriteData overload, without the input sort number, fiscal-year range or
        ' flags.
        dataResult = tempResultDac.WriteData(userContext, dataResult)

        '採番された伝票管理番号を更新
        If Not dataResult.ZaiShiwakeDenpyoTemp.T_ZaiShiwakeDenpyoTemp.Count.Equals(0) Then
            ' Same copy-back as for added vouchers, but only this row's changes are accepted.
            ' Other rows in the data set keep their state.
            tannitsuRow.DenpyoKanriNumber = dataResult.ZaiShiwakeDenpyoTemp.T_ZaiShiwakeDenpyoTemp(0).DenpyoKanriNumber
            tannitsuRow.SetActionKbnNull()
            tannitsuRow.AcceptChanges()
        End If

        Return tannitsuData

    End Function

    ''' <summary>
    ''' 仕訳伝票一時データの追加メソッド
    ''' </summary>
    ''' <param name="dataResult"></param>
    ''' <param name="rowTannitsu"></param>
    ''' <returns></returns>
    ''' <remarks>仕訳伝票一時データの追加を行うメソッドです</remarks>
    Private Function AddShiwakeDenpyoTemp(ByVal dataResult As ZaiSwTempResultData, _
                                        ByVal rowTannitsu As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow) As ZaiSwTempResultData

        ' New row from the result table. It stays detached until it is appended at the end of this
        ' method.
        Dim rowShiwakeTemp As ZaiShiwakeDenpyoTempData.T_ZaiShiwakeDenpyoTempRow = _
            dataResult.ZaiShiwakeDenpyoTemp.T_ZaiShiwakeDenpyoTemp.NewT_ZaiShiwakeDenpyoTempRow

        ' No management number yet: a minimal row keyed by office, internal ID and -1.
        If rowTannitsu.IsDenpyoKanriNumberNull Then
            rowShiwakeTemp.JimushoID = rowTannitsu.JimushoID
            rowShiwakeTemp.NaibuID = rowTannitsu.NaibuID
            rowShiwakeTemp.DenpyoKanriNumber = INVALID_KANRI_NUMBER
        Else
            Dim daiShiwake As Jalnorex.Ixvorio.Zai.Fw2.DataAccess.ZaiFw2ShiwakeDenpyoTempDac
            daiShiwake = New Jalnorex.Ixvorio.Zai.Fw2.DataAccess.ZaiFw2ShiwakeDenpyoTempDac
            ' For an existing voucher the stored temp record is loaded through the base-class
            ' SelectInfo and its first row is copied column by column. Columns not overwritten
            ' below therefore keep their stored values, and at least one stored row is expected.
            Dim shiwakeTempData As ZaiShiwakeDenpyoTempData = CType(CType(daiShiwake, Jalnorex.Ixvorio.Zai.Fw.DataAccess.ZaiShiwakeDenpyoTempDac).SelectInfo( _
                                            rowTannitsu.JimushoID, rowTannitsu.NaibuID, rowTannitsu.DenpyoKanriNumber, Nothing, Nothing, 0), ZaiShiwakeDenpyoTempData)
            rowShiwakeTemp.ItemArray = shiwakeTempData.T_ZaiShiwakeDenpyoTemp(0).ItemArray
        End If

        ' A new voucher gets a null serial number; for any other update kind the row's serial
        ' number is copied.
        If rowTannitsu.KoshinKbn.Equals(KOSHIN_KBN_ADD) Then
            rowShiwakeTemp.SetSerialNumberNull()
        Else
            rowShiwakeTemp.NSerialNumber = rowTannitsu.NSerialNumber
        End If
        ' From here on the voucher fields overwrite whatever came from the stored record.
        rowShiwakeTemp.NDeleteKbn = rowTannitsu.NDeleteKbn
        rowShiwakeTemp.NKessanKbn = rowTannitsu.NKessanKbn
        rowShiwakeTemp.NNaibuTorihikiKbn = rowTannitsu.NNaibuTorihikiKbn
        rowShiwakeTemp.NInputSortNumber = rowTannitsu.NInputSortNumber
        rowShiwakeTemp.NDenpyoNumber = rowTannitsu.NDenpyoNumber
        rowShiwakeTemp.NDenpyoDate = rowTannitsu.NDenpyoDate
        rowShiwakeTemp.NKariKamokuNaibuID = rowTannitsu.NKariKamokuNaibuID
        rowShiwakeTemp.NKariHojoNaibuID = rowTannitsu.NKariHojoNaibuID
        rowShiwakeTemp.NKariBumonNaibuID = rowTannitsu.NKariBumonNaibuID
        rowShiwakeTemp.NKariInputKbn = rowTannitsu.NKariInputKbn
        rowShiwakeTemp.NKariZeiritsuKbn = rowTannitsu.NKariZeiritsuKbn
        rowShiwakeTemp.NKariKazeiKbn = rowTannitsu.NKariKazeiKbn
        rowShiwakeTemp.NKariSeikyuKbn = rowTannitsu.NKariSeikyuKbn
        rowShiwakeTemp.NKariHasseigaku = rowTannitsu.NKariHasseigaku
        rowShiwakeTemp.NKariKariUkeShohizei = rowTannitsu.NKariKariUkeShohizei
        rowShiwakeTemp.NKariKariBaraiShohizei = rowTannitsu.NKariKariBaraiShohizei
        rowShiwakeTemp.NKashiKamokuNaibuID = rowTannitsu.NKashiKamokuNaibuID
        rowShiwakeTemp.NKashiHojoNaibuID = rowTannitsu.NKashiHojoNaibuID
        rowShiwakeTemp.NKashiBumonNaibuID = rowTannitsu.NKashiBumonNaibuID
        rowShiwakeTemp.NKashiInputKbn = rowTannitsu.NKashiInputKbn
        rowShiwakeTemp.NKashiZeiritsuKbn = rowTannitsu.NKashiZeiritsuKbn
        rowShiwakeTemp.NKashiKazeiKbn = rowTannitsu.NKashiKazeiKbn
        rowShiwakeTemp.NKashiSeikyuKbn = rowTannitsu.NKashiSeikyuKbn
        rowShiwakeTemp.NKashiHasseigaku = rowTannitsu.NKashiHasseigaku
        rowShiwakeTemp.NKashiKariUkeShohizei = rowTannitsu.NKashiKariUkeShohizei
        rowShiwakeTemp.NKashiKariBaraiShohizei = rowTannitsu.NKashiKariBaraiShohizei
        ' Amount copied as is. After ConvertSuitochoToTannitsu this holds the deposit or
        ' withdrawal from the cash-book row.
        rowShiwakeTemp.NKingaku = rowTannitsu.NKingaku
        rowShiwakeTemp.NTekiyo = rowTannitsu.NTekiyo
        rowShiwakeTemp.NKakuninMarkNaibuID = rowTannitsu.NKakuninMarkNaibuID
        rowShiwakeTemp.NInputStyleKbn = rowTannitsu.NInputStyleKbn
        rowShiwakeTemp.NModeKbn = rowTannitsu.NModeKbn
        rowShiwakeTemp.NSakuseiKbn = rowTannitsu.NSakuseiKbn
        ' Provisional confirmation state, set on both the fresh path and the loaded path.
        rowShiwakeTemp.KakuteiKbn = KAKUTEI_KBN_SAKUSEITYU   '仮にセット
        rowShiwakeTemp.NKoshinKbn = rowTannitsu.NKoshinKbn
        rowShiwakeTemp.NTokureiName = rowTannitsu.NTokureiName
        rowShiwakeTemp.NIsZeigakuOverWrite = rowTannitsu.NIsZeigakuOverWrite    '税額上書サイン
        rowShiwakeTemp.NIsZeigakuDenpyoOmit = rowTannitsu.NIsZeigakuDenpyoOmit  '税額不要サイン

        ' Appends the finished row as the only journal row of this container; the EntryTemp
        ' methods read index 0 of that table after the write.
        dataResult.ZaiShiwakeDenpyoTemp.T_ZaiShiwakeDenpyoTemp.AddT_ZaiShiwakeDenpyoTempRow(rowShiwakeTemp)

        Return dataResult

    End Function

    ''' <summary>
    ''' 伝票付箋一時データの設定
    ''' </summary>
    ''' <param name="dataResult"></param>
    ''' <returns></returns>
    ''' <remarks>伝票付箋一時データの設定を行うメソッドです</remarks>
    Private Function AddFusenTemp(ByVal dataResult As ZaiSwTempResultData, _
                                    ByVal rowTannitsu As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow) As ZaiSwTempResultData

        ' New sticky-note row from the result table, appended at the end of this method.
        Dim rowFusenTemp As ZaiFusenTempData.T_ZaiFusenTempRow = _
            dataResult.ZaiFusenTemp.T_ZaiFusenTemp.NewT_ZaiFusenTempRow

        Dim daoFusenTemp As Jalnorex.Ixvorio.Zai.Fw2.DataAccess.ZaiFw2FusenTempDac
        daoFusenTemp = New Jalnorex.Ixvorio.Zai.Fw2.DataAccess.ZaiFw2FusenTempDac

        ' Defaults to 0, so a voucher without a management number always takes the fresh-note
        ' path.
        Dim recordCount As Integer = 0

        If Not rowTannitsu.IsDenpyoKanriNumberNull Then
            ' Counts the stored notes for this voucher; the count decides between building a fresh
            ' row and copying the stored one.
            recordCount = daoFusenTemp.SelectInfoFw2Count(rowTannitsu.JimushoID, _
                                                    rowTannitsu.NaibuID, rowTannitsu.DenpyoKanriNumber, Nothing, Nothing, 0)
        End If

        ' No stored note: a fresh row keyed by office and internal ID.
        If recordCount.Equals(0) Then
            '付箋データ未設定
            rowFusenTemp.JimushoID = rowTannitsu.JimushoID
            rowFusenTemp.NaibuID = rowTannitsu.NaibuID
            '８９６８：付箋を追加し内容を書き込まず保存した場合に伝票管理番号を-1で保存させるように修正
            If (rowTannitsu.IsDenpyoKanriNumberNull) Then
                ' -1 when the voucher has no management number, matching the journal row built for
                ' it.
                rowFusenTemp.DenpyoKanriNumber = INVALID_KANRI_NUMBER
            Else
                ' The voucher has a number but no stored note yet, so the note takes the voucher's
                ' number.
                rowFusenTemp.DenpyoKanriNumber = rowTannitsu.DenpyoKanriNumber
            End If
        Else
            '付箋データ設定済の場合
            Dim fusenTempData As ZaiFusenTempData = CType(CType(daoFusenTemp, Jalnorex.Ixvorio.Zai.Fw.DataAccess.ZaiFusenTempDac).SelectInfo( _
                                            rowTannitsu.JimushoID, rowTannitsu.NaibuID, rowTannitsu.DenpyoKanriNumber, Nothing, Nothing, 0), ZaiFusenTempData)

            ' Copies the first stored note row column by column. Fields not overwritten below keep
            ' their stored values.
            rowFusenTemp.ItemArray = fusenTempData.T_ZaiFusenTemp(0).ItemArray
        End If

        ' Same serial-number rule as the journal row.
        If rowTannitsu.KoshinKbn.Equals(KOSHIN_KBN_ADD) Then
            rowFusenTemp.SetSerialNumberNull()
        Else
            rowFusenTemp.NSerialNumber = rowTannitsu.NSerialNumber
        End If
        ' Title and text always overwrite the stored values.
        rowFusenTemp.NFusenTitle = rowTannitsu.NFusenTitle
        rowFusenTemp.NFusenText = rowTannitsu.NFusenText
        ' 付箋色が空の場合は削除区分trueをセット
        If rowTannitsu.IsFusenColorKbnNull OrElse rowTannitsu.FusenColorKbn.Trim.Equals(String.Empty) Then
            ' A null or blank colour, for example "  ", writes the note as deleted with a null
            ' colour, whatever NFusenDeleteKbn says.
            rowFusenTemp.NDeleteKbn = True
            rowFusenTemp.SetFusenColorKbnNull()
        Else
            rowFusenTemp.NDeleteKbn = rowTannitsu.NFusenDeleteKbn
            ' Otherwise the row's delete flag is kept, and the colour code, which is a string on
            ' the source row, is stored as an integer.
            rowFusenTemp.FusenColorKbn = NullReplace.NInt(rowTannitsu.NFusenColorKbn)
        End If
        ' Appends the single sticky-note row for this save.
        dataResult.ZaiFusenTemp.T_ZaiFusenTemp.AddT_ZaiFusenTempRow(rowFusenTemp)

        Return dataResult

    End Function


    ''' <summary>
    ''' 履歴一時データの追加処理
    ''' </summary>
    ''' <param name="dataResult"></param>
    ''' <returns></returns>
    ''' <remarks>履歴一時データの追加処理を行うメソッドです</remarks>
    Private Function AddHistoryTemp(ByVal dataResult As ZaiSwTempResultData, _
                                    ByVal rowTannitsu As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow _
                                    , ByVal userID As String) As ZaiSwTempResultData

        ' New history row. Unlike the other builders it never loads a stored record; each call
        ' makes a fresh row.
        Dim rowHistoryTemp As ZaiHistoryTempData.T_ZaiHistoryTempRow = _
            dataResult.ZaiHistoryTemp.T_ZaiHistoryTemp.NewT_ZaiHistoryTempRow


        ' Keyed by office and internal ID, like the other temp rows.
        rowHistoryTemp.JimushoID = rowTannitsu.JimushoID
        rowHistoryTemp.NaibuID = rowTannitsu.NaibuID

        '８９６８：付箋を追加し内容を書き込まず保存した場合に伝票管理番号を-1で保存させるように修正
        If (rowTannitsu.IsDenpyoKanriNumberNull) Then
            ' Without a management number, both the voucher number and the history number are -1.
            rowHistoryTemp.NDenpyoKanriNumber = INVALID_KANRI_NUMBER
            rowHistoryTemp.NRirekiKanriNumber = INVALID_KANRI_NUMBER
        Else

            rowHistoryTemp.NDenpyoKanriNumber = rowTannitsu.NDenpyoKanriNumber
            Dim daiHistoryTemp As Jalnorex.Ixvorio.Zai.Fw2.DataAccess.ZaiFw2HistoryTempDac
            daiHistoryTemp = New Jalnorex.Ixvorio.Zai.Fw2.DataAccess.ZaiFw2HistoryTempDac
            Dim maxRirekiKanriNumber As Integer
            ' Highest stored history number for this voucher, queried through
            ' ZaiFw2HistoryTempDac.
            maxRirekiKanriNumber = daiHistoryTemp.SelectInfoFw2MaxRirekiKanriNumber(rowTannitsu.JimushoID, rowTannitsu.NaibuID, rowTannitsu.DenpyoKanriNumber, Nothing, Nothing, 0)

            ' The next history number is max + 1; stored numbers 1, 2 and 3 give 4. Each save
            ' therefore appends a new history entry instead of replacing one.
            rowHistoryTemp.RirekiKanriNumber = maxRirekiKanriNumber + 1 ' 履歴管理番号をセット

        End If

        ' Same serial-number rule as the journal and sticky-note rows.
        If rowTannitsu.KoshinKbn.Equals(KOSHIN_KBN_ADD) Then
            rowHistoryTemp.SetSerialNumberNull()
        Else
            rowHistoryTemp.NSerialNumber = rowTannitsu.NSerialNumber
        End If

        ' Copies the action kind before the EntryTemp methods clear it on the source row.
        rowHistoryTemp.NActionKbn = rowTannitsu.NActionKbn

        ' The user ID passed in by the caller, which takes it from userContext.User.UserID.
        rowHistoryTemp.UserID = userID
        ' Local time of the process at the moment the row is built, not the time of the write.
        rowHistoryTemp.TimeStampDate = DateTime.Now
        ' Appends the history row; AddHistoryTemp is skipped for sticky-note-only edits.
        dataResult.ZaiHistoryTemp.T_ZaiHistoryTemp.AddT_ZaiHistoryTempRow(rowHistoryTemp)

        Return dataResult

    End Function


End Class
