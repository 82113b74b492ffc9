' Builds the simplified-taxation consumption tax return data for the current client. It fills the
' T_ShzFhyo5Kani and T_ShzShinkokushoKani rows of a data set that comes from a dynamically loaded
' Shz business-logic assembly. KanniCalc first reads the client, basic and prior-period records,
' switches a copied user context to the Shz subsystem, and prepares the data set with
' InitShzKanniData and SetKazeiKikan. It then copies the per-business-category results into the
' schedule row and derives the return amounts from slip totals through TotalShohizeiDenpyoCalc.
' Both rows are then passed in turn to the Fuhyo5 and ShinkokushoKani methods of a second loaded
' assembly, and the schedule must be recalculated first because the return call receives the table
' Fuhyo5 returned.
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Sh.DataAccess
Imports Jalnorex.Ixvorio.Zai.Sh.Data

Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

Partial Public Class ZaiShShohizeiCalcLogic
    Inherits BusinessLogicBase

#Region "簡易する"
    ''' <summary>
    ''' 簡易する
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <param name="totalShohizeiDenpyoKekkaInfoData"></param>
    ''' <param name="jigyoBunruiCalcKekkaInfoData"></param>
    ''' <returns>ZaiShKanniCalcData</returns>
    ''' <remarks></remarks>
    ''' <history>
    ''' 2015.02.05 申告書を表示する
    ''' </history>
    Public Function KanniCalc(userContext As UserContextData, totalShohizeiDenpyoKekkaInfoData As Zai.Sh.Data.CZaiTotalShohizeiDenpyoKekkaInfoData, jigyoBunruiCalcKekkaInfoData As Zai.Sh.Data.CZaiJigyoBunruiCalcKekkaInfoData, shinkokushoKbn As Integer, fromMonth As Integer, toMonth As Integer) As ZaiShKanniCalcData

        ' Index of the Sanshutsu column (18 to 29) whose amount the scan further down finds
        ' largest; it is compared with the index actually chosen for Fhyo5Sanshutsu30Select.
        Dim Sanshutsu30Min As Integer
        ' Amount held by the column that Sanshutsu30Min currently points to during that scan.
        Dim Sanshutsu30Min_Zeigaku As Decimal
        ' Taxable sales amount computed in one of the two calculation-method branches. If the
        ' method code matches neither branch, it keeps its default of zero, and that zero still
        ' feeds KaniKingaku15.
        Dim kazeiUriagedaka As Decimal

        Dim CmmKomonsakiInfoDac As New CmmKomonsakiInfoDac
        Dim ZaiBasicInfoDac As New ZaiBasicInfoDac
        Dim ZaiZenkiZenzenkiShohizeigakuDac As New ZaiZenkiZenzenkiShohizeigakuDac

        ' Both lookups take the office ID and the client's internal ID. Later code reads row 0 of
        ' each result without checking the count, so each must return at least one row.
        Dim cmmKomonsakiInfoData As CmmKomonsakiInfoData = CType(CmmKomonsakiInfoDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID), CmmKomonsakiInfoData)
        Dim ZaiBasicInfoData As ZaiBasicInfoData = CType(ZaiBasicInfoDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID), ZaiBasicInfoData)

        Dim instanceName As String

        ' Prior-period record fetched with the key "3". Unlike the two records above, its row
        ' count is checked before use, when KaniKingaku16 is set.
        Dim mZaiZenkiZenzenkiShohizeigakuData As ZaiZenkiZenzenkiShohizeigakuData = CType(ZaiZenkiZenzenkiShohizeigakuDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, "3"), ZaiZenkiZenzenkiShohizeigakuData)

        Dim kObj As FwkKomonsakiUtilLogic
        kObj = New FwkKomonsakiUtilLogic

        Dim context As UserContextData
        ' The context is copied before it is switched to the Shz subsystem, so the caller's
        ' userContext is not altered. SetKazeiKikan below still receives the original userContext,
        ' not this copy.
        context = kObj.Copy2NewUserContext(userContext)

        ' Switching to SubSystemIDShz fills SubSystemVersion, which is needed to pick the assembly
        ' names built below.
        context = kObj.GetSubSystemUserContext(context, context.Komonsaki.NaibuID, SubSystemIDShz)

        ' The assembly name carries the subsystem version, so the Shz logic loaded here and later
        ' matches the version recorded for this client.
        instanceName = String.Format("Shz.BusinessLogic{0}.dll", context.SubSystemVersion)
        Dim ShzZaimuLogic As Object = Framework.Library.InstanceUtil.CreateInstance(instanceName, "ShzZaimuLogic")
        ' GetShzTableKani returns the data set that holds every table this method writes to and
        ' returns, including T_ShzFhyo5Kani and T_ShzShinkokushoKani.
        Dim shzDs As DataSet = DirectCast(InstanceUtil.ExcuteInstanceMethod(ShzZaimuLogic, "GetShzTableKani", context), DataSet)
        CmmKomonsakiInfoDac = Nothing
        ZaiBasicInfoDac = Nothing
        ZaiZenkiZenzenkiShohizeigakuDac = Nothing
        kObj = Nothing
        ShzZaimuLogic = Nothing

        ' Both preparation steps must run before the rows are filled, because the code below reads
        ' row 0 of the schedule and return tables without checking that they exist.
        InitShzKanniData(context, shzDs)
        ' 課期間
        shzDs = SetKazeiKikan(userContext, False, shzDs, shinkokushoKbn, fromMonth, toMonth)

        '消費税申告書(簡易課税)
        Dim FhyoRow As DataRow = shzDs.Tables("T_ShzFhyo5Kani").Rows(0)
        ' These flags are reset on every call, so the category breakdown below sets
        ' Fhyo5KazeiUriage6Kbn and Fhyo5Sanshutsu30SelectKbn from scratch rather than from an
        ' earlier run.
        FhyoRow("Fhyo5Kingaku1Kbn") = True
        FhyoRow("Fhyo5UriageRate7Kbn") = False
        FhyoRow("Fhyo5UriageRate8Kbn") = False
        FhyoRow("Fhyo5UriageRate9Kbn") = False
        FhyoRow("Fhyo5UriageRate10Kbn") = False
        FhyoRow("Fhyo5UriageRate11Kbn") = False
        FhyoRow("Fhyo5Sanshutsu18Kbn") = False
        FhyoRow("Fhyo5Sanshutsu19Kbn") = False
        FhyoRow("Fhyo5Sanshutsu20Kbn") = False
        FhyoRow("Fhyo5Sanshutsu21Kbn") = False
        FhyoRow("Fhyo5Sanshutsu22Kbn") = False
        FhyoRow("Fhyo5Sanshutsu23Kbn") = False
        FhyoRow("Fhyo5Sanshutsu24Kbn") = False
        FhyoRow("Fhyo5Sanshutsu25Kbn") = False
        FhyoRow("Fhyo5Sanshutsu26Kbn") = False
        FhyoRow("Fhyo5Sanshutsu27Kbn") = False
        FhyoRow("Fhyo5Sanshutsu28Kbn") = False
        FhyoRow("Fhyo5Sanshutsu29Kbn") = False
        FhyoRow("Fhyo5Sanshutsu30Kbn") = False

        '事業分類計算結果情報
        Dim JigyoBunruiCalcKekkaInfoRow As CZaiJigyoBunruiCalcKekkaInfoData.C_ZaiJigyoBunruiCalcKekkaInfoRow
        ' Only the category results with ZeiritsuKbn '2' feed this form, and only the first
        ' matching row is used. If none match, the whole schedule block and the sales breakdown on
        ' the return are skipped.
        Dim J_rows As CZaiJigyoBunruiCalcKekkaInfoData.C_ZaiJigyoBunruiCalcKekkaInfoRow() = CType(CType(jigyoBunruiCalcKekkaInfoData.C_ZaiJigyoBunruiCalcKekkaInfo, DataTable).Select("ZeiritsuKbn='2'"), CZaiJigyoBunruiCalcKekkaInfoData.C_ZaiJigyoBunruiCalcKekkaInfoRow())
        If J_rows.Length > 0 Then
            JigyoBunruiCalcKekkaInfoRow = J_rows(0)

            ' The N-prefixed properties are written to the form columns, while the plain
            ' properties (KazeiUriage1 and so on) are used below for comparisons and arithmetic.
            FhyoRow("Fhyo5Kingaku1") = JigyoBunruiCalcKekkaInfoRow.NKazeiHyojunShohizei
            FhyoRow("Fhyo5Kingaku2") = JigyoBunruiCalcKekkaInfoRow.NKasidaoreKaishuShohizei
            FhyoRow("Fhyo5Kingaku3") = JigyoBunruiCalcKekkaInfoRow.NUriageTaikaHenkan
            FhyoRow("Fhyo5KazeiUriage6") = JigyoBunruiCalcKekkaInfoRow.NGokeiKazeiUriage

            ' The flag is False only when the stored total equals the sum of the five category
            ' sales exactly. For example, 100 + 200 + 0 + 0 + 0 against a total of 300 gives
            ' False, and against 301 gives True. The flag is later copied to the return's
            ' KazeiUriagekeiKbn.
            If JigyoBunruiCalcKekkaInfoRow.GokeiKazeiUriage = (JigyoBunruiCalcKekkaInfoRow.KazeiUriage1 + JigyoBunruiCalcKekkaInfoRow.KazeiUriage2 + JigyoBunruiCalcKekkaInfoRow.KazeiUriage3 + JigyoBunruiCalcKekkaInfoRow.KazeiUriage4 + JigyoBunruiCalcKekkaInfoRow.KazeiUriage5) Then
                FhyoRow("Fhyo5KazeiUriage6Kbn") = False
            Else
                FhyoRow("Fhyo5KazeiUriage6Kbn") = True
            End If

            ' Each of the five categories maps to a fixed pair of form lines: sales to
            ' KazeiUriage7 to 11 and its ratio to UriageRate7 to 11.
            FhyoRow("Fhyo5KazeiUriage7") = JigyoBunruiCalcKekkaInfoRow.NKazeiUriage1
            FhyoRow("Fhyo5UriageRate7") = JigyoBunruiCalcKekkaInfoRow.NUriageRate1
            FhyoRow("Fhyo5KazeiUriage8") = JigyoBunruiCalcKekkaInfoRow.NKazeiUriage2
            FhyoRow("Fhyo5UriageRate8") = JigyoBunruiCalcKekkaInfoRow.NUriageRate2
            FhyoRow("Fhyo5KazeiUriage9") = JigyoBunruiCalcKekkaInfoRow.NKazeiUriage3
            FhyoRow("Fhyo5UriageRate9") = JigyoBunruiCalcKekkaInfoRow.NUriageRate3
            FhyoRow("Fhyo5KazeiUriage10") = JigyoBunruiCalcKekkaInfoRow.NKazeiUriage4
            FhyoRow("Fhyo5UriageRate10") = JigyoBunruiCalcKekkaInfoRow.NUriageRate4
            FhyoRow("Fhyo5KazeiUriage11") = JigyoBunruiCalcKekkaInfoRow.NKazeiUriage5
            FhyoRow("Fhyo5UriageRate11") = JigyoBunruiCalcKekkaInfoRow.NUriageRate5

            FhyoRow("Fhyo5Shouhizei12") = JigyoBunruiCalcKekkaInfoRow.NGokeiShouhizei
            FhyoRow("Fhyo5Shouhizei13") = JigyoBunruiCalcKekkaInfoRow.NShohizei1
            FhyoRow("Fhyo5Shouhizei14") = JigyoBunruiCalcKekkaInfoRow.NShohizei2
            FhyoRow("Fhyo5Shouhizei15") = JigyoBunruiCalcKekkaInfoRow.NShohizei3
            FhyoRow("Fhyo5Shouhizei16") = JigyoBunruiCalcKekkaInfoRow.NShohizei4
            FhyoRow("Fhyo5Shouhizei17") = JigyoBunruiCalcKekkaInfoRow.NShohizei5

            FhyoRow("Fhyo5Sanshutsu18") = JigyoBunruiCalcKekkaInfoRow.NGensokuKeisanZeigaku
            FhyoRow("Fhyo5Sanshutsu19") = JigyoBunruiCalcKekkaInfoRow.NSanshutsu19
            FhyoRow("Fhyo5Sanshutsu19MinashiKbn") = JigyoBunruiCalcKekkaInfoRow.NTekiyoMinashiShiireRate

            FhyoRow("Fhyo5Sanshutsu20") = JigyoBunruiCalcKekkaInfoRow.NSanshutsu20
            FhyoRow("Fhyo5Sanshutsu21") = JigyoBunruiCalcKekkaInfoRow.NSanshutsu21
            FhyoRow("Fhyo5Sanshutsu22") = JigyoBunruiCalcKekkaInfoRow.NSanshutsu22
            FhyoRow("Fhyo5Sanshutsu23") = JigyoBunruiCalcKekkaInfoRow.NSanshutsu23
            FhyoRow("Fhyo5Sanshutsu24") = JigyoBunruiCalcKekkaInfoRow.NSanshutsu24
            FhyoRow("Fhyo5Sanshutsu25") = JigyoBunruiCalcKekkaInfoRow.NSanshutsu25
            FhyoRow("Fhyo5Sanshutsu26") = JigyoBunruiCalcKekkaInfoRow.NSanshutsu26
            FhyoRow("Fhyo5Sanshutsu27") = JigyoBunruiCalcKekkaInfoRow.NSanshutsu27
            FhyoRow("Fhyo5Sanshutsu28") = JigyoBunruiCalcKekkaInfoRow.NSanshutsu28
            FhyoRow("Fhyo5Sanshutsu29") = JigyoBunruiCalcKekkaInfoRow.NSanshutsu29
            ' The chosen line number is stored as a Decimal. When TekiyoKojoTaishoShiireZeigakuKbn
            ' is "3", the unordered pair Jigyo1/Jigyo2 maps to 20 through 29; for example,
            ' categories 4 and 2 give 25. Any other code, or a pair not listed, leaves the column
            ' with the value it already held.
            If JigyoBunruiCalcKekkaInfoRow.TekiyoKojoTaishoShiireZeigakuKbn.Equals("1") Then
                '一種類のみの事業がある場合
                FhyoRow("Fhyo5Sanshutsu30Select") = 18D
            ElseIf JigyoBunruiCalcKekkaInfoRow.TekiyoKojoTaishoShiireZeigakuKbn.Equals("2") Then
                '1種類の事業に当てはまらない場合
                FhyoRow("Fhyo5Sanshutsu30Select") = 19D
            ElseIf JigyoBunruiCalcKekkaInfoRow.TekiyoKojoTaishoShiireZeigakuKbn.Equals("3") Then
                '2種類の事業がある場合
                If JigyoBunruiCalcKekkaInfoRow.Jigyo1.Equals("1") AndAlso JigyoBunruiCalcKekkaInfoRow.Jigyo2.Equals("2") OrElse
                        JigyoBunruiCalcKekkaInfoRow.Jigyo1.Equals("2") AndAlso JigyoBunruiCalcKekkaInfoRow.Jigyo2.Equals("1") Then
                    '1と2
                    FhyoRow("Fhyo5Sanshutsu30Select") = 20D
                ElseIf JigyoBunruiCalcKekkaInfoRow.Jigyo1.Equals("1") AndAlso JigyoBunruiCalcKekkaInfoRow.Jigyo2.Equals("3") OrElse
                        JigyoBunruiCalcKekkaInfoRow.Jigyo1.Equals("3") AndAlso JigyoBunruiCalcKekkaInfoRow.Jigyo2.Equals("1") Then
                    '1と3
                    FhyoRow("Fhyo5Sanshutsu30Select") = 21D
                ElseIf JigyoBunruiCalcKekkaInfoRow.Jigyo1.Equals("1") AndAlso JigyoBunruiCalcKekkaInfoRow.Jigyo2.Equals("4") OrElse
                        JigyoBunruiCalcKekkaInfoRow.Jigyo1.Equals("4") AndAlso JigyoBunruiCalcKekkaInfoRow.Jigyo2.Equals("1") Then
                    '1と4
                    FhyoRow("Fhyo5Sanshutsu30Select") = 22D
                ElseIf JigyoBunruiCalcKekkaInfoRow.Jigyo1.Equals("1") AndAlso JigyoBunruiCalcKekkaInfoRow.Jigyo2.Equals("5") OrElse
                        JigyoBunruiCalcKekkaInfoRow.Jigyo1.Equals("5") AndAlso JigyoBunruiCalcKekkaInfoRow.Jigyo2.Equals("1") Then
                    '1と5
                    FhyoRow("Fhyo5Sanshutsu30Select") = 23D
                ElseIf JigyoBunruiCalcKekkaInfoRow.Jigyo1.Equals("2") AndAlso JigyoBunruiCalcKekkaInfoRow.Jigyo2.Equals("3") OrElse
                        JigyoBunruiCalcKekkaInfoRow.Jigyo1.Equals("3") AndAlso JigyoBunruiCalcKekkaInfoRow.Jigyo2.Equals("2") Then
                    '2と3
                    FhyoRow("Fhyo5Sanshutsu30Select") = 24D
                ElseIf JigyoBunruiCalcKekkaInfoRow.Jigyo1.Equals("2") AndAlso JigyoBunruiCalcKekkaInfoRow.Jigyo2.Equals("4") OrElse
                        JigyoBunruiCalcKekkaInfoRow.Jigyo1.Equals("4") AndAlso JigyoBunruiCalcKekkaInfoRow.Jigyo2.Equals("2") Then
                    '2と4
                    FhyoRow("Fhyo5Sanshutsu30Select") = 25D
                ElseIf JigyoBunruiCalcKekkaInfoRow.Jigyo1.Equals("2") AndAlso JigyoBunruiCalcKekkaInfoRow.Jigyo2.Equals("5") OrElse
                        JigyoBunruiCalcKekkaInfoRow.Jigyo1.Equals("5") AndAlso JigyoBunruiCalcKekkaInfoRow.Jigyo2.Equals("2") Then
                    '2と5
                    FhyoRow("Fhyo5Sanshutsu30Select") = 26D
                ElseIf JigyoBunruiCalcKekkaInfoRow.Jigyo1.Equals("3") AndAlso JigyoBunruiCalcKekkaInfoRow.Jigyo2.Equals("4") OrElse
                        JigyoBunruiCalcKekkaInfoRow.Jigyo1.Equals("4") AndAlso JigyoBunruiCalcKekkaInfoRow.Jigyo2.Equals("3") Then
                    '3と4
                    FhyoRow("Fhyo5Sanshutsu30Select") = 27D
                ElseIf JigyoBunruiCalcKekkaInfoRow.Jigyo1.Equals("3") AndAlso JigyoBunruiCalcKekkaInfoRow.Jigyo2.Equals("5") OrElse
                        JigyoBunruiCalcKekkaInfoRow.Jigyo1.Equals("5") AndAlso JigyoBunruiCalcKekkaInfoRow.Jigyo2.Equals("3") Then
                    '3と5
                    FhyoRow("Fhyo5Sanshutsu30Select") = 28D
                ElseIf JigyoBunruiCalcKekkaInfoRow.Jigyo1.Equals("4") AndAlso JigyoBunruiCalcKekkaInfoRow.Jigyo2.Equals("5") OrElse
                        JigyoBunruiCalcKekkaInfoRow.Jigyo1.Equals("5") AndAlso JigyoBunruiCalcKekkaInfoRow.Jigyo2.Equals("4") Then
                    '4と5
                    FhyoRow("Fhyo5Sanshutsu30Select") = 29D
                End If

            End If
            Sanshutsu30Min = 18
            Sanshutsu30Min_Zeigaku = JigyoBunruiCalcKekkaInfoRow.GensokuKeisanZeigaku
            ' Column names are built as Sanshutsu19 to Sanshutsu29, so the category row must have
            ' exactly these column names. Each value is passed through NullReplace.NDec before it
            ' is compared.
            For i = 19 To 29
                If Sanshutsu30Min_Zeigaku < NullReplace.NDec(JigyoBunruiCalcKekkaInfoRow(String.Format("Sanshutsu{0}", i))) Then
                    Sanshutsu30Min = i
                    Sanshutsu30Min_Zeigaku = NullReplace.NDec(JigyoBunruiCalcKekkaInfoRow(String.Format("Sanshutsu{0}", i)))
                End If
            Next
            ' The flag is False when the chosen line matches the scan result and True otherwise.
            ' For example, a choice of 25 when the scan found 25 gives False.
            If NullReplace.NInt(FhyoRow("Fhyo5Sanshutsu30Select")) = Sanshutsu30Min Then
                FhyoRow("Fhyo5Sanshutsu30SelectKbn") = False
            Else
                FhyoRow("Fhyo5Sanshutsu30SelectKbn") = True
            End If

            If NullReplace.NDec(FhyoRow("Fhyo5Sanshutsu30Select")) = 18 Then
                FhyoRow("Fhyo5Sanshutsu30") = JigyoBunruiCalcKekkaInfoRow.NGensokuKeisanZeigaku
            ElseIf 19 <= NullReplace.NDec(FhyoRow("Fhyo5Sanshutsu30Select")) AndAlso NullReplace.NDec(FhyoRow("Fhyo5Sanshutsu30Select")) <= 29 Then
                FhyoRow("Fhyo5Sanshutsu30") = JigyoBunruiCalcKekkaInfoRow(String.Format("Sanshutsu{0}", FhyoRow("Fhyo5Sanshutsu30Select")))
            End If
        End If

        '消費税申告書(総額にする金額) T_ShzShinkokushoKani
        Dim ShinkokushoRow As DataRow = shzDs.Tables("T_ShzShinkokushoKani").Rows(0)

        Dim ZaiZeiritsuDac As New ZaiZeiritsuDac
        ' The tax-rate settings are read only to obtain the rate code passed as zeiritsuKbn5.
        ' Every TotalShohizeiDenpyoCalc call below filters slip totals by that code.
        Dim zaiZeiritsuData As ZaiZeiritsuData = CType(ZaiZeiritsuDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID), ZaiZeiritsuData)
        ZaiZeiritsuDac = Nothing

        '税率区分
        Dim zeiritsuKbn5 As String = GetZeiritsuKbn(userContext, zaiZeiritsuData, 5, False)

        ' Methods "0" and "1" start from tax-inclusive amounts. Only the tax-inclusive total is
        ' divided by 105 and multiplied by 100, and the tax-exclusive total is added unchanged.
        ' For example, 1,050,000 tax-inclusive gives 1,000,000 before rounding.
        If ZaiBasicInfoData.M_ZaiBasicInfo(0).ShohizeiCalcMethodKbn.Equals("0") _
                 OrElse ZaiBasicInfoData.M_ZaiBasicInfo(0).ShohizeiCalcMethodKbn.Equals("1") Then
            '総額表示
            '消費税額等（税込出力金額より)
            ShinkokushoRow("KaniKingaku1") = Math.RoundDown(Math.RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", KazeiUriageKazeiKbn, zeiritsuKbn5) * 100 / 105, 0) _
                                                  + TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku", KazeiUriageKazeiKbn, zeiritsuKbn5), -3)
            '内消費税額等（合計額）
            ShinkokushoRow("KaniKingaku2") = Math.RoundDown(Math.RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", KazeiUriageKazeiKbn, zeiritsuKbn5) * 100 / 105, -3) * 0.04D, 0) _
                                            + Math.RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", KazeiUriageKazeiKbn, zeiritsuKbn5) * 0.8D, 0)
            ' This branch adds a second term to KaniKingaku2, computed from the separate
            ' tax-amount total times 0.8D, and marks the amount with this flag.
            ShinkokushoRow("KaniKingaku2Kbn") = True
            '課税売上額（税込）
            kazeiUriagedaka = Math.RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", KazeiUriageKazeiKbn, zeiritsuKbn5) * 100 / 105, 0) _
                                      + TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku", KazeiUriageKazeiKbn, zeiritsuKbn5)
            '特例を適用する 有
            ShinkokushoRow("TokureiYuko") = True
            '特例を適用しない
            ShinkokushoRow("TokureiMuko") = False

        ElseIf ZaiBasicInfoData.M_ZaiBasicInfo(0).ShohizeiCalcMethodKbn.Equals("2") _
                OrElse ZaiBasicInfoData.M_ZaiBasicInfo(0).ShohizeiCalcMethodKbn.Equals("3") Then
            '税抜表示
            '消費税額等（税込出力金額より)
            ShinkokushoRow("KaniKingaku1") = Math.RoundDown((TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", KazeiUriageKazeiKbn, zeiritsuKbn5) _
                                                        + TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku", KazeiUriageKazeiKbn, zeiritsuKbn5) _
                                                        + TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", KazeiUriageKazeiKbn, zeiritsuKbn5)) * 100 / 105, -3)
            '内消費税額等（合計額）
            ShinkokushoRow("KaniKingaku2") = Math.RoundDown(NullReplace.NDec(ShinkokushoRow("KaniKingaku1")) * 0.04D, 0)
            ' Methods "2" and "3" first add the tax-inclusive, tax-exclusive and tax totals, then
            ' scale the sum by 100/105. KaniKingaku2 is derived from the rounded KaniKingaku1
            ' rather than from the slip totals.
            ShinkokushoRow("KaniKingaku2Kbn") = False
            '課税売上額（税込）
            kazeiUriagedaka = Math.RoundDown((TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", KazeiUriageKazeiKbn, zeiritsuKbn5) _
                                            + TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku", KazeiUriageKazeiKbn, zeiritsuKbn5) _
                                            + TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", KazeiUriageKazeiKbn, zeiritsuKbn5)) * 100 / 105, 0)
            '特例を適用する
            ShinkokushoRow("TokureiYuko") = False
            '特例を適用しない 無
            ShinkokushoRow("TokureiMuko") = True
        End If
        ' Operator order gives taxable sales, minus the scaled refund totals for
        ' TaikaHenkanKazeiKbn, plus other amounts coded "30", minus those coded "31". For example,
        ' 1,000,000 − 105,000×100/105 + 5,000 − 2,000 = 903,000.
        ShinkokushoRow("KaniKingaku15") = kazeiUriagedaka - Math.RoundDown((TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", TaikaHenkanKazeiKbn, zeiritsuKbn5) _
                                                       + TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku", TaikaHenkanKazeiKbn, zeiritsuKbn5) _
                                                       + TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", TaikaHenkanKazeiKbn, zeiritsuKbn5)) * 100 / 105, 0) _
                                                       + TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "SonotaKingakku", "30", zeiritsuKbn5) _
                                                       - TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "SonotaKingakku", "31", zeiritsuKbn5)
        ' This flag and those below are fixed on every call and do not depend on the calculation
        ' method.
        ShinkokushoRow("KaniKingaku15Kbn") = True

        ShinkokushoRow("KaniKingaku1Kbn") = True
        ShinkokushoRow("KaniKingaku3Kbn") = False
        ShinkokushoRow("KaniKingaku4Kbn") = False
        ShinkokushoRow("KaniKingaku5Kbn") = False

        '売上税額
        ShinkokushoRow("KaniKingaku6") = Math.RoundDown((TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", "70", zeiritsuKbn5) _
                                              + TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku", "70", zeiritsuKbn5) _
                                              + TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", "70", zeiritsuKbn5)) * 4 / 105, 0)

        '特例計算
        ShinkokushoRow("KaniKingaku10") = TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "SonotaKingakku", "81", zeiritsuKbn5)

        '控除過大調整税額
        If mZaiZenkiZenzenkiShohizeigakuData.M_ZaiZenkiZenzenkiShohizeigaku.Count > 0 Then
            ' This line is set only when the prior-period record has a row. It sums that row's
            ' taxable and export sales; otherwise the column keeps its earlier value.
            ShinkokushoRow("KaniKingaku16") = mZaiZenkiZenzenkiShohizeigakuData.M_ZaiZenkiZenzenkiShohizeigaku(0).KazeiUriagedaka + mZaiZenkiZenzenkiShohizeigakuData.M_ZaiZenkiZenzenkiShohizeigaku(0).YushutuUriagedaka
        End If

        '返還等対価に係る税額
        ShinkokushoRow("KaniKingaku21") = TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "SonotaKingakku", "82", zeiritsuKbn5)

        'デフォルト
        ShinkokushoRow("KazeiUriage1RateKbn") = True
        ' The five category-ratio flags default to True. KazeiUriagekeiKbn copies the schedule
        ' flag, which is only recalculated when a category row with ZeiritsuKbn '2' was found.
        ShinkokushoRow("KazeiUriage2RateKbn") = True
        ShinkokushoRow("KazeiUriage3RateKbn") = True
        ShinkokushoRow("KazeiUriage4RateKbn") = True
        ShinkokushoRow("KazeiUriage5RateKbn") = True
        ShinkokushoRow("KazeiUriagekeiKbn") = FhyoRow("Fhyo5KazeiUriage6Kbn")

        ' Uses the same first matching category row as the schedule block. Each category's sales
        ' are divided by 1000 before ToHalfAjust; for example, 1,234,567 becomes 1234.567 before
        ' adjustment.
        If J_rows.Length > 0 Then
            JigyoBunruiCalcKekkaInfoRow = J_rows(0)
            '課税売上額(内訳) 1種
            ShinkokushoRow("KazeiUriage1Kingaku") = Math.ToHalfAjust(JigyoBunruiCalcKekkaInfoRow.KazeiUriage1 / 1000, 0)
            ShinkokushoRow("KazeiUriage1Rate") = JigyoBunruiCalcKekkaInfoRow.NUriageRate1
            '課税売上額(内訳) 2種
            ShinkokushoRow("KazeiUriage2Kingaku") = Math.ToHalfAjust(JigyoBunruiCalcKekkaInfoRow.KazeiUriage2 / 1000, 0)
            ShinkokushoRow("KazeiUriage2Rate") = JigyoBunruiCalcKekkaInfoRow.NUriageRate2
            '課税売上額(内訳) 3種
            ShinkokushoRow("KazeiUriage3Kingaku") = Math.ToHalfAjust(JigyoBunruiCalcKekkaInfoRow.KazeiUriage3 / 1000, 0)
            ShinkokushoRow("KazeiUriage3Rate") = JigyoBunruiCalcKekkaInfoRow.NUriageRate3
            '課税売上額(内訳) 4種
            ShinkokushoRow("KazeiUriage4Kingaku") = Math.ToHalfAjust(JigyoBunruiCalcKekkaInfoRow.KazeiUriage4 / 1000, 0)
            ShinkokushoRow("KazeiUriage4Rate") = JigyoBunruiCalcKekkaInfoRow.NUriageRate4
            '課税売上額(内訳) 5種
            ShinkokushoRow("KazeiUriage5Kingaku") = Math.ToHalfAjust(JigyoBunruiCalcKekkaInfoRow.KazeiUriage5 / 1000, 0)
            ShinkokushoRow("KazeiUriage5Rate") = JigyoBunruiCalcKekkaInfoRow.NUriageRate5
            '課税売上額(内訳) 合計
            ShinkokushoRow("KazeiUriagekei") = Math.ToHalfAjust(JigyoBunruiCalcKekkaInfoRow.GokeiKazeiUriage / 1000, 0)
        End If

        ' The special-rule flags are set only when the client's JigyobunruiKbn is True and the
        ' chosen line is 19 to 29. A choice of 18, or a client without the flag, always gets
        ' TokureitekiyoMuko = True.
        If cmmKomonsakiInfoData.M_CmmKomonsakiInfo(0).JigyobunruiKbn Then
            '「特例を適用する」がチェックされている場合
            '特例適用欄区分(１種類のみの事業の場合)、特例適用蘭区分(２種類の事業の場合)のいずれかを選択されて
            If 19 <= NullReplace.NDec(FhyoRow("Fhyo5Sanshutsu30Select")) AndAlso NullReplace.NDec(FhyoRow("Fhyo5Sanshutsu30Select")) <= 29 Then
                '控除対象仕入税額の計算の特例
                ShinkokushoRow("TokureitekiyoYuko") = True
                ShinkokushoRow("TokureitekiyoMuko") = False
            Else
                ShinkokushoRow("TokureitekiyoYuko") = False
                ShinkokushoRow("TokureitekiyoMuko") = True
            End If
        Else
            ShinkokushoRow("TokureitekiyoYuko") = False
            ShinkokushoRow("TokureitekiyoMuko") = True

        End If

        ' The tax-base amount is KaniKingaku1 divided by 1000 and rounded down to a whole number.
        ' For example, 1,000,000 gives 1000.
        ShinkokushoRow("KazeiHyojun4PKingaku") = Math.RoundDown(NullReplace.NDec(ShinkokushoRow("KaniKingaku1")) / 1000, 0)
        ' The other tax-base slots are cleared on every call, so only KazeiHyojun4PKingaku carries
        ' a figure.
        ShinkokushoRow("KazeiHyojun3PKingaku") = DBNull.Value
        ShinkokushoRow("KazeiHyojunBlankName") = String.Empty
        ShinkokushoRow("KazeiHyojunBlankKingaku") = DBNull.Value

        ' The tax column reuses KaniKingaku2 as computed in whichever method branch ran, and its
        ' other slots are cleared the same way as the tax-base slots.
        ShinkokushoRow("Shohizei4PKingaku") = ShinkokushoRow("KaniKingaku2")
        ShinkokushoRow("Shohizei3PKingaku") = DBNull.Value
        ShinkokushoRow("ShohizeiBlankName") = String.Empty
        ShinkokushoRow("ShohizeiBlankKingaku") = DBNull.Value

        Dim ret As New ZaiShKanniCalcData
        ' The base table is copied into the result before the two calculation calls, so the filled
        ' data set returned by GetShzTableKani contributes only this table and the two
        ' recalculated rows.
        ret.ShzBaseDs.Merge(shzDs.Tables(TableNameShzBase))


        '消費税申告書（簡易課税）
        '消費税申告書（簡易課税）に渡す
        instanceName = String.Format("Shz.DataAccess{0}.dll", context.SubSystemVersion)
        ' This object comes from the DataAccess assembly of the same subsystem version. It serves
        ' both the Fuhyo5 and ShinkokushoKani calls below.
        Dim shzCalcLogic As Object = Framework.Library.InstanceUtil.CreateInstance(instanceName, "ShzCalcLogic")
        ' Fuhyo5 receives the schedule row, the taxable-sales table and the client info table in
        ' one new data set.
        Dim shzCalcData As New DataSet
        shzCalcData.Merge(shzDs.Tables("T_ShzFhyo5Kani"))
        shzCalcData.Merge(shzDs.Tables("T_ShzKazeiUriage"))
        shzCalcData.Merge(cmmKomonsakiInfoData.M_CmmKomonsakiInfo)

        shzCalcData = DirectCast(InstanceUtil.ExcuteInstanceMethod(shzCalcLogic, "Fuhyo5", context, shzCalcData), DataSet)
        ' The recalculated schedule is kept in the result and also reused as input to the return
        ' calculation below.
        ret.Fhyo5KanniDs.Merge(shzCalcData.Tables("T_ShzFhyo5Kani"))
        shzCalcData = Nothing

        '消費税申告書（総額にする金額）
        '消費税申告書（総額にする金額）に渡す
        shzCalcData = New DataSet
        shzCalcData.Merge(shzDs.Tables("T_ShzShinkokushoKani"))
        shzCalcData.Merge(shzDs.Tables("T_ShzKazeiUriage"))
        ' The schedule table merged here is the one Fuhyo5 returned, not the one filled above.
        ' This is why Fuhyo5 must be called before ShinkokushoKani.
        shzCalcData.Merge(ret.Fhyo5KanniDs.Tables("T_ShzFhyo5Kani"))
        shzCalcData.Merge(cmmKomonsakiInfoData.M_CmmKomonsakiInfo)
        ' ShinkokushoKani receives the return row, the taxable-sales table, the recalculated
        ' schedule and the client info table, and only its T_ShzShinkokushoKani table is kept.
        shzCalcData = DirectCast(InstanceUtil.ExcuteInstanceMethod(shzCalcLogic, "ShinkokushoKani", context, shzCalcData), DataSet)
        ret.ShinkokushoKanniDs.Merge(shzCalcData.Tables("T_ShzShinkokushoKani"))

        shzCalcLogic = Nothing
        ' The result holds three parts: the Shz base table, the schedule recalculated by Fuhyo5,
        ' and the return recalculated by ShinkokushoKani.
        Return ret
    End Function

#End Region


End Class
