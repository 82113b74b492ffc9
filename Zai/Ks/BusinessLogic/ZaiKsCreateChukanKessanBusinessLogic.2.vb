' Builds the output data for one JimushoID and Komonsaki.NaibuID pair and edits it in memory
' before returning it in a ZaiKsKessanshoResultData. GetTaJohoShutoku reads the M_ZaiKessansho and
' M_ZaiOutputStyle rows first, because later branches read codes from both, and then loads each
' optional table only when the matching shijiData flag is set. Amounts are divided by 1000 and
' rounded down where KingakuTanni asks for it, and KasenKbn codes and title strings are set from
' Renban, KomokuID and amount values. CreateKamokuNameArrayList keeps a KyakuchuKanjoName only
' when its amount is nonzero at the chosen unit, and ReCalcShihanki hands each balance row to
' RecalcZandakaRow only when gensanTsukisu is set. After in-place edits the code calls
' AcceptChanges, so edited rows are returned as Unchanged and deleted rows are gone.
Imports System.Text

Partial Public Class ZaiKsCreateChukanKessanBusinessLogic
    Inherits Framework.BusinessLogic.BusinessLogicBase

    '================================================================================
    '機能      : 貸借対照表用勘定科目名の配列編集
    '================================================================================
    Protected Function CreateKamokuNameArrayList(ByVal row As Zai.Fw.Data.ZaiKessanshoData.M_ZaiKessanshoRow, ByVal KingakuTanni As Integer) As ArrayList
        ' Walks the four KyakuchuKanjo pairs in order 1 to 4 and adds a name only when its amount
        ' survives the unit test, so the list holds zero to four names in that fixed order.
        Dim KamokuNameList As New ArrayList

        '金額空白の場合
        '勘定科目リストに追加しない
        If KingakuTanni = 0 Then
            ' With KingakuTanni 0 the raw amount is tested, so any nonzero value, even 1, keeps
            ' the name in the list.
            If Not row.KyakuchuKanjoKingaku1 = 0 Then
                KamokuNameList.Add(row.KyakuchuKanjoName1)
            End If

            If Not row.KyakuchuKanjoKingaku2 = 0 Then
                KamokuNameList.Add(row.KyakuchuKanjoName2)
            End If

            If Not row.KyakuchuKanjoKingaku3 = 0 Then
                KamokuNameList.Add(row.KyakuchuKanjoName3)
            End If

            If Not row.KyakuchuKanjoKingaku4 = 0 Then
                KamokuNameList.Add(row.KyakuchuKanjoName4)
            End If

        Else

            ' Any other KingakuTanni tests the amount after NullReplace.NDec, a division by 1000
            ' and RoundDownAfterPoint with 0 places. For example 999 becomes 0 and the name is
            ' left out, while 1500 becomes 1 and the name is kept, so names are dropped when their
            ' amounts print as zero at this unit.
            If Not Framework.Library.Math.RoundDownAfterPoint(Framework.Library.NullReplace.NDec(row.KyakuchuKanjoKingaku1) / 1000, 0) = 0 Then
                KamokuNameList.Add(row.KyakuchuKanjoName1)
            End If
            If Not Framework.Library.Math.RoundDownAfterPoint(Framework.Library.NullReplace.NDec(row.KyakuchuKanjoKingaku2) / 1000, 0) = 0 Then
                KamokuNameList.Add(row.KyakuchuKanjoName2)
            End If
            If Not Framework.Library.Math.RoundDownAfterPoint(Framework.Library.NullReplace.NDec(row.KyakuchuKanjoKingaku3) / 1000, 0) = 0 Then
                KamokuNameList.Add(row.KyakuchuKanjoName3)
            End If
            If Not Framework.Library.Math.RoundDownAfterPoint(Framework.Library.NullReplace.NDec(row.KyakuchuKanjoKingaku4) / 1000, 0) = 0 Then
                KamokuNameList.Add(row.KyakuchuKanjoName4)
            End If

        End If

        Return KamokuNameList
    End Function

    '========================================================================================
    '機能      : 決算書を構成するすべての表を取得する
    '
    '返り値    : データセット
    '機能説明  : 決算書を構成するすべての表を取得する
    '========================================================================================
    Public Function GetTaJohoShutoku(ByVal userContext As Framework.Data.UserContextData,
                                     ByVal shijiData As Data.ZaiKsKessanshoShijiData,
                                     ByVal hikakuKessanshoKbn As Boolean,
                                     ByVal zaiBasicData As Zai.Fw.Data.ZaiBasicInfoData) As Data.ZaiKsKessanshoResultData
        ' The fields set here are starting values for the output side, and hikakuKessanshoKbn is
        ' stored on ds because later branches read it both from ds and from the parameter.
        Dim ds As New Data.ZaiKsKessanshoResultData
        ds.KessanshoShiji = shijiData

        '出力対象データの有無を設定する
        ds.OutputDataUmuFlag = True
        '販売費の次ページがあるかセット
        ds.HanbaihiNextPageKbn = False
        '出力行数をセット
        ds.OutputGyosu = 0
        ds.OutputShorikbn = 0

        '比較決算書をｾｯﾄ
        ds.HikakuKessanshoKbn = hikakuKessanshoKbn

        Dim kessanshoDac As New Jalnorex.Ixvorio.Zai.Ks.DataAccess.ZaiKsKessanshoDac
        Dim kessanshoDs As Zai.Fw.Data.ZaiKessanshoData
        ' Reads M_ZaiKessansho for the current office and client, and row 0 is taken next without
        ' a count check, so at least one row must exist.
        kessanshoDs = kessanshoDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0)

        '別出力する項目
        Dim kessanshoRow As Zai.Fw.Data.ZaiKessanshoData.M_ZaiKessanshoRow = kessanshoDs.M_ZaiKessansho(0)

        '代理人名1用年号名をセット
        Dim GengoName As String = GetGengoName(kessanshoRow.GengoKbn1)
        '所長員年月日名をセット
        Dim YakuinNengappi As String = _
            GetYakuinNengappi(kessanshoRow.NYakuinKessanYear1, _
                              kessanshoRow.NYakuinKessanMonth1, _
                              kessanshoRow.NYakuinKessanDay1)
        '年が0の場合は空文字にする
        If kessanshoRow.IsYakuinKessanYear1Null Then
            ds.YakuinDate1 = String.Empty
        Else
            ' This branch runs only when the field is not null, because reading YakuinKessanYear1
            ' on a null field of a typed row raises StrongTypingException. A year of 0 is handled
            ' like null, and only a nonzero year gets the GengoName text joined in front of the
            ' GetYakuinNengappi text.
            If kessanshoRow.YakuinKessanYear1 = 0 Then
                ds.YakuinDate1 = String.Empty
            Else
                ds.YakuinDate1 = GengoName + YakuinNengappi
            End If
        End If
        '代理人名2用年号名をセット
        GengoName = GetGengoName(kessanshoRow.GengoKbn2)
        '所長員年月日名をセット
        YakuinNengappi = _
            GetYakuinNengappi(kessanshoRow.NYakuinKessanYear2, _
                              kessanshoRow.NYakuinKessanMonth2, _
                              kessanshoRow.NYakuinKessanDay2)
        '年が0の場合は空文字にする
        If kessanshoRow.IsYakuinKessanYear2Null Then
            ds.YakuinDate2 = String.Empty
        Else
            ' Same rule as the first date: GengoName and YakuinNengappi were just reassigned from
            ' the second set of fields, and a null or 0 YakuinKessanYear2 leaves YakuinDate2
            ' empty.
            If kessanshoRow.YakuinKessanYear2 = 0 Then
                ds.YakuinDate2 = String.Empty
            Else
                ds.YakuinDate2 = GengoName + YakuinNengappi
            End If
        End If

        '表紙住所のセット
        Dim sjis As Encoding = Encoding.GetEncoding("Shift_Jis")
        ' Both address lines are measured in Shift_Jis bytes, where a single-byte character counts
        ' 1 and a double-byte character counts 2. The widths are therefore compared in half-width
        ' units rather than by String.Length.
        Dim addr1 As String = kessanshoRow.HyoshiAddress1
        Dim addr2 As String = kessanshoRow.HyoshiAddress2
        '半角文字数でセットする
        'バイト数取得
        Dim ByteLength As Integer = sjis.GetByteCount(addr1)
        Dim ByteLength2 As Integer = sjis.GetByteCount(addr2)
        If shijiData.ExcelOutputKbn OrElse shijiData.XbrlOutputKbn Then
            If ByteLength > ByteLength2 Then
                '少ない方にスペースを挿入する
                kessanshoRow.HyoshiAddress2 = addr2 + Space(ByteLength - ByteLength2)
            ElseIf ByteLength < ByteLength2 Then
                '少ない方にスペースを挿入する
                kessanshoRow.HyoshiAddress1 = addr1 + Space(ByteLength2 - ByteLength)
            End If
        Else
            '印刷の場合
            Dim iSpace As Integer
            ' For printing, both lines get the same left indent, computed from the wider line.
            ' With 30 and 24 bytes, iSpace = (40 - 30) \ 2 = 5. Integer division drops an odd
            ' remainder, and when the equal-width case takes the Else branch the result is the
            ' same.
            If ByteLength > ByteLength2 Then
                iSpace = (40 - ByteLength) \ 2
            Else
                iSpace = (40 - ByteLength2) \ 2
            End If
            ' A wider line of 40 bytes or more makes iSpace 0 or negative, and this guard then
            ' leaves both lines as they are, since Space does not accept a negative count.
            If iSpace > 0 Then
                kessanshoRow.HyoshiAddress1 = Space(iSpace) + addr1
                kessanshoRow.HyoshiAddress2 = Space(iSpace) + addr2
            End If
        End If

        ' The padded addresses were written into kessanshoRow, which was taken from kessanshoDs,
        ' so the edited text goes out with this dataset.
        ds.KessanshoDs = kessanshoDs

        Dim outputStyleDac As New Zai.Fw.DataAccess.ZaiOutputStyleDac
        Dim outputStyleDs As Zai.Fw.Data.ZaiOutputStyleData

        outputStyleDs = outputStyleDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0)
        ds.OutputStyleDs = outputStyleDs

        '決算書の表示方法指定区分の取得
        'XBRL指定の場合XBRL方法を取得
        If shijiData.XbrlOutputKbn Then
            ' For XBRL output the three style codes on row 0 are overwritten before any later step
            ' reads them. The share-statement branch below therefore sees KessanYoshiShuruiKbn "3"
            ' and KessanOutPutTypeKbn "2".
            ds.OutputStyleDs.M_ZaiOutputStyle(0).KessanYoshiShuruiKbn = "3"
            ds.OutputStyleDs.M_ZaiOutputStyle(0).KessanGenkinYokinKbn = "1"
            ds.OutputStyleDs.M_ZaiOutputStyle(0).KessanOutPutTypeKbn = "2"
        End If

        ' Later changes to KessanOutPutTypeKbn are made on this row, and the three If blocks below
        ' compare against the changed value. None of them changes the code, so at most one of them
        ' runs.
        Dim outputStyleRow As Zai.Fw.Data.ZaiOutputStyleData.M_ZaiOutputStyleRow = outputStyleDs.M_ZaiOutputStyle(0)

        '株主資本等変動計算書'''''''''''''''''''''''''''
        If shijiData.KabunushiOutputKbn Then
            '中小会計要領作成でない場合
            If Not zaiBasicData.M_ZaiBasicInfo(0).KabunushiShihontoKeisanshoMakeKbn = "1" Then
                ' When OutputShurui is 1 and the stored type is "0", the type is replaced. A
                ' comparative run always gets "1". Otherwise KessanYoshiShuruiKbn "0" or "1" gives
                ' "1" and "2" or "3" gives "2", and any other KessanYoshiShuruiKbn leaves "0" in
                ' place.
                If shijiData.OutputShurui = 1 Then
                    '標準出力の場合
                    If outputStyleRow.KessanOutPutTypeKbn = "0" Then
                        If ds.HikakuKessanshoKbn Then
                            outputStyleRow.KessanOutPutTypeKbn = "1"
                        Else
                            '作成方法にあった形に戻す
                            Select Case outputStyleRow.KessanYoshiShuruiKbn
                                Case "0", "1"
                                    outputStyleRow.KessanOutPutTypeKbn = "1"
                                Case "2", "3"
                                    outputStyleRow.KessanOutPutTypeKbn = "2"
                            End Select
                        End If
                    End If
                End If

                If outputStyleRow.KessanOutPutTypeKbn = "0" Then
                    '株主資本変動計算書横形作成指定の場合''''''''''''''''''''''''''''''''''

                    Dim ZaiKessanshoKabuYokoHyouDataDac As New Jalnorex.Ixvorio.Zai.Ks.DataAccess.ZaiKsKessanshoKabuYokoHyouDataDac
                    Dim ZaiKessanshoKabuYokoHyouDataData As Jalnorex.Ixvorio.Zai.Ks.Data.CZaiKessanshoKabuYokoHyouData

                    ZaiKessanshoKabuYokoHyouDataData = ZaiKessanshoKabuYokoHyouDataDac.SelectInfoKsYokogata(Me.UserContext.JimushoID, Me.UserContext.Komonsaki.NaibuID, Nothing, Nothing, 0)
                    '暫定対応
                    '無条件に過年度修正項目の表示をなくす
                    Dim ZaiKessanshoKabuYokoHyouDataTable As Jalnorex.Ixvorio.Zai.Ks.Data.CZaiKessanshoKabuYokoHyouData.C_ZaiKessanshoKabuYokoHyouDataTable = ZaiKessanshoKabuYokoHyouDataData.C_ZaiKessanshoKabuYokoHyou
                    Dim ZaiKessanshoKabuYokoHyouRow As Jalnorex.Ixvorio.Zai.Ks.Data.CZaiKessanshoKabuYokoHyouData.C_ZaiKessanshoKabuYokoHyouRow
                    ' Every row with Renban 1 gets KasenKbn "2".
                    For Each ZaiKessanshoKabuYokoHyouRow In ZaiKessanshoKabuYokoHyouDataTable.Select("Renban = 1")
                        ZaiKessanshoKabuYokoHyouRow.KasenKbn = "2"
                    Next
                    Dim cnt As Integer = 0
                    ' The three rows with the highest Renban not above 23 also get KasenKbn "2".
                    ' The Select sorts them descending and the counter stops after the third, so
                    ' with Renban 1 to 23 present, rows 23, 22 and 21 change. With fewer matches,
                    ' fewer rows change, and a row can be hit by both loops.
                    For Each ZaiKessanshoKabuYokoHyouRow In ZaiKessanshoKabuYokoHyouDataTable.Select("Renban <= 23", "Renban DESC")
                        ZaiKessanshoKabuYokoHyouRow.KasenKbn = "2"

                        cnt += 1
                        If cnt >= 3 Then
                            Exit For
                        End If
                    Next

                    ' Only KingakuTanni 1 triggers ConvertSenYenTani, and its return value
                    ' replaces the local table reference. A KingakuTanni of 0 leaves the loaded
                    ' amounts as they are.
                    If shijiData.KingakuTanni = 1 Then '千円指定の場合
                        ZaiKessanshoKabuYokoHyouDataTable = ConvertSenYenTani(ZaiKessanshoKabuYokoHyouDataTable)
                    End If

                    ds.ZaiKessanshoKabuYokoHyouDs = ZaiKessanshoKabuYokoHyouDataData

                End If

                If outputStyleRow.KessanOutPutTypeKbn = "1" Then
                    '株主資本変動計算書縦形横形作成指定の場合''''''''''''''''''''''''''''''''''

                    '横形を作成する出力を選択している場合

                    Dim ZaiKessanshoKabuYokoHyouDataDac As New Jalnorex.Ixvorio.Zai.Ks.DataAccess.ZaiKsKessanshoKabuYokoHyouDataDac
                    Dim ZaiKessanshoKabuYokoHyouDataData As Jalnorex.Ixvorio.Zai.Ks.Data.CZaiKessanshoKabuYokoHyouData

                    ' Type "1" fills the same dataset type as type "0", but through
                    ' SelectInfoKsOriginalHyo, and makes no KasenKbn edits before the optional
                    ' unit conversion.
                    ZaiKessanshoKabuYokoHyouDataData = ZaiKessanshoKabuYokoHyouDataDac.SelectInfoKsOriginalHyo(Me.UserContext.JimushoID, Me.UserContext.Komonsaki.NaibuID, Nothing, Nothing, 0)
                    Dim ZaiKessanshoKabuYokoHyouDataTable As Jalnorex.Ixvorio.Zai.Ks.Data.CZaiKessanshoKabuYokoHyouData.C_ZaiKessanshoKabuYokoHyouDataTable = ZaiKessanshoKabuYokoHyouDataData.C_ZaiKessanshoKabuYokoHyou
                    If shijiData.KingakuTanni = 1 Then '千円指定の場合
                        ZaiKessanshoKabuYokoHyouDataTable = ConvertSenYenTani(ZaiKessanshoKabuYokoHyouDataTable)
                    End If

                    ds.ZaiKessanshoKabuYokoHyouDs = ZaiKessanshoKabuYokoHyouDataData
                End If

                If outputStyleRow.KessanOutPutTypeKbn = "2" Then
                    '株主資本変動計算書縦形作成指定の場合''''''''''''''''''''''''''''''''''

                    Dim ZaiKessanshoKabuTateHokokuDataDac As New Jalnorex.Ixvorio.Zai.Ks.DataAccess.ZaiKsKessanshoKabuTateHokokuDataDac
                    Dim ZaiKessanshoKabuTateHokokuDataData As Jalnorex.Ixvorio.Zai.Ks.Data.CZaiKessanshoKabuTateHokokuData

                    ZaiKessanshoKabuTateHokokuDataData = ZaiKessanshoKabuTateHokokuDataDac.SelectInfoKsTateHokoku(Me.UserContext.JimushoID, Me.UserContext.Komonsaki.NaibuID, Nothing, Nothing, 0)
                    Dim ZaiKessanshoKabuTateHokokuDataTable As Jalnorex.Ixvorio.Zai.Ks.Data.CZaiKessanshoKabuTateHokokuData.C_ZaiKessanshoKabuTateHokokuDataTable = ZaiKessanshoKabuTateHokokuDataData.C_ZaiKessanshoKabuTateHokoku
                    Dim i As Integer
                    Dim i1 As Integer
                    ' Walks every row by index. At KingakuTanni 1 it divides Kingaku by 1000 and
                    ' rounds down, so 12345 becomes 12. It then reads the next row's Renban to
                    ' decide which KasenKbn flag of the current row to raise.
                    For i = 0 To ZaiKessanshoKabuTateHokokuDataTable.Rows.Count - 1
                        If shijiData.KingakuTanni = 1 Then '千円指定の場合
                            ZaiKessanshoKabuTateHokokuDataTable(i).Kingaku = Framework.Library.Math.RoundDownAfterPoint(ZaiKessanshoKabuTateHokokuDataTable(i).Kingaku / 1000, 0)
                        End If

                        ' The exit on the last index comes after that row's Kingaku has been
                        ' converted, so every row, the last included, is scaled before the loop
                        ' ends.
                        i1 = i + 1
                        If i1 > ZaiKessanshoKabuTateHokokuDataTable.Rows.Count - 1 Then Exit For

                        ' A following Renban of 22 sets KasenKbnL, 23 sets KasenKbnC and 91 sets
                        ' KasenKbnR, each from "0" to "1". 90 is matched with no action. 92 sets
                        ' the current row's KasenKbnR to "1" and the next row's KasenKbnR to "2".
                        ' Flags that are not "0" are left unchanged.
                        Select Case ZaiKessanshoKabuTateHokokuDataTable(i1).Renban
                            Case 22
                                If ZaiKessanshoKabuTateHokokuDataTable(i).KasenKbnL = "0" Then
                                    ZaiKessanshoKabuTateHokokuDataTable(i).KasenKbnL = "1"
                                End If
                            Case 23
                                If ZaiKessanshoKabuTateHokokuDataTable(i).KasenKbnC = "0" Then
                                    ZaiKessanshoKabuTateHokokuDataTable(i).KasenKbnC = "1"
                                End If
                            Case 90
                            Case 91
                                If ZaiKessanshoKabuTateHokokuDataTable(i).KasenKbnR = "0" Then
                                    ZaiKessanshoKabuTateHokokuDataTable(i).KasenKbnR = "1"
                                End If
                            Case 92
                                If ZaiKessanshoKabuTateHokokuDataTable(i).KasenKbnR = "0" Then
                                    ZaiKessanshoKabuTateHokokuDataTable(i).KasenKbnR = "1"
                                End If
                                If ZaiKessanshoKabuTateHokokuDataTable(i1).KasenKbnR = "0" Then
                                    ZaiKessanshoKabuTateHokokuDataTable(i1).KasenKbnR = "2"
                                End If
                        End Select
                    Next
                    ' Commits the Kingaku and KasenKbn edits so the dataset goes into ds with no
                    ' Modified rows.
                    ZaiKessanshoKabuTateHokokuDataTable.AcceptChanges()

                    ds.ZaiKessanshoKabuTateHokokuDs = ZaiKessanshoKabuTateHokokuDataData
                End If


            End If
            '会計要領で作成する場合'''''''''''''''''''''''''''''''''''
            If zaiBasicData.M_ZaiBasicInfo(0).KabunushiShihontoKeisanshoMakeKbn = "1" Then
                '利益金処分計算書'''''''''''''''''''''''''''''''''''
                Dim riekikinShobunDac As New Zai.Ks.DataAccess.ZaiKsKessanshoRiekikinShobunDac
                Dim tsukisuu As Integer '月数
                ' For KessanKbn 2 the month count comes from ToShihankiOutputTsukisuu, and
                ' otherwise from OutputTsukisu. It is passed as tsukisuu to
                ' riekikinShobunDac.SelectInfo.
                If Me.ShijiData.KessanKbn = 2 Then
                    tsukisuu = shijiData.ToShihankiOutputTsukisuu
                Else
                    tsukisuu = shijiData.OutputTsukisu
                End If

                ' These defaults serve the non-comparative case: zenkiTaishobutsu is True and
                ' kikbn is 1. Only the comparative branch below changes them.
                Dim zenkiTaishobutsu As Boolean = True
                Dim kikbn As Data.ZaiKsConst.kikbn = 1
                Dim hikaku As String

                ' A comparative run sets hikaku to "2". ZenkiOutputKingaku 1 turns
                ' zenkiTaishobutsu off, and HikakuKessanTaishoNendo "1" switches kikbn to 2.
                ' Otherwise hikaku follows KessanYoshiShuruiKbn: "0" for "0" or "1", and "1" for
                ' "2" or "3".
                If hikakuKessanshoKbn Then
                    '比較の場合
                    'ｾｯｼｮﾝに保持している作成方法区分を使用する
                    hikaku = "2" '比較
                    If shijiData.ZenkiOutputKingaku = 1 Then
                        zenkiTaishobutsu = False
                    End If
                    If outputStyleDs.M_ZaiOutputStyle(0).HikakuKessanTaishoNendo = "1" Then
                        kikbn = 2
                    End If
                Else
                    '比較でない場合

                    'モデル事務所の作成方法区分を使用する
                    Select Case ds.OutputStyleDs.M_ZaiOutputStyle(0).KessanYoshiShuruiKbn
                        Case "0", "1"
                            hikaku = "0"
                        Case "2", "3"
                            hikaku = "1"
                    End Select
                End If

                ds.CZaiKessanshoRiekikinShobun = riekikinShobunDac.SelectInfo(Me.UserContext, kikbn, tsukisuu, shijiData.KingakuTanni, hikaku, zenkiTaishobutsu, Nothing, Nothing, 0)

                Dim Row As Zai.Ks.Data.CZaiKessanshoRiekikinShobunData.C_ZaiKessanshoRiekikinShobunRow
                ' For XBRL output, rows with KomokuID 7000 are deleted, and the header rows 2000
                ' and 4000 get Kingaku2 set to the sum of Kingaku1 over the KomokuIDs strictly
                ' between them and the next thousand. For example, rows 2001 and 2002 holding 300
                ' and 200 give row 2000 a Kingaku2 of 500. Each header is written only if its row
                ' exists.
                If shijiData.XbrlOutputKbn Then
                    'XBRL作成の時は当期変更額の非表示行を削除する
                    For Each Row In ds.CZaiKessanshoRiekikinShobun.C_ZaiKessanshoRiekikinShobun.Select("KomokuID=7000")
                        Row.Delete()
                    Next

                    '控除(▲)が入っていないため、計を計算する
                    'Ⅲ.利益準備金取崩額
                    Dim tmp() As Zai.Ks.Data.CZaiKessanshoRiekikinShobunData.C_ZaiKessanshoRiekikinShobunRow = ds.CZaiKessanshoRiekikinShobun.C_ZaiKessanshoRiekikinShobun.Select("KomokuID=2000")
                    If tmp.Length > 0 Then
                        tmp(0).Kingaku2 = Framework.Library.NullReplace.NDec(ds.CZaiKessanshoRiekikinShobun.C_ZaiKessanshoRiekikinShobun.Compute("Sum(Kingaku1)", "KomokuID > 2000 And KomokuID < 3000"))
                    End If
                    'Ⅳ．任意積立金取崩額
                    tmp = ds.CZaiKessanshoRiekikinShobun.C_ZaiKessanshoRiekikinShobun.Select("KomokuID=4000")
                    If tmp.Length > 0 Then
                        tmp(0).Kingaku2 = Framework.Library.NullReplace.NDec(ds.CZaiKessanshoRiekikinShobun.C_ZaiKessanshoRiekikinShobun.Compute("Sum(Kingaku1)", "KomokuID > 4000 And KomokuID < 5000"))
                    End If

                    ' Makes the Delete calls final, so the KomokuID 7000 rows leave the table
                    ' instead of staying in Deleted state.
                    ds.CZaiKessanshoRiekikinShobun.AcceptChanges()
                End If


                ' When the title flag for the current mode is False (HikakuRiekiTitleKbn when
                ' comparative, RiekiTitleKbn otherwise), the title is chosen from the fixed
                ' strings below. When it is True, the stored HikakuRiekiTitle or RiekiTitle is
                ' used as is.
                If (hikakuKessanshoKbn AndAlso
                    Not kessanshoDs.M_ZaiKessansho(0).HikakuRiekiTitleKbn) OrElse
                    (Not hikakuKessanshoKbn AndAlso
                    Not kessanshoDs.M_ZaiKessansho(0).RiekiTitleKbn) Then

                    Dim KomokuRows() As Zai.Ks.Data.CZaiKessanshoRiekikinShobunData.C_ZaiKessanshoRiekikinShobunRow
                    KomokuRows = ds.CZaiKessanshoRiekikinShobun.C_ZaiKessanshoRiekikinShobun.Select("KomokuID = 1001")
                    ' Counts the rows strictly between KomokuID 4000 and 5000 whose Kingaku1 is
                    ' nonzero, with the Compute result passed through NInt.
                    Dim InvestRowCnt As Integer = Framework.Library.NullReplace.NInt(ds.CZaiKessanshoRiekikinShobun.C_ZaiKessanshoRiekikinShobun.Compute("count(KomokuID)", "KomokuID > 4000 and KomokuID < 5000 and Kingaku1 <> 0"))

                    ' The first pair of titles is chosen only when exactly one KomokuID 1001 row
                    ' exists, its amount for the mode is negative (Kingaku1 when comparative,
                    ' Kingaku2 otherwise) and InvestRowCnt is 0. For example, Kingaku2 of -500
                    ' with no nonzero 4001 to 4999 rows picks it. Every other case, including zero
                    ' or several 1001 rows, gets the second pair, and in each pair the comparative
                    ' run takes the prefixed string.
                    If KomokuRows.Length = 1 Then
                        If (hikakuKessanshoKbn AndAlso
                               KomokuRows(0).Kingaku1 < 0) OrElse
                           (Not hikakuKessanshoKbn AndAlso
                               KomokuRows(0).Kingaku2 < 0) Then

                            If InvestRowCnt = 0 Then
                                If hikakuKessanshoKbn Then
                                    ds.RiekikinShobunTitle = "比較損失金処理計算書"
                                Else
                                    ds.RiekikinShobunTitle = "損失金処理計算書"
                                End If
                            Else
                                If hikakuKessanshoKbn Then
                                    ds.RiekikinShobunTitle = "比較利益金処分計算書"
                                Else
                                    ds.RiekikinShobunTitle = "利益金処分計算書"
                                End If
                            End If
                        Else
                            If hikakuKessanshoKbn Then
                                ds.RiekikinShobunTitle = "比較利益金処分計算書"
                            Else
                                ds.RiekikinShobunTitle = "利益金処分計算書"
                            End If
                        End If
                    Else
                        If hikakuKessanshoKbn Then
                            ds.RiekikinShobunTitle = "比較利益金処分計算書"
                        Else
                            ds.RiekikinShobunTitle = "利益金処分計算書"
                        End If
                    End If

                Else

                    If hikakuKessanshoKbn Then
                        ds.RiekikinShobunTitle = kessanshoDs.M_ZaiKessansho(0).HikakuRiekiTitle
                    Else
                        ds.RiekikinShobunTitle = kessanshoDs.M_ZaiKessansho(0).RiekiTitle
                    End If

                End If
            End If
        End If

        ' 個別注記
        If shijiData.ChukiOutputKbn Then
            Dim ZaiKessanshoChukiDac As New Jalnorex.Ixvorio.Zai.Ks.DataAccess.ZaiKsKessanshoChukiDataDac
            ' Rows with DaiKomokuID 0 are not kept in the note table. Their DaiKomokuName is
            ' copied to ds.Chuki, and the row is deleted and then removed by AcceptChanges. With
            ' several such rows ds.Chuki ends up holding the last one's name, and with none it is
            ' empty.
            Dim ChukiDs As Data.CZaiKessanshoChukiData = ZaiKessanshoChukiDac.SelectInfoKsChuki(Me.UserContext.JimushoID, Me.UserContext.Komonsaki.NaibuID, Nothing, Nothing, 0)
            Dim ChukiDt As Data.CZaiKessanshoChukiData.C_ZaiKessanshoChukiDataTable = ChukiDs.C_ZaiKessanshoChuki
            Dim ChukiRows() As Data.CZaiKessanshoChukiData.C_ZaiKessanshoChukiRow = _
            ChukiDt.Select("DaiKomokuID = 0")
            If ChukiRows.Length > 0 Then
                For ii As Integer = 0 To ChukiRows.Length - 1
                    ds.Chuki = ChukiRows(ii).DaiKomokuName
                    ChukiRows(ii).Delete()
                Next
            Else
                ds.Chuki = String.Empty
            End If
            ChukiDs.AcceptChanges()

            ds.ZaiKessanshoChukiDs = ChukiDs

        End If

        '役員・監査役
        If shijiData.YakuinOutputKbn Then
            Dim zaiKessanshoYakuinKansayakuDac As New Zai.Fw.DataAccess.ZaiKessanshoYakuinKansayakuDac
            Dim zaiKessanshoYakuinKansayakuData As Zai.Fw.Data.ZaiKessanshoYakuinKansayakuData

            zaiKessanshoYakuinKansayakuData = zaiKessanshoYakuinKansayakuDac.SelectInfo(Me.UserContext.JimushoID, Me.UserContext.Komonsaki.NaibuID, Nothing, Nothing, 0)

            ' When no rows exist, two rows are added: codes "0" and "1", fourth arguments 1 and 2,
            ' and empty strings for the text fields. AcceptChanges then makes their RowState
            ' Unchanged instead of Added.
            If zaiKessanshoYakuinKansayakuData.M_ZaiKessanshoYakuinKansayaku.Rows.Count = 0 Then
                zaiKessanshoYakuinKansayakuData.M_ZaiKessanshoYakuinKansayaku.AddM_ZaiKessanshoYakuinKansayakuRow(Me.UserContext.JimushoID,
                                                                                                   Me.UserContext.Komonsaki.NaibuID,
                                                                                                   "0",
                                                                                                   1,
                                                                                                   "",
                                                                                                   "",
                                                                                                   Nothing,
                                                                                                   Nothing,
                                                                                                   Nothing)
                zaiKessanshoYakuinKansayakuData.M_ZaiKessanshoYakuinKansayaku.AddM_ZaiKessanshoYakuinKansayakuRow(Me.UserContext.JimushoID,
                                                                                                   Me.UserContext.Komonsaki.NaibuID,
                                                                                                   "1",
                                                                                                   2,
                                                                                                   "",
                                                                                                   "",
                                                                                                   Nothing,
                                                                                                   Nothing,
                                                                                                   Nothing)
                zaiKessanshoYakuinKansayakuData.AcceptChanges()
            End If

            ds.YakushokuDs = zaiKessanshoYakuinKansayakuData

        End If

        '事務所情報
        Dim jimushoInfoDac As New Zai.Fw.DataAccess.CmmJimushoInfoDac
        Dim jimushoInfoData As Zai.Fw.Data.CmmJimushoInfoData = _
            jimushoInfoDac.SelectInfo(Me.UserContext.JimushoID, Me.UserContext.Komonsaki.NaibuID, Nothing, Nothing, 0)
        ' ClearJimushoName receives userContext and jimushoInfoData before JimushoName is read
        ' from row 0, so any change it makes to that row is what reaches ds.JimushoName.
        Fw.BusinessLogic.ZaiFwCommonLogic.ClearJimushoName(userContext, jimushoInfoData)
        ds.JimushoName = jimushoInfoData.M_CmmJimushoInfo(0).JimushoName

        '顧問先情報
        Dim komonsakiInfoDac As New Zai.Fw.DataAccess.CmmKomonsakiInfoDac
        Dim komonsakiInfoData As Zai.Fw.Data.CmmKomonsakiInfoData = _
         komonsakiInfoDac.SelectInfo(Me.UserContext.JimushoID, Me.UserContext.Komonsaki.NaibuID, Nothing, Nothing, 0)
        ds.KomonsakiHyojiName = komonsakiInfoData.M_CmmKomonsakiInfo(0).HyojiName

        ' Tanni follows KingakuTanni: 0 gives the yen label and any other value the thousand-yen
        ' label.
        If shijiData.KingakuTanni = 0 Then
            ds.Tanni = "円"
        Else
            ds.Tanni = "千円"
        End If

        Return ds

    End Function

    '========================================================================================
    '機能      : 減算の使用月数が指定の場合、期中変動額と期中償却額を再計算する
    '========================================================================================
    Protected Function ReCalcShihanki(ByVal userContext As Framework.Data.UserContextData,
                                      ByVal gensanTsukisu As Integer,
                                      ByVal outputTsukisu As Integer,
                                      ByVal kamokuZandakaDs As Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiKamokuZandakaData,
                                      ByVal totalKamokuZandakaDs As Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiGokeiKamokuZandakaExData) As Data.ZaiKsShihankiZandakaData
        ' When gensanTsukisu is 0, both input datasets are placed in the result untouched and
        ' without AcceptChanges.
        Dim returnValue As New Data.ZaiKsShihankiZandakaData
        '減産の使用月数が指定なし（０）の場合何もしない
        If gensanTsukisu = 0 Then
            returnValue.KamokuZandakaDs = kamokuZandakaDs
            returnValue.TotalKamokuZandakaDs = totalKamokuZandakaDs
            Return returnValue
        End If

        '勘定科目残高
        For Each kamokuZandakaRow As Zai.Fw2.Data.CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow In kamokuZandakaDs.C_ZaiKamokuZandaka
            ' Each row of both tables is handed to RecalcZandakaRow along with outputTsukisu and
            ' gensanTsukisu. The AcceptChanges call after each loop commits any row edits, so the
            ' returned tables hold no Modified rows.
            kamokuZandakaRow = RecalcZandakaRow(kamokuZandakaRow, outputTsukisu, gensanTsukisu)
        Next
        kamokuZandakaDs.C_ZaiKamokuZandaka.AcceptChanges()
        '勘定科目合計の期中変動額と期中償却額を再計算する処理

        For Each zandakaRow As Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiGokeiKamokuZandakaExData.C_ZaiGokeiKamokuZandakaExRow In totalKamokuZandakaDs.C_ZaiGokeiKamokuZandakaEx
            zandakaRow = RecalcZandakaRow(zandakaRow, outputTsukisu, gensanTsukisu)
        Next
        totalKamokuZandakaDs.C_ZaiGokeiKamokuZandakaEx.AcceptChanges()

        returnValue.KamokuZandakaDs = kamokuZandakaDs
        returnValue.TotalKamokuZandakaDs = totalKamokuZandakaDs

        Return returnValue
    End Function


End Class
