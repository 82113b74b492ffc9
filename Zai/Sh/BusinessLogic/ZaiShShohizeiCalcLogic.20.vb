' Fills the rows of the simplified-taxation return and its annex tables inside DataSets and
' DataTables. It copies annex amounts from one table into another, totals interim payments from
' voucher totals, and sets the return's flags. It also makes sure each required table holds one
' row with default values. Every method reads or writes only row 0 of each table, so the
' AddNewRow… methods must run before the TransferCalcDataTo… methods, which index Rows(0)
' directly. Each edited row ends with AcceptChanges, so these writes are not reported as pending
' changes by DataSet change tracking.
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Sh.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Sh.DataAccess
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Data

''' <summary>
''' ZaiShShohizeiCalcLogic の機能を定義します。(分割定義20)
''' </summary>
''' <remarks></remarks>
Partial Public Class ZaiShShohizeiCalcLogic
    Inherits BusinessLogicBase

#Region "定数"

    '----8%---
    '----6%軽減---
#End Region

#Region "メンバー変数"
#End Region

#Region "別表【六(二)の付表五】に転記"
    ''' <summary>
    ''' 別表【六(二)の付表五】に転記(VR051)
    ''' </summary>
    ''' <param name="targetTable">別表【六(二)の付表五】</param>
    ''' <remarks></remarks>
    Private Sub TransferCalcDataToVR051Fuhyo6(ByVal targetTable As DataSet)
        ' All three tables must already hold at least one row, because Rows(0) throws
        ' IndexOutOfRangeException on an empty table. Only the first row of each table is read or
        ' written.
        Dim sourceRowFuhyo4_1 As DataRow = targetTable.Tables("T_Shz10PerFhyo4_1Kani").Rows(0)
        Dim sourceRowFuhyo5_1 As DataRow = targetTable.Tables("T_Shz10PerFhyo5_1Kani").Rows(0)
        Dim targetRowFuhyo6x As DataRow = targetTable.Tables("T_ShzVR051Fhyo6x").Rows(0)

        '----1A・1Bに1_1D・1_1Eを転記----
        targetRowFuhyo6x("Fhyo6Kingaku1A") = sourceRowFuhyo4_1.Item("Fhyo4_1Kingaku1_1D")
        targetRowFuhyo6x("Fhyo6Kingaku1AKbn") = sourceRowFuhyo4_1.Item("Fhyo4_1Kingaku1_1DKbn")
        targetRowFuhyo6x("Fhyo6Kingaku1B") = sourceRowFuhyo4_1.Item("Fhyo4_1Kingaku1_1E")
        targetRowFuhyo6x("Fhyo6Kingaku1BKbn") = sourceRowFuhyo4_1.Item("Fhyo4_1Kingaku1_1EKbn")

        '----2A・2Bに1D・1Eを転記----
        targetRowFuhyo6x("Fhyo6Kingaku2A") = sourceRowFuhyo4_1.Item("Fhyo4_1Kingaku1D")
        targetRowFuhyo6x("Fhyo6Kingaku2AKbn") = sourceRowFuhyo4_1.Item("Fhyo4_1Kingaku1DKbn")
        targetRowFuhyo6x("Fhyo6Kingaku2B") = sourceRowFuhyo4_1.Item("Fhyo4_1Kingaku1E")
        targetRowFuhyo6x("Fhyo6Kingaku2BKbn") = sourceRowFuhyo4_1.Item("Fhyo4_1Kingaku1EKbn")

        '----3A・3Bに1D・1Eを転記----
        targetRowFuhyo6x("Fhyo6Kingaku3A") = sourceRowFuhyo5_1.Item("Fhyo5_1Kingaku1D")
        targetRowFuhyo6x("Fhyo6Kingaku3AKbn") = sourceRowFuhyo5_1.Item("Fhyo5_1Kingaku1DKbn")
        targetRowFuhyo6x("Fhyo6Kingaku3B") = sourceRowFuhyo5_1.Item("Fhyo5_1Kingaku1E")
        targetRowFuhyo6x("Fhyo6Kingaku3BKbn") = sourceRowFuhyo5_1.Item("Fhyo5_1Kingaku1EKbn")

        '----4A・4Bは 2D・2Eに転記----
        targetRowFuhyo6x("Fhyo6Kingaku4A") = sourceRowFuhyo5_1.Item("Fhyo5_1Kingaku2D")
        targetRowFuhyo6x("Fhyo6Kingaku4B") = sourceRowFuhyo5_1.Item("Fhyo5_1Kingaku2E")

        '----5A・5Bは 3D・3Eに転記----
        targetRowFuhyo6x("Fhyo6Kingaku5A") = sourceRowFuhyo5_1.Item("Fhyo5_1Kingaku3D")
        targetRowFuhyo6x("Fhyo6Kingaku5B") = sourceRowFuhyo5_1.Item("Fhyo5_1Kingaku3E")

        '----8A・8Bは 6D・6Eに転記----
        targetRowFuhyo6x("Fhyo6Kingaku8A") = sourceRowFuhyo4_1.Item("Fhyo4_1Kingaku6D")
        targetRowFuhyo6x("Fhyo6Kingaku8B") = sourceRowFuhyo4_1.Item("Fhyo4_1Kingaku6E")

        ' Marks the row Unchanged, so GetChanges or an adapter update that relies on row state
        ' will not see these copied values as edits.
        targetRowFuhyo6x.AcceptChanges()

        sourceRowFuhyo4_1 = Nothing
        sourceRowFuhyo5_1 = Nothing
        targetRowFuhyo6x = Nothing
    End Sub

#End Region

#Region "消費税申告書（簡易課税用）に転記"

    ''' <summary>
    ''' 消費税申告書（簡易課税用）に転記(VR051)
    ''' ※PG移植チェック用ミドル追加
    ''' </summary>
    ''' <param name="userContext">ユーザコンテキスト</param>
    ''' <param name="basicInfoData">基本情報</param>
    ''' <param name="targetTable">消費税申告書（簡易課税用）</param>
    ''' <param name="sourceDtTotalShohizei">Zai.Sh.Data.CZaiTotalShohizeiDenpyoKekkaInfoData</param>
    ''' <param name="sourceDtKazeikikankei">Zai.Sh.Data.CZaiJigyoBunruiCalcKekkaInfo2Data</param>
    ''' <param name="zaiDivideJudgementData"></param>
    ''' <param name="zaiDivideVR051CalcData"></param>
    ''' <param name="isUseJigyobunrui">事業分類使用有無</param>
    ''' <param name="shinkokushoKubun">申告書区分</param>
    ''' <remarks></remarks>
    Private Sub TransferCalcDataToVR051ShinkokushoKanni(ByVal userContext As Framework.Data.UserContextData,
                                                        ByVal basicInfoData As ZaiBasicInfoData,
                                                        ByVal targetTable As DataTable,
                                                        ByVal sourceDtTotalShohizei As CZaiTotalShohizeiDenpyoKekkaInfoData,
                                                        ByVal sourceDtKazeikikankei As CZaiJigyoBunruiCalcKekkaInfo2Data.C_ZaiJigyoBunruiCalcKekkaInfo2DataTable,
                                                        ByVal zaiDivideJudgementData As CZaiDivideJudgementData,
                                                        ByVal zaiDivideVR051CalcData As CZaiDivideVR051CalcData,
                                                        ByVal isUseJigyobunrui As Boolean,
                                                        ByVal shinkokushoKubun As Integer,
                                                        ByVal zenkiZenzenkiShohizeigakuData As ZaiZenkiZenzenkiShohizeigakuData)

        ' Only row 0 of the return table and of the allocation result is used, and both must be
        ' non-empty or the indexers throw.
        Dim targetRowShinkokushoKani As DataRow = targetTable.Rows(0)
        Dim targetRowZaiDivideVR051Calc As CZaiDivideVR051CalcData.C_ZaiDivideVR051CalcRow = zaiDivideVR051CalcData.C_ZaiDivideVR051Calc(0)
        ' The list ends up with 19 names: 6 KaniKingaku flags, the item 26 flag, and 6 pairs of
        ' KazeiUriage amount and rate flags. The capacity argument is only an initial size and the
        ' list grows past it.
        Dim lsColumnsinitAll As New List(Of String)(18)

        '----金額欄項目のフラグを初期化----
        For i As Integer = 1 To 6
            lsColumnsinitAll.Add(String.Format("KaniKingaku{0}Kbn", i))
        Next
        lsColumnsinitAll.Add("KaniKingaku26Kbn")
        For j As Integer = 1 To 6
            lsColumnsinitAll.Add(String.Format("KazeiUriage{0}KingakuKbn", j))
            lsColumnsinitAll.Add(String.Format("KazeiUriage{0}RateKbn", j))
        Next
        ' Every flag in the list is written False first, so only flags set later in this method
        ' end up True. Item 15's flag is not in the list and is set True because item 15 always
        ' receives the allocation result below.
        SetColumnBoolValuesAll(targetRowShinkokushoKani, lsColumnsinitAll.ToArray(), False)
        targetRowShinkokushoKani("KaniKingaku15Kbn") = True

        '----申告書区分が指定されていない場合は既存値のまま----
        If shinkokushoKubun <> -1 Then
            targetRowShinkokushoKani("ShinkokushoKbn") = shinkokushoKubun
        End If

        ' Assigning Nothing to a Decimal gives 0, so both running totals start from zero.
        Dim zeigakukei As Decimal = Nothing
        Dim jotowarigakukei As Decimal = Nothing

        '----10%の税率区分ごとに中間納付税額・中間納付譲渡割額を集計----
        Dim zeiritsuKbnKey As String = Nothing
        ' Both totals are summed over every 10%-rate category in ZeiritsuKubunList10Per, using the
        ' same "F" aggregation column and differing only in the tax-class key. For example,
        ' interim tax of 30,000 in one category and 12,000 in another gives zeigakukei = 42,000.
        For Each sZeiritsuKbn As String In ZeiritsuKubunList10Per
            zeiritsuKbnKey = sZeiritsuKbn

            zeigakukei = zeigakukei + TotalShohizeiDenpyoCalc(sourceDtTotalShohizei, shukeiColumnNames.Item("F"), KazeiKubunChukanNofuZeigaku, zeiritsuKbnKey)
            jotowarigakukei = jotowarigakukei + TotalShohizeiDenpyoCalc(sourceDtTotalShohizei, shukeiColumnNames.Item("F"), KazeiKubunChukanNofuJotowarigaku, zeiritsuKbnKey)
        Next

        '----項目番号10は中間納付税額の値を転記----
        targetRowShinkokushoKani("KaniKingaku10") = (zeigakukei)

        '----項目番号15は分割計算結果の値を転記----
        targetRowShinkokushoKani("KaniKingaku15") = targetRowZaiDivideVR051Calc.NShinkokushoKani_KaniKingaku15

        '----項目番号16は前期の課税売上高と輸出売上高を足した値を転記----
        If zenkiZenzenkiShohizeigakuData.M_ZaiZenkiZenzenkiShohizeigaku.Count > 0 Then
            targetRowShinkokushoKani("KaniKingaku16") = zenkiZenzenkiShohizeigakuData.M_ZaiZenkiZenzenkiShohizeigaku(0).KazeiUriagedaka + zenkiZenzenkiShohizeigakuData.M_ZaiZenkiZenzenkiShohizeigaku(0).YushutuUriagedaka
        End If

        '----項目番号21は中間納付譲渡割額の値を転記----
        targetRowShinkokushoKani("KaniKingaku21") = jotowarigakukei

        '----項目番号34 項目番号35から項目番号38の上欄の項目のうち条件に該当するものひとつのみを転記(特例力有無)----
        Dim CommonBusinessLogic As New CmmKomonsakiInvoiceInfoDac
        Dim komonsakiInvoiceInfoData As CmmKomonsakiInvoiceInfoData
        komonsakiInvoiceInfoData = CType(CommonBusinessLogic.SelectInfo(userContext.JimushoID, _
                                                                        userContext.Komonsaki.NaibuID, _
                                                                        Nothing, _
                                                                        Nothing, _
                                                                        userContext.SubSystemVersion), CmmKomonsakiInvoiceInfoData)
        ' When this query returns Nothing or no rows, komonsakiEarlyShohizeiInfoRow stays Nothing, and
        ' the flags below fall back to basic info.
        Dim komonsakiEarlyShohizeiInfoData As CmmKomonsakiEarlyShohizeiInfoData
        komonsakiEarlyShohizeiInfoData = CType(New CmmKomonsakiEarlyShohizeiInfoDac().SelectInfo(userContext.JimushoID, _
                                                                                                 userContext.Komonsaki.NaibuID, _
                                                                                                 Nothing, _
                                                                                                 Nothing, _
                                                                                                 userContext.SubSystemVersion), CmmKomonsakiEarlyShohizeiInfoData)
        Dim komonsakiEarlyShohizeiInfoRow As CmmKomonsakiEarlyShohizeiInfoData.M_CmmKomonsakiEarlyShohizeiInfoRow = Nothing
        If komonsakiEarlyShohizeiInfoData IsNot Nothing AndAlso _
            komonsakiEarlyShohizeiInfoData.M_CmmKomonsakiEarlyShohizeiInfo.Count <> 0 Then
            komonsakiEarlyShohizeiInfoRow = komonsakiEarlyShohizeiInfoData.M_CmmKomonsakiEarlyShohizeiInfo.Item(0)
        End If

        ' TokureiYuko is True only when the period starts before the fixed cutoff date and the
        ' calculation-method code is "0" or "1". The code comes from the client's early tax info
        ' row when one exists, otherwise from the basic info. For example, a code of "1" before
        ' the cutoff gives True, "2" gives False, and any period starting on or after the cutoff
        ' gives False. A code outside "0" to "3" throws ArgumentException out of this method.
        If zaiDivideJudgementData.C_ZaiDivideJudgement(0).DateFrom < New Date(2023, 10, 1) Then
            If (komonsakiEarlyShohizeiInfoRow IsNot Nothing AndAlso
                IsUriageShohizeiSanshutsuTsumiageKeisanHosiki(komonsakiEarlyShohizeiInfoRow.ShohizeiCalcMethodKbn)) OrElse
                (komonsakiEarlyShohizeiInfoRow Is Nothing AndAlso
                 IsUriageShohizeiSanshutsuTsumiageKeisanHosiki(basicInfoData.M_ZaiBasicInfo(0).ShohizeiCalcMethodKbn)) Then
                targetRowShinkokushoKani("TokureiYuko") = True
            Else
                targetRowShinkokushoKani("TokureiYuko") = False
            End If
        Else
            targetRowShinkokushoKani("TokureiYuko") = False
        End If

        '----項目番号34 項目番号35から項目番号38の上欄の項目のうち条件に該当するものひとつのみを転記(特例無有無)----
        If zaiDivideJudgementData.C_ZaiDivideJudgement(0).DateFrom < New Date(2023, 10, 1) Then
            If (komonsakiEarlyShohizeiInfoRow IsNot Nothing AndAlso
                Not IsUriageShohizeiSanshutsuTsumiageKeisanHosiki(komonsakiEarlyShohizeiInfoRow.ShohizeiCalcMethodKbn)) OrElse
                (komonsakiEarlyShohizeiInfoRow Is Nothing AndAlso
                 Not IsUriageShohizeiSanshutsuTsumiageKeisanHosiki(basicInfoData.M_ZaiBasicInfo(0).ShohizeiCalcMethodKbn)) Then
                targetRowShinkokushoKani("TokureiMuko") = True
            Else
                targetRowShinkokushoKani("TokureiMuko") = False
            End If
        Else
            targetRowShinkokushoKani("TokureiMuko") = False
        End If

        '----項目番号36に転記----
        If isUseJigyobunrui = False Then
            Dim KazeikikankeiKazeiUriagedakaKey As String = String.Empty
            Dim KazeikikankeiKazeiUriagedakaColumnName As String = String.Empty
            Dim rowKazeikikankei As CZaiJigyoBunruiCalcKekkaInfo2Data.C_ZaiJigyoBunruiCalcKekkaInfo2Row = sourceDtKazeikikankei.AsEnumerable().Where(Function(n) n.ShukeiID = ShohizeiShukei.二課税売上).First()
            For iCnt As Integer = 1 To 6
                KazeikikankeiKazeiUriagedakaKey = String.Format("KazeiUriage{0}", iCnt)
                KazeikikankeiKazeiUriagedakaColumnName = String.Format("KazeiUriage{0}Kingaku", iCnt)
                targetRowShinkokushoKani(KazeikikankeiKazeiUriagedakaColumnName) = ConvertUnit1000Yen(NullReplace.NDec(rowKazeikikankei.Item(KazeikikankeiKazeiUriagedakaKey)))
            Next
        End If

        '----適用控除対象仕入税額区分が2または3の行が1件でもあるか判定----
        Dim tokureiTekiyoHantei As Boolean = False
        Dim tmpShiireUriageBunruiKbn As String = String.Empty
        For Each rowKazeikikankei6 As CZaiJigyoBunruiCalcKekkaInfo2Data.C_ZaiJigyoBunruiCalcKekkaInfo2Row In sourceDtKazeikikankei.Rows
            tmpShiireUriageBunruiKbn = rowKazeikikankei6.TekiyoKojoTaishoShiireZeigakuKbn
            If {"2", "3"}.Contains(tmpShiireUriageBunruiKbn) Then
                tokureiTekiyoHantei = True
                Exit For
            End If
        Next
        '----事業分類使用している場合のみ判定----
        If isUseJigyobunrui = True AndAlso
           tokureiTekiyoHantei = True Then
            targetRowShinkokushoKani("TokureitekiyoYuko") = True
            targetRowShinkokushoKani("TokureitekiyoMuko") = False
        Else
            targetRowShinkokushoKani("TokureitekiyoYuko") = False
            targetRowShinkokushoKani("TokureitekiyoMuko") = True
        End If

        ' Accepting here means none of the flag and amount writes above remain as pending row
        ' changes.
        targetRowShinkokushoKani.AcceptChanges()

        targetRowShinkokushoKani = Nothing
    End Sub

    ''' <summary>
    ''' 消費税申告書（簡易課税用）に転記判定（財務）
    ''' </summary>
    ''' <param name="shohizeiSanshutsuHohoKubun"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function IsUriageShohizeiSanshutsuTsumiageKeisanHosiki(ByVal shohizeiSanshutsuHohoKubun As String) As Boolean
        ' Codes "0" and "1" map to True, and "2" and "3" map to False. Any other value, Nothing or
        ' an empty string included, throws ArgumentException, which the caller above does not
        ' catch, so the whole transfer stops.
        Dim _result As Boolean = False

        If "0".Equals(shohizeiSanshutsuHohoKubun) OrElse
           "1".Equals(shohizeiSanshutsuHohoKubun) Then
            _result = True
        ElseIf "2".Equals(shohizeiSanshutsuHohoKubun) OrElse
               "3".Equals(shohizeiSanshutsuHohoKubun) Then
            _result = False
        Else
            Throw New ArgumentException("shohizeiSanshutsuHohoKubun")
        End If

        Return _result
    End Function


    ''' <summary>
    ''' 仕入側消費税額算出方法が積上げ計算のとき
    ''' </summary>
    ''' <param name="shohizeiSanshutsuHohoKubun"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function IsShiireShohizeiSanshutsuTsumiageKeisanHosiki(ByVal shohizeiSanshutsuHohoKubun As String) As Boolean
        ' Groups the same four codes differently from the sales-side check: "0" and "3" give True,
        ' "1" and "2" give False. For example, code "1" is True for the sales-side check but False
        ' here. Any other value throws ArgumentException.
        Dim _ret As Boolean = False

        If {"0", "3"}.Contains(shohizeiSanshutsuHohoKubun) Then
            _ret = True
        ElseIf {"2", "1"}.Contains(shohizeiSanshutsuHohoKubun) Then
            _ret = False
        Else
            Throw New ArgumentException("shohizeiSanshutsuHohoKubun")
        End If

        Return _ret
    End Function


    ''' <summary>
    ''' 旧税率適用取引を集計する
    ''' </summary>
    ''' <param name="fuhyoYoshikiKubun"></param>
    ''' <returns></returns>
    Private Function IsUseKyuZeiritsuTekiyoTorihikiFuhyo(ByVal fuhyoYoshikiKubun As String) As Boolean
        ' Only "0" (False) and "1" (True) are accepted; any other value, Nothing included, throws
        ' ArgumentException.
        Dim _result As Boolean = False

        If "0".Equals(fuhyoYoshikiKubun) Then
            _result = False
        ElseIf "1".Equals(fuhyoYoshikiKubun) Then
            _result = True
        Else
            Throw New ArgumentException("fuhyoYoshikiKubun")
        End If

        Return _result
    End Function

    ''' <summary>
    ''' The two arrays are read in parallel by index. setValues must have at least as many elements
    ''' as targetColumnNames or an IndexOutOfRangeException is thrown, and any extra values are
    ''' ignored.
    ''' </summary>
    Private Sub SetColumnValues(ByVal targetRow As DataRow, _
                              ByVal targetColumnNames() As String, _
                              ByVal setValues() As Boolean)

        For i As Integer = 0 To targetColumnNames.Length - 1
            targetRow(targetColumnNames(i)) = setValues(i)
        Next

    End Sub

#End Region

#Region "消費税簡易課税関連の指定されたテーブルに1レコード追加する"

    ''' <summary>
    ''' 消費税簡易課税関連のすべての指定されたテーブルに1レコード追加します。
    ''' </summary>
    ''' <param name="zaimuUserContext">財務のユーザーコンテキスト</param>
    ''' <param name="kanniData"></param>
    ''' <remarks></remarks>
    Private Sub AddNewRowShohizeiKanniTables(ByVal zaimuUserContext As UserContextData, _
                                                    ByVal kanniData As DataSet)

        ' The IDs come from the context converted by ConvertZamu2ShohizeiUserContext, whereas the
        ' VR030 and VR051 variants below read them straight from the context passed in.
        Dim userContext As Framework.Data.UserContextData = ConvertZamu2ShohizeiUserContext(zaimuUserContext)
        Dim JimushoID As String = userContext.JimushoID
        Dim KomonsakiNaibuID As Integer = userContext.Komonsaki.NaibuID
        ' Each table gets a row only when it is empty, so calling this again never adds a second
        ' row. Each named table must exist in the DataSet, or Tables(name) returns Nothing and
        ' Rows fails.
        If kanniData.Tables(TableNameShz8perFuhyo4).Rows.Count = 0 Then
            AddNewRow(kanniData, TableNameShz8perFuhyo4, JimushoID, KomonsakiNaibuID)
        End If
        If kanniData.Tables(TableNameShz8PerFuhyo5).Rows.Count = 0 Then
            AddNewRow(kanniData, TableNameShz8PerFuhyo5, JimushoID, KomonsakiNaibuID)
        End If
        If kanniData.Tables(TableNameShz8perFuhyo5_2).Rows.Count = 0 Then
            AddNewRow(kanniData, TableNameShz8perFuhyo5_2, JimushoID, KomonsakiNaibuID)
        End If
        If kanniData.Tables(TableNameShz8perShinkokushoKanni).Rows.Count = 0 Then
            AddNewRow(kanniData, TableNameShz8perShinkokushoKanni, JimushoID, KomonsakiNaibuID)
            ' Defaults for the return row are applied only when that row is newly created, so an
            ' existing return row keeps its saved sending flag, address source and return type.
            Dim targetRowKanni As DataRow = kanniData.Tables(TableNameShz8perShinkokushoKanni).Rows(0)
            targetRowKanni("ShinkokushoSofuKbn") = True
            targetRowKanni("NozeichiAddressInyoMotoKbn") = "0"
            targetRowKanni("ShinkokushoKbn") = "1"
            targetRowKanni.AcceptChanges()
        End If
    End Sub

    ''' <summary>
    ''' 消費税簡易課税関連の指定されたテーブルに1レコード追加します。
    ''' </summary>
    ''' <param name="zaimuUserContext">財務のユーザーコンテキスト</param>
    ''' <param name="kanniData"></param>
    ''' <remarks></remarks>
    Private Sub AddNewRowShohizeiKanni6ShuTables(ByVal zaimuUserContext As UserContextData, _
                                                    ByVal kanniData As DataSet)

        Dim userContext As Framework.Data.UserContextData = ConvertZamu2ShohizeiUserContext(zaimuUserContext)
        Dim JimushoID As String = userContext.JimushoID
        Dim KomonsakiNaibuID As Integer = userContext.Komonsaki.NaibuID
        ' Same pattern as AddNewRowShohizeiKanniTables, except that the annex 5 and 5-2 tables are
        ' the six-category variants and their own return table is used.
        If kanniData.Tables(TableNameShz8perFuhyo4).Rows.Count = 0 Then
            AddNewRow(kanniData, TableNameShz8perFuhyo4, JimushoID, KomonsakiNaibuID)
        End If
        If kanniData.Tables(TableNameShz6ShuFuhyo5).Rows.Count = 0 Then
            AddNewRow(kanniData, TableNameShz6ShuFuhyo5, JimushoID, KomonsakiNaibuID)
        End If
        If kanniData.Tables(TableNameShz6ShuFuhyo5_2).Rows.Count = 0 Then
            AddNewRow(kanniData, TableNameShz6ShuFuhyo5_2, JimushoID, KomonsakiNaibuID)
        End If
        If kanniData.Tables(TableNameShz6ShuShinkokushoKanni).Rows.Count = 0 Then
            AddNewRow(kanniData, TableNameShz6ShuShinkokushoKanni, JimushoID, KomonsakiNaibuID)
            Dim targetRowKanni As DataRow = kanniData.Tables(TableNameShz6ShuShinkokushoKanni).Rows(0)
            targetRowKanni("ShinkokushoSofuKbn") = True
            targetRowKanni("NozeichiAddressInyoMotoKbn") = "0"
            targetRowKanni("ShinkokushoKbn") = "1"
            targetRowKanni.AcceptChanges()
        End If

    End Sub
    ''' <summary>
    ''' 消費税簡易課税関連の指定されたテーブルに1レコード追加します。
    ''' </summary>
    ''' <param name="zaimuUserContext">財務のユーザーコンテキスト</param>
    ''' <param name="kanniData"></param>
    ''' <remarks></remarks>
    Private Sub AddNewRowShohizeiKanni10PerTables(ByVal zaimuUserContext As UserContextData, _
                                                    ByVal kanniData As DataSet)

        Dim jimushoID As String
        Dim naibuID As Integer
        Dim userContext As Framework.Data.UserContextData = ConvertZamu2ShohizeiUserContext(zaimuUserContext)
        jimushoID = userContext.JimushoID
        naibuID = userContext.Komonsaki.NaibuID


        ' The table names come from ZaiShKanniCalcData.Get10PerTableNames. Among them, only
        ' T_Shz10PerShinkokushoKani receives the return defaults after its row is created.
        For Each TableNameShz10perKani As String In ZaiShKanniCalcData.Get10PerTableNames()
            If kanniData.Tables(TableNameShz10perKani).Rows.Count = 0 Then
                AddNewRow(kanniData, TableNameShz10perKani, jimushoID, naibuID)
                If "T_Shz10PerShinkokushoKani".Equals(TableNameShz10perKani) Then
                    Dim targetRowKanni As DataRow = kanniData.Tables(TableNameShz10perKani).Rows(0)
                    targetRowKanni("ShinkokushoSofuKbn") = True
                    targetRowKanni("NozeichiAddressInyoMotoKbn") = "0"
                    targetRowKanni("ShinkokushoKbn") = "1"
                    targetRowKanni.AcceptChanges()
                    targetRowKanni = Nothing
                End If

            End If
        Next

    End Sub

    ''' <summary>
    ''' 消費税簡易課税関連(VR030)の指定されたテーブルに1レコード追加します。
    ''' </summary>
    ''' <param name="zaimuUserContext">財務のユーザーコンテキスト</param>
    ''' <param name="kanniData"></param>
    ''' <remarks>
    ''' VR030の簡易用テーブル追加処理
    ''' </remarks>
    Private Sub AddNewRowShohizeiKanniVR030Tables(ByVal zaimuUserContext As UserContextData, _
                                                    ByVal kanniData As DataSet)

        ' The IDs are taken from the context passed in without conversion, unlike the 8% and 10%
        ' variants above.
        Dim jimushoID As String = zaimuUserContext.JimushoID
        Dim naibuID As Integer = zaimuUserContext.Komonsaki.NaibuID

        For Each TableNameShz10perKani As String In ZaiShKanniCalcData.GetVR030TableNames
            If kanniData.Tables(TableNameShz10perKani).Rows.Count = 0 Then
                AddNewRow(kanniData, TableNameShz10perKani, jimushoID, naibuID)
                If "T_Shz10PerShinkokushoKani".Equals(TableNameShz10perKani) Then
                    Dim targetRowKanni As DataRow = kanniData.Tables(TableNameShz10perKani).Rows(0)
                    targetRowKanni("ShinkokushoSofuKbn") = True
                    targetRowKanni("NozeichiAddressInyoMotoKbn") = "0"
                    targetRowKanni("ShinkokushoKbn") = "1"
                    targetRowKanni.AcceptChanges()
                    targetRowKanni = Nothing
                End If

            End If
        Next

    End Sub

    ''' <summary>
    ''' 消費税簡易課税関連(VR051)の指定されたテーブルに1レコード追加します。
    ''' </summary>
    ''' <param name="zaimuUserContext">財務のユーザーコンテキスト</param>
    ''' <param name="kanniData"></param>
    ''' <remarks></remarks>
    Private Sub AddNewRowShohizeiKanniVR051Tables(ByVal zaimuUserContext As UserContextData, _
                                                    ByVal kanniData As DataSet)

        Dim jimushoID As String = zaimuUserContext.JimushoID
        Dim naibuID As Integer = zaimuUserContext.Komonsaki.NaibuID

        For Each TableNameShz10perKani As String In ZaiShKanniCalcData.GetVR051TableNames
            If kanniData.Tables(TableNameShz10perKani).Rows.Count = 0 Then
                AddNewRow(kanniData, TableNameShz10perKani, jimushoID, naibuID)
                ' In the VR051 set, the return defaults go to T_ShzVR051ShinkokushoKani instead of
                ' the 10% return table name used by the VR030 variant.
                If "T_ShzVR051ShinkokushoKani".Equals(TableNameShz10perKani) Then
                    Dim targetRowKanni As DataRow = kanniData.Tables(TableNameShz10perKani).Rows(0)
                    targetRowKanni("ShinkokushoSofuKbn") = True
                    targetRowKanni("NozeichiAddressInyoMotoKbn") = "0"
                    targetRowKanni("ShinkokushoKbn") = "1"
                    targetRowKanni.AcceptChanges()
                    targetRowKanni = Nothing
                End If

            End If
        Next

    End Sub

    ''' <summary>
    ''' 指定されたテーブルに1レコード追加します。
    ''' </summary>
    ''' <param name="targetDataSet">追加先のデータセット</param>
    ''' <param name="targetDataTableName">追加先のデータテーブル名</param>
    ''' <param name="jimushoID">事務所ID</param>
    ''' <param name="komonsakiNaibuID">顧問先内部ID</param>
    ''' <remarks></remarks>
    Private Sub AddNewRow(ByVal targetDataSet As DataSet, _
                           ByVal targetDataTableName As String, _
                           ByVal jimushoID As String, _
                           ByVal komonsakiNaibuID As Integer)

        ' These five key and audit columns are skipped by the default loop below. JimushoID and
        ' NaibuID are set explicitly, and the other three keep whatever their column defaults
        ' give.
        Dim DefaultColumnNames() As String = {"JimushoID", "NaibuID", "RowVersion", "LastUpdateUserID", "LastUpdateTime"}
        ' Types are compared by their full name strings, for example "System.Decimal" or
        ' "System.Boolean".
        Dim TypeCodeDecimal As String = GetType(Decimal).ToString
        Dim TypeCodeBlean As String = GetType(Boolean).ToString
        Dim TypeCodeString As String = GetType(String).ToString
        Dim TypeCodeDateTime As String = GetType(String).ToString

        Dim targetDataTable As DataTable = targetDataSet.Tables(targetDataTableName)
        Dim targetRow As DataRow = targetDataTable.NewRow

        targetRow("JimushoID") = jimushoID
        targetRow("NaibuID") = komonsakiNaibuID

        Dim typeName As String = String.Empty

        ' Decimal and String columns are cleared to DBNull and Boolean columns are set to False,
        ' so flags never start out empty. Columns of any other type keep their DataColumn default.
        For Each targetColumn As DataColumn In targetDataTable.Columns
            If Array.IndexOf(DefaultColumnNames, targetColumn.ColumnName) = -1 Then
                typeName = targetColumn.DataType.ToString

                If TypeCodeDecimal.Equals(typeName) Then
                    targetRow(targetColumn.ColumnName) = DBNull.Value
                ElseIf TypeCodeBlean.Equals(typeName) Then
                    targetRow(targetColumn.ColumnName) = False
                ElseIf TypeCodeString.Equals(typeName) Then
                    targetRow(targetColumn.ColumnName) = DBNull.Value
                ElseIf TypeCodeDateTime.Equals(typeName) Then
                    targetRow(targetColumn.ColumnName) = DBNull.Value
                End If
            End If
        Next

        ' Rows.Add enforces the table's constraints, so a key conflict with an existing row would
        ' throw. The callers avoid this by adding only to empty tables.
        targetDataTable.Rows.Add(targetRow)

        ' AcceptChanges on the table marks every row in it Unchanged, so the new row is treated as
        ' already stored rather than as an insert.
        targetDataTable.AcceptChanges()
    End Sub

#End Region

End Class
