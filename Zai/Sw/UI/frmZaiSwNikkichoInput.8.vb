' Copies one tannitsu row into the shiwake search-result row that has the same SerialNumber, then
' derives that row's display and lookup fields from the form's master data. The target row is
' found with DataTable.Select, so it is the live row in ShiwakeSearchKekkaInfoData and every
' assignment edits that table directly. Control runs in a fixed order: plain copies, debit tax
' labels, credit tax labels, account usage flags, invoice addition text, department names, tax
' rates, colour flag and search codes. The debit and credit sides go through the same steps on
' their own Kari and Kashi fields. The method also reads and writes form state: it updates
' colorSerialNumber and reads KazeiKbnData, ZeiritsuData, SeikyuKbnData, m_outputStyleData,
' KanjoKamoku and KomonsakiBumonInfo.
Option Explicit On

Imports System.Collections.ObjectModel
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Sw.Data
Imports Jalnorex.Ixvorio.Zai.Sw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw.Report.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw.Data.ZaiFwKamokuBookinFlagSetteiData
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwSearchParentForm
Imports GrapeCity.Win.MultiRow
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiShiwakeSearchKekkaInfoData
Imports Jalnorex.Ixvorio.Zai.Fw.Data.ZaiKazeiKbnData
Imports Jalnorex.Ixvorio.Zai.Fw.Data.ZaiKbnNameInfoData
Imports System.Drawing
Imports Jalnorex.Ixvorio.Zai.Fw2.UI.CZaiFw2BatchSettingParentForm
Imports Jalnorex.Ixvorio.Zai.Fw2.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw.Data.ZaiHaitoShiwakePatternData

Partial Public Class frmZaiSwNikkichoInput
    Inherits frmZaiSwZaimu2InputBase

