' Helpers for the interim settlement statements: they scale shareholders' equity statement amounts
' down by 1000, subtract an earlier month's P/L balance, fill a balance row from a report-order
' row, fold deduction rows into target rows, and place amounts and KasenKbn values into the L/C/R
' columns. A row built by CreateKessanshoZandakaRow starts with Zandaka 0, empty L/C/R amounts and
' KasenKbnL/C/R "0". The deduction routines then move Zandaka between rows found by filter
' expressions and delete the source rows. SetZandakLCR and SetZandakLCRwithSeifuKbn place amounts
' by KingakuHaichiKbn. The SetKasenKbnLCR overloads use the resulting null/non-null L/C/R pattern
' to pick a column.
Option Strict On
Option Explicit On

Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Cf.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Cf.Data
Imports Jalnorex.Ixvorio.Zai.Fw.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Ks.Data
Imports Jalnorex.Ixvorio.Zai.Ks.DataAccess
Imports Jalnorex.Ixvorio.Zai.Ms.BusinessLogic

Partial Public Class ZaiKsCreateChukanKessanBusinessLogic
    Inherits BusinessLogicBase

#Region "サブ処理ロジック"

    ''' <summary>
    ''' 株主資本等変動計算書データを千円単位に変換します。
    ''' </summary>
    ''' <param name="kabunushiData">株主資本等変動計算書データ</param>
    ''' <returns>株主資本等変動計算書データ千円単位変換後（引数のデータ）</returns>
    ''' <remarks></remarks>
    Private Function ConvertSenYenTani _
        (ByVal kabunushiData As CZaiKessanshoKabuYokoHyouData.C_ZaiKessanshoKabuYokoHyouDataTable) _
        As CZaiKessanshoKabuYokoHyouData.C_ZaiKessanshoKabuYokoHyouDataTable

        ' Edits the passed table in place and returns that same instance. Null amount columns are
        ' skipped, so they stay null rather than becoming 0. Each non-null amount is divided by
        ' 1000 and the quotient is passed to Math.RoundDownAfterPoint with 0 digits; for example
        ' 1,234,567 gives a quotient of 1234.567 before rounding.
        For Each row As CZaiKessanshoKabuYokoHyouData.C_ZaiKessanshoKabuYokoHyouRow In kabunushiData
            If Not row.IsShihonkinNull Then
                row.Shihonkin = Math.RoundDownAfterPoint((row.Shihonkin / 1000), 0)
            End If

            If Not row.IsShihonJunbikinNull Then
                row.ShihonJunbikin = Math.RoundDownAfterPoint((row.ShihonJunbikin / 1000), 0)
            End If

            If Not row.IsSonotaShihonjoyokinNull Then
                row.SonotaShihonjoyokin = Math.RoundDownAfterPoint((row.SonotaShihonjoyokin / 1000), 0)
            End If

            If Not row.IsShihonjoyokinGokeiNull Then
                row.ShihonjoyokinGokei = Math.RoundDownAfterPoint((row.ShihonjoyokinGokei / 1000), 0)
            End If

            If Not row.IsRiekiJunbikinNull Then
                row.RiekiJunbikin = Math.RoundDownAfterPoint((row.RiekiJunbikin / 1000), 0)
            End If

            If Not row.IsTsumitatekin1Null Then
                row.Tsumitatekin1 = Math.RoundDownAfterPoint((row.Tsumitatekin1 / 1000), 0)
            End If

            If Not row.IsTsumitatekin2Null Then
                row.Tsumitatekin2 = Math.RoundDownAfterPoint((row.Tsumitatekin2 / 1000), 0)
            End If

            If Not row.IsKurinobeRiekiJoyokinNull Then
                row.KurinobeRiekiJoyokin = Math.RoundDownAfterPoint((row.KurinobeRiekiJoyokin / 1000), 0)
            End If

            If Not row.IsRiekiJoyokinGokeiNull Then
                row.RiekiJoyokinGokei = Math.RoundDownAfterPoint((row.RiekiJoyokinGokei / 1000), 0)
            End If

            If Not row.IsJikoKabusikiNull Then
                row.JikoKabusiki = Math.RoundDownAfterPoint((row.JikoKabusiki / 1000), 0)
            End If

            If Not row.IsKabunushiShihonGokeiNull Then
                row.KabunushiShihonGokei = Math.RoundDownAfterPoint((row.KabunushiShihonGokei / 1000), 0)
            End If

            If Not row.IsSonotaYukashokenHyokasagakukinNull Then
                row.SonotaYukashokenHyokasagakukin = Math.RoundDownAfterPoint((row.SonotaYukashokenHyokasagakukin / 1000), 0)
            End If

            If Not row.IsKurinobeHedgeSonnekiNull Then
                row.KurinobeHedgeSonneki = Math.RoundDownAfterPoint((row.KurinobeHedgeSonneki / 1000), 0)
            End If

            If Not row.IsHyokaKansanSagakutoGokeiNull Then
                row.HyokaKansanSagakutoGokei = Math.RoundDownAfterPoint((row.HyokaKansanSagakutoGokei / 1000), 0)
            End If

            If Not row.IsShinkabuYoyakukenNull Then
                row.ShinkabuYoyakuken = Math.RoundDownAfterPoint((row.ShinkabuYoyakuken / 1000), 0)
            End If

            If Not row.IsJunShisanGokeiNull Then
                row.JunShisanGokei = Math.RoundDownAfterPoint((row.JunShisanGokei / 1000), 0)
            End If
        Next

        ' Commits the converted values as the rows' original values, so the scaling no longer
        ' shows up as pending changes through GetChanges or RowState.
        kabunushiData.AcceptChanges()

        Return kabunushiData

    End Function ' ConvertSenYenTani

    ''' <summary>
    ''' 科目残高、合計残高のPLに減産月金額する処理
    ''' </summary>
    ''' <param name="row">科目残高、合計残高のデータロー</param>
    ''' <param name="outputTsuki">数値</param>
    ''' <param name="gensanTsuki">数値</param>
    ''' <returns>処理後データロー</returns>
    ''' <remarks></remarks>
    Private Function RecalcZandakaRow(ByVal row As DataRow, ByVal outputTsuki As Integer, ByVal gensanTsuki As Integer) As DataRow
        ' Edits the row in place and returns the same row. Only rows whose BSPLKbn is "P" change.
        ' The column names are built from the month numbers: with outputTsuki 6 and gensanTsuki 3,
        ' Zandaka6 becomes Zandaka6 - Zandaka3, so 500 and 200 give 300. Both values are read
        ' through NullReplace.NDec.
        Try
            '項目「BSPLKbn」が"P"の場合、
            If (NullReplace.NStr(row("BSPLKbn")) = "P") Then
                '（当月残高－減産月残高）を当月残高にセット
                row("Zandaka" & outputTsuki.ToString) = NullReplace.NDec(row("Zandaka" & outputTsuki.ToString)) - NullReplace.NDec(row("Zandaka" & gensanTsuki.ToString))
            End If
        Catch ex As System.Exception
            ' Any failure in the block, such as a month number that forms a column name the row
            ' lacks, surfaces as this Pap05Exception with a fixed message.
            Throw New Framework.Library.Pap05Exception("科目残高、合計残高の減算処理でエラーが発生しました。")

        End Try

        Return row

    End Function

    ''' <summary>
    ''' 科目残高用DataTableへの行追加メソッド
    ''' </summary>
    ''' <param name="zandakaRow">科目残高テーブルのデータロー</param>
    ''' <param name="chohyoRow">帳票並び順データ・チェックリスト用データ汎用ビューに格納されているデータロー</param>
    ''' <remarks></remarks>
    Private Function CreateKessanshoZandakaRow( _
                                   ByVal zandakaRow As CZaiKessanshoZandakaData.C_ZaiKessanshoZandakaRow, _
                                   ByVal chohyoRow As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow) _
    As CZaiKessanshoZandakaData.C_ZaiKessanshoZandakaRow

        ' Fills the caller's row from the report-order row without adding it to any table. Renban
        ' takes the report-order GyoRenban.
        zandakaRow.JimushoID = chohyoRow.JimushoID
        zandakaRow.NaibuID = chohyoRow.NaibuID
        zandakaRow.ChohyoNumber = chohyoRow.ChohyoNumber
        zandakaRow.HyoKbn = chohyoRow.HyoKbn
        zandakaRow.Renban = chohyoRow.GyoRenban
        zandakaRow.UchiwakeNumber = chohyoRow.UchiwakeNumber
        zandakaRow.NameKbn = chohyoRow.NameKbn
        zandakaRow.ShiteiNameH = chohyoRow.ShiteiNameH
        zandakaRow.ShiteiHyojiNameH = chohyoRow.ShiteiHyojiNameH
        zandakaRow.ShiteiNameP = chohyoRow.ShiteiNameP
        zandakaRow.ShiteiHyojiNameP = chohyoRow.ShiteiHyojiNameP
        zandakaRow.ShiteiNameM = chohyoRow.ShiteiNameM
        zandakaRow.ShiteiHyojiNameM = chohyoRow.ShiteiHyojiNameM
        zandakaRow.SeifuKbn = chohyoRow.SeifuKbn
        zandakaRow.NameKakkoKbn = chohyoRow.NameKakkoKbn
        zandakaRow.KingakuKakkoKbn = chohyoRow.KingakuKakkoKbn
        zandakaRow.KasenKbn = chohyoRow.KasenKbn
        zandakaRow.HasseiHyogenKbn = chohyoRow.HasseiHyogenKbn
        zandakaRow.ZeroOutputKbn = chohyoRow.ZeroOutputKbn
        zandakaRow.CodeOutputKbn = chohyoRow.CodeOutputKbn
        zandakaRow.KingakuOutputKbn = chohyoRow.KingakuOutputKbn
        zandakaRow.HaichiKbn = chohyoRow.HaichiKbn
        zandakaRow.TokushuLineKbn = chohyoRow.TokushuLineKbn
        zandakaRow.TitleNumberingKbn = chohyoRow.TitleNumberingKbn
        zandakaRow.NameOutPutPos = chohyoRow.NameOutPutPos
        zandakaRow.GyoKbn = chohyoRow.GyoKbn
        zandakaRow.InyoKamokuKbn = chohyoRow.InyoKamokuKbn
        zandakaRow.InyoKamokuNaibuID = chohyoRow.InyoKamokuNaibuID
        zandakaRow.UchiwakeHyodai = chohyoRow.UchiwakeHyodai
        zandakaRow.OutputKbn = chohyoRow.OutputKbn

        ' GyoKbn "0" copies the Kamoku-prefixed attributes. Any other GyoKbn copies the
        ' Gokei-prefixed ones, and the attributes that have no Gokei counterpart are set to
        ' DBNull.
        If chohyoRow.GyoKbn = "0" Then
            '行種別 = "0"(科目)の時、以下の項目を設定する
            zandakaRow.ShiyoKbn = chohyoRow.KamokuShiyoKbn
            zandakaRow.Code = chohyoRow.KamokuCode
            zandakaRow.CodeChar = chohyoRow.KamokuCodeChar
            zandakaRow.Name = chohyoRow.KamokuName
            zandakaRow.HyojiName = chohyoRow.KamokuHyojiName
            zandakaRow.Furigana = chohyoRow.KamokuFurigana
            zandakaRow.KubunHenkoKbn = chohyoRow.KamokuKubunHenkoKbn
            zandakaRow.YosoKbn = chohyoRow.KamokuYosoKbn
            zandakaRow.KariKashiKbn = chohyoRow.KamokuKariKashiKbn
            zandakaRow.BSPLKbn = chohyoRow.KamokuBSPLKbn
            zandakaRow.TotalHyoKbn = chohyoRow.KamokuTotalHyoKbn
            zandakaRow.TotalGyoKbn = chohyoRow.KamokuTotalGyoKbn
            zandakaRow.TotalLevelKbn = chohyoRow.KamokuTotalLevelKbn
            zandakaRow.TotalSeifuKbn = chohyoRow.KamokuTotalSeifuKbn
            zandakaRow.ShukeisakiNaibuID = chohyoRow.KamokuShukeisakiNaibuID
            zandakaRow.KazeiKbn = chohyoRow.KamokuKazeiKbn
            zandakaRow.ZeirituKbn = chohyoRow.KamokuZeirituKbn
            zandakaRow.ZeiritsuHenkoKbn = chohyoRow.KamokuZeiritsuHenkoKbn
            zandakaRow.InputKbn = chohyoRow.KamokuInputKbn
            zandakaRow.SeikyuKbn = chohyoRow.KamokuSeikyuKbn
            zandakaRow.GokeiTenkiKbn = chohyoRow.KamokuGokeiTenkiKbn
            zandakaRow.HojoShiyoKbn = chohyoRow.KamokuHojoShiyoKbn
            zandakaRow.HojoNameTenkiKbn = chohyoRow.KamokuHojoNameTenkiKbn
            zandakaRow.GuideDispKbn = chohyoRow.KamokuGuideDispKbn
            zandakaRow.ShuyoChangeKbn = chohyoRow.KamokuShuyoChangeKbn
        Else
            '行種別 <> "0"(科目)の時、以下の項目を設定する
            zandakaRow.ShiyoKbn = chohyoRow.GokeiShiyoKbn
            zandakaRow.Code = chohyoRow.GokeiCode
            zandakaRow.CodeChar = chohyoRow.GokeiCodeChar
            zandakaRow.Name = chohyoRow.GokeiName
            zandakaRow.HyojiName = chohyoRow.GokeiHyojiName
            ' The N-prefixed properties are the ones used here to store DBNull in a column.
            zandakaRow.NFurigana = DBNull.Value
            zandakaRow.NKubunHenkoKbn = DBNull.Value
            zandakaRow.YosoKbn = chohyoRow.GokeiYosoKbn
            zandakaRow.KariKashiKbn = chohyoRow.GokeiKariKashiKbn
            zandakaRow.BSPLKbn = chohyoRow.GokeiBSPLKbn
            zandakaRow.TotalHyoKbn = chohyoRow.GokeiHyoKbn
            zandakaRow.TotalGyoKbn = chohyoRow.GokeiGyoKbn
            zandakaRow.TotalLevelKbn = chohyoRow.GokeiLevelKbn
            zandakaRow.TotalSeifuKbn = chohyoRow.GokeiSeifuKbn
            zandakaRow.ShukeisakiNaibuID = chohyoRow.GokeiShukeisakiNaibuID
            zandakaRow.NKazeiKbn = DBNull.Value
            zandakaRow.NZeirituKbn = DBNull.Value
            zandakaRow.NZeiritsuHenkoKbn = DBNull.Value
            zandakaRow.NInputKbn = DBNull.Value
            zandakaRow.NSeikyuKbn = DBNull.Value
            zandakaRow.NGokeiTenkiKbn = DBNull.Value
            zandakaRow.NHojoShiyoKbn = DBNull.Value
            zandakaRow.NHojoNameTenkiKbn = DBNull.Value
            zandakaRow.NGuideDispKbn = DBNull.Value
            zandakaRow.NShuyoChangeKbn = DBNull.Value
        End If

        ' Every new row starts with Zandaka 0, empty L/C/R amounts and KasenKbnL/C/R "0".
        ' SetKasenKbnLCR treats "0" as not yet set. SetZandakLCR with kasanFlag assigns rather
        ' than adds while a column is still null.
        zandakaRow.Zandaka = 0
        zandakaRow.NZandakaL = DBNull.Value
        zandakaRow.NZandakaC = DBNull.Value
        zandakaRow.NZandakaR = DBNull.Value
        zandakaRow.NNameL = DBNull.Value
        zandakaRow.NNameR = DBNull.Value
        zandakaRow.KasenKbnL = "0"
        zandakaRow.KasenKbnC = "0"
        zandakaRow.KasenKbnR = "0"
        zandakaRow.NNumbering = DBNull.Value
        zandakaRow.NTokiZandaka = DBNull.Value
        zandakaRow.NZenkiZandaka = DBNull.Value
        zandakaRow.NZenkihiZogenkaku = DBNull.Value
        zandakaRow.NZenkiHi = DBNull.Value

        ' KingakuHaichiKbn takes the row's HaichiKbn, so SetZandakLCR later puts this row's amount
        ' in the L, C or R column that matches its own placement.
        zandakaRow.KingakuHaichiKbn = chohyoRow.HaichiKbn

        Return zandakaRow

    End Function

    ''' <summary>
    ''' 借対計算書(B/S)およびその内訳表で貸借対照表勘定科目欄にそれぞれ領収書または
    ''' 減価償却に係る減価勘または控除の欄に金額を表示する方法で資産理録額の按分表示を
    ''' している場合に、本来の資産目に充当された減価傷却額または控除額の一括控除処理
    ''' （減価償却またはその控除に関する勘定科目は内訳表にのみ残す）を行います。
    ''' 控除先の資産目は予め登録された値を利用します。
    ''' </summary>
    ''' <param name="zandakaTable">科目残高テーブル</param>
    ''' <param name="kensakuGyoFs">内訳表にのみ残す控除額を検索する行の検索式</param>
    ''' <param name="taishoGyoFs">一括控除の対象行を検索する行の検索式</param>
    ''' <remarks></remarks>
    Private Sub IkkatsuKansetsuKojo(ByVal zandakaTable As CZaiKessanshoZandakaData.C_ZaiKessanshoZandakaDataTable, _
                                    ByVal kensakuGyoFs As String, _
                                    ByVal taishoGyoFs As String, _
                                    Optional ByVal shimoRokketaUseKbn As Boolean = True, _
                                    Optional ByVal gensankbn As Boolean = True)
        ' Runs in two phases. First the Zandaka of every row matching kensakuGyoFs is summed, and
        ' those rows are deleted when at least one target row exists. Then the full sum is added
        ' to each target row; it is not split between them. For example, sources of -300 and -200
        ' with targets of 1000 and 800 give a sum of -500, and the targets become 500 and 300. If
        ' there are no targets, the sources are kept and nothing is added anywhere.
        Dim KojoKingaku As Decimal = 0
        '一括控除の対象行を検索する
        Dim taishoRows As CZaiKessanshoZandakaData.C_ZaiKessanshoZandakaRow() = _
            CType(zandakaTable.Select(taishoGyoFs), CZaiKessanshoZandakaData.C_ZaiKessanshoZandakaRow())
        '内訳表にのみ残す控除額の行を検索する
        For Each kensakuRow As CZaiKessanshoZandakaData.C_ZaiKessanshoZandakaRow In zandakaTable.Select(kensakuGyoFs)
            '内訳表にのみ残す控除額を加算する
            KojoKingaku = KojoKingaku + kensakuRow.Zandaka
            'LCR区分をセット
            If taishoRows.Length > 0 Then
                ' Called before Delete, while the source row can still be read. The gensankbn and
                ' shimoRokketaUseKbn options pass straight through.
                Call SetYosobetsuKingakuOutputKbn(zandakaTable, kensakuRow, gensankbn, shimoRokketaUseKbn)

                ' The loop walks the array returned by Select, so deleting rows does not disturb
                ' the iteration. Deleted rows are no longer returned by later Select calls with
                ' default row state.
                kensakuRow.Delete()
            End If
        Next

        ' Expects the two filters to pick distinct rows, because a target that was deleted above
        ' can no longer be read here.
        For Each shoriRow As CZaiKessanshoZandakaData.C_ZaiKessanshoZandakaRow In taishoRows
            '内訳表にのみ残す控除額を一括控除対象行に集約する
            shoriRow.Zandaka = shoriRow.Zandaka + KojoKingaku
        Next
    End Sub

    ''' <summary>
    ''' 借対計算書(B/S)およびその内訳表で貸借対照表勘定科目欄にそれぞれ領収書または
    ''' 減価償却に係る減価勘または控除の欄に金額を表示する方法で資産目録額の按分表示を
    ''' している場合に、形態が「補助科目（Ｋ）」となっている控除科目に充当された減価償
    ''' 却額または控除額の…括控除処理（控除科目は削除）を行います。
    ''' 控除先の資産目は控除科目の「余創区分」に応じて決定します。
    ''' （一括控除の条件が「余」の場合、控除先は「本来計上の貸借対照表勘定科目」、
    ''' 「余1()」の場合、「内訳表にのみ計上する資産目録科目」）
    ''' </summary>
    ''' <param name="zandakaTable">科目残高テーブル</param>
    ''' <param name="kensakuGyoFs">控除科目行を検索する行の検索式</param>
    ''' <remarks></remarks>
    Private Sub ChokusetsuKojoChuki(ByVal zandakaTable As CZaiKessanshoZandakaData.C_ZaiKessanshoZandakaDataTable, _
                                    ByVal kensakuGyoFs As String, Optional ByVal shoriKbn As Boolean = True)
        '一括控除の対象行を検索する
        For Each kensakuRow As CZaiKessanshoZandakaData.C_ZaiKessanshoZandakaRow In zandakaTable.Select(kensakuGyoFs)
            ' Each deduction row is handled on its own. Its YosoKbn without the last character,
            ' followed by "0", chooses the B rows that receive its whole Zandaka. For example,
            ' YosoKbn "A123" builds "BSPLKbn = 'B' AND YosoKbn = 'A120'". An empty YosoKbn makes
            ' Substring throw.
            Dim yosoKbn As String = kensakuRow.YosoKbn
            'SQL文を作成し、一括控除の対象行を検索
            Dim strSQL As New Text.StringBuilder("BSPLKbn = 'B' AND ")
            strSQL.Append("YosoKbn = '")
            strSQL.Append(yosoKbn.Substring(0, yosoKbn.Length - 1))
            strSQL.Append("0'") 'ACキーとなる資産0は0固定
            Dim taishoRows As CZaiKessanshoZandakaData.C_ZaiKessanshoZandakaRow() = _
                CType(zandakaTable.Select(strSQL.ToString), CZaiKessanshoZandakaData.C_ZaiKessanshoZandakaRow())
            For Each shoriRow As CZaiKessanshoZandakaData.C_ZaiKessanshoZandakaRow In taishoRows
                '内訳表にのみ残す控除額を一括控除対象行に集約する
                shoriRow.Zandaka = shoriRow.Zandaka + kensakuRow.Zandaka
            Next
            ' The deduction row is removed only when at least one target received its amount.
            ' Otherwise it stays in the table with its Zandaka unchanged. False is passed for the
            ' third argument of SetYosobetsuKingakuOutputKbn, and shoriKbn for the fourth.
            If taishoRows.Length > 0 Then
                'LCR区分をセット
                Call SetYosobetsuKingakuOutputKbn(zandakaTable, kensakuRow, False, shoriKbn)

                '控除科目を削除
                kensakuRow.Delete()
            End If
        Next
    End Sub

    ''' <summary>
    ''' 科目毎計算書(B/S)の内訳表で資産目録にあわせて科目毎に額を表示する方法で資産目録額
    ''' の按分表示をしている場合に、減価償却に係る減価勘または控除に係る控除科目に充当
    ''' された減価償却額または控除額の自動控除（又は…括控除）処理を行います。
    ''' パラメータ「形態」が「補助科目（K]」となっている控除科目に充当された減価償
    ''' 却額または控除額の…括控除処理（控除科目は削除）を行います。
    ''' 控除先の資産目は控除科目の「余創区分」に応じて決定します。
    ''' </summary>
    ''' <param name="zandakaTable">科目残高テーブル</param>
    ''' <param name="kensakuGyoFs">控除科目行を検索する行の検索式</param>
    ''' <remarks></remarks>
    Private Sub KamokuBetsuKansetsuKojo(ByVal zandakaTable As CZaiKessanshoZandakaData.C_ZaiKessanshoZandakaDataTable, ByVal kensakuGyoFs As String)
        '一括控除の対象行を検索する
        For Each kensakuRow As CZaiKessanshoZandakaData.C_ZaiKessanshoZandakaRow In zandakaTable.Select(kensakuGyoFs)
            ' Same per-row flow as ChokusetsuKojoChuki, but the last character of YosoKbn is
            ' replaced by "2", and SetYosobetsuKingakuOutputKbn is not called before the delete.
            ' For example, "A123" targets YosoKbn 'A122' among B rows.
            Dim yosoKbn As String = kensakuRow.YosoKbn
            'SQL文を作成し、一括控除の対象行を検索
            Dim strSQL As New Text.StringBuilder("BSPLKbn = 'B' AND ")
            strSQL.Append("YosoKbn = '")
            strSQL.Append(yosoKbn.Substring(0, yosoKbn.Length - 1))
            strSQL.Append("2'")
            Dim taishoRows As CZaiKessanshoZandakaData.C_ZaiKessanshoZandakaRow() = _
                CType(zandakaTable.Select(strSQL.ToString), CZaiKessanshoZandakaData.C_ZaiKessanshoZandakaRow())
            ' Runs the same filter again; nothing in the table changes in between, so it yields
            ' the same rows as taishoRows.
            For Each shoriRow As CZaiKessanshoZandakaData.C_ZaiKessanshoZandakaRow In zandakaTable.Select(strSQL.ToString)
                '内訳表にのみ残す控除額を一括控除対象行に集約する
                shoriRow.Zandaka = shoriRow.Zandaka + kensakuRow.Zandaka
            Next
            If taishoRows.Length > 0 Then
                '控除科目を削除
                kensakuRow.Delete()
            End If
        Next
    End Sub

    ''' <summary>
    ''' 金額配置区分に従い、金額をL・C・Rのいずれかにセットする。
    ''' 加算フラグがTrueの場合は既存の金額に加算する。
    ''' </summary>
    ''' <param name="sourceRow">集計元のデータロー</param>
    ''' <param name="destinationRow">集計先のデータロー</param>
    ''' <param name="kasanFlag">加算フラグ</param>
    ''' <remarks></remarks>
    Private Sub SetZandakLCR(ByVal sourceRow As CZaiKessanshoZandakaData.C_ZaiKessanshoZandakaRow, _
                             ByVal destinationRow As CZaiKessanshoZandakaData.C_ZaiKessanshoZandakaRow, _
                             Optional ByVal kasanFlag As Boolean = False)
        ' The amount goes to ZandakaL, ZandakaC or ZandakaR according to the source's
        ' KingakuHaichiKbn. Any other value leaves the destination unchanged. Without kasanFlag
        ' the column is overwritten. With kasanFlag a null column is assigned first, because
        ' reading a null typed column to add to it would throw. For example, with "C", an existing
        ' 100 and a source of 40, the result is 140, or 40 if the column was null.
        Dim KingakuHaichiKbn As String = sourceRow.KingakuHaichiKbn
        If KingakuHaichiKbn = "L" Then
            If kasanFlag Then
                If destinationRow.IsZandakaLNull Then
                    destinationRow.ZandakaL = sourceRow.Zandaka
                Else
                    destinationRow.ZandakaL += sourceRow.Zandaka
                End If
            Else
                destinationRow.ZandakaL = sourceRow.Zandaka
            End If
        ElseIf KingakuHaichiKbn = "C" Then
            If kasanFlag Then
                If destinationRow.IsZandakaCNull Then
                    destinationRow.ZandakaC = sourceRow.Zandaka
                Else
                    destinationRow.ZandakaC += sourceRow.Zandaka
                End If
            Else
                destinationRow.ZandakaC = sourceRow.Zandaka
            End If
        ElseIf KingakuHaichiKbn = "R" Then
            If kasanFlag Then
                If destinationRow.IsZandakaRNull Then
                    destinationRow.ZandakaR = sourceRow.Zandaka
                Else
                    destinationRow.ZandakaR += sourceRow.Zandaka
                End If
            Else
                destinationRow.ZandakaR = sourceRow.Zandaka
            End If
        End If
    End Sub

    ''' <summary>
    ''' SetZandakLCRメソッドと同様に金額を集計する。正負区分が負の場合は
    ''' 金額のプラスマイナスを反転して集計する。
    ''' </summary>
    ''' <param name="sourceRow">集計元のデータロー</param>
    ''' <param name="destinationRow">集計先のデータロー</param>
    ''' <remarks></remarks>
    Private Sub SetZandakLCRwithSeifuKbn(ByVal sourceRow As CZaiKessanshoZandakaData.C_ZaiKessanshoZandakaRow, _
                                     ByVal destinationRow As CZaiKessanshoZandakaData.C_ZaiKessanshoZandakaRow)
        ' Always accumulates into the column chosen by KingakuHaichiKbn, assigning instead when
        ' that column is null. The amount is negated when SeifuKbn equals
        ' ZaiKsConst.SeiFuKbn.M.ToString. For example, a source of 40 marked M against an existing
        ' L of 100 gives 60, or -40 if L was null.
        Dim KingakuHaichiKbn As String = sourceRow.KingakuHaichiKbn
        If KingakuHaichiKbn = "L" Then
            If destinationRow.IsZandakaLNull Then
                If sourceRow.SeifuKbn.Equals(ZaiKsConst.SeiFuKbn.M.ToString) Then
                    destinationRow.ZandakaL = sourceRow.Zandaka * Decimal.MinusOne
                Else
                    destinationRow.ZandakaL = sourceRow.Zandaka
                End If
            Else
                If sourceRow.SeifuKbn.Equals(ZaiKsConst.SeiFuKbn.M.ToString) Then
                    destinationRow.ZandakaL += sourceRow.Zandaka * Decimal.MinusOne
                Else
                    destinationRow.ZandakaL += sourceRow.Zandaka
                End If
            End If
        ElseIf KingakuHaichiKbn = "C" Then
            If destinationRow.IsZandakaCNull Then
                If sourceRow.SeifuKbn.Equals(ZaiKsConst.SeiFuKbn.M.ToString) Then
                    destinationRow.ZandakaC = sourceRow.Zandaka * Decimal.MinusOne
                Else
                    destinationRow.ZandakaC = sourceRow.Zandaka
                End If
            Else
                If sourceRow.SeifuKbn.Equals(ZaiKsConst.SeiFuKbn.M.ToString) Then
                    destinationRow.ZandakaC += sourceRow.Zandaka * Decimal.MinusOne
                Else
                    destinationRow.ZandakaC += sourceRow.Zandaka
                End If
            End If
        ElseIf KingakuHaichiKbn = "R" Then
            If destinationRow.IsZandakaRNull Then
                If sourceRow.SeifuKbn.Equals(ZaiKsConst.SeiFuKbn.M.ToString) Then
                    destinationRow.ZandakaR = sourceRow.Zandaka * Decimal.MinusOne
                Else
                    destinationRow.ZandakaR = sourceRow.Zandaka
                End If
            Else
                If sourceRow.SeifuKbn.Equals(ZaiKsConst.SeiFuKbn.M.ToString) Then
                    destinationRow.ZandakaR += sourceRow.Zandaka * Decimal.MinusOne
                Else
                    destinationRow.ZandakaR += sourceRow.Zandaka
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' 指定された行IDの行を取得するメソッド
    ''' </summary>
    ''' <param name="zandaka">科目残高\合計残高テーブルデータ</param>
    ''' <param name="hyoKbn">表区分</param>
    ''' <param name="renban">行ID</param>
    ''' <returns>検索された科目残高</returns>
    ''' <remarks></remarks>
    Protected Function GetKensakuRow(ByVal zandaka As CZaiKessanshoZandakaData, ByVal hyoKbn As Integer, ByVal renban As Integer) As CZaiKessanshoZandakaData.C_ZaiKessanshoZandakaRow()
        ' Returns the rows of the given HyoKbn with Renban strictly below the given one, sorted by
        ' Renban and then CodeChar, both descending, so index 0 is the nearest preceding row. For
        ' example, renban 50 and hyoKbn 1 build "Renban < 50 AND HyoKbn = 1". The result is an
        ' empty array when no row precedes.
        Dim filter As New System.Text.StringBuilder("Renban < ")
        filter.Append(renban.ToString)
        filter.Append(" AND HyoKbn = ")
        filter.Append(hyoKbn.ToString)
        Return CType(zandaka.C_ZaiKessanshoZandaka.Select(filter.ToString, "Renban Desc, CodeChar Desc"), CZaiKessanshoZandakaData.C_ZaiKessanshoZandakaRow())
    End Function

    ''' <summary>
    ''' Sets at most one column per call: the first of L, C, R, in that order, that holds an amount
    ''' and whose KasenKbn is still "0". For example, with L null and C filled with KasenKbnC "0",
    ''' only KasenKbnC is set. If L is filled but KasenKbnL is already set, C is checked next.
    ''' </summary>
    Private Sub SetKasenKbnLCR(ByVal row As CZaiKessanshoZandakaData.C_ZaiKessanshoZandakaRow, ByVal kasenKbn As String)

        'L、C、Rのいずれかに金額が登録済みの場合、
        If Not row.IsZandakaLNull AndAlso row.KasenKbnL = "0" Then
            row.KasenKbnL = kasenKbn
        ElseIf Not row.IsZandakaCNull AndAlso row.KasenKbnC = "0" Then
            row.KasenKbnC = kasenKbn
        ElseIf Not row.IsZandakaRNull AndAlso row.KasenKbnR = "0" Then
            row.KasenKbnR = kasenKbn
        End If

    End Sub

    ''' <summary>
    ''' Chooses the column the same way as the other overload, then copies shoriRow.KasenKbn only
    ''' when shoriRow.HaichiKbn is a different column. If HaichiKbn names the chosen column, nothing
    ''' is set, and later columns are not tried because the ElseIf chain has already matched.
    ''' </summary>
    Private Sub SetKasenKbnLCR(ByVal kensakuRow As CZaiKessanshoZandakaData.C_ZaiKessanshoZandakaRow, _
                               ByVal shoriRow As CZaiKessanshoZandakaData.C_ZaiKessanshoZandakaRow)
        'L、C、Rのいずれかに金額が登録済みの場合、
        If Not kensakuRow.IsZandakaLNull AndAlso kensakuRow.KasenKbnL = "0" Then
            '対象行がL配置以外の場合
            If Not shoriRow.HaichiKbn.Equals("L") Then
                kensakuRow.KasenKbnL = shoriRow.KasenKbn
            End If
        ElseIf Not kensakuRow.IsZandakaCNull AndAlso kensakuRow.KasenKbnC = "0" Then
            '対象行がC配置以外の場合
            If Not shoriRow.HaichiKbn.Equals("C") Then
                kensakuRow.KasenKbnC = shoriRow.KasenKbn
            End If
        ElseIf Not kensakuRow.IsZandakaRNull AndAlso kensakuRow.KasenKbnR = "0" Then
            '対象行がR配置以外の場合
            If Not shoriRow.HaichiKbn.Equals("R") Then
                kensakuRow.KasenKbnR = shoriRow.KasenKbn
            End If
        End If
    End Sub
#End Region

End Class
'ZaiKsCreateChukanKessanBusinessLogic
