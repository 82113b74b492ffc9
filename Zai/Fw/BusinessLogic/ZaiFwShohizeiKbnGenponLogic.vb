' Two business-logic classes share this file. The first turns per-month journal counts from
' ZaiShiwakeDenpyoDac into display rows, pairing each count row by position with the month
' expansion table passed in, and hands two further queries straight to data-access classes. The
' second checks and defaults consumption-tax combinations. Every one of its checks first calls
' GetKazeiKbnGenponInfo, which finds the tax code in the supplied master dataset, applies license
' gates and picks a usage flag by processing kind ("0" for journal lines, "1" for accounts).
' Callers must test the returned Code first, because on failure the other fields keep their blank
' defaults.
Option Strict On

Imports Jalnorex.Ixvorio.Framework.Data.FwkConst
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports System.Collections.ObjectModel
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw.Data

''' <summary>
''' Class holding journal count and temporary-table lookups; it keeps no state between calls, so
''' each method builds its own data-access object.
''' </summary>
<Jalnorex.Ixvorio.Framework.Library.Attribute.ClassVersion("10.2.0")>
Public Class ZaiFwShiwakeLogic
    Inherits BusinessLogicBase

    '==========================================================================================
    '  機能      : 指定通算月数に対するデフォルト表示の仕訳枚数を取得する
    '  返り値    : 指定通算月数の期ごとの仕訳枚数（表示用）
    '  機能説明  : 指定通算月数に対するデフォルト表示の仕訳枚数を取得する
    '  ------------------------------------------------------------------------------------------
    '  変更履歴  : v2.3.0     2011/05/XX     新規作成
    '==========================================================================================
    ''' <summary>
    ''' 指定通算月数に対するデフォルト表示の仕訳枚数を取得する
    ''' </summary>
    ''' <param name="UserContext"></param>
    ''' <param name="TsukisuData">通算月数データ</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function GetShiwakeMaisuCount(ByVal UserContext As UserContextData, _
                                    ByVal TsukisuData As ZaiFwTsukisuExpansionData) As ZaiShiwakeMaisuData()
        ' Counts are requested for the months listed in TsukisuExpansionDs, and each output
        ' element merges one count row with the expansion row at the same index. The expansion
        ' table must therefore hold at least as many rows as the count table, in the same order.
        Dim retDataSet As New DataSet
        Dim shiwakeDac As New ZaiShiwakeDenpyoDac

        retDataSet = shiwakeDac.ShiwakeMaisuCount(UserContext.JimushoID, UserContext.Komonsaki.NaibuID, _
                    TsukisuData.TsukisuExpansionDs, Nothing, Nothing, 0)

        ' The upper bound is Rows.Count - 1, so the array has exactly one slot per count row; with
        ' zero rows it is an empty array and the loop never runs.
        Dim outputData() As ZaiShiwakeMaisuData = New ZaiShiwakeMaisuData(retDataSet.Tables("M_ZaiShiwakeMaisu").Rows.Count - 1) {}
        Dim RIdx As Integer = 0
        Dim intDtJapaneseYear As Integer = 0
        Dim dtuDateUtil As New DateUtil
        Dim cOutputData As CZaiTsukisuExpansionData.C_ZaiTsukisuExpansionDataTable = TsukisuData.TsukisuExpansionDs.C_ZaiTsukisuExpansion

        For Each row As DataRow In retDataSet.Tables("M_ZaiShiwakeMaisu").Rows
            outputData(RIdx) = New ZaiShiwakeMaisuData
            outputData(RIdx).Tsukisu = NullReplace.NStr(cOutputData(RIdx).Tsukisu)
            outputData(RIdx).KiKbn = CType(cOutputData(RIdx).KiKbn, ZaiFwConst.KiKbn)
            ' The year shown is the Year that DateUtil.ToJapaneseEra returns for the period end
            ' KikanTo, not the calendar year of the month itself.
            intDtJapaneseYear = dtuDateUtil.ToJapaneseEra(cOutputData(RIdx).KikanTo).Year
            ' Month number 13 gets a fixed label instead of a year/month text. For example,
            ' Tsukisu "13" gives Tsuki "13" and NenGetsu "決算月".
            If NullReplace.NInt(outputData(RIdx).Tsukisu) = 13 Then
                ' 通算月数 = 13 の場合
                outputData(RIdx).Nen = intDtJapaneseYear.ToString()
                outputData(RIdx).Tsuki = "13"
                outputData(RIdx).NenGetsu = "決算月"
            Else
                ' 通常
                outputData(RIdx).Nen = intDtJapaneseYear.ToString()
                outputData(RIdx).Tsuki = NullReplace.NStr(cOutputData(RIdx).Tsuki)
                ' RSet pads the month on the left with spaces to two characters, so Nen "7" and
                ' Tsuki "4" give "7/ 4", while Tsuki "12" gives "7/12".
                outputData(RIdx).NenGetsu = outputData(RIdx).Nen + "/" + RSet(outputData(RIdx).Tsuki, 2)
            End If
            ' The month-end settlement count is kept apart from the ordinary count here;
            ' GetShiwakeMaisuCount2 merges the two.
            outputData(RIdx).ShiwakeCount = NullReplace.NInt(row("ShiwakeCount"))
            outputData(RIdx).GetujiKessanShiwakeCount = NullReplace.NInt(row("GetujiKessanShiwakeCount"))
            outputData(RIdx).DeleteCount = NullReplace.NInt(row("DeleteCount"))
            ' The status flags are copied from the expansion row, not from the count row, so they
            ' reflect the month data the caller passed in.
            outputData(RIdx).YukoKbn = cOutputData(RIdx).YukoKbn
            outputData(RIdx).ShiwakeInputUmu = cOutputData(RIdx).ShiwakeInputUmu
            outputData(RIdx).KakuteiTsukiStatus = cOutputData(RIdx).KakuteiTsukiStatus
            RIdx += 1
        Next

        Return (outputData)

    End Function

    '==========================================================================================
    '  機能      : 指定通算月数に対するデフォルト表示の仕訳枚数を取得する(月次最適化対応後)
    '  返り値    : 指定通算月数の期ごとの仕訳枚数（表示用）
    '  機能説明  : 指定通算月数に対するデフォルト表示の仕訳枚数を取得する
    '  ------------------------------------------------------------------------------------------
    '  変更履歴  : v24.0.0     2025/10/23     新規作成
    '==========================================================================================
    ''' <summary>
    ''' 指定通算月数に対するデフォルト表示の仕訳枚数を取得する(月次最適化対応後)
    ''' </summary>
    ''' <param name="UserContext"></param>
    ''' <param name="TsukisuData">通算月数データ</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function GetShiwakeMaisuCount2(ByVal UserContext As UserContextData, _
                                    ByVal TsukisuData As ZaiFwTsukisuExpansionData) As ZaiShiwakeMaisuData()
        ' Same flow as GetShiwakeMaisuCount, with the same positional pairing and the same
        ' precondition on row order. Only the way the two count columns are reported differs.
        Dim retDataSet As New DataSet
        Dim shiwakeDac As New ZaiShiwakeDenpyoDac

        retDataSet = shiwakeDac.ShiwakeMaisuCount(UserContext.JimushoID, UserContext.Komonsaki.NaibuID, _
                    TsukisuData.TsukisuExpansionDs, Nothing, Nothing, 0)

        Dim outputData() As ZaiShiwakeMaisuData = New ZaiShiwakeMaisuData(retDataSet.Tables("M_ZaiShiwakeMaisu").Rows.Count - 1) {}
        Dim RIdx As Integer = 0
        Dim intDtJapaneseYear As Integer = 0
        Dim dtuDateUtil As New DateUtil
        Dim cOutputData As CZaiTsukisuExpansionData.C_ZaiTsukisuExpansionDataTable = TsukisuData.TsukisuExpansionDs.C_ZaiTsukisuExpansion

        For Each row As DataRow In retDataSet.Tables("M_ZaiShiwakeMaisu").Rows
            outputData(RIdx) = New ZaiShiwakeMaisuData
            outputData(RIdx).Tsukisu = NullReplace.NStr(cOutputData(RIdx).Tsukisu)
            outputData(RIdx).KiKbn = CType(cOutputData(RIdx).KiKbn, ZaiFwConst.KiKbn)
            intDtJapaneseYear = dtuDateUtil.ToJapaneseEra(cOutputData(RIdx).KikanTo).Year
            If NullReplace.NInt(outputData(RIdx).Tsukisu) = 13 Then
                ' 通算月数 = 13 の場合
                outputData(RIdx).Nen = intDtJapaneseYear.ToString()
                outputData(RIdx).Tsuki = "13"
                outputData(RIdx).NenGetsu = "決算月"
            Else
                ' 通常
                outputData(RIdx).Nen = intDtJapaneseYear.ToString()
                outputData(RIdx).Tsuki = NullReplace.NStr(cOutputData(RIdx).Tsuki)
                outputData(RIdx).NenGetsu = outputData(RIdx).Nen + "/" + RSet(outputData(RIdx).Tsuki, 2)
            End If
            ' The settlement count is folded into ShiwakeCount. For example, ShiwakeCount 5 and
            ' GetujiKessanShiwakeCount 2 give 7 here, where GetShiwakeMaisuCount would report 5
            ' and 2.
            outputData(RIdx).ShiwakeCount = NullReplace.NInt(row("ShiwakeCount")) + NullReplace.NInt(row("GetujiKessanShiwakeCount"))
            ' Reset to zero so that screens adding both columns do not count the settlement rows
            ' twice.
            outputData(RIdx).GetujiKessanShiwakeCount = 0
            outputData(RIdx).DeleteCount = NullReplace.NInt(row("DeleteCount"))
            outputData(RIdx).YukoKbn = cOutputData(RIdx).YukoKbn
            outputData(RIdx).ShiwakeInputUmu = cOutputData(RIdx).ShiwakeInputUmu
            outputData(RIdx).KakuteiTsukiStatus = cOutputData(RIdx).KakuteiTsukiStatus
            RIdx += 1
        Next

        Return (outputData)

    End Function

    '==========================================================================================
    '  機能      : 仕訳伝票一時テーブルを取得する。
    '  返り値    : 仕訳伝票一時データ
    '  機能説明  : 仕訳伝票一時テーブルを取得する。
    '  ------------------------------------------------------------------------------------------
    '  変更履歴  : v2.3.0     2011/05/27     新規作成
    '==========================================================================================
    Public Function GetZaiShiwakeDenpyoTemp(ByVal UserContext As UserContextData) As ZaiShiwakeDenpyoTempData

        ' Reads the temporary journal table for the current office and client through
        ' ZaiShiwakeDenpyoTempDac.
        Dim ZaiShiwakeDenpyoTempDac As New ZaiShiwakeDenpyoTempDac
        Dim ZaiShiwakeDenpyoTempData As ZaiShiwakeDenpyoTempData

        ' DirectCast throws InvalidCastException if SelectInfo returns an object that is not a
        ' ZaiShiwakeDenpyoTempData; a Nothing result passes through unchanged.
        ZaiShiwakeDenpyoTempData = DirectCast(ZaiShiwakeDenpyoTempDac.SelectInfo(UserContext.JimushoID, UserContext.Komonsaki.NaibuID, Nothing, Nothing, 0), ZaiShiwakeDenpyoTempData)

        Return (ZaiShiwakeDenpyoTempData)

    End Function

    '==========================================================================================
    '  機能      : 仕訳単位のいずれかの仕訳データの金額が1以上あるかチェックする。
    '  返り値    : 
    '  機能説明  : 仕訳単位のいずれかの仕訳データの金額が1以上あるかチェックする
    '  ------------------------------------------------------------------------------------------
    '  変更履歴  : v2.3.0     2011/07/XX    	novice版本画面合併対応による修正
    '==========================================================================================
    Public Function IsShiwakeZeroKingaku(ByVal userContext As Framework.Data.UserContextData, _
                                         ByVal kiKbn As ZaiFwConst.KiKbn, _
                                         ByVal fromTsukisu As Integer, _
                                         ByVal toTsukisu As Integer) As Boolean
        ' Delegates the whole check to ZaiShiwakeDenpyoDac for the given period kind and Tsukisu
        ' range. The result comes back unchanged, and the trailing Nothing, Nothing, 0 arguments
        ' are passed as fixed values.
        Return New ZaiShiwakeDenpyoDac().IsShiwakeZeroKingaku(userContext.JimushoID _
                                                             , userContext.Komonsaki.NaibuID _
                                                             , kiKbn _
                                                             , fromTsukisu _
                                                             , toTsukisu _
                                                             , Nothing _
                                                             , Nothing _
                                                             , 0)
    End Function

