' Decides whether a consumption-tax breakdown ID should have its tax amount added, based on the
' ID's group, the row's processing method (ShohizeiShoriHoho) and the first basic-info row's debit
' and settlement codes. Every path that can return True ends in the same test: debit code "0"
' passes alone, while debit code "2" passes only when KessanKbn is "0".
Option Strict Off
Option Explicit On

Imports Jalnorex.Ixvorio.Zai.Sh.Data
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Sh.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw2.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.BusinessLogic


Partial Public Class ZaiShShohizeiCalcLogic
    Inherits BusinessLogicBase

    ''' <summary>
    ''' 税額算出対象かの判定
    ''' </summary>
    ''' <param name="shohizeiUchiwakeID">消費税内訳id</param>
    ''' <param name="zaiDivideJudgementDataRow">財産分割計算判断情報行</param>
    ''' <param name="zaiBasicInfoData">財産基本情報データ</param>
    ''' <returns>税額算出対象かの判定結果</returns>
    Private Function IsZeigakuAddCalc( _
        ByVal shohizeiUchiwakeID As Integer, _
        ByVal zaiDivideJudgementDataRow As CZaiDivideJudgementData.C_ZaiDivideJudgementRow, _
        ByVal zaiBasicInfoData As Zai.Fw.Data.ZaiBasicInfoData) As Boolean

        ' Stays False for any ID not listed below, such as 16 to 49, 68 to 79 or above 109, and
        ' for every failed check.
        Dim IsAdd As Boolean = False

        Select Case shohizeiUchiwakeID

            Case 0   ' 売上

                ' ID 0 passes only when the method is "2" or "3".
                If (zaiDivideJudgementDataRow.ShohizeiShoriHoho = "2" OrElse zaiDivideJudgementDataRow.ShohizeiShoriHoho = "3") Then
                    ' Only row 0 of M_ZaiBasicInfo is read, so the table must hold at least one
                    ' row whenever this test is reached.
                    If zaiBasicInfoData.M_ZaiBasicInfo(0).DirectDebitKbn = "0" _
                        OrElse (zaiBasicInfoData.M_ZaiBasicInfo(0).DirectDebitKbn = "2" AndAlso zaiDivideJudgementDataRow.KessanKbn = "0") Then
                        IsAdd = True
                    End If
                End If

            ' This group needs method "1" or "2", so ID 7 with method "3" returns False even when
            ' the debit code is "0".
            Case 2, 6 To 15, 50 To 52, 56 To 62, 86 To 109  ' 非課税売上 / 調整対象固定資産売却（非課税売上）/ 調整対象固定資産取壊し・廃棄(非課税売上)

                If (zaiDivideJudgementDataRow.ShohizeiShoriHoho = "1" OrElse zaiDivideJudgementDataRow.ShohizeiShoriHoho = "2") Then
                    If zaiBasicInfoData.M_ZaiBasicInfo(0).DirectDebitKbn = "0" _
                        OrElse (zaiBasicInfoData.M_ZaiBasicInfo(0).DirectDebitKbn = "2" AndAlso zaiDivideJudgementDataRow.KessanKbn = "0") Then
                        IsAdd = True
                    End If
                End If

            ' These IDs skip the method check and depend only on the debit and settlement codes.
            Case 1, 3 To 5, 53 To 55, 63 To 67, 80 To 85    ' 仕入返品 / 売上戻り / 課税売上割引 / 非課税売上仕入返品 / 非課税売上売上戻り / 非課税売上売上割引 / 課税仕入値引き・返還 / 特定課税仕入値引き・返還 / 対象外取引(課税) / 対象外取引（非課税）

                If zaiBasicInfoData.M_ZaiBasicInfo(0).DirectDebitKbn = "0" _
                    OrElse (zaiBasicInfoData.M_ZaiBasicInfo(0).DirectDebitKbn = "2" AndAlso zaiDivideJudgementDataRow.KessanKbn = "0") Then
                    IsAdd = True
                End If

        End Select

        Return IsAdd

    End Function

End Class