#Region "画面独自メソッド"
    ''' <summary>単勘情報行を仕訳情報行に変換</summary>
    ''' <remarks></remarks>
    Private Sub ConvertTannitsuToShiwake(ByVal rowTannitsu As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow)

        '仕訳情報行の作成
        Dim shiwakeRows As Fw2.Data.CZaiShiwakeSearchKekkaInfoData.C_ZaiShiwakeSearchKekkaInfoRow() = CType(ShiwakeSearchKekkaInfoData.C_ZaiShiwakeSearchKekkaInfo.Select(String.Format("SerialNumber = {0}", rowTannitsu.SerialNumber)), Fw2.Data.CZaiShiwakeSearchKekkaInfoData.C_ZaiShiwakeSearchKekkaInfoRow())
        '仕訳情報に含まれていない場合は処理を抜ける
        If shiwakeRows.Length.Equals(0) Then
            ' When no search-result row carries this SerialNumber, the method returns without
            ' touching anything, including colorSerialNumber, so a stale colour entry for that
            ' serial stays as it was.
            Exit Sub
        End If
        '単勘情報
        ' 事務所ID
        shiwakeRows(0).JimushoID = Me.UserContext.JimushoID
        ' 内部ID（顧問先）
        shiwakeRows(0).NaibuID = Me.UserContext.Komonsaki.NaibuID
        ' 通し番号
        shiwakeRows(0).SerialNumber = rowTannitsu.SerialNumber
        ' 削除区分
        shiwakeRows(0).DeleteKbn = rowTannitsu.DeleteKbn
        ' 決算区分
        shiwakeRows(0).KessanKbn = rowTannitsu.KessanKbn
        ' 内部取引区分
        shiwakeRows(0).NaibuTorihikiKbn = rowTannitsu.NaibuTorihikiKbn
        ' 入力順番号
        shiwakeRows(0).InputSortNumber = rowTannitsu.InputSortNumber
        ' 伝票番号
        shiwakeRows(0).DenpyoNumber = rowTannitsu.DenpyoNumber
        ' 伝票日付
        shiwakeRows(0).DenpyoDate = rowTannitsu.DenpyoDate

        '借方情報
        '科目内部ＩＤ
        shiwakeRows(0).NKariKamokuNaibuID = rowTannitsu.NKariKamokuNaibuID
        '補助内部ＩＤ
        shiwakeRows(0).NKariHojoNaibuID = rowTannitsu.NKariHojoNaibuID
        '部門内部ＩＤ
        shiwakeRows(0).NKariBumonNaibuID = rowTannitsu.NKariBumonNaibuID
        '借方入力区分
        shiwakeRows(0).NKariInputKbn = rowTannitsu.NKariInputKbn
        '借方税率区分
        shiwakeRows(0).NKariZeiritsuKbn = rowTannitsu.NKariZeiritsuKbn
        '借方課税区分
        shiwakeRows(0).NKariKazeiKbn = rowTannitsu.NKariKazeiKbn
        '借方請求書区分
        shiwakeRows(0).NKariSeikyuKbn = rowTannitsu.NKariSeikyuKbn
        '貸方科目内部ＩＤ
        shiwakeRows(0).NKashiKamokuNaibuID = rowTannitsu.NKashiKamokuNaibuID
        '貸方補助内部ＩＤ
        shiwakeRows(0).NKashiHojoNaibuID = rowTannitsu.NKashiHojoNaibuID
        '貸方部門内部ＩＤ
        shiwakeRows(0).NKashiBumonNaibuID = rowTannitsu.NKashiBumonNaibuID
        '貸方入力区分
        shiwakeRows(0).NKashiInputKbn = rowTannitsu.NKashiInputKbn
        ' 貸方税率区分
        shiwakeRows(0).NKashiZeiritsuKbn = rowTannitsu.NKashiZeiritsuKbn
        '貸方課税区分
        shiwakeRows(0).NKashiKazeiKbn = rowTannitsu.NKashiKazeiKbn
        '貸方請求書区分
        shiwakeRows(0).NKashiSeikyuKbn = rowTannitsu.NKashiSeikyuKbn

        '仕訳留意事項
        '金額
        shiwakeRows(0).Kingaku = rowTannitsu.Kingaku
        '消費税の取引区分
        shiwakeRows(0).ShohizeiTorihikiKbn = rowTannitsu.ShohizeiTorihikiKbn
        '消費税額
        shiwakeRows(0).ShohizeiKingaku = rowTannitsu.ShohizeiKingaku
        '摘要
        shiwakeRows(0).NTekiyo = rowTannitsu.NTekiyo
        '確認マーク内部ＩＤ
        shiwakeRows(0).KakuninMarkNaibuID = rowTannitsu.KakuninMarkNaibuID

        ' The debit account and sub-account names go into the HyojiName columns. The codes are
        ' copied here, outside the tax branch, so they are set even when consumption tax is not in
        ' use.
        shiwakeRows(0).NKariKamokuCode = rowTannitsu.NKariKamokuCode
        shiwakeRows(0).NKariHyojiName = rowTannitsu.NKariKamokuName
        shiwakeRows(0).NKariHojoCode = rowTannitsu.NKariHojoCode
        shiwakeRows(0).NKariHojoHyojiName = rowTannitsu.NKariHojoName
        shiwakeRows(0).NKariBumonCode = rowTannitsu.NKariBumonCode

        'データ退避データを再取得
        UpdateSeikyuKbnData(rowTannitsu.DenpyoDate)
        '消費税を取得
        Dim useshohizei As Boolean = IsUseShohizei(shiwakeRows(0).DenpyoDate)
        '消費税を使用する場合
        If useshohizei Then
            ' These three lookups are declared inside the tax branch and declared again for the
            ' credit side below, so no debit value can leak into the credit labels.
            Dim inputSelectData As ZaiKbnNameInfoData.M_ZaiKbnNameInfoRow
            Dim zeiritsuListData As Fw.Data.ZaiFwZeiritsuListData
            Dim shohizeiKbnData As ZaiKazeiKbnData.M_ZaiKazeiKbnRow

            'データの貼り付け
            inputSelectData = ShohizeiGuide.GetInputSelectRow(rowTannitsu.KariInputKbn)
            ' GetZeiritsu may return Nothing; the rate name assignment further down checks for
            ' that and writes an empty string instead.
            zeiritsuListData = shohizeiLogic.GetZeiritsu(Me.UserContext, ZeiritsuData, BasicInfo.UseBeforeTermNewTax, shiwakeRows(0).DenpyoDate, rowTannitsu.KariZeiritsuKbn)
            ' The first KazeiKbn master row matching the debit code is used. A master row must
            ' exist for the code, because indexing the result of an empty Select throws
            ' IndexOutOfRangeException.
            shohizeiKbnData = CType(KazeiKbnData.M_ZaiKazeiKbn.Select(String.Format("KazeiKbn={0}", rowTannitsu.KariKazeiKbn), ""), ZaiKazeiKbnData.M_ZaiKazeiKbnRow())(0)

            '設定値による消費税区分の表示分岐
            Dim outputStyleData As ZaiOutputStyleData.M_ZaiOutputStyleRow = Me.m_outputStyleData.M_ZaiOutputStyle(0)
            ' Only row 0 of the output style table is consulted. NikkiKazeiKbnOutputKbn "0" or "2"
            ' builds the upper label from the name in HyojiName2; any other value builds it from
            ' the numeric KazeiKbn in the Else branch.
            If (outputStyleData.NikkiKazeiKbnOutputKbn = "0" OrElse outputStyleData.NikkiKazeiKbnOutputKbn = "2") Then
                ' For these three names the input-kbn prefix is dropped and the name is followed
                ' by three spaces, for example "輸" becomes "輸   ".
                If (shohizeiKbnData.HyojiName2.Equals("輸") OrElse shohizeiKbnData.HyojiName2.Equals("ヒ") OrElse shohizeiKbnData.HyojiName2.Equals("非")) Then
                    'HyojiName2が「輸」「ヒ」「非」の場合は日記帳用摘要に「輸　　　　　」や「非　　　　　」をセットする
                    shiwakeRows(0).KariJodanInputKazeiKbnName = String.Format("{0}   ", shohizeiKbnData.HyojiName2)
                Else
                    ' Any other non-empty name except "不" is prefixed by the input kbn's
                    ' KbnNameItemName2 and a space, so item name "A" with name "B" gives "A B". An
                    ' empty name or "不" falls through to the flag test below.
                    If Not shohizeiKbnData.HyojiName2.Equals(String.Empty) AndAlso Not shohizeiKbnData.HyojiName2.Equals("不") Then
                        ' inputSelectData comes from ShohizeiGuide using the debit input kbn, so
                        ' the prefix follows the input kbn and not the KazeiKbn.
                        shiwakeRows(0).KariJodanInputKazeiKbnName = String.Format("{0} {1}", inputSelectData.KbnNameItemName2, shohizeiKbnData.HyojiName2)
                    ElseIf outputStyleData.NikkiKazeiKbnFukazeiOutputKbn = True Then
                        '日記帳用摘要に「　　　　　」をセットする
                        shiwakeRows(0).KariJodanInputKazeiKbnName = String.Format("{0}   ", shohizeiKbnData.HyojiName2)
                    Else
                        '日記帳用摘要に空文字をセットする
                        shiwakeRows(0).KariJodanInputKazeiKbnName = String.Empty
                    End If

                End If

            Else
                '日記帳用摘要を作成
                Dim kazeiKbnString As String = String.Empty
                ' In numeric mode the same five names (empty, 不, 輸, ヒ, 非) show only the code,
                ' right-aligned to width 5, so KazeiKbn 3 gives "    3".
                If shohizeiKbnData.HyojiName2.Equals(String.Empty) OrElse shohizeiKbnData.HyojiName2.Equals("不") OrElse shohizeiKbnData.HyojiName2.Equals("輸") OrElse shohizeiKbnData.HyojiName2.Equals("ヒ") OrElse shohizeiKbnData.HyojiName2.Equals("非") Then
                    kazeiKbnString = shohizeiKbnData.KazeiKbn.ToString().PadLeft(5, " "c)
                Else
                    ' Every other name gets the item name, a space and the code padded to width 2.
                    ' Item name "A" with KazeiKbn 3 gives "A" & " " & " 3" = "A  3".
                    kazeiKbnString = String.Format("{0} {1}", inputSelectData.KbnNameItemName2, shohizeiKbnData.KazeiKbn.ToString().PadLeft(2, " "c))

                End If
                ' Both output modes write to the same upper-label field, so only one form of the
                ' label is kept per side.
                shiwakeRows(0).KariJodanInputKazeiKbnName = kazeiKbnString
            End If

            '税率
            If Not rowTannitsu.KariZeiritsuKbnName.Equals(0D) Then
                ' UpdateSeikyuKbnData runs before this lookup in SeikyuKbnData. The first entry
                ' whose Code equals the rate kbn name supplies the suffix. When the name equals
                ' zero, this block is skipped and KariGedanZeiritsuKbnName keeps whatever value
                ' the row already had.
                Dim seikyuKbnRow As Fw.Data.ZaiFwSeikyuKbnData = SeikyuKbnData.FirstOrDefault(Function(row As Fw.Data.ZaiFwSeikyuKbnData)
                                                                                                   'コードが一致するかを返す
                                                                                                   Return row.Code = rowTannitsu.KariZeiritsuKbnName
                                                                                               End Function)
                ' The abbreviation is appended only when a matching entry exists and its
                ' ControlKbn is not "0". For example, name 10 with a matching entry of ControlKbn
                ' "1" and Ryakusho "R" gives "10R"; with ControlKbn "0" it gives "10".
                shiwakeRows(0).KariGedanZeiritsuKbnName = String.Format("{0}", rowTannitsu.KariZeiritsuKbnName) &
                    If(seikyuKbnRow IsNot Nothing AndAlso seikyuKbnRow.ControlKbn <> "0", seikyuKbnRow.Ryakusho, "")

            End If

            '借方入力区分名（上段）
            shiwakeRows(0).NKariInputKbnName1 = inputSelectData.NKbnNameItemName1
            '借方入力区分名（中段）
            shiwakeRows(0).NKariInputKbnName2 = inputSelectData.NKbnNameItemName2
            '借方入力区分名（下段）
            shiwakeRows(0).NKariInputKbnName3 = inputSelectData.NKbnNameItemName3
            '借方税率名称
            shiwakeRows(0).NKariZeiritsuName = If(zeiritsuListData IsNot Nothing, zeiritsuListData.ZeiritsuName, "")
            '借方課税区分名１
            shiwakeRows(0).NKariKazeiKbnName1 = shohizeiKbnData.NHyojiName1
            '借方課税区分名２
            shiwakeRows(0).NKariKazeiKbnName2 = shohizeiKbnData.NHyojiName2
            '借方課税区分名３
            shiwakeRows(0).NKariKazeiKbnName3 = shohizeiKbnData.NShiwakeKazeiName
            '借方課税有効区分
            shiwakeRows(0).KariKazeiYukoKbn = shohizeiKbnData.KazeiYukoKbn
            '借方請求書有効区分
            shiwakeRows(0).KariSeikyuYukoKbn = shohizeiKbnData.SeikyuYukoKbn
            '借方請求書区分コード
            shiwakeRows(0).NKariSeikyuKbnCode = rowTannitsu.NKariSeikyuKbnCode
            '借方請求書区分名
            shiwakeRows(0).NKariSeikyuKbnName = rowTannitsu.NKariSeikyuKbnName

        Else
            '免税の場合
            '日記帳用摘要に空文字をセット
            shiwakeRows(0).KariJodanInputKazeiKbnName = String.Empty
            '税率に空文字をセット
            shiwakeRows(0).KariGedanZeiritsuKbnName = String.Empty
        End If

        '貸方情報
        '科目コード
        shiwakeRows(0).NKashiKamokuCode = rowTannitsu.NKashiKamokuCode
        ' The credit codes and names are copied the same way as the debit ones, before the credit
        ' tax block and whether or not tax is in use.
        shiwakeRows(0).NKashiHyojiName = rowTannitsu.NKashiKamokuName
        shiwakeRows(0).NKashiHojoCode = rowTannitsu.NKashiHojoCode
        shiwakeRows(0).NKashiHojoHyojiName = rowTannitsu.NKashiHojoName
        shiwakeRows(0).NKashiBumonCode = rowTannitsu.NKashiBumonCode
        '消費税を取得
        If useshohizei Then
            ' The credit block repeats the debit logic using the Kashi input, rate and KazeiKbn
            ' values. It reuses the useshohizei result computed once from the slip date.
            Dim inputSelectData As ZaiKbnNameInfoData.M_ZaiKbnNameInfoRow
            Dim zeiritsuListData As Fw.Data.ZaiFwZeiritsuListData
            Dim shohizeiKbnData As ZaiKazeiKbnData.M_ZaiKazeiKbnRow

            'データの貼り付け
            inputSelectData = ShohizeiGuide.GetInputSelectRow(rowTannitsu.KashiInputKbn)
            ' The rate lookup uses the same slip date as the debit side, so both sides are judged
            ' against the same tax period.
            zeiritsuListData = shohizeiLogic.GetZeiritsu(Me.UserContext, ZeiritsuData, BasicInfo.UseBeforeTermNewTax, shiwakeRows(0).DenpyoDate, rowTannitsu.KashiZeiritsuKbn)
            ' 消費税区分を取得
            shohizeiKbnData = CType(KazeiKbnData.M_ZaiKazeiKbn.Select(String.Format("KazeiKbn={0}", rowTannitsu.KashiKazeiKbn), ""), ZaiKazeiKbnData.M_ZaiKazeiKbnRow())(0)

            '設定値による消費税区分の表示分岐
            Dim outputStyleData As ZaiOutputStyleData.M_ZaiOutputStyleRow = Me.m_outputStyleData.M_ZaiOutputStyle(0)
            ' The display mode is read again from row 0 of the output style table, so the debit
            ' and credit labels always follow the same setting.
            If (outputStyleData.NikkiKazeiKbnOutputKbn = "0" OrElse outputStyleData.NikkiKazeiKbnOutputKbn = "2") Then
                ' The credit rules match the debit ones: these three names get the name followed
                ' by three spaces, with no input-kbn prefix.
                If (shohizeiKbnData.HyojiName2.Equals("輸") OrElse shohizeiKbnData.HyojiName2.Equals("ヒ") OrElse shohizeiKbnData.HyojiName2.Equals("非")) Then
                    'HyojiName2が「輸」「ヒ」「非」の場合は日記帳用摘要に「輸　　　　　」や「非　　　　　」をセットする
                    shiwakeRows(0).KashiJodanInputKazeiKbnName = String.Format("{0}   ", shohizeiKbnData.HyojiName2)
                Else
                    ' An empty name or "不" shows the name plus three spaces only when
                    ' NikkiKazeiKbnFukazeiOutputKbn is True; otherwise the label is cleared.
                    If Not shohizeiKbnData.HyojiName2.Equals(String.Empty) AndAlso Not shohizeiKbnData.HyojiName2.Equals("不") Then
                        ' The prefix comes from the credit input kbn's KbnNameItemName2, looked up
                        ' through ShohizeiGuide a few lines above.
                        shiwakeRows(0).KashiJodanInputKazeiKbnName = String.Format("{0} {1}", inputSelectData.KbnNameItemName2, shohizeiKbnData.HyojiName2)
                    ElseIf outputStyleData.NikkiKazeiKbnFukazeiOutputKbn = True Then
                        '日記帳用摘要に「　　　　　」をセットする
                        shiwakeRows(0).KashiJodanInputKazeiKbnName = String.Format("{0}   ", shohizeiKbnData.HyojiName2)
                    Else
                        '日記帳用摘要に空文字をセットする
                        shiwakeRows(0).KashiJodanInputKazeiKbnName = String.Empty
                    End If

                End If

            Else
                '日記帳用摘要を作成
                Dim kazeiKbnString As String = String.Empty
                ' In numeric mode the credit side also right-aligns the bare code to width 5 for
                ' the five excluded names.
                If shohizeiKbnData.HyojiName2.Equals(String.Empty) OrElse shohizeiKbnData.HyojiName2.Equals("不") OrElse shohizeiKbnData.HyojiName2.Equals("輸") OrElse shohizeiKbnData.HyojiName2.Equals("ヒ") OrElse shohizeiKbnData.HyojiName2.Equals("非") Then
                    ' For example, a credit KazeiKbn of 12 gives "   12".
                    kazeiKbnString = shohizeiKbnData.KazeiKbn.ToString().PadLeft(5, " "c)
                Else
                    ' For a credit KazeiKbn of 12 with item name "A", this gives "A 12", because
                    ' PadLeft(2) leaves a two-digit code unchanged.
                    kazeiKbnString = String.Format("{0} {1}", inputSelectData.KbnNameItemName2, shohizeiKbnData.KazeiKbn.ToString().PadLeft(2, " "c))
                End If
                ' This overwrites any upper label the row already held, in numeric mode as in name
                ' mode.
                shiwakeRows(0).KashiJodanInputKazeiKbnName = kazeiKbnString
            End If

            '税率
            If Not rowTannitsu.KashiZeiritsuKbnName.Equals(0D) Then
                ' The credit rate suffix is looked up in SeikyuKbnData the same way as the debit
                ' suffix, matching Code against KashiZeiritsuKbnName.
                Dim seikyuKbnRow As Fw.Data.ZaiFwSeikyuKbnData = SeikyuKbnData.FirstOrDefault(Function(row As Fw.Data.ZaiFwSeikyuKbnData)
                                                                                                   'コードが一致するかを返す
                                                                                                   Return row.Code = rowTannitsu.KashiZeiritsuKbnName
                                                                                               End Function)
                ' The suffix is appended only for an entry that exists and whose ControlKbn is not
                ' "0"; without a match the label is just the formatted rate kbn name.
                shiwakeRows(0).KashiGedanZeiritsuKbnName = String.Format("{0}", rowTannitsu.KashiZeiritsuKbnName) &
                    If(seikyuKbnRow IsNot Nothing AndAlso seikyuKbnRow.ControlKbn <> "0", seikyuKbnRow.Ryakusho, "")
            End If

            '貸方入力区分名（上段）
            shiwakeRows(0).NKashiInputKbnName1 = inputSelectData.NKbnNameItemName1
            '貸方入力区分名（中段）
            shiwakeRows(0).NKashiInputKbnName2 = inputSelectData.NKbnNameItemName2
            '貸方入力区分名（下段）
            shiwakeRows(0).NKashiInputKbnName3 = inputSelectData.NKbnNameItemName3
            '貸方税率名称
            shiwakeRows(0).NKashiZeiritsuName = If(zeiritsuListData IsNot Nothing, zeiritsuListData.ZeiritsuName, "")
            '貸方課税区分名１
            shiwakeRows(0).NKashiKazeiKbnName1 = shohizeiKbnData.NHyojiName1
            '貸方課税区分名２
            shiwakeRows(0).NKashiKazeiKbnName2 = shohizeiKbnData.NHyojiName2
            '貸方課税区分名３
            shiwakeRows(0).NKashiKazeiKbnName3 = shohizeiKbnData.NShiwakeKazeiName
            '貸方課税有効区分
            shiwakeRows(0).KashiKazeiYukoKbn = shohizeiKbnData.KazeiYukoKbn
            '貸方請求書有効区分
            shiwakeRows(0).KashiSeikyuYukoKbn = shohizeiKbnData.SeikyuYukoKbn
            '貸方請求書区分コード
            shiwakeRows(0).NKashiSeikyuKbnCode = rowTannitsu.NKashiSeikyuKbnCode
            '貸方請求書区分名
            shiwakeRows(0).NKashiSeikyuKbnName = rowTannitsu.NKashiSeikyuKbnName

        Else
            '免税の場合
            '日記帳用摘要に空文字をセット
            shiwakeRows(0).KashiJodanInputKazeiKbnName = String.Empty
            '税率に空文字をセット
            shiwakeRows(0).KashiGedanZeiritsuKbnName = String.Empty
        End If

        '付箋区分行
        '付箋タイトル
        shiwakeRows(0).NFusenTitle = rowTannitsu.NFusenTitle
        '付箋テキスト
        shiwakeRows(0).NFusenText = rowTannitsu.NFusenText
        '付箋色区分
        shiwakeRows(0).NFusenColorKbn = rowTannitsu.NFusenColorKbn
        '付箋色区分名称（メイン）
        shiwakeRows(0).FusenColorKbnName = GetFusenColorKbnName(shiwakeRows(0).FusenColorKbn)

        '確認区分行
        '確認マーク内部ID
        shiwakeRows(0).NKakuninMarkNaibuID = rowTannitsu.NKakuninMarkNaibuID
        '確認マーク名称
        shiwakeRows(0).NKakuninMarkName = rowTannitsu.NKakuninMarkName

        '入力区分行
        '入力スタイル区分
        shiwakeRows(0).NInputStyleKbn = rowTannitsu.NInputStyleKbn
        ' モード区分
        shiwakeRows(0).NModeKbn = rowTannitsu.NModeKbn

        '期区分
        shiwakeRows(0).KiKbn = KiKbn
        '月数
        shiwakeRows(0).Tsukisu = If(shiwakeRows(0).KessanKbn <> "2", GetTsukisu(shiwakeRows(0).DenpyoDate.Month, shiwakeRows(0).DenpyoDate.Day), 13) '決算区分が2の場合は13をセット

        ' IsMenzei is simply the inverse of the tax-use check made once for the slip date.
        shiwakeRows(0).IsMenzei = Not useshohizei
        ' This copies the special-treatment name that the invoice addition step below reads back
        ' as TokureiName when either side's ControlKbn is "1".
        shiwakeRows(0).NTokureiName = rowTannitsu.NTokureiName

        ' 条件税額上書き区分
        shiwakeRows(0).NIsZeigakuOverWrite = rowTannitsu.NIsZeigakuOverWrite

        ' 条件税額伝票不表示区分
        shiwakeRows(0).NIsZeigakuDenpyoOmit = rowTannitsu.NIsZeigakuDenpyoOmit

        '入力中に使うので以下を追加

        '税額自動、手動
        shiwakeRows(0).NIsZeinukiSeparation = False
        ' One variable holds the account master row for the debit lookup and is then reused for
        ' the credit lookup.
        Dim kamokuRow As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow

        '借方勘定科目を取得
        kamokuRow = KanjoKamoku.M_ZaiKanjoKamoku.FindByJimushoIDNaibuIDKamokuNaibuID(Me.UserContext.JimushoID, Me.UserContext.Komonsaki.NaibuID, shiwakeRows(0).KariKamokuNaibuID)

        '科目の補助部門PJ有無をセット
        If kamokuRow Is Nothing Then
            ' When the debit account is not in the master, all three usage flags become False.
            ' That also skips the debit department name lookup further down.
            shiwakeRows(0).KariHojoShiyoKbn = False
            shiwakeRows(0).KariBumonShiyoKbn = False
            shiwakeRows(0).KariProjectShiyoKbn = False
        Else
            ' The usage flags come straight from the account master, so later input handling
            ' follows the account's current settings and not the tannitsu row.
            shiwakeRows(0).KariHojoShiyoKbn = kamokuRow.HojoShiyoKbn
            shiwakeRows(0).KariBumonShiyoKbn = kamokuRow.BumonShiyoKbn
            shiwakeRows(0).KariProjectShiyoKbn = kamokuRow.ProjectShiyoKbn
        End If

        '貸方勘定科目を取得
        kamokuRow = KanjoKamoku.M_ZaiKanjoKamoku.FindByJimushoIDNaibuIDKamokuNaibuID(Me.UserContext.JimushoID, Me.UserContext.Komonsaki.NaibuID, shiwakeRows(0).KashiKamokuNaibuID)

        '科目の補助部門PJ有無をセット
        If kamokuRow Is Nothing Then
            ' When the credit account is not in the master, all three usage flags are cleared the
            ' same way as on the debit side.
            shiwakeRows(0).KashiHojoShiyoKbn = False
            shiwakeRows(0).KashiBumonShiyoKbn = False
            shiwakeRows(0).KashiProjectShiyoKbn = False
        Else
            ' The credit account's sub-account, department and project usage flags control whether
            ' NKashiBumonName is refreshed below.
            shiwakeRows(0).KashiHojoShiyoKbn = kamokuRow.HojoShiyoKbn
            shiwakeRows(0).KashiBumonShiyoKbn = kamokuRow.BumonShiyoKbn
            shiwakeRows(0).KashiProjectShiyoKbn = kamokuRow.ProjectShiyoKbn
        End If

        ' 消費税を使用する場合
        If useshohizei Then

            ' The invoice kbn list is fetched for the slip date with both transition-measure
            ' settings. Each side then takes the first entry keyed by C_SeikyuKbnNaibuID_Keiyaku
            ' whose Code equals that side's SeikyuKbnCode. Both results are read without a Nothing
            ' check, so a matching entry is expected for each side while tax is in use.
            Dim ZaiFwSeikyuKbnDataList As ReadOnlyCollection(Of ZaiFwSeikyuKbnData) = seikyuKbnLogicGW.GetSeikyuKbn(Me.UserContext, shiwakeRows(0).DenpyoDate, BasicInfo.UseKeikasochiOutSide, BasicInfo.UseKeikasochiKimatsu)
            ' 借方請求書区分データ取得
            Dim kariKeikasochiData As ZaiFwSeikyuKbnData =
                    ZaiFwSeikyuKbnDataList.FirstOrDefault(Function(row As Fw.Data.ZaiFwSeikyuKbnData)

                                                              ' 請求書区分契約内部ID
                                                              Return row.SeikyuKbnSearchKeyNaibuID = ZaiFwSeikyuKbnData.C_SeikyuKbnNaibuID_Keiyaku AndAlso
                                                                    row.Code = shiwakeRows(0).KariSeikyuKbnCode

                                                          End Function)
            ' 貸方請求書区分データ取得
            Dim kashiKeikasochiData As ZaiFwSeikyuKbnData =
                    ZaiFwSeikyuKbnDataList.FirstOrDefault(Function(row As Fw.Data.ZaiFwSeikyuKbnData)

                                                              ' 請求書区分契約内部ID
                                                              Return row.SeikyuKbnSearchKeyNaibuID = ZaiFwSeikyuKbnData.C_SeikyuKbnNaibuID_Keiyaku AndAlso
                                                                    row.Code = shiwakeRows(0).KashiSeikyuKbnCode

                                                          End Function)
            ' The parts are joined with single spaces. For example, debit ControlKbn "1" with
            ' credit ControlKbn "2" and Name "N" gives TokureiName followed by " N".
            Dim invoceAddNameList As New List(Of String)
            ' TokureiName is added at most once, even when both sides have ControlKbn "1".
            If kariKeikasochiData.ControlKbn = "1" OrElse kashiKeikasochiData.ControlKbn = "1" Then
                invoceAddNameList.Add(shiwakeRows(0).TokureiName)
            End If
            ' The debit Name is added for ControlKbn "2" or "3". Its order in the text (after
            ' TokureiName, before the credit Name) follows from the order of these tests.
            If kariKeikasochiData.ControlKbn = "2" OrElse kariKeikasochiData.ControlKbn = "3" Then
                invoceAddNameList.Add(kariKeikasochiData.Name)
            End If
            ' The credit Name is added last, so when both sides qualify the text reads
            ' TokureiName, then the debit Name, then the credit Name.
            If kashiKeikasochiData.ControlKbn = "2" OrElse kashiKeikasochiData.ControlKbn = "3" Then
                invoceAddNameList.Add(kashiKeikasochiData.Name)
            End If
            ' When no side qualifies, the list is empty and String.Join returns an empty string.
            shiwakeRows(0).InvoceAddName = String.Join(" ", invoceAddNameList.ToArray)
        Else
            ' Without consumption tax the invoice addition text is cleared outright, and the
            ' invoice kbn list is never fetched.
            shiwakeRows(0).InvoceAddName = String.Empty
        End If


        ' The debit department name is refreshed only when the account uses departments or
        ' projects; otherwise NKariBumonName keeps its earlier value.
        If shiwakeRows(0).KariBumonShiyoKbn OrElse shiwakeRows(0).KariProjectShiyoKbn Then

            Dim bumonRow As CmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfoRow

            bumonRow = KomonsakiBumonInfo.M_CmmZaiKomonsakiBumonInfo.FindByJimushoIDNaibuIDBumonNaibuID(Me.UserContext.JimushoID, Me.UserContext.Komonsaki.NaibuID, shiwakeRows(0).KariBumonNaibuID)
            ' A department that is missing from the master is stored as DBNull rather than as an
            ' empty string.
            shiwakeRows(0).NKariBumonName = If(bumonRow IsNot Nothing, bumonRow.NBumonName, DBNull.Value)

        End If

        ' The credit department name follows the same rule, depending on the credit account's
        ' department and project flags set above.
        If shiwakeRows(0).KashiBumonShiyoKbn OrElse shiwakeRows(0).KashiProjectShiyoKbn Then

            Dim bumonRow As CmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfoRow

            bumonRow = KomonsakiBumonInfo.M_CmmZaiKomonsakiBumonInfo.FindByJimushoIDNaibuIDBumonNaibuID(Me.UserContext.JimushoID, Me.UserContext.Komonsaki.NaibuID, shiwakeRows(0).KashiBumonNaibuID)
            ' As on the debit side, a missing department row stores DBNull in NKashiBumonName.
            shiwakeRows(0).NKashiBumonName = If(bumonRow IsNot Nothing, bumonRow.NBumonName, DBNull.Value)

        End If

        '税率テーブルより有効期間を見てデフォルト税率を決定 初期借方税率、初期貸方税率
        Dim zeiritsuRow As ZaiZeiritsuData.M_ZaiZeiritsuRow
        ' Every rate row is scanned. A row applies when the slip date lies within its validity
        ' window, both ends inclusive, and its ZeiritsuKbn matches. When several rows apply, the
        ' last one wins; when none apply, the existing rate is left unchanged.
        For Each zeiritsuRow In Me.ZeiritsuData.M_ZaiZeiritsu

            '日付から有効期間をチェック(あり→入力)
            If zeiritsuRow.ZeiritsuTekiyoKikanFrom <= rowTannitsu.DenpyoDate AndAlso
                    rowTannitsu.DenpyoDate <= zeiritsuRow.ZeiritsuTekiyoKikanTo Then

                'コードをチェック （借方コード)
                If zeiritsuRow.ZeiritsuKbn.Equals(rowTannitsu.KariZeiritsuKbn) Then
                    ' The debit and credit rates are tested separately, so a single rate row can
                    ' set both sides when their rate kbns are equal.
                    shiwakeRows(0).KariZeiritsu = zeiritsuRow.Zeiritsu
                End If

                'コードをチェック （貸方コード)
                If zeiritsuRow.ZeiritsuKbn.Equals(rowTannitsu.KashiZeiritsuKbn) Then
                    ' The credit rate is matched against KashiZeiritsuKbn from the tannitsu row,
                    ' not from the shiwake row.
                    shiwakeRows(0).KashiZeiritsu = zeiritsuRow.Zeiritsu
                End If

            End If

        Next

        '表示色決定
        '借方
        Dim filterShijiFlag As Integer = 0 '色指示無しをセット
        ' Any old colour entry for this serial is removed first, so the Add below cannot hit a
        ' duplicate key. When tax is not in use, the serial simply ends up with no colour entry.
        colorSerialNumber.Remove(shiwakeRows(0).SerialNumber)

        '消費税を使用する場合
        If useshohizei Then
            ' The debit side sets bit 1 when its input kbn equals the colour input kbn, or else
            ' when its rate kbn matches, or else when its KazeiKbn lies within From..To inclusive
            ' or its SeikyuKbn matches.
            If Not (shiwakeRows(0).KariInputKbn = ShiwakeInputBaseDataHolder.ColorSearchShijiData.ColorSearchShijiData.ColorInputKbn) Then
                If shiwakeRows(0).KariZeiritsuKbn = ShiwakeInputBaseDataHolder.ColorSearchShijiData.ColorSearchShijiData.ColorZeiritsuKbn Then
                    filterShijiFlag = 1
                Else
                    ' The empty Then branch covers a KazeiKbn outside the range together with a
                    ' non-matching SeikyuKbn, which leaves the debit bit clear.
                    If (shiwakeRows(0).KariKazeiKbn < ShiwakeInputBaseDataHolder.ColorSearchShijiData.ColorSearchShijiData.ColorKazeiKbnFrom OrElse shiwakeRows(0).KariKazeiKbn > ShiwakeInputBaseDataHolder.ColorSearchShijiData.ColorSearchShijiData.ColorKazeiKbnTo) AndAlso Not (shiwakeRows(0).KariSeikyuKbn = ShiwakeInputBaseDataHolder.ColorSearchShijiData.ColorSearchShijiData.ColorSeikyuKbn) Then
                    Else
                        '課税区分または請求書区分が該当する場合
                        filterShijiFlag = 1
                    End If

                End If

            Else
                ' A matching input kbn sets the debit bit without checking the rate, KazeiKbn or
                ' SeikyuKbn.
                filterShijiFlag = 1
            End If


            '貸方
            If Not (shiwakeRows(0).KashiInputKbn = ShiwakeInputBaseDataHolder.ColorSearchShijiData.ColorSearchShijiData.ColorInputKbn) Then
                ' The credit side adds 2 under the same tests, so the flag is 0 for neither side,
                ' 1 for debit only, 2 for credit only and 3 for both.
                If shiwakeRows(0).KashiZeiritsuKbn = ShiwakeInputBaseDataHolder.ColorSearchShijiData.ColorSearchShijiData.ColorZeiritsuKbn Then
                    filterShijiFlag = filterShijiFlag + 2
                Else
                    ' This is the same inclusive range test as on the debit side; only when both
                    ' the range and the SeikyuKbn fail does the credit side add nothing.
                    If (shiwakeRows(0).KashiKazeiKbn < ShiwakeInputBaseDataHolder.ColorSearchShijiData.ColorSearchShijiData.ColorKazeiKbnFrom OrElse shiwakeRows(0).KashiKazeiKbn > ShiwakeInputBaseDataHolder.ColorSearchShijiData.ColorSearchShijiData.ColorKazeiKbnTo) AndAlso Not (shiwakeRows(0).KashiSeikyuKbn = ShiwakeInputBaseDataHolder.ColorSearchShijiData.ColorSearchShijiData.ColorSeikyuKbn) Then
                    Else
                        '課税区分または請求書区分が該当する場合
                        filterShijiFlag = filterShijiFlag + 2
                    End If
                End If
            Else
                ' A matching credit input kbn adds 2 directly, for example making the flag 3 when
                ' the debit side has already set 1.
                filterShijiFlag = filterShijiFlag + 2
            End If

            ' Only a nonzero flag is stored, so a serial that matches neither side has no entry in
            ' colorSerialNumber.
            If filterShijiFlag <> 0 Then
                'Dictionaryにセット
                colorSerialNumber.Add(shiwakeRows(0).SerialNumber, filterShijiFlag)
            End If

        End If

        'フィルタ編集済みフラグをセット
        shiwakeRows(0)("IsFilterEdit") = True
        '検査用コード（借方）
        shiwakeRows(0).KariSerchCode = String.Format("{0}{1}", rowTannitsu.KariKamokuCode.ToString().PadRight(4), rowTannitsu.KariHojoCode.PadRight(3))
        '検査用コード（貸方）
        shiwakeRows(0).KashiSerchCode = String.Format("{0}{1}", rowTannitsu.KashiKamokuCode.ToString().PadRight(4), rowTannitsu.KashiHojoCode.PadRight(3))

    End Sub
#End Region

End Class