End Class

'************************************************************************************************** 
'* System         : FW 
'* Program name   : ZaiFwShohizeiKbnGenponLogic.vb 
'* Description    : 消費税区分マスタのロジッククラス 
'* Create         : 2014/07/01
'************************************************************************************************** 
Public Class ZaiFwShohizeiKbnGenponLogic

    Inherits BusinessLogicBase

    '==========================================================================================
    '  機能      : 課税区分から、消費税区分のデフォルト値を取得する。
    '  返り値    : 消費税区分のデフォルト値
    '  機能説明  : 課税区分マスタを取得して、入力区分、税率区分、請求区分を設定する。
    '  ------------------------------------------------------------------------------------------
    '  変更履歴  : v6.6.0     2015/08/xx     新規作成
    '==========================================================================================
    Public Function GetKazeiKbnbetsuShohizeiKbnDefaultGenpon(ByVal userContext As UserContextData, _
                                                            ByVal shohizeiKbnDefaultGenponData As ZaiFwGetKazeiKbnbetsuShohizeiKbnDefaultGenponInputData, _
                                                            ByVal yosoKbn As String) As ZaiFwGetKazeiKbnbetsuShohizeiKbnDefaultGenponOutputData

        ' Builds the default input, rate and billing kinds for a tax code. The master lookup uses
        ' the caller's ShoriKbn, and yosoKbn is matched only by its leading characters.
        Dim outputData As ZaiFwGetKazeiKbnbetsuShohizeiKbnDefaultGenponOutputData = New ZaiFwGetKazeiKbnbetsuShohizeiKbnDefaultGenponOutputData
        Dim kazeiKbnGenponData As ZaiFwKazeiKbnGenponData = New ZaiFwKazeiKbnGenponData

        kazeiKbnGenponData = GetKazeiKbnGenponInfo(userContext, _
                                                   shohizeiKbnDefaultGenponData.KazeiKbnGenponDs, _
                                                   shohizeiKbnDefaultGenponData.KazeiKbn, _
                                                   shohizeiKbnDefaultGenponData.ShoriKbn, _
                                                   shohizeiKbnDefaultGenponData.IsInvalidKazeiKbnUse)
        ' On lookup failure only Code is set to 1; InputKbn, ZeiritsuKbn, SeikyuKbn and both flags
        ' keep whatever a new output object holds.
        If kazeiKbnGenponData.Code <> 0 Then
            outputData.Code = 1
            Return outputData
        End If

        '　課税区分の「課税方式」が「0:対象外」の場合の設定
        If kazeiKbnGenponData.KazeiYukoKbn.Equals("0") Then
            ' When taxation is not active, all kinds are forced to "0" and billing is forced to
            ' "2", whatever the caller supplied.
            outputData.InputKbn = "0"
            outputData.ZeiritsuKbn = "0"
            outputData.ZeiritsuHenkoKbn = "0"
            outputData.SeikyuKbn = "2"
        Else
            outputData.InputKbn = shohizeiKbnDefaultGenponData.InputKbn
            outputData.ZeiritsuHenkoKbn = shohizeiKbnDefaultGenponData.ZeiritsuHenkoKbn
            outputData.ZeiritsuKbn = shohizeiKbnDefaultGenponData.ZeiritsuKbn

            ' Billing is not active for this code, so billing is forced to "2". The six codes
            ' listed also force the input kind to "0", which matches the rule that
            ' IsKamokuGenponKazeiKbnError enforces for those codes.
            If kazeiKbnGenponData.SeikyuYukoKbn.Equals("0") Then
                outputData.SeikyuKbn = "2"

                Select Case shohizeiKbnDefaultGenponData.KazeiKbn
                    Case 42, 43, 52, 53, 62, 63
                        outputData.InputKbn = "0"
                End Select
            Else
                ' Code 99 combined with one of these yosoKbn prefixes turns billing off for this
                ' result. For example, KazeiKbn 99 and yosoKbn "3312" give SeikyuKbn "2" and
                ' SeikyuYukoKbn False. A yosoKbn of Nothing would throw here, but only when
                ' KazeiKbn is 99.
                If shohizeiKbnDefaultGenponData.KazeiKbn = 99 AndAlso _
                    (yosoKbn.StartsWith("3111111") OrElse _
                     yosoKbn.StartsWith("3111131") OrElse _
                     yosoKbn.StartsWith("311114") OrElse _
                     yosoKbn.StartsWith("31121") OrElse _
                     yosoKbn.StartsWith("3121") OrElse _
                     yosoKbn.StartsWith("33")) Then
                    outputData.SeikyuKbn = "2"
                    kazeiKbnGenponData.SeikyuYukoKbn = "0"
                ElseIf shohizeiKbnDefaultGenponData.SeikyuKbn.Equals("2") Then
                    ' While billing is active, a supplied "2" is turned into "1"; every other
                    ' supplied value passes through unchanged.
                    outputData.SeikyuKbn = "1"
                Else
                    outputData.SeikyuKbn = shohizeiKbnDefaultGenponData.SeikyuKbn
                End If
            End If
        End If

        ' The flags come back from GetKazeiKbnGenponInfo as the text of a 16-bit integer, such as
        ' "0" or "1". Parsing that text and converting it gives False for "0" and True for any
        ' other number.
        outputData.KazeiYukoKbn = Convert.ToBoolean(Convert.ToInt16(kazeiKbnGenponData.KazeiYukoKbn.Trim()))
        outputData.SeikyuYukoKbn = Convert.ToBoolean(Convert.ToInt16(kazeiKbnGenponData.SeikyuYukoKbn.Trim()))

        Return outputData

    End Function

    '==========================================================================================
    '  機能      : 消費税区分のエラーチェック
    '  返り値    : 0:正常 1:課税区分エラー 2:入力区分エラー 3:税率区分エラー 4:請求区分エラー
    '  機能説明  : 勘定科目に設定された消費税区分の組合せをチェックする
    '  備考      : 勘定科目の編集画面仕様
    '  ------------------------------------------------------------------------------------------
    '  変更履歴  : v2.0.0     2009/06/xx     新規作成
    '==========================================================================================
    Public Function IsKamokuGenponKazeiKbnError(ByVal userContext As UserContextData, _
                                      ByVal kamokuGenponKazeiKbnErrorData As ZaiFwIsKamokuGenponKazeiKbnErrorInputData, _
                                      ByVal seikyuKbnData As ReadOnlyCollection(Of ZaiFwSeikyuKbnData)) As Integer

        '① 課税区分情報が取得できない場合はエラー
        Dim kazeiKbnGenponData As ZaiFwKazeiKbnGenponData
        ' Returns 0 when the account's tax combination is valid; otherwise it returns the code of
        ' the first failed step, 1 to 4, in the order tax code, input kind, rate kind, billing
        ' kind. ShoriKbn "1" makes the lookup use the account-side usage flag and name.
        Dim ZaiFwShohizeiKbnLogic As New ZaiFwShohizeiKbnLogic

        kazeiKbnGenponData = GetKazeiKbnGenponInfo(userContext, kamokuGenponKazeiKbnErrorData.KazeiKbnGenponDs, kamokuGenponKazeiKbnErrorData.KazeiKbn, "1", kamokuGenponKazeiKbnErrorData.IsInvalidKazeiKbnUse)
        If kazeiKbnGenponData.Code <> 0 Then
            Return 1
        End If

        '② 入力区分のチェック
        If kazeiKbnGenponData.KazeiYukoKbn.Equals("1") Then
            If kamokuGenponKazeiKbnErrorData.InputKbn.Equals("1") OrElse _
                kamokuGenponKazeiKbnErrorData.InputKbn.Equals("2") Then
                Select Case kamokuGenponKazeiKbnErrorData.KazeiKbn
                    Case 42, 43, 52, 53, 62, 63
                        Return 2
                End Select
            Else
                Select Case kamokuGenponKazeiKbnErrorData.KazeiKbn
                    Case 42, 43, 52, 53, 62, 63
                    Case Else
                        Return 2
                End Select
            End If
        Else
            ' 課税方式が無効(=0)　且つ　入力区分が0以外　にてエラー
            If Not kamokuGenponKazeiKbnErrorData.InputKbn.Equals("0") Then
                Return 2
            End If
        End If

        '③ 税率区分のチェック
        If kamokuGenponKazeiKbnErrorData.ZeiritsuKbn.Equals("*") Then

            ' 税率入力(*)の場合 課税方式を見る
            If Not kazeiKbnGenponData.KazeiYukoKbn.Equals("1") Then
                ' 課税方式が無効(=0)
                Return 3
            End If
        Else
            Dim zeiritsu As ZaiFwZeiritsuListData = New ZaiFwZeiritsuListData
            ' A rate kind other than "*" must resolve through ZaiFwShohizeiKbnLogic.GetZeiritsu;
            ' when Code is 1 the rate kind is rejected before any other rate rule is tested.
            zeiritsu = ZaiFwShohizeiKbnLogic.GetZeiritsu(userContext, kamokuGenponKazeiKbnErrorData.ZeiritsuDs, 0, #12/31/9998#, kamokuGenponKazeiKbnErrorData.ZeiritsuKbn)
            If zeiritsu.Code = 1 Then
                Return 3
            End If
            If kazeiKbnGenponData.KazeiYukoKbn.Equals("1") = True Then
                ' While taxation is active, rate kind "0" is never allowed. A rate below 8 or a
                ' reduced rate is refused for the nine listed codes, which are the six restricted
                ' by the input check plus 44, 54 and 64. For example, code 44 at rate 10 that is
                ' not reduced passes, but at a reduced rate it returns 3.
                If kamokuGenponKazeiKbnErrorData.ZeiritsuKbn.Equals("0") = True Then
                    Return 3
                ElseIf zeiritsu.Zeiritsu < 8 OrElse zeiritsu.IsReducedTax Then
                    Select Case kamokuGenponKazeiKbnErrorData.KazeiKbn
                        Case 42, 43, 44, 52, 53, 54, 62, 63, 64
                            Return 3
                    End Select
                End If
            Else
                ' With taxation inactive, only rate kind "0" is accepted.
                If kamokuGenponKazeiKbnErrorData.ZeiritsuKbn.Equals("0") = False Then
                    Return 3
                End If
            End If
        End If

        '④ 請求区分マスタに値が取得できない場合エラー
        If kazeiKbnGenponData.SeikyuYukoKbn.Equals("1") Then
            ' The billing list comes from the caller; a value counts as valid only if some entry's
            ' SeikyuKbn equals it. When billing is inactive, only "2" is accepted, which matches
            ' the default set by GetKazeiKbnbetsuShohizeiKbnDefaultGenpon.
            If seikyuKbnData.FirstOrDefault(Function(x) x.SeikyuKbn = kamokuGenponKazeiKbnErrorData.SeikyuKbn) Is Nothing Then
                Return 4
            End If
        Else
            If Not kamokuGenponKazeiKbnErrorData.SeikyuKbn.Equals("2") Then
                Return 4
            End If
        End If

        Return 0

    End Function

    ''' <summary>
    ''' Journal-line check that applies the ordinary input-kind rules; it calls the shared routine
    ''' with the tax-amount flag off.
    ''' </summary>
    Public Function IsTekiyoGenponKazeiKbnError(ByVal userContext As UserContextData, _
                                      ByVal tekiyoGenponKazeiKbnErrorData As ZaiFwIsTekiyoGenponKazeiKbnErrorInputData) As Integer
        Return IsTekiyoGenponKazeiKbnError_Main(userContext, tekiyoGenponKazeiKbnErrorData, False)
    End Function

    '==============================================================================================================
    '  機能      : 消費税区分のエラーチェック(借方/貸方消費税額項目用)
    '  返り値    : 
    '  機能説明  : 消費税額項目に設定された消費税区分の組合せをチェックする
    '  --------------------------------------------------------------------------------------------------------------
    '  変更履歴  : v21.1.0     2011/07/xx     新規作成
    '==============================================================================================================
    Public Function IsTekiyoGenponKazeiKbnError_Zeigaku(ByVal userContext As UserContextData, _
                                                        ByVal tekiyoGenponKazeiKbnErrorData As ZaiFwIsTekiyoGenponKazeiKbnErrorInputData) As Integer
        ' Variant for tax-amount items; the flag makes the shared routine reject tax code 0 and
        ' any input kind other than "0".
        Return IsTekiyoGenponKazeiKbnError_Main(userContext, tekiyoGenponKazeiKbnErrorData, True)
    End Function

    ''' <summary>
    ''' Same step order and return codes as IsKamokuGenponKazeiKbnError, plus 5 for a debit/credit
    ''' kind other than "0" or "1". The lookup uses ShoriKbn "0", which selects the journal usage
    ''' flag. The billing list is loaded here rather than passed in, and only after checks 1 to 3
    ''' have passed.
    ''' </summary>
    Private Function IsTekiyoGenponKazeiKbnError_Main(ByVal userContext As UserContextData, _
                                                      ByVal tekiyoGenponKazeiKbnErrorData As ZaiFwIsTekiyoGenponKazeiKbnErrorInputData, _
                                                      ByVal IsKariUkeKariBaraiShouhizei As Boolean) As Integer

        '① 課税区分情報が取得できない場合はエラー
        Dim kazeiKbnGenponData As ZaiFwKazeiKbnGenponData
        Dim seikyuKbnData As ReadOnlyCollection(Of ZaiFwSeikyuKbnData)
        Dim ZaiFwShohizeiKbnLogic As New ZaiFwShohizeiKbnLogic

        kazeiKbnGenponData = GetKazeiKbnGenponInfo(userContext, tekiyoGenponKazeiKbnErrorData.KazeiKbnGenponDs, tekiyoGenponKazeiKbnErrorData.KazeiKbn, "0", tekiyoGenponKazeiKbnErrorData.IsInvalidKazeiKbnUse)
        If kazeiKbnGenponData.Code <> 0 Then
            Return 1
        End If

        ' 消費税額項目の場合、課税区分が「0」ならエラー
        If IsKariUkeKariBaraiShouhizei AndAlso kazeiKbnGenponData.KazeiKbn = 0 Then
            Return 1
        End If

        ' 貸借区分が0,1以外の場合はエラー
        If Not tekiyoGenponKazeiKbnErrorData.KariKashiKbn.Equals("0") AndAlso _
            Not tekiyoGenponKazeiKbnErrorData.KariKashiKbn.Equals("1") Then
            ' The debit/credit check comes after the tax code check, so an unknown tax code
            ' reports 1 even when this kind is also invalid.
            Return 5
        End If

        '② 入力区分のチェック
        If IsKariUkeKariBaraiShouhizei Then
            ' 消費税額項目の場合、入力区分が0以外ならエラー
            If tekiyoGenponKazeiKbnErrorData.InputKbn.Equals("0") = False Then
                Return 2
            End If
        Else
            If kazeiKbnGenponData.KazeiYukoKbn.Equals("1") Then
                If tekiyoGenponKazeiKbnErrorData.InputKbn.Equals("1") OrElse _
                    tekiyoGenponKazeiKbnErrorData.InputKbn.Equals("2") Then
                    Select Case tekiyoGenponKazeiKbnErrorData.KazeiKbn
                        Case 42, 43, 52, 53, 62, 63
                            Return 2
                    End Select
                Else
                    Select Case tekiyoGenponKazeiKbnErrorData.KazeiKbn
                        Case 42, 43, 52, 53, 62, 63
                        Case Else
                            Return 2
                    End Select
                End If
            Else
                ' 課税方式が無効(=0)　且つ　入力区分が0以外　にてエラー
                If Not tekiyoGenponKazeiKbnErrorData.InputKbn.Equals("0") Then
                    Return 2
                End If
            End If
        End If

        '③ 税率区分のチェック
        If tekiyoGenponKazeiKbnErrorData.ZeiritsuKbn.Equals("*") Then

            ' 税率入力(*)の場合 課税方式を見る
            If Not kazeiKbnGenponData.KazeiYukoKbn.Equals("1") Then
                ' 課税方式が無効(=0)
                Return 3
            End If
        Else
            ' Rate rules are identical to the account check, including the nine codes that refuse
            ' a rate below 8 or a reduced rate.
            Dim zeiritsu As ZaiFwZeiritsuListData = ZaiFwShohizeiKbnLogic.GetZeiritsu(userContext, tekiyoGenponKazeiKbnErrorData.ZeiritsuDs, 0, #12/31/9998#, tekiyoGenponKazeiKbnErrorData.ZeiritsuKbn)
            If zeiritsu.Code = 1 Then
                Return 3
            End If
            If kazeiKbnGenponData.KazeiYukoKbn.Equals("1") = True Then
                If tekiyoGenponKazeiKbnErrorData.ZeiritsuKbn.Equals("0") = True Then
                    Return 3
                ElseIf zeiritsu.Zeiritsu < 8 OrElse zeiritsu.IsReducedTax Then
                    Select Case tekiyoGenponKazeiKbnErrorData.KazeiKbn
                        Case 42, 43, 44, 52, 53, 54, 62, 63, 64
                            Return 3
                    End Select
                End If
            Else
                If tekiyoGenponKazeiKbnErrorData.ZeiritsuKbn.Equals("0") = False Then
                    Return 3
                End If
            End If
        End If

        ' 請求区分マスタを取得
        Dim ZaiFwSeikyuKbnLogic As New ZaiFwSeikyuKbnLogic
        ' The billing master is read through ZaiFwSeikyuKbnLogic only when checks 1 to 3 have
        ' passed, so earlier failures avoid this read.
        seikyuKbnData = ZaiFwSeikyuKbnLogic.GetSeikyuKbnGenpon(userContext)

        '④ 請求区分マスタに値が取得できない場合エラー
        If kazeiKbnGenponData.SeikyuYukoKbn.Equals("1") Then
            If seikyuKbnData.FirstOrDefault(Function(x) x.SeikyuKbn = tekiyoGenponKazeiKbnErrorData.SeikyuKbn) Is Nothing Then
                Return 4
            End If
        Else
            If Not tekiyoGenponKazeiKbnErrorData.SeikyuKbn.Equals("2") Then
                Return 4
            End If
        End If
        Return 0

    End Function

    '==========================================================================================
    '  機能      : 課税区分マスタから課税区分情報を取得する
    '  返り値    : 課税区分情報（Code 0:正常 1:エラー）
    '  機能説明  : 課税区分の有効性と処理区分ごとの使用可否を判定して、課税区分情報を設定する
    '  備考      : 勘定科目の編集画面仕様
    '  ------------------------------------------------------------------------------------------
    '  変更履歴  : v2.0.0     2009/06/xx     新規作成
    '==========================================================================================
    Public Function GetKazeiKbnGenponInfo(ByVal userContext As UserContextData, _
                                          ByVal kazeiKbnGenponDs As ZaiKazeiKbnGenponData, _
                                          ByVal kazeiKbn As Integer, _
                                          ByVal shoriKbn As String, _
                                          ByVal isInvalidKazeiKbnUse As ZaiFwInvalidKazeiKbnUseSettingData _
                                          ) As ZaiFwKazeiKbnGenponData
        ' Starts from blank fields and Code 0, so a failed lookup returns Code 1 with empty
        ' strings and zeros, and callers must read Code before using any other field.
        Dim kazeiKbnGenponData As New ZaiFwKazeiKbnGenponData()
        kazeiKbnGenponData.KazeiKbn = 0
        kazeiKbnGenponData.KazeiYukoKbn = ""
        kazeiKbnGenponData.SeikyuYukoKbn = ""
        kazeiKbnGenponData.Name = ""
        kazeiKbnGenponData.HyojiName1 = ""
        kazeiKbnGenponData.HyojiName2 = ""
        kazeiKbnGenponData.ShikibetsuKbn1 = ""
        kazeiKbnGenponData.ShikibetsuKbn2 = ""
        kazeiKbnGenponData.SortNumber = 0
        kazeiKbnGenponData.Code = 0
        ' DataTable.Select filters on the numeric code text, for example "kazeiKbn =42"; when
        ' several rows match, only the first is used from here on.
        Dim result As ZaiKazeiKbnGenponData.M_ZaiKazeiKbnGenponRow() = CType(kazeiKbnGenponDs.M_ZaiKazeiKbnGenpon.Select("kazeiKbn =" + kazeiKbn.ToString()), ZaiKazeiKbnGenponData.M_ZaiKazeiKbnGenponRow())

        If result.Length > 0 Then

            ' 課税区分の有効性を判定する
            Select Case kazeiKbn
                ' These codes are usable only with the "Ver27" option license or when IsUseVer27_0
                ' in the caller's setting is on; otherwise Code becomes 1. A Nothing setting
                ' object would throw here when the license check fails.
                Case 16, 26, 46, 47, 56, 57, 66, 67
                    Dim fwk As ZaiFwSystemInfoLogic = New ZaiFwSystemInfoLogic
                    Dim Result27 As FwkConst.OptionLicenceKbn = fwk.GetCmmOptionLicense(userContext, "Ver27")
                    If Result27 <> FwkConst.OptionLicenceKbn.Licensed AndAlso Not isInvalidKazeiKbnUse.IsUseVer27_0 Then
                        kazeiKbnGenponData.Code = 1
                    End If
                ' Same gate for the second group of nine codes, using the "Ver27.2" license and
                ' IsUseVer27_2.
                Case 42, 43, 44, 52, 53, 54, 62, 63, 64
                    Dim fwk As ZaiFwSystemInfoLogic = New ZaiFwSystemInfoLogic
                    Dim result272 As FwkConst.OptionLicenceKbn = fwk.GetCmmOptionLicense(userContext, "Ver27.2")
                    If result272 <> FwkConst.OptionLicenceKbn.Licensed AndAlso Not isInvalidKazeiKbnUse.IsUseVer27_2 Then
                        kazeiKbnGenponData.Code = 1
                    End If
            End Select

            If kazeiKbnGenponData.Code = 0 Then
                ' Processing kind "0" requires the journal usage flag and takes the journal name,
                ' "1" requires the account usage flag and takes the account name; any other kind
                ' fails. For example, a code usable only on accounts fails with ShoriKbn "0" but
                ' succeeds with "1".
                If ("0".Equals(shoriKbn) OrElse "1".Equals(shoriKbn)) Then
                    If ("0".Equals(shoriKbn)) Then
                        If True = result(0).ShiwakeKazeiShiyoKbn Then
                            kazeiKbnGenponData.Name = result(0).ShiwakeKazeiName
                        Else
                            kazeiKbnGenponData.Code = 1
                        End If
                    Else
                        If True = result(0).KamokuKazeiShiyoKbn Then
                            kazeiKbnGenponData.Name = result(0).KamokuKazeiName
                        Else
                            kazeiKbnGenponData.Code = 1
                        End If
                    End If
                Else
                    kazeiKbnGenponData.Code = 1
                End If
            End If
        Else
            ' 課税区分が存在しない
            kazeiKbnGenponData.Code = 1
        End If
        ' 課税区分が有効な場合、課税区分情報を設定する
        If kazeiKbnGenponData.Code <> 1 Then
            ' Reached only when a row was found and every gate passed, so result(0) is always
            ' present here. The flags are stored as the text of Convert.ToInt16 of the master
            ' values, and that text is what the other methods compare with "0" and "1".
            kazeiKbnGenponData.KazeiKbn = result(0).KazeiKbn
            kazeiKbnGenponData.KazeiYukoKbn = Convert.ToInt16(result(0).KazeiYukoKbn).ToString()
            kazeiKbnGenponData.SeikyuYukoKbn = Convert.ToInt16(result(0).SeikyuYukoKbn).ToString()
            kazeiKbnGenponData.HyojiName1 = result(0).HyojiName1()
            kazeiKbnGenponData.HyojiName2 = result(0).HyojiName2()
            kazeiKbnGenponData.ShikibetsuKbn1 = result(0).ShikibetsuKbn1()
            kazeiKbnGenponData.ShikibetsuKbn2 = result(0).ShikibetsuKbn2()
            kazeiKbnGenponData.SortNumber = result(0).SortNumber
            kazeiKbnGenponData.Code = 0
        End If

        ' The returned Code is only ever 0 or 1.
        Return kazeiKbnGenponData

    End Function

End Class
