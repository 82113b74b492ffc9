' Builds the list for the journal-dictionary tax-rate conversion screen and writes the user's
' chosen conversion back. GetShiwakeJishoZeiritsuChikanData first finds the internal IDs of the
' 仮受消費税 and 仮払消費税 accounts. It then copies every dictionary detail row into a new dataset row,
' decides whether that row is preselected and, when asked, recalculates its amount at the new
' rate. GetJodanInputKazeiKbnName only formats a label for that loop.
' SetShiwakeJishoZeiritsuChikan applies the data the screen returns inside one database
' transaction.
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw2.DataAccess
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports System.Data.SqlClient


''' <summary>
''' 仕訳帳-消費税率変換ビジネスロジック
''' </summary>
''' <remarks></remarks>
Public Class ZaiSpShiwakeJishoZeiritsuChikanLogic
    Inherits BusinessLogicBase


    ''' <summary>
    ''' 仕訳帳-消費税率変換情報取得
    ''' </summary>
    ''' <param name="userContext">ユーザコンテキスト</param>
    ''' <param name="fromZeiritsuKbn">変換元税率区分</param>
    ''' <param name="fromZeiritsu">変換元消費税率</param>
    ''' <param name="toZeireitsu">変換先消費税率</param>
    ''' <param name="shohizeigakuHasuShori">消費税額端数処理（0=四捨五入,1=切り捨て,2=切り上げ）</param>
    ''' <param name="isKingakuChange">再計算選択フラグ</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function GetShiwakeJishoZeiritsuChikanData(ByVal userContext As UserContextData, _
        ByVal fromZeiritsuKbn As String, ByVal fromZeiritsu As Decimal, _
        ByVal toZeireitsu As Decimal, ByVal toIsReducedTax As Boolean, _
        ByVal shohizeigakuHasuShori As String, ByVal isKingakuChange As Boolean) As ZaiFw2ShiwakeJishoZeiritsuChikanData

        Dim row As CZaiShiwakeJishoZeiritsuChikanData.C_ZaiShiwakeJishoZeiritsuChikanRow   '仕訳帳-消費税率変換用ロウ

        Dim dac As VZaiShiwakeJishoMeisaiDac    '仕訳辞書明細取得用DAC

        Dim fw2Data As New ZaiFw2ShiwakeJishoZeiritsuChikanData()

        Dim ds As New CZaiShiwakeJishoZeiritsuChikanData     '検索結果格納DS

        Dim wDs As DataSet              ' 検索結果格納用DS

        Dim wData As VZaiShiwakeJishoMeisaiData                 ' 検索結果格納用データクラス

        Dim wLogic As ZaiFwKanjoKamokuLogic                         '勘定科目データ取得用ロジック
        Dim wKanjoKamokuData As ZaiKanjoKamokuData                  '勘定科目データ取得用データ

        ' Makes string comparisons on this dataset case-sensitive, so codes differing only in
        ' letter case are not treated as equal.
        ds.CaseSensitive = True                 '「Datasetの大文字と小文字を判断する」をTrueに設定

        '内部ID(仮受消費税)取得
        wLogic = New ZaiFwKanjoKamokuLogic
        ' Only the first returned row's KamokuNaibuID is used; when none is found, KariukeNaibuID
        ' keeps whatever value fw2Data holds by default.
        wKanjoKamokuData = wLogic.GetKamokuDataByYosoShikibetsuID(userContext, _
            "KariukeShohizei")
        If (wKanjoKamokuData.M_ZaiKanjoKamoku.Count > 0) Then '※0件の場合は、共通ロジック内部でMsgIDをセットしているので返却のみ行う
            fw2Data.KariukeNaibuID = wKanjoKamokuData.M_ZaiKanjoKamoku(0).KamokuNaibuID
        End If

        '内部ID(仮払消費税)取得
        wKanjoKamokuData = wLogic.GetKamokuDataByYosoShikibetsuID(userContext, _
            "KaribaraiShohizei")
        If (wKanjoKamokuData.M_ZaiKanjoKamoku.Count > 0) Then '※0件の場合は、共通ロジック内部でMsgIDをセットしているので返却のみ行う
            ' Both IDs are read in the loop to decide whether a side's account is a tax account.
            fw2Data.KaribaraiNaibuID = wKanjoKamokuData.M_ZaiKanjoKamoku(0).KamokuNaibuID
        End If
        wLogic = Nothing

        ' 辞書DAC生成
        dac = New VZaiShiwakeJishoMeisaiDac

        ' Fetches the dictionary detail rows for userContext's JimushoID and Komonsaki.NaibuID;
        ' the result is then cast to the typed data class so columns can be read by name.
        wDs = dac.SelectInfo(userContext.JimushoID, _
                             userContext.Komonsaki.NaibuID, Nothing, Nothing, 0)

        wData = CType(wDs, VZaiShiwakeJishoMeisaiData)

        Dim vRow As VZaiShiwakeJishoMeisaiData.V_ZaiShiwakeJishoMeisaiRow

        ' These flags are declared outside the loop but reset inside the branches that read them,
        ' so no value from a previous row is ever read.
        Dim isKariZeiritsuKbnPass As Boolean           '借方税率区分が消費税指定画面の分
        Dim isKashiZeiritsuKbnPass As Boolean          '貸方税率区分が消費税指定画面の分
        Dim isKariKazeiKbnPass As Boolean              '借方課税区分が消費税指定画面の分
        Dim isKashiKazeiKbnPass As Boolean             '貸方課税区分が消費税指定画面の分

        Dim isKariDatakuseiKariukeFlg As Boolean       '借方科目の内部IDが仮受消費税科目のデータ構成区分と同じかを格納するフラグ
        Dim isKashiDatakuseiKariukeFlg As Boolean      '貸方科目の内部IDが仮受消費税科目のデータ構成区分と同じかを格納するフラグ

        ' The empty filter selects every row, and the sort orders them by JishoCode then MeisaiID,
        ' which fixes the order of the result dataset.
        For Each vRow In wData.V_ZaiShiwakeJishoMeisai.Select("", "JishoCode,MeisaiID")

            row = ds.C_ZaiShiwakeJishoZeiritsuChikan.NewC_ZaiShiwakeJishoZeiritsuChikanRow

            row.NJishoID = vRow.NJishoID
            row.NJishoCode = vRow.NJishoCode
            ' For example, code 12 with summary ABC gives "12 ABC".
            row.NTorihikiTekiyoName = vRow.JishoCode & " " & vRow.TorihikiTekiyoName
            row.NMeisaiID = vRow.NMeisaiID
            row.NKariKamokuNaibuID = vRow.NKariKamokuNaibuID
            row.NKariHojoNaibuID = vRow.NKariHojoNaibuID
            row.NKariBumonNaibuID = vRow.NKariBumonNaibuID
            row.NKariInputKbn = vRow.NKariInputKbn
            row.NKariZeiritsuKbn = vRow.NKariZeiritsuKbn
            row.NKariKazeiKbn = vRow.NKariKazeiKbn
            row.NKashiKamokuNaibuID = vRow.NKashiKamokuNaibuID
            row.NKashiHojoNaibuID = vRow.NKashiHojoNaibuID
            row.NKashiBumonNaibuID = vRow.NKashiBumonNaibuID
            row.NKashiInputKbn = vRow.NKashiInputKbn
            row.NKashiZeiritsuKbn = vRow.NKashiZeiritsuKbn
            row.NKashiKazeiKbn = vRow.NKashiKazeiKbn
            '借方
            row.NKariKamokuCode = vRow.NKariKamokuCode
            row.NKariHyojiName = vRow.NKariKamokuName
            row.NKariHojoCode = vRow.NKariHojoCode
            row.NKariHojoHyojiName = vRow.NKariHojoName
            row.NKariBumonCode = vRow.NKariBumonCode
            If Not vRow.IsKariBumonCodeNull Then
                ' With a debit department code, the plain account name set above is replaced. The
                ' name is padded to at least 12 characters, and the first piece
                ' Strings.StringDivide returns for 1 and 12 is taken. A space and the department
                ' code follow.
                row.NKariHyojiName = Strings.StringDivide(vRow.KariKamokuName.PadRight(12), 1, 12)(0) & " " & vRow.KariBumonCode
            End If
            row.NKariZeiritsu = vRow.NKariZeiritsu
            row.NKariJodanInputKazeiKbnName = GetJodanInputKazeiKbnName(vRow.KariKazeiKbn, vRow.KariKazeiKbnName2, vRow.KariInputKbnName2)
            row.NKariGedanZeiritsuKbnName = vRow.NKariZeiritsuReplaceName
            '貸方
            row.NKashiKamokuCode = vRow.NKashiKamokuCode
            row.NKashiHyojiName = vRow.NKashiKamokuName
            row.NKashiHojoCode = vRow.NKashiHojoCode
            row.NKashiHojoHyojiName = vRow.NKashiHojoName
            row.NKashiBumonCode = vRow.NKashiBumonCode
            If Not vRow.IsKashiBumonCodeNull Then
                ' Same display rule for the credit side.
                row.NKashiHyojiName = Strings.StringDivide(vRow.KashiKamokuName.PadRight(12), 1, 12)(0) & " " & vRow.KashiBumonCode
            End If
            row.NKashiZeiritsu = vRow.NKashiZeiritsu
            row.NKashiJodanInputKazeiKbnName = GetJodanInputKazeiKbnName(vRow.KashiKazeiKbn, vRow.KashiKazeiKbnName2, vRow.KashiInputKbnName2)
            row.NKashiGedanZeiritsuKbnName = vRow.NKashiZeiritsuReplaceName
            '金額、摘要
            row.NKingaku = vRow.NKingaku
            ' AfterKingaku starts equal to the original amount, so a row not recalculated below
            ' keeps its amount.
            row.NAfterKingaku = vRow.NKingaku
            row.NTekiyo = vRow.NTekiyo
            row.NIsCheck = False

            ' 1. 借方税率区分 = 変換元の税率区分 OR 貸方税率区分 = 変換元の税率区分 の場合次へ

            If fromZeiritsuKbn.Equals(vRow.KashiZeiritsuKbn) OrElse fromZeiritsuKbn.Equals(vRow.KariZeiritsuKbn) Then

                ' 2. [借方課税区分=42, 43, 44, 52, 53, 54, 62, 63, 64 ] OR [貸方課税区分=42, 43, 44, 52, 53, 54, 62, 63, 64 ] の場合
                '＜条件を満たしていない＞
                '  ・変換先の消費税率 < 8の場合（＊8未満）
                '  ・変換先が軽減税率の場合
                isKariZeiritsuKbnPass = False
                isKashiZeiritsuKbnPass = False
                Select Case vRow.KariKazeiKbn
                    Case 42, 43, 44, 52, 53, 54, 62, 63, 64

                        isKariZeiritsuKbnPass = True
                End Select

                Select Case vRow.KashiKazeiKbn
                    Case 42, 43, 44, 52, 53, 54, 62, 63, 64

                        isKashiZeiritsuKbnPass = True
                End Select

                If isKariZeiritsuKbnPass OrElse isKashiZeiritsuKbnPass Then
                    ' A tax-designated class on either side blocks selection when the target rate
                    ' is under 8 or reduced. For example, target 10 non-reduced passes but target
                    ' 8 reduced does not. Rows without such a class are always selected here.
                    If (toZeireitsu < 8) OrElse toIsReducedTax Then
                        '使用不可の場合、非選択とする。
                        row.NIsCheck = False
                        ' The same rate condition is tested again below, so a row that jumps from
                        ' here ends with no recalculation in either input-class branch.
                        GoTo inputKbnCheck
                    End If
                End If

                row.NIsCheck = True

inputKbnCheck:

                ' 3. 借方入力区分 = "0" AND 貸方入力区分 = "0" の場合
                If vRow.KariInputKbn.Equals("0") AndAlso _
                   vRow.KashiInputKbn.Equals("0") Then

                    'フラグ初期化
                    isKariDatakuseiKariukeFlg = False       '借方科目の内部IDが仮受消費税科目のデータ構成区分と同じかを格納するフラグ
                    isKashiDatakuseiKariukeFlg = False      '貸方科目の内部IDが仮受消費税科目のデータ構成区分と同じかを格納するフラグ

                    '借方科目・貸方科目　仮受消費税科目のチェック
                    If vRow.KariKamokuNaibuID.Equals(fw2Data.KariukeNaibuID) OrElse _
                       vRow.KariKamokuNaibuID.Equals(fw2Data.KaribaraiNaibuID) Then

                        isKariDatakuseiKariukeFlg = True

                    End If
                    If vRow.KashiKamokuNaibuID.Equals(fw2Data.KariukeNaibuID) OrElse _
                        vRow.KashiKamokuNaibuID.Equals(fw2Data.KaribaraiNaibuID) Then
                        isKashiDatakuseiKariukeFlg = True
                    End If

                    '課税区分が消費税指定科目の場合
                    '・同じ側の科目が仮受消費税科目・仮払消費税科目でなければ使用不可
                    '・同じ側の科目が仮受消費税科目・仮払消費税科目で、変換先の消費税率が8未満または軽減税率の場合は使用不可
                    If isKariZeiritsuKbnPass OrElse isKashiZeiritsuKbnPass Then
                        ' Both skips go straight to adding the row, past the recalculation. Rows
                        ' with no tax-designated class on either side bypass this check.
                        If (isKariZeiritsuKbnPass AndAlso isKariDatakuseiKariukeFlg) OrElse (isKashiZeiritsuKbnPass AndAlso isKashiDatakuseiKariukeFlg) Then
                            ' - 変換先の消費税率が8未満の場合
                            ' - 変換先が軽減税率の場合
                            If (toZeireitsu < 8) OrElse toIsReducedTax Then
                                GoTo nextLoopRow          '条件を満たさないので次のループへ
                            End If
                        Else
                            '条件を満たさないので次のループへ
                            row.NIsCheck = False
                            GoTo nextLoopRow
                        End If
                    End If

                    '○消費税額再計算
                    '・金額がNullの場合は仮受消費税額・仮払消費税額の再計算を行いません。
                    If Not row.IsKingakuNull Then
                        If isKingakuChange Then
                            If shohizeigakuHasuShori.Equals("0") Then
                                ' For example, 850 converted from 8 to 10 gives 850 / 0.08 =
                                ' 10625, times 0.10 = 1062.5. Under the documented meanings, "0"
                                ' gives 1063, "1" gives 1062, and any other value rounds up to
                                ' 1063.
                                row.NAfterKingaku = Math.ToHalfAjust((vRow.Kingaku / (fromZeiritsu / 100)) * (toZeireitsu / 100), 0)
                            ElseIf shohizeigakuHasuShori.Equals("1") Then
                                row.NAfterKingaku = Math.RoundDown((vRow.Kingaku / (fromZeiritsu / 100)) * (toZeireitsu / 100), 0)
                            Else
                                row.NAfterKingaku = Math.RoundUp((vRow.Kingaku / (fromZeiritsu / 100)) * (toZeireitsu / 100), 0)
                            End If

                            ' The rounded value is read back from the row and passed to
                            ' DecimalUtil.CutDecimal with bounds 99999999999 and -99999999999; its
                            ' return becomes the stored after-amount.
                            row.NAfterKingaku = DecimalUtil.CutDecimal(row.AfterKingaku, 99999999999D, -99999999999D)

                        End If
                    End If
                ElseIf vRow.KariInputKbn.Equals("2") OrElse vRow.KashiInputKbn.Equals("2") Then

                    ' 4. 借方入力区分 = "2" OR 貸方入力区分 = "2" の場合
                    '・選択されていて金額がNullでない場合、金額を再計算する

                    If row.IsCheck Then
                        If Not row.IsKingakuNull Then
                            If isKingakuChange Then
                                If shohizeigakuHasuShori.Equals("0") Then
                                    ' Here the amount includes tax: 1080 converted from 8 to 10
                                    ' gives 1080 / 1.08 = 1000, times 1.10 = 1100.
                                    row.NAfterKingaku = Math.ToHalfAjust((vRow.Kingaku / (1 + (fromZeiritsu / 100))) * (1 + (toZeireitsu / 100)), 0)
                                ElseIf shohizeigakuHasuShori.Equals("1") Then
                                    row.NAfterKingaku = Math.RoundDown((vRow.Kingaku / (1 + (fromZeiritsu / 100))) * (1 + (toZeireitsu / 100)), 0)
                                Else
                                    row.NAfterKingaku = Math.RoundUp((vRow.Kingaku / (1 + (fromZeiritsu / 100))) * (1 + (toZeireitsu / 100)), 0)
                                End If

                                row.NAfterKingaku = DecimalUtil.CutDecimal(row.AfterKingaku, 99999999999D, -99999999999D)

                            End If
                        End If
                    End If

                End If
            End If

nextLoopRow:

            ' データセットにロウの追加
            ds.C_ZaiShiwakeJishoZeiritsuChikan.AddC_ZaiShiwakeJishoZeiritsuChikanRow(row)

        Next

        fw2Data.ShiwakeJishoZeiritsuChikanDs = ds
        Return fw2Data
    End Function

    ''' <summary>
    ''' 上段・各段科目画面の消費税入力区分名を取得
    ''' </summary>
    ''' <param name="kazeiKbn">課税区分</param>
    ''' <param name="kazeiKbnName">課税区分名（略）</param>
    ''' <param name="inputKbnName">入力区分名（略）</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function GetJodanInputKazeiKbnName(ByVal kazeiKbn As Integer, ByVal kazeiKbnName As String, ByVal inputKbnName As String) As String

        '課税区分が空の場合は戻り値をセット
        '	課税区分がブランクの時は、指定無し
        If kazeiKbn = 0 Then
            Return String.Empty
        End If

        ' 簡易課税など
        If kazeiKbnName.Equals("不") OrElse kazeiKbnName.Equals("輸") OrElse kazeiKbnName.Equals("ヒ") OrElse kazeiKbnName.Equals("非") Then
            ' The input class name is dropped for these four one-character class names; for
            ' example, class 42 gives "   42".
            Return Space(3) & CType(kazeiKbn, String).PadLeft(2)
        End If

        ' For example, input class name N with class 5 gives "N  5".
        Return inputKbnName & Space(1) & CType(kazeiKbn, String).PadLeft(2)

    End Function

    ''' <summary>
    ''' 仕訳帳－変換情報更新処理
    ''' </summary>
    ''' <param name="userContext">ユーザコンテキスト</param>
    ''' <param name="shiwakeJishoZeiritsuChikanData">仕訳辞書用データ</param>
    ''' <remarks></remarks>
    Public Sub SetShiwakeJishoZeiritsuChikan(ByVal userContext As UserContextData, _
                                           ByVal shiwakeJishoZeiritsuChikanData As ZaiFw2ShiwakeJishoZeiritsuChikanData, _
                                           ByVal beforeZeiritsuKbn As String, _
                                           ByVal afterZeiritsuKbn As String, _
                                           ByVal isKingakuChange As Boolean)
        ' The version is passed to the data access object together with the connection and
        ' transaction opened below.
        Dim subSystemVersion As Integer = userContext.SubSystemVersion
        Using cn As SqlConnection = Connection.Create("Pap05DB")
            Try
                cn.Open()
                ' The update is committed only if UpdateInfoFw2Chikan returns normally, and it is
                ' rolled back on any exception it throws.
                Dim tr As SqlTransaction = cn.BeginTransaction()
                Try
                    Dim dac As New ZaiFw2ShiwakeJishoMeisaiDac()
                    dac.UpdateInfoFw2Chikan(userContext, shiwakeJishoZeiritsuChikanData, beforeZeiritsuKbn, afterZeiritsuKbn, isKingakuChange, cn, tr, subSystemVersion)
                    tr.Commit()
                Catch ex As Exception
                    tr.Rollback()
                    ' Throw with no argument rethrows the original exception, stack trace
                    ' included, after the rollback.
                    Throw
                End Try

            Catch ex As SqlException
                ' SQL errors from opening or committing are rethrown unchanged; the Finally block
                ' closes the connection in every case.
                Throw
            Finally
                If Not cn Is Nothing Then
                    cn.Close()
                End If
            End Try
        End Using
    End Sub

End Class
