' Builds the detail rows of a department budget-management report for the single department
' bumonNaibuID(bumonIndex), combining department actuals, department budgets and company-wide
' balances into per-line figures. The method walks the report layout rows for HyoKbn 1 and 2 and
' treats all layout rows sharing a GyoRenban as one report line. For each line it selects the
' matching balance and budget rows with OR-joined ID filters, passes them to
' MakeBumonGokeiZandakaData, MakeBumonGokeiKamokuYosanData, MakeKamokuZandakaData or
' MakeGokeiKamokuZandakaData, and derives each output column from the first element of their
' results. A line whose referenced IDs appear in the common-cost ID lists can get a second row
' holding allocated amounts. chohyoOrderExDataY and chohyoOrderExDataZ, which are not locals of
' the method, are replaced with new tables for every line, and the header table is read at row 0
' whenever a line is processed.
Imports Jalnorex.Ixvorio.Zai.Bm.DataAccess
Imports Jalnorex.Ixvorio.Zai.Bm.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Ms.Data
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports System.Text

Partial Public Class ZaiBmYosanKanriFormOutputCreateLogic
    Inherits Jalnorex.Ixvorio.Framework.BusinessLogic.BusinessLogicBase

#Region "内部関数"

    ''' <summary>
    ''' 部門予算管理別科目集計表出力データを作成します。
    ''' </summary>
    ''' <param name="userContext">[in]ユーザーコンテキスト</param>
    ''' <returns>部門予算管理別科目集計表出力データ</returns>
    ''' <remarks></remarks>
    Private Function MakeBumonYosanKanriFormOutputMeisai(ByVal userContext As UserContextData _
                                             , ByVal chohyoOrderExData As VZaiChohyoOrderExData _
                                             , ByVal kamokuZandakaData As CZaiKamokuZandakaData _
                                             , ByVal gokeiKamokuZandakaData As CZaiGokeiKamokuZandakaData _
                                             , ByVal bumonGokeiZandakaData As CZaiBumonGokeiZandakaData _
                                             , ByVal bumonGokeiKamokuYosanData As CZaiBumonGokeiKamokuYosanData _
                                             , ByVal yosanKanriHeader As CZaiBumonYosanKanriFormOutputHeaderData _
                                             , ByVal junUriageKingaku As Decimal _
                                             , ByVal tokiSeizoGenkaeKingaku As Decimal _
                                             , ByVal tokiSeizoGenkaeKingakuY As Decimal _
                                             , ByVal bumonNaibuID() As Integer _
                                             , ByVal bumonIndex As Integer _
                                             , ByVal tsukisu As Integer _
                                             , ByVal kyutuuhiKamokuNaibuID As ArrayList _
                                             , ByVal kyutuuhiGokeiKamokuNaibuID As ArrayList _
                                             , ByVal shijiData As ZaiBmYosanKanriShijiData _
                                             ) As CZaiBumonYosanKanriFormOutputMeisaiData
        'データテーブル
        Dim bumonYosanKanriFormOutputMeisaiData As New CZaiBumonYosanKanriFormOutputMeisaiData
        '対象レコード
        Dim bumonYosanKanriFormOutputMeisaiRow As CZaiBumonYosanKanriFormOutputMeisaiData.C_ZaiBumonYosanKanriFormOutputMeisaiRow
        '科目区分
        Dim kamokuKbn As Integer
        'フィルタ用文字列
        Dim sFilterString As String
        '符号
        Dim sign As Decimal
        '部門郡合計残高データテーブル
        Dim bumonGokeiZandakaDataX() As CZaiBumonGokeiZandakaData.C_ZaiBumonGokeiZandakaRow = Nothing
        ' The Y arrays hold the rows selected for the current department and line; the X arrays
        ' hold what the Make helpers build from them, and only the X arrays are read when the
        ' output columns are filled in.
        Dim bumonGokeiZandakaDataY() As CZaiBumonGokeiZandakaData.C_ZaiBumonGokeiZandakaRow = Nothing
        '部門郡別科目予算データテーブル
        Dim bumonGokeiKamokuYosanDataX() As CZaiBumonGokeiKamokuYosanData.C_ZaiBumonGokeiKamokuYosanRow = Nothing
        ' Budget counterpart of the balance arrays above: the Y array is the filtered selection,
        ' and the first element of the X array supplies NenYosanGaku and the monthly YosanGaku.
        Dim bumonGokeiKamokuYosanDataY() As CZaiBumonGokeiKamokuYosanData.C_ZaiBumonGokeiKamokuYosanRow = Nothing
        '帳票並び情報ビュー出力データテーブル
        Dim chohyoOrderExDataX() As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow = Nothing
        '計科目残高データテーブル
        Dim gokeiKamokuZandakaDataX() As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow = Nothing
        ' Company-wide totals for total-account lines: G is the raw selection, taken without any
        ' department condition, and X is the helper result, used only as the KaishaWariai
        ' denominator.
        Dim gokeiKamokuZandakaDataG() As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow = Nothing
        '科目残高データテーブル
        Dim kamokuZandakaDataX() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow = Nothing
        ' Company-wide balances for plain account lines, K raw and X built by
        ' MakeKamokuZandakaData; like the total-account pair, they only feed KaishaWariai.
        Dim kamokuZandakaDataK() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow = Nothing
        'レコード有無
        Dim recordExistFlg As Boolean
        ' recordExistFlg decides whether a line is processed at all, recordExistFlg2 whether a
        ' common-cost row is added, and recordExistFlg6 below whether the main row is added.
        Dim recordExistFlg2 As Boolean
        '帳票並び情報データテーブル
        Dim vZaiChohyoOrderExDatay() As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow
        '共通費有無
        Dim kyutuuhiFlg As Boolean
        'チェック文字列
        Dim checkString As String = String.Empty
        'チェックレコード
        Dim checkRow1 As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow = Nothing
        'チェックした科目コードが最小なら上書き
        Dim checkData As VZaiChohyoOrderExData
        'レコード有無
        Dim recordExistFlg6 As Boolean
        'フィルタ文字列
        Dim fString As StringBuilder

        '表区分ごとに処理する
        For intHyoKbn As Integer = 1 To 2

            '帳票並び情報を取得する
            sFilterString = String.Format("HyoKbn = {0}", intHyoKbn)
            ' Sorting by GyoRenban first keeps every layout row of one report line next to each
            ' other, which the skip at the bottom of the inner loop relies on; the code-character
            ' keys only order rows within a line.
            vZaiChohyoOrderExDatay = CType(chohyoOrderExData.V_ZaiChohyoOrderEx.Select(sFilterString, "GyoRenban ASC, KamokuCodeChar ASC, GokeiCodeChar ASC"), VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow())

            ' Each pass handles a whole line. After processing, intCount is advanced by the group
            ' size minus one and Next adds one, so with GyoRenban values 10, 10, 10, 20 the passes
            ' start at index 0 and then at index 3. The upper bound is taken once from the array
            ' length.
            For intCount As Integer = 0 To vZaiChohyoOrderExDatay.Length - 1

                '残高データテーブル初期化
                kamokuZandakaDataK = Nothing
                ' Cleared for each line so that a line of one kind never reads the raw selection
                ' left by a line of the other kind, and the department selections start empty
                ' before the new filter runs.
                gokeiKamokuZandakaDataG = Nothing
                bumonGokeiZandakaDataY = Nothing
                bumonGokeiKamokuYosanDataY = Nothing

                '同じ行連番の帳票並び情報の取得
                chohyoOrderExDataX = CType(chohyoOrderExData.V_ZaiChohyoOrderEx.Select(String.Format("{0} AND GyoRenban = {1}", sFilterString, vZaiChohyoOrderExDatay(intCount).GyoRenban), "GyoRenban ASC, KamokuCodeChar ASC, GokeiCodeChar ASC"), VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow())

                '取得した帳票並び情報に紐付くデータの編集を行う
                '科目行
                If chohyoOrderExDataX(0).GyoKbn.Equals("0") Then
                    'フラグ設定
                    kamokuKbn = 0
                    'フィルタ文字列の作成
                    fString = New StringBuilder
                    ' The group always contains at least the row at intCount, so
                    ' chohyoOrderExDataX(0) exists and the parentheses never enclose an empty
                    ' condition; IDs 101 and 205 give (KamokuNaibuID = 101 OR KamokuNaibuID =
                    ' 205).
                    fString.Append("(")
                    'あるならば、科目計 内部IDで残高データを取得する
                    For intCount2 As Integer = 0 To chohyoOrderExDataX.Length - 1
                        ' InyoKamokuNaibuID is the ID the layout row points to, so several layout
                        ' rows with one GyoRenban merge several accounts into one report line.
                        fString.AppendFormat("KamokuNaibuID = {0}", chohyoOrderExDataX(intCount2).InyoKamokuNaibuID)
                        ' The last element closes the parenthesis and every other element is
                        ' followed by OR, so n rows give n terms joined by n minus one ORs.
                        If intCount2 = chohyoOrderExDataX.Length - 1 Then
                            fString.Append(") ")
                        Else
                            fString.Append(" OR ")
                        End If
                    Next intCount2
                    ' No department condition is added, so these are company-wide account
                    ' balances; they serve only as the denominator of KaishaWariai.
                    kamokuZandakaDataK = CType(kamokuZandakaData.C_ZaiKamokuZandaka.Select(fString.ToString, "KamokuCode ASC"), CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow())

                ElseIf (chohyoOrderExDataX(0).GyoKbn.Equals("2")) Then
                    'フラグ設定
                    kamokuKbn = 1
                    'フィルタ文字列の作成
                    fString = New StringBuilder
                    ' Same construction as the account branch, but it tests GokeiNaibuID, the
                    ' column that keys the total-account balance table.
                    fString.Append("(")
                    'あるなら、計科目の内部IDを取得して、残高データを取得する
                    For intCount2 As Integer = 0 To chohyoOrderExDataX.Length - 1
                        fString.AppendFormat("GokeiNaibuID = {0}", chohyoOrderExDataX(intCount2).InyoKamokuNaibuID)
                        If intCount2 = chohyoOrderExDataX.Length - 1 Then
                            fString.Append(") ")
                        Else
                            fString.Append(" OR ")
                        End If
                    Next intCount2
                    ' Company-wide total-account balances ordered by GokeiCodeChar;
                    ' MakeGokeiKamokuZandakaData receives them together with the layout group.
                    gokeiKamokuZandakaDataG = CType(gokeiKamokuZandakaData.C_ZaiGokeiKamokuZandaka.Select(fString.ToString, "GokeiCodeChar"), CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow())
                End If

                'フィルタ文字列の作成
                fString = New StringBuilder
                ' The department filter is rebuilt here for both line kinds and always tests
                ' GokeiNaibuID; the KamokuKbn condition appended below is what separates
                ' plain-account rows from total-account rows in the department tables.
                fString.Append("(")
                For intCount2 As Integer = 0 To chohyoOrderExDataX.Length - 1
                    fString.AppendFormat("GokeiNaibuID = {0}", chohyoOrderExDataX(intCount2).InyoKamokuNaibuID)
                    If intCount2 = chohyoOrderExDataX.Length - 1 Then
                        fString.Append(") ")
                    Else
                        fString.Append(" OR ")
                    End If
                Next intCount2
                ' The parentheses around the OR list matter because AND binds tighter than OR:
                ' without them, the department and KamokuKbn tests would apply only to the last
                ' ID. A one-row account line for department 7 gives (GokeiNaibuID = 101) AND
                ' BumonNaibuID = 7 AND KamokuKbn = 0, and the same string filters both the balance
                ' table and the budget table.
                fString.AppendFormat(" AND BumonNaibuID = {0} AND KamokuKbn = {1}", bumonNaibuID(bumonIndex), kamokuKbn)

                '部門郡合計残高データ取得
                bumonGokeiZandakaDataY = CType(bumonGokeiZandakaData.C_ZaiBumonGokeiZandaka.Select(fString.ToString, "GokeiCodeChar ASC"), CZaiBumonGokeiZandakaData.C_ZaiBumonGokeiZandakaRow())
                '部門郡別科目予算データ取得
                bumonGokeiKamokuYosanDataY = CType(bumonGokeiKamokuYosanData.C_ZaiBumonGokeiKamokuYosan.Select(fString.ToString, "GokeiCodeChar ASC"), CZaiBumonGokeiKamokuYosanData.C_ZaiBumonGokeiKamokuYosanRow())

                ' A line is processed if either the department balance selection or the department
                ' budget selection found something; the flag is turned off only when both are
                ' empty.
                recordExistFlg = True
                ' DataTable.Select returns an array rather than Nothing, so in practice the Length
                ' test on the next branch is the one that decides.
                If bumonGokeiZandakaDataY Is Nothing AndAlso bumonGokeiKamokuYosanDataY Is Nothing Then
                    recordExistFlg = False
                ElseIf bumonGokeiZandakaDataY.Length = 0 AndAlso bumonGokeiKamokuYosanDataY.Length = 0 Then
                    recordExistFlg = False
                End If

                ' Each line gets fresh debit and credit layout tables, so candidates gathered for
                ' an earlier line never take part in the code selection further down.
                chohyoOrderExDataY = New VZaiChohyoOrderExData
                chohyoOrderExDataZ = New VZaiChohyoOrderExData

                'データが取得できれば集計データを作成する
                If recordExistFlg Then
                    '部門郡累積残高データデータ作成
                    bumonGokeiZandakaDataX = MakeBumonGokeiZandakaData(tsukisu, chohyoOrderExDataX, bumonGokeiZandakaDataY)
                    '部門郡別科目予算データ作成
                    bumonGokeiKamokuYosanDataX = MakeBumonGokeiKamokuYosanData(tsukisu, chohyoOrderExDataX, bumonGokeiKamokuYosanDataY)
                End If

                'レコード有りフラグを立てる
                If bumonGokeiZandakaDataX Is Nothing AndAlso bumonGokeiKamokuYosanDataX Is Nothing Then
                    ' Checked again on the helper output: if both built arrays are empty, no
                    ' output row is written for the line, even though raw rows were selected.
                    recordExistFlg = False
                ElseIf bumonGokeiZandakaDataX.Length = 0 AndAlso bumonGokeiKamokuYosanDataX.Length = 0 Then
                    recordExistFlg = False
                End If

                '科目計残高データ作成
                If kamokuKbn = 0 Then
                    '科目残高データ作成
                    kamokuZandakaDataX = MakeKamokuZandakaData(chohyoOrderExDataX, kamokuZandakaDataK)
                Else
                    '計科目残高データ作成
                    gokeiKamokuZandakaDataX = MakeGokeiKamokuZandakaData(chohyoOrderExDataX, gokeiKamokuZandakaDataG)
                End If

                'データが取得できればレコードを作成する
                If recordExistFlg Then

                    '符号の設定
                    If chohyoOrderExDataX(0).SeifuKbn.Equals("M") Then
                        ' SeifuKbn M reverses the sign of every amount read from the balance and
                        ' budget rows, so a raw balance of 5000 on an M line is stored as -5000.
                        sign = -1D
                    Else
                        sign = 1D
                    End If

                    '部門予算管理科目別式集計表レコードの生成
                    bumonYosanKanriFormOutputMeisaiRow = bumonYosanKanriFormOutputMeisaiData.C_ZaiBumonYosanKanriFormOutputMeisai.NewC_ZaiBumonYosanKanriFormOutputMeisaiRow
                    '月数
                    bumonYosanKanriFormOutputMeisaiRow.Tsukisu = tsukisu
                    '部門内部ID
                    bumonYosanKanriFormOutputMeisaiRow.BumonNaibuID = bumonNaibuID(bumonIndex)
                    '表区分
                    bumonYosanKanriFormOutputMeisaiRow.HyoKbn = chohyoOrderExDataX(0).HyoKbn
                    '連番
                    bumonYosanKanriFormOutputMeisaiRow.Renban = chohyoOrderExDataX(0).GyoRenban
                    '枝番
                    bumonYosanKanriFormOutputMeisaiRow.Edaban = 0
                    '行区分
                    bumonYosanKanriFormOutputMeisaiRow.GyoKbn = chohyoOrderExDataX(0).GyoKbn

                    '科目列
                    If chohyoOrderExDataX.Length = 1 Then
                        '科目コード
                        If chohyoOrderExDataX(0).KamokuCode = 0 Then
                            ' A single-row line with KamokuCode 0 leaves the code column null
                            ' rather than printing 0.
                            bumonYosanKanriFormOutputMeisaiRow.SetKamokuCodeNull()
                        Else
                            ' KamokuCode is numeric in the layout row but stored as text, which
                            ' lets the multi-row path below store **** in the same column.
                            bumonYosanKanriFormOutputMeisaiRow.KamokuCode = chohyoOrderExDataX(0).KamokuCode.ToString
                        End If

                        '科目名
                        If chohyoOrderExDataX(0).GyoKbn.Equals("0") Then
                            ' Half-width and full-width spaces are both stripped from the display
                            ' name, so a name padded for alignment prints as one run of
                            ' characters.
                            bumonYosanKanriFormOutputMeisaiRow.KamokuName = Replace(Replace(chohyoOrderExDataX(0).KamokuHyojiName, " ", ""), "　", "")
                        Else
                            ' Total-account lines take GokeiHyojiName instead of KamokuHyojiName.
                            bumonYosanKanriFormOutputMeisaiRow.KamokuName = Replace(Replace(chohyoOrderExDataX(0).GokeiHyojiName, " ", ""), "　", "")
                        End If

                    Else

                        'データテーブル
                        checkData = New VZaiChohyoOrderExData
                        'チェック文字列
                        checkString = String.Empty
                        'チェックレコード
                        checkRow1 = Nothing
                        '科目行の場合は一番科目コードの若いコードを取得する
                        '計科目にも関わらず科目行で帳票位置が登録されることがあり対策
                        '借方
                        For i As Integer = 0 To chohyoOrderExDataY.V_ZaiChohyoOrderEx.Count - 1
                            '初回か、初回以降の場合は一個若いコードを取得していれば
                            If String.Empty.Equals(checkString) OrElse chohyoOrderExDataY.V_ZaiChohyoOrderEx(i).KamokuCodeChar < checkString Then
                                '文字列を置き換える
                                checkString = chohyoOrderExDataY.V_ZaiChohyoOrderEx(i).KamokuCodeChar
                                ' checkString is shared by the debit and credit loops, so the
                                ' credit side replaces the candidate only when its code is smaller
                                ' still. The comparison is on strings, so 1100 wins over 900
                                ' because 1 sorts before 9.
                                checkRow1 = checkData.V_ZaiChohyoOrderEx.NewV_ZaiChohyoOrderExRow
                                ' Assigning ItemArray copies the column values into a new row of
                                ' checkData, so checkRow1 does not depend on the source row
                                ' afterwards.
                                checkRow1.ItemArray = chohyoOrderExDataY.V_ZaiChohyoOrderEx(i).ItemArray
                                ' Every improvement is appended, so checkData may hold several
                                ' rows; only checkRow1, the last one appended, holds the smallest
                                ' code.
                                checkData.V_ZaiChohyoOrderEx.AddV_ZaiChohyoOrderExRow(checkRow1)
                            End If
                        Next
                        '貸方
                        For i As Integer = 0 To chohyoOrderExDataZ.V_ZaiChohyoOrderEx.Count - 1
                            '初回か、初回以降の場合は一個若いコードを取得していれば
                            If String.Empty.Equals(checkString) OrElse chohyoOrderExDataZ.V_ZaiChohyoOrderEx(i).KamokuCodeChar < checkString Then
                                '文字列を置き換える
                                checkString = chohyoOrderExDataZ.V_ZaiChohyoOrderEx(i).KamokuCodeChar
                                ' Same copy as on the debit side; checkRow1 always points at the
                                ' row that set the current checkString.
                                checkRow1 = checkData.V_ZaiChohyoOrderEx.NewV_ZaiChohyoOrderExRow
                                checkRow1.ItemArray = chohyoOrderExDataZ.V_ZaiChohyoOrderEx(i).ItemArray
                                checkData.V_ZaiChohyoOrderEx.AddV_ZaiChohyoOrderExRow(checkRow1)
                            End If
                        Next

                        '一番若いコードが取得できなかったらnull
                        If String.Empty.Equals(checkString) Then
                            ' With no candidate from either side, both the code column and the
                            ' name column are left null for a multi-row line.
                            bumonYosanKanriFormOutputMeisaiRow.SetKamokuCodeNull()
                            bumonYosanKanriFormOutputMeisaiRow.SetKamokuNameNull()

                        Else        '一番若いコード取得できたら

                            'コード出力区分を取得
                            If (checkRow1.CodeOutputKbn.Equals("0")) Then
                                ' For CodeOutputKbn 0, the code is printed only when it is
                                ' unambiguous. One row on each side with equal KamokuCode prints
                                ' the code, and one row on each side with different codes prints
                                ' ****. Exactly one side with a single row prints the code.
                                ' Neither side with exactly one row, for example 0 and 3 rows,
                                ' prints ****. The name is always that of the smallest-code row.
                                If chohyoOrderExDataY.V_ZaiChohyoOrderEx.Count = 1 _
                                    OrElse chohyoOrderExDataZ.V_ZaiChohyoOrderEx.Count = 1 Then

                                    If chohyoOrderExDataY.V_ZaiChohyoOrderEx.Count = 1 AndAlso chohyoOrderExDataZ.V_ZaiChohyoOrderEx.Count = 1 Then
                                        '片方のコードも一行ずつであれば比較して対処
                                        If (chohyoOrderExDataY.V_ZaiChohyoOrderEx(0).KamokuCode = chohyoOrderExDataZ.V_ZaiChohyoOrderEx(0).KamokuCode) Then
                                            '比較結果が同じなら
                                            bumonYosanKanriFormOutputMeisaiRow.KamokuCode = checkRow1.KamokuCode.ToString
                                            bumonYosanKanriFormOutputMeisaiRow.KamokuName = Replace(Replace(checkRow1.KamokuHyojiName, " ", ""), "　", "")
                                        Else
                                            '違ったら
                                            bumonYosanKanriFormOutputMeisaiRow.KamokuCode = "****"
                                            ' The debit and credit codes differ, so no single code
                                            ' stands for the line, but the name of the
                                            ' smallest-code row is still shown.
                                            bumonYosanKanriFormOutputMeisaiRow.KamokuName = Replace(Replace(checkRow1.KamokuHyojiName, " ", ""), "　", "")
                                        End If
                                    Else
                                        '片方が複数行なら
                                        bumonYosanKanriFormOutputMeisaiRow.KamokuCode = checkRow1.KamokuCode.ToString
                                        ' When exactly one side has a single row, the
                                        ' smallest-code row's code is printed even if the other
                                        ' side lists several codes.
                                        bumonYosanKanriFormOutputMeisaiRow.KamokuName = Replace(Replace(checkRow1.KamokuHyojiName, " ", ""), "　", "")
                                    End If
                                Else
                                    '両方が複数行の場合、科目コードを"****"で表示する。
                                    bumonYosanKanriFormOutputMeisaiRow.KamokuCode = "****"
                                    ' Reached when neither side has exactly one row, for example
                                    ' no debit rows and three credit rows.
                                    bumonYosanKanriFormOutputMeisaiRow.KamokuName = Replace(Replace(checkRow1.KamokuHyojiName, " ", ""), "　", "")
                                End If

                            Else    'コード出力区分が0以外なら
                                ' Any other CodeOutputKbn prints the smallest code and its name,
                                ' whatever the row counts are.
                                bumonYosanKanriFormOutputMeisaiRow.KamokuCode = checkRow1.KamokuCode.ToString
                                bumonYosanKanriFormOutputMeisaiRow.KamokuName = Replace(Replace(checkRow1.KamokuHyojiName, " ", ""), "　", "")
                            End If
                        End If


                    End If
                    '前月繰越累計(千円)
                    If tsukisu = 1 Then
                        ' The first month has no previous month to carry over from, so
                        ' ZengetsuRuikei is null.
                        bumonYosanKanriFormOutputMeisaiRow.SetZengetsuRuikeiNull()
                    ElseIf bumonGokeiZandakaDataX Is Nothing Then
                        ' Without built balance rows there is nothing to read, so the three actual
                        ' columns below are null as well.
                        bumonYosanKanriFormOutputMeisaiRow.SetZengetsuRuikeiNull()
                    ElseIf bumonGokeiZandakaDataX.Length = 0 Then
                        bumonYosanKanriFormOutputMeisaiRow.SetZengetsuRuikeiNull()
                    Else
                        ' The carried-over total is the Zandaka value of month tsukisu minus one
                        ' from the first built balance row. For tsukisu 4 that is month 3, while
                        ' TogetsuRuikei below reads month 4 of the same column.
                        bumonYosanKanriFormOutputMeisaiRow.ZengetsuRuikei = GetKingaku(tsukisu - 1, "Zandaka", bumonGokeiZandakaDataX(0)) * sign
                    End If
                    '当月発生額(千円)
                    If bumonGokeiZandakaDataX Is Nothing Then
                        bumonYosanKanriFormOutputMeisaiRow.SetTogetsuHasseiNull()
                    ElseIf bumonGokeiZandakaDataX.Length = 0 Then
                        bumonYosanKanriFormOutputMeisaiRow.SetTogetsuHasseiNull()
                    Else
                        ' The current-month amount comes from the HasseiGaku column for month
                        ' tsukisu, with the sign applied; only the first element of the built
                        ' array is read, so further elements play no part in the output.
                        bumonYosanKanriFormOutputMeisaiRow.TogetsuHassei = GetKingaku(tsukisu, "HasseiGaku", bumonGokeiZandakaDataX(0)) * sign
                    End If
                    '当月累計(千円)
                    If bumonGokeiZandakaDataX Is Nothing Then
                        bumonYosanKanriFormOutputMeisaiRow.SetTogetsuRuikeiNull()
                    ElseIf bumonGokeiZandakaDataX.Length = 0 Then
                        bumonYosanKanriFormOutputMeisaiRow.SetTogetsuRuikeiNull()
                    Else
                        bumonYosanKanriFormOutputMeisaiRow.TogetsuRuikei = GetKingaku(tsukisu, "Zandaka", bumonGokeiZandakaDataX(0)) * sign
                    End If

                    '売上割合(%)
                    If (bumonYosanKanriFormOutputMeisaiRow.HyoKbn = 1) Then
                        ' Percentages are taken against junUriageKingaku for HyoKbn 1 and against
                        ' tokiSeizoGenkaeKingaku for HyoKbn 2, and a zero base gives 0 instead of
                        ' a division. A TogetsuRuikei of 1234 against 5000 gives 24.68.
                        If Not (junUriageKingaku = 0) Then
                            bumonYosanKanriFormOutputMeisaiRow.UriageWariai = Math.RoundDown((bumonYosanKanriFormOutputMeisaiRow.TogetsuRuikei / junUriageKingaku) * 100, 2)
                        Else
                            bumonYosanKanriFormOutputMeisaiRow.UriageWariai = 0
                        End If
                    Else
                        If Not (tokiSeizoGenkaeKingaku = 0) Then
                            ' tokiSeizoGenkaeKingaku is the base for the HyoKbn 2 table; 2500
                            ' against 50000 gives 5.
                            bumonYosanKanriFormOutputMeisaiRow.UriageWariai = Math.RoundDown((bumonYosanKanriFormOutputMeisaiRow.TogetsuRuikei / tokiSeizoGenkaeKingaku) * 100, 2)
                        Else
                            bumonYosanKanriFormOutputMeisaiRow.UriageWariai = 0
                        End If
                    End If

                    '1人平均当月(千円)
                    If (bumonYosanKanriFormOutputMeisaiRow.HyoKbn = 1) Then
                        ' Per-head figures use the header's first row: HyoKbn 1 divides by
                        ' TogetsuEigyoNinzu, HyoKbn 2 divides by TogetsuSeizoNinzu, and a zero
                        ' count gives 0. A TogetsuHassei of 900 over 3 people gives 300.
                        If yosanKanriHeader.C_ZaiBumonYosanKanriFormOutputHeader(0).TogetsuEigyoNinzu <> 0 Then
                            bumonYosanKanriFormOutputMeisaiRow.HitoriHeikinTogetsu = Math.RoundDown(bumonYosanKanriFormOutputMeisaiRow.TogetsuHassei / yosanKanriHeader.C_ZaiBumonYosanKanriFormOutputHeader(0).TogetsuEigyoNinzu, 0)

                        Else
                            bumonYosanKanriFormOutputMeisaiRow.HitoriHeikinTogetsu = 0
                        End If
                    Else
                        If yosanKanriHeader.C_ZaiBumonYosanKanriFormOutputHeader(0).TogetsuSeizoNinzu <> 0 Then
                            bumonYosanKanriFormOutputMeisaiRow.HitoriHeikinTogetsu = Math.RoundDown(bumonYosanKanriFormOutputMeisaiRow.TogetsuHassei / yosanKanriHeader.C_ZaiBumonYosanKanriFormOutputHeader(0).TogetsuSeizoNinzu, 0)

                        Else
                            bumonYosanKanriFormOutputMeisaiRow.HitoriHeikinTogetsu = 0
                        End If
                    End If

                    '1人平均累計(千円)
                    If (bumonYosanKanriFormOutputMeisaiRow.HyoKbn = 1) Then
                        ' The cumulative per-head figure divides TogetsuRuikei by the average
                        ' counts HeikinEigyoNinzu or HeikinSeizoNinzu rather than by the
                        ' current-month counts.
                        If yosanKanriHeader.C_ZaiBumonYosanKanriFormOutputHeader(0).HeikinEigyoNinzu <> 0 Then
                            bumonYosanKanriFormOutputMeisaiRow.HitoriHeikinRuikei = Math.RoundDown(bumonYosanKanriFormOutputMeisaiRow.TogetsuRuikei / yosanKanriHeader.C_ZaiBumonYosanKanriFormOutputHeader(0).HeikinEigyoNinzu, 0)

                        Else
                            bumonYosanKanriFormOutputMeisaiRow.HitoriHeikinRuikei = 0
                        End If
                    Else
                        If yosanKanriHeader.C_ZaiBumonYosanKanriFormOutputHeader(0).HeikinSeizoNinzu <> 0 Then
                            bumonYosanKanriFormOutputMeisaiRow.HitoriHeikinRuikei = Math.RoundDown(bumonYosanKanriFormOutputMeisaiRow.TogetsuRuikei / yosanKanriHeader.C_ZaiBumonYosanKanriFormOutputHeader(0).HeikinSeizoNinzu, 0)

                        Else
                            bumonYosanKanriFormOutputMeisaiRow.HitoriHeikinRuikei = 0
                        End If
                    End If

                    '年間予算残高
                    If bumonGokeiKamokuYosanDataX Is Nothing Then
                        ' NenkanYosan comes only from NenYosanGaku in the first built budget row;
                        ' with no budget rows it stays null.
                        bumonYosanKanriFormOutputMeisaiRow.SetNenkanYosanNull()
                    ElseIf bumonGokeiKamokuYosanDataX.Length = 0 Then
                        bumonYosanKanriFormOutputMeisaiRow.SetNenkanYosanNull()
                    Else
                        '年間予算
                        bumonYosanKanriFormOutputMeisaiRow.NenkanYosan = bumonGokeiKamokuYosanDataX(0).NenYosanGaku * sign
                    End If
                    '予算残高
                    bumonYosanKanriFormOutputMeisaiRow.YosanZandaka = bumonYosanKanriFormOutputMeisaiRow.NenkanYosan - bumonYosanKanriFormOutputMeisaiRow.TogetsuRuikei
                    '予算消化率
                    If bumonYosanKanriFormOutputMeisaiRow.NenkanYosan <> 0 Then
                        ' YosanZandaka above is the annual budget minus the cumulative actual, so
                        ' 12000 - 3000 = 9000. The outer test keeps a zero annual budget from
                        ' being a divisor, and with a budget of 12000 and a TogetsuRuikei of 3000
                        ' the rate is 25. Both values carry the same sign, so SeifuKbn does not
                        ' change the rate.
                        If bumonGokeiKamokuYosanDataX Is Nothing Then
                            bumonYosanKanriFormOutputMeisaiRow.SetYosanShokaritsuNull()
                        ElseIf bumonGokeiKamokuYosanDataX.Length = 0 Then
                            bumonYosanKanriFormOutputMeisaiRow.SetYosanShokaritsuNull()
                        Else
                            bumonYosanKanriFormOutputMeisaiRow.YosanShokaritsu = Math.RoundDown(bumonYosanKanriFormOutputMeisaiRow.TogetsuRuikei / bumonYosanKanriFormOutputMeisaiRow.NenkanYosan * 100, 2)
                        End If
                    Else
                        ' A zero annual budget gives a rate of 0 rather than null.
                        bumonYosanKanriFormOutputMeisaiRow.YosanShokaritsu = 0
                    End If

                    '会社割合(%)
                    If kamokuKbn = 0 Then
                        ' kamokuKbn picks the company-wide denominator: account lines use the
                        ' account balance for month tsukisu, and total-account lines use the
                        ' total-account balance. A missing company row leaves the column null, and
                        ' a zero balance gives 0.
                        If kamokuZandakaDataX Is Nothing Then
                            bumonYosanKanriFormOutputMeisaiRow.SetKaishaWariaiNull()
                        ElseIf kamokuZandakaDataX.Length = 0 Then
                            bumonYosanKanriFormOutputMeisaiRow.SetKaishaWariaiNull()
                        Else
                            If GetKingakuK(tsukisu, "Zandaka", kamokuZandakaDataX(0)) <> 0 Then
                                ' TogetsuRuikei already carries the sign, and multiplying by
                                ' sign again gives s × s = 1. The ratio therefore
                                ' compares the department's unsigned balance with the
                                ' company's balance, whatever SeifuKbn is.
                                bumonYosanKanriFormOutputMeisaiRow.KaishaWariai = Math.RoundDown(bumonYosanKanriFormOutputMeisaiRow.TogetsuRuikei / GetKingakuK(tsukisu, "Zandaka", kamokuZandakaDataX(0)) * sign * 100, 2)
                            Else
                                ' A zero company balance would be a divisor of zero, so the share
                                ' is set to 0.
                                bumonYosanKanriFormOutputMeisaiRow.KaishaWariai = 0
                            End If
                        End If
                    Else
                        If gokeiKamokuZandakaDataX Is Nothing Then
                            bumonYosanKanriFormOutputMeisaiRow.SetKaishaWariaiNull()
                        ElseIf gokeiKamokuZandakaDataX.Length = 0 Then
                            bumonYosanKanriFormOutputMeisaiRow.SetKaishaWariaiNull()
                        Else
                            If GetKingakuG(tsukisu, "Zandaka", gokeiKamokuZandakaDataX(0)) <> 0 Then
                                ' With sign -1, a department TogetsuRuikei of -2000 against a
                                ' company balance of 8000 gives -2000 / 8000 * -1 * 100 = 25.
                                bumonYosanKanriFormOutputMeisaiRow.KaishaWariai = Math.RoundDown(bumonYosanKanriFormOutputMeisaiRow.TogetsuRuikei / GetKingakuG(tsukisu, "Zandaka", gokeiKamokuZandakaDataX(0)) * sign * 100, 2)
                            Else
                                bumonYosanKanriFormOutputMeisaiRow.KaishaWariai = 0
                            End If
                        End If
                    End If

                    '1か月平均発生額
                    If tsukisu < ChohyoNumber Then
                        ' Before ChohyoNumber months, the cumulative total is averaged over
                        ' tsukisu months, and otherwise over 12; tsukisu must be at least 1 on the
                        ' first path. If 3 is below ChohyoNumber, a TogetsuRuikei of 900 at
                        ' tsukisu 3 averages 300.
                        bumonYosanKanriFormOutputMeisaiRow.HeikinHasseiGaku = Math.RoundDown(bumonYosanKanriFormOutputMeisaiRow.TogetsuRuikei / CType(tsukisu, Decimal), 0)
                    Else
                        bumonYosanKanriFormOutputMeisaiRow.HeikinHasseiGaku = Math.RoundDown(bumonYosanKanriFormOutputMeisaiRow.TogetsuRuikei / CDec(12), 0)
                    End If
                    '予算配分額
                    If tsukisu < 12 Then
                        ' The remaining budget is spread over the months left in the year, so a
                        ' YosanZandaka of 6000 at tsukisu 9 gives 6000 / 3 = 2000. From month 12
                        ' on there are no months left, so the column is null instead of a division
                        ' by zero or by a negative count.
                        bumonYosanKanriFormOutputMeisaiRow.HeikinYosanHaibunGaku = Math.RoundDown(bumonYosanKanriFormOutputMeisaiRow.YosanZandaka / CType(12 - tsukisu, Decimal), 0)
                    Else
                        bumonYosanKanriFormOutputMeisaiRow.SetHeikinYosanHaibunGakuNull()
                    End If
                    '予実差額
                    If tsukisu < 12 Then
                        ' Positive when the monthly allocation still exceeds the average monthly
                        ' actual; a 2000 allocation against a 1500 average gives 500.
                        bumonYosanKanriFormOutputMeisaiRow.HeikinYosanSagaku = bumonYosanKanriFormOutputMeisaiRow.HeikinYosanHaibunGaku - bumonYosanKanriFormOutputMeisaiRow.HeikinHasseiGaku
                    Else
                        bumonYosanKanriFormOutputMeisaiRow.SetHeikinYosanSagakuNull()
                    End If
                    '予算構成比
                    If bumonGokeiKamokuYosanDataX Is Nothing Then
                        ' YosanKoseihi relates the annual budget to tokiSeizoGenkaeKingakuY for
                        ' both HyoKbn values; 5000 against 100000 gives 5.
                        bumonYosanKanriFormOutputMeisaiRow.SetYosanKoseihiNull()
                    ElseIf bumonGokeiKamokuYosanDataX.Length = 0 Then
                        bumonYosanKanriFormOutputMeisaiRow.SetYosanKoseihiNull()
                    Else
                        '予算合計額が0なら、予算構成比を0に設定する
                        If tokiSeizoGenkaeKingakuY = 0 Then
                            ' A zero base gives 0, while missing budget rows above give null, so
                            ' the two cases stay distinguishable on the report.
                            bumonYosanKanriFormOutputMeisaiRow.YosanKoseihi = 0
                        Else
                            bumonYosanKanriFormOutputMeisaiRow.YosanKoseihi = Math.RoundDown(bumonYosanKanriFormOutputMeisaiRow.NenkanYosan / tokiSeizoGenkaeKingakuY * 100, 2)
                        End If
                    End If
                    '当月予算
                    If bumonGokeiKamokuYosanDataX Is Nothing Then
                        bumonYosanKanriFormOutputMeisaiRow.SetTogetsuYosanNull()
                    ElseIf bumonGokeiKamokuYosanDataX.Length = 0 Then
                        bumonYosanKanriFormOutputMeisaiRow.SetTogetsuYosanNull()
                    Else
                        ' The month's budget is read from YosanGaku for month tsukisu only while
                        ' tsukisu is below ChohyoNumber; otherwise the column is null.
                        If tsukisu < ChohyoNumber Then
                            bumonYosanKanriFormOutputMeisaiRow.TogetsuYosan = GetKingakuY(tsukisu, "YosanGaku", bumonGokeiKamokuYosanDataX(0)) * sign
                        Else
                            '2008/07/03　修正
                            bumonYosanKanriFormOutputMeisaiRow.SetTogetsuYosanNull()
                        End If
                    End If
                    '当月予実差額
                    bumonYosanKanriFormOutputMeisaiRow.TogetsuYosanSagaku = bumonYosanKanriFormOutputMeisaiRow.TogetsuYosan - bumonYosanKanriFormOutputMeisaiRow.TogetsuHassei
                    '当月予算消化率
                    If bumonYosanKanriFormOutputMeisaiRow.TogetsuYosan = 0 Then
                        ' TogetsuYosanSagaku above is the month's budget minus the actual. The
                        ' consumption rate divides the actual by the budget, so 450 against 600
                        ' gives 75, and a zero budget gives 0.
                        bumonYosanKanriFormOutputMeisaiRow.TogetsuYosanShokaritsu = 0
                    Else
                        ' Both values carry the sign, so the rate comes out the same for M and
                        ' non-M lines.
                        bumonYosanKanriFormOutputMeisaiRow.TogetsuYosanShokaritsu = Math.RoundDown(bumonYosanKanriFormOutputMeisaiRow.TogetsuHassei / bumonYosanKanriFormOutputMeisaiRow.TogetsuYosan * 100, 2)
                    End If

                    'データ追加判断用
                    recordExistFlg6 = True

                    'データを編集
                    'データを追加するかどうか判定する
                    If bumonYosanKanriFormOutputMeisaiRow.HyoKbn = 1 Then
                        ' A HyoKbn 1 row is dropped only when all ten listed amounts are zero;
                        ' besides the actual and budget amounts, this set includes the averages
                        ' HeikinHasseiGaku, HeikinYosanHaibunGaku and HeikinYosanSagaku.
                        If bumonYosanKanriFormOutputMeisaiRow.ZengetsuRuikei = 0 _
                        AndAlso bumonYosanKanriFormOutputMeisaiRow.TogetsuHassei = 0 _
                        AndAlso bumonYosanKanriFormOutputMeisaiRow.TogetsuRuikei = 0 _
                        AndAlso bumonYosanKanriFormOutputMeisaiRow.HeikinHasseiGaku = 0 _
                        AndAlso bumonYosanKanriFormOutputMeisaiRow.HitoriHeikinTogetsu = 0 _
                        AndAlso bumonYosanKanriFormOutputMeisaiRow.HitoriHeikinRuikei = 0 _
                        AndAlso bumonYosanKanriFormOutputMeisaiRow.NenkanYosan = 0 _
                        AndAlso bumonYosanKanriFormOutputMeisaiRow.YosanZandaka = 0 _
                        AndAlso bumonYosanKanriFormOutputMeisaiRow.HeikinYosanHaibunGaku = 0 _
                        AndAlso bumonYosanKanriFormOutputMeisaiRow.HeikinYosanSagaku = 0 _
                        Then
                            '全て0ならデータを追加しない
                            recordExistFlg6 = False
                        End If
                    ElseIf bumonYosanKanriFormOutputMeisaiRow.HyoKbn = 2 Then
                        ' HyoKbn 2 uses a different set of nine: it leaves out the average and
                        ' allocation columns tested for HyoKbn 1 and tests the month's budget
                        ' TogetsuYosan and TogetsuYosanSagaku instead.
                        If bumonYosanKanriFormOutputMeisaiRow.ZengetsuRuikei = 0 _
                        AndAlso bumonYosanKanriFormOutputMeisaiRow.TogetsuHassei = 0 _
                        AndAlso bumonYosanKanriFormOutputMeisaiRow.TogetsuRuikei = 0 _
                        AndAlso bumonYosanKanriFormOutputMeisaiRow.HitoriHeikinTogetsu = 0 _
                        AndAlso bumonYosanKanriFormOutputMeisaiRow.HitoriHeikinRuikei = 0 _
                        AndAlso bumonYosanKanriFormOutputMeisaiRow.NenkanYosan = 0 _
                        AndAlso bumonYosanKanriFormOutputMeisaiRow.YosanZandaka = 0 _
                        AndAlso bumonYosanKanriFormOutputMeisaiRow.TogetsuYosan = 0 _
                        AndAlso bumonYosanKanriFormOutputMeisaiRow.TogetsuYosanSagaku = 0 _
                        Then
                            '全て0ならデータを追加しない
                            recordExistFlg6 = False
                        End If
                    End If

                    ' Budget-derived columns are converted to thousands only after every ratio and
                    ' difference above has been computed from the full amounts, so percentages
                    ' such as YosanShokaritsu are not affected; an annual budget of 12345000 is
                    ' stored as 12345. The actual amounts are not divided here.
                    If recordExistFlg6 = True Then
                        bumonYosanKanriFormOutputMeisaiRow.NenkanYosan = Math.RoundDown(bumonYosanKanriFormOutputMeisaiRow.NenkanYosan / 1000, 0)
                        bumonYosanKanriFormOutputMeisaiRow.YosanZandaka = Math.RoundDown(bumonYosanKanriFormOutputMeisaiRow.YosanZandaka / 1000, 0)
                        bumonYosanKanriFormOutputMeisaiRow.HeikinYosanHaibunGaku = Math.RoundDown(bumonYosanKanriFormOutputMeisaiRow.HeikinYosanHaibunGaku / 1000, 0)
                        bumonYosanKanriFormOutputMeisaiRow.HeikinYosanSagaku = Math.RoundDown(bumonYosanKanriFormOutputMeisaiRow.HeikinYosanSagaku / 1000, 0)
                        bumonYosanKanriFormOutputMeisaiRow.TogetsuYosan = Math.RoundDown(bumonYosanKanriFormOutputMeisaiRow.TogetsuYosan / 1000, 0)
                        ' TogetsuYosanSagaku was computed from the full amounts, so the difference
                        ' itself is divided once rather than each of its parts.
                        bumonYosanKanriFormOutputMeisaiRow.TogetsuYosanSagaku = Math.RoundDown(bumonYosanKanriFormOutputMeisaiRow.TogetsuYosanSagaku / 1000, 0)
                    End If


                    ' A row from NewC_ZaiBumonYosanKanriFormOutputMeisaiRow belongs to no table
                    ' until this Add, so a dropped row simply goes out of scope.
                    If (recordExistFlg6 = True) Then
                        '部門予算管理科目別式集計表出力データの追加
                        bumonYosanKanriFormOutputMeisaiData.C_ZaiBumonYosanKanriFormOutputMeisai.AddC_ZaiBumonYosanKanriFormOutputMeisaiRow(bumonYosanKanriFormOutputMeisaiRow)
                    End If

                    '共通費有無の初期化
                    kyutuuhiFlg = False

                    '共通費の行を取得
                    For j = 0 To chohyoOrderExDataX.Length - 1
                        '科目の行だった場合
                        If chohyoOrderExDataX(0).GyoKbn.Equals("0") Then
                            '給与比較
                            For k = 0 To kyutuuhiKamokuNaibuID.Count - 1
                                '取得した科目の行が給与関係の行だった場合
                                If chohyoOrderExDataX(j).InyoKamokuNaibuID = CType(kyutuuhiKamokuNaibuID(k), Integer) Then
                                    ' The first group row's GyoKbn decides which ID list is
                                    ' searched, but every row j of the group is compared, with
                                    ' list elements converted by CType to Integer. Exit For on the
                                    ' next line leaves only the loop over the list, and the loop
                                    ' over group rows ends at the Exit For further down once the
                                    ' flag is set.
                                    kyutuuhiFlg = True
                                    Exit For
                                End If
                            Next
                        Else
                            '取得した行が科目の行ではなかった場合計科目の内部IDとの比較を行う
                            '給与比較
                            For k = 0 To kyutuuhiGokeiKamokuNaibuID.Count - 1
                                '取得した科目の行が給与関係の行だった場合
                                If chohyoOrderExDataX(j).InyoKamokuNaibuID = CType(kyutuuhiGokeiKamokuNaibuID(k), Integer) Then
                                    ' Total-account lines compare against
                                    ' kyutuuhiGokeiKamokuNaibuID instead; a match ends the search
                                    ' the same way.
                                    kyutuuhiFlg = True
                                    '取得終了
                                    Exit For
                                End If
                            Next
                        End If
                        ' The common-cost row shares HyoKbn and Renban with the main row but has
                        ' Edaban 1. It is built only when the line itself passed recordExistFlg,
                        ' and it does not depend on whether the main row was kept.
                        If kyutuuhiFlg = True Then
                            'データを編集
                            '帳票部分個別作成
                            '部門予算管理科目別式集計表レコードの生成
                            bumonYosanKanriFormOutputMeisaiRow = bumonYosanKanriFormOutputMeisaiData.C_ZaiBumonYosanKanriFormOutputMeisai.NewC_ZaiBumonYosanKanriFormOutputMeisaiRow
                            '月数
                            bumonYosanKanriFormOutputMeisaiRow.Tsukisu = tsukisu
                            '部門内部ID
                            bumonYosanKanriFormOutputMeisaiRow.BumonNaibuID = bumonNaibuID(bumonIndex)
                            '表区分
                            bumonYosanKanriFormOutputMeisaiRow.HyoKbn = chohyoOrderExDataX(j).HyoKbn
                            '連番
                            bumonYosanKanriFormOutputMeisaiRow.Renban = chohyoOrderExDataX(j).GyoRenban
                            '枝番
                            bumonYosanKanriFormOutputMeisaiRow.Edaban = 1
                            '行区分
                            bumonYosanKanriFormOutputMeisaiRow.GyoKbn = chohyoOrderExDataX(j).GyoKbn
                            '科目名
                            '単体、連結チェック
                            If shijiData.HaifuKbn = True Then
                                '単体
                                bumonYosanKanriFormOutputMeisaiRow.KamokuName = "(内共通費配賦額)"
                            Else
                                '連結
                                bumonYosanKanriFormOutputMeisaiRow.KamokuName = "(共通費配賦額)"
                            End If
                            '科目コード
                            bumonYosanKanriFormOutputMeisaiRow.SetKamokuCodeNull()
                            '前月繰越累計(千円)
                            If tsukisu = 1 Then
                                ' The allocation row reads the Haifu columns instead of Zandaka
                                ' and HasseiGaku: the previous month of HaifuRuikeiGaku, and the
                                ' current month of HaifuHasseiGaku and HaifuRuikeiGaku, with the
                                ' same sign as the main row.
                                bumonYosanKanriFormOutputMeisaiRow.SetZengetsuRuikeiNull()
                            ElseIf bumonGokeiZandakaDataX Is Nothing Then
                                bumonYosanKanriFormOutputMeisaiRow.SetZengetsuRuikeiNull()
                            ElseIf bumonGokeiZandakaDataX.Length = 0 Then
                                bumonYosanKanriFormOutputMeisaiRow.SetZengetsuRuikeiNull()
                            Else
                                bumonYosanKanriFormOutputMeisaiRow.ZengetsuRuikei = GetKingaku(tsukisu - 1, "HaifuRuikeiGaku", bumonGokeiZandakaDataX(0)) * sign
                            End If
                            '当月発生額(千円)
                            If bumonGokeiZandakaDataX Is Nothing Then
                                bumonYosanKanriFormOutputMeisaiRow.SetTogetsuHasseiNull()
                            ElseIf bumonGokeiZandakaDataX.Length = 0 Then
                                bumonYosanKanriFormOutputMeisaiRow.SetTogetsuHasseiNull()
                            Else
                                bumonYosanKanriFormOutputMeisaiRow.TogetsuHassei = GetKingaku(tsukisu, "HaifuHasseiGaku", bumonGokeiZandakaDataX(0)) * sign
                            End If
                            '当月累計(千円)
                            If bumonGokeiZandakaDataX Is Nothing Then
                                bumonYosanKanriFormOutputMeisaiRow.SetTogetsuRuikeiNull()
                            ElseIf bumonGokeiZandakaDataX.Length = 0 Then
                                bumonYosanKanriFormOutputMeisaiRow.SetTogetsuRuikeiNull()
                            Else
                                bumonYosanKanriFormOutputMeisaiRow.TogetsuRuikei = GetKingaku(tsukisu, "HaifuRuikeiGaku", bumonGokeiZandakaDataX(0)) * sign
                            End If

                            '売上割合(%)
                            bumonYosanKanriFormOutputMeisaiRow.SetUriageWariaiNull()

                            '1人平均当月(千円)
                            If bumonYosanKanriFormOutputMeisaiRow.HyoKbn = 1 Then
                                ' Per-head figures repeat the main row's rules but use the
                                ' allocated amounts; the budget, ratio and company-share columns
                                ' that follow are all set null on this row.
                                If yosanKanriHeader.C_ZaiBumonYosanKanriFormOutputHeader(0).TogetsuEigyoNinzu <> 0 Then
                                    bumonYosanKanriFormOutputMeisaiRow.HitoriHeikinTogetsu = Math.RoundDown(bumonYosanKanriFormOutputMeisaiRow.TogetsuHassei / yosanKanriHeader.C_ZaiBumonYosanKanriFormOutputHeader(0).TogetsuEigyoNinzu, 0)
                                Else
                                    bumonYosanKanriFormOutputMeisaiRow.HitoriHeikinTogetsu = 0
                                End If
                            Else
                                If yosanKanriHeader.C_ZaiBumonYosanKanriFormOutputHeader(0).TogetsuSeizoNinzu <> 0 Then
                                    bumonYosanKanriFormOutputMeisaiRow.HitoriHeikinTogetsu = Math.RoundDown(bumonYosanKanriFormOutputMeisaiRow.TogetsuHassei / yosanKanriHeader.C_ZaiBumonYosanKanriFormOutputHeader(0).TogetsuSeizoNinzu, 0)
                                Else
                                    bumonYosanKanriFormOutputMeisaiRow.HitoriHeikinTogetsu = 0
                                End If
                            End If

                            '1人平均累計(千円)
                            If bumonYosanKanriFormOutputMeisaiRow.HyoKbn = 1 Then
                                If yosanKanriHeader.C_ZaiBumonYosanKanriFormOutputHeader(0).HeikinEigyoNinzu <> 0 Then
                                    bumonYosanKanriFormOutputMeisaiRow.HitoriHeikinRuikei = Math.RoundDown(bumonYosanKanriFormOutputMeisaiRow.TogetsuRuikei / yosanKanriHeader.C_ZaiBumonYosanKanriFormOutputHeader(0).HeikinEigyoNinzu, 0)
                                Else
                                    bumonYosanKanriFormOutputMeisaiRow.HitoriHeikinRuikei = 0
                                End If
                            Else
                                If yosanKanriHeader.C_ZaiBumonYosanKanriFormOutputHeader(0).HeikinSeizoNinzu <> 0 Then
                                    bumonYosanKanriFormOutputMeisaiRow.HitoriHeikinRuikei = Math.RoundDown(bumonYosanKanriFormOutputMeisaiRow.TogetsuRuikei / yosanKanriHeader.C_ZaiBumonYosanKanriFormOutputHeader(0).HeikinSeizoNinzu, 0)
                                Else
                                    bumonYosanKanriFormOutputMeisaiRow.HitoriHeikinRuikei = 0
                                End If
                            End If
                            '年間予算
                            bumonYosanKanriFormOutputMeisaiRow.SetNenkanYosanNull()
                            '予算残高
                            bumonYosanKanriFormOutputMeisaiRow.SetYosanZandakaNull()
                            '予算消化率
                            bumonYosanKanriFormOutputMeisaiRow.SetYosanShokaritsuNull()
                            '会社割合(%)
                            bumonYosanKanriFormOutputMeisaiRow.SetKaishaWariaiNull()
                            '1か月平均発生額
                            If tsukisu < ChohyoNumber Then
                                ' Averaged the same way as the main row: over tsukisu months
                                ' before ChohyoNumber and over 12 after it.
                                bumonYosanKanriFormOutputMeisaiRow.HeikinHasseiGaku = Math.RoundDown(bumonYosanKanriFormOutputMeisaiRow.TogetsuRuikei / CType(tsukisu, Decimal), 0)
                            Else
                                bumonYosanKanriFormOutputMeisaiRow.HeikinHasseiGaku = Math.RoundDown(bumonYosanKanriFormOutputMeisaiRow.TogetsuRuikei / CDec(12), 0)
                            End If
                            '予算配分額
                            bumonYosanKanriFormOutputMeisaiRow.SetHeikinYosanHaibunGakuNull()
                            '予実差額
                            bumonYosanKanriFormOutputMeisaiRow.SetHeikinYosanSagakuNull()
                            '予算構成比
                            bumonYosanKanriFormOutputMeisaiRow.SetYosanKoseihiNull()
                            '当月予算
                            bumonYosanKanriFormOutputMeisaiRow.SetTogetsuYosanNull()
                            '当月予実差額
                            bumonYosanKanriFormOutputMeisaiRow.SetTogetsuYosanSagakuNull()
                            '当月予算消化率
                            bumonYosanKanriFormOutputMeisaiRow.SetTogetsuYosanShokaritsuNull()

                            'レコード有りフラグを立てる用
                            recordExistFlg2 = False

                            'データを編集
                            'データを追加するかどうか判定する
                            If bumonYosanKanriFormOutputMeisaiRow.HyoKbn = 1 Then
                                ' recordExistFlg2 starts False and is set only when some tested
                                ' value is nonzero; HyoKbn 1 tests six amounts, and HyoKbn 2 tests
                                ' the same ones without HeikinHasseiGaku.
                                If bumonYosanKanriFormOutputMeisaiRow.ZengetsuRuikei = 0 _
                                AndAlso bumonYosanKanriFormOutputMeisaiRow.TogetsuHassei = 0 _
                                AndAlso bumonYosanKanriFormOutputMeisaiRow.TogetsuRuikei = 0 _
                                AndAlso bumonYosanKanriFormOutputMeisaiRow.HitoriHeikinTogetsu = 0 _
                                AndAlso bumonYosanKanriFormOutputMeisaiRow.HitoriHeikinRuikei = 0 _
                                AndAlso bumonYosanKanriFormOutputMeisaiRow.HeikinHasseiGaku = 0 _
                                Then
                                    '全て0ならデータを追加しない
                                Else
                                    recordExistFlg2 = True
                                End If
                            ElseIf bumonYosanKanriFormOutputMeisaiRow.HyoKbn = 2 Then
                                If bumonYosanKanriFormOutputMeisaiRow.ZengetsuRuikei = 0 _
                                AndAlso bumonYosanKanriFormOutputMeisaiRow.TogetsuHassei = 0 _
                                AndAlso bumonYosanKanriFormOutputMeisaiRow.TogetsuRuikei = 0 _
                                AndAlso bumonYosanKanriFormOutputMeisaiRow.HitoriHeikinTogetsu = 0 _
                                AndAlso bumonYosanKanriFormOutputMeisaiRow.HitoriHeikinRuikei = 0 _
                                Then
                                    '全て0ならデータを追加しない
                                Else
                                    recordExistFlg2 = True
                                End If
                            End If

                            'データを追加
                            If recordExistFlg2 = True Then
                                bumonYosanKanriFormOutputMeisaiRow.NenkanYosan = Math.RoundDown(bumonYosanKanriFormOutputMeisaiRow.NenkanYosan / 1000, 0)
                                bumonYosanKanriFormOutputMeisaiRow.YosanZandaka = Math.RoundDown(bumonYosanKanriFormOutputMeisaiRow.YosanZandaka / 1000, 0)
                                bumonYosanKanriFormOutputMeisaiRow.HeikinYosanHaibunGaku = Math.RoundDown(bumonYosanKanriFormOutputMeisaiRow.HeikinYosanHaibunGaku / 1000, 0)
                                bumonYosanKanriFormOutputMeisaiRow.HeikinYosanSagaku = Math.RoundDown(bumonYosanKanriFormOutputMeisaiRow.HeikinYosanSagaku / 1000, 0)
                                bumonYosanKanriFormOutputMeisaiRow.TogetsuYosan = Math.RoundDown(bumonYosanKanriFormOutputMeisaiRow.TogetsuYosan / 1000, 0)
                                bumonYosanKanriFormOutputMeisaiRow.TogetsuYosanSagaku = Math.RoundDown(bumonYosanKanriFormOutputMeisaiRow.TogetsuYosanSagaku / 1000, 0)

                                '部門予算管理科目別式集計表出力データの追加
                                bumonYosanKanriFormOutputMeisaiData.C_ZaiBumonYosanKanriFormOutputMeisai.AddC_ZaiBumonYosanKanriFormOutputMeisaiRow(bumonYosanKanriFormOutputMeisaiRow)

                            End If

                            '共通費の行は行連番ごとに一行のみ
                            Exit For

                        End If

                    Next

                End If

                '同じ行連番の行を読み飛ばす
                intCount = intCount + (chohyoOrderExDataX.Length - 1)

            Next intCount

        Next intHyoKbn


        ' Rows come out ordered by HyoKbn, then GyoRenban, with a common-cost row right after its
        ' line's main row when both exist; every row belongs to bumonNaibuID(bumonIndex).
        Return bumonYosanKanriFormOutputMeisaiData

    End Function

#End Region



End Class
