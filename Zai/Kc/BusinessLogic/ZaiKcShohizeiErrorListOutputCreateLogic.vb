' Builds the result data for a consumption-tax error list report from detail rows the caller
' supplies. CreateReportData reads output-style and category-name info for the current office and
' client, and keeps only the category-name rows with KbnNameID 63 (via SelectNameInfo). It also
' works out the check period dates, strips spaces from the account display names in the detail
' rows and counts the error-name rows. MakeHeader then builds a single header row. The same detail
' dataset object that is edited is placed in the result. Each of the three output-class inputs (0
' prints, 1 suppresses) sets both the header fields and a Boolean flag on the result.
Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Fw.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Kc.Data

'******************************************************************************
'*
'*     機能名　：　消費税誤り一覧表作成処理クラス
'*
'******************************************************************************

<ClassVersion("1.0.0")>
Public Class ZaiKcShohizeiErrorListOutputCreateLogic
    Inherits BusinessLogicBase

#Region "定数"

    ''' <summary>
    ''' チェック期間出力区分 OutputCheckKikan　出力する
    ''' </summary>
    Private Const OutputCheckKikan As Integer = 0

    ''' <summary>
    ''' チェック期間出力区分 NoCheckKikan　出力しない
    ''' </summary>
    Private Const NoCheckKikan As Integer = 1

    ''' <summary>
    ''' 担当者出力区分 OutputUserKbn　出力する
    ''' </summary>
    Private Const OutputUserKbn As Integer = 0

    ''' <summary>
    ''' 担当者出力区分 NoUserKbn　出力しない
    ''' </summary>
    Private Const NoUserKbn As Integer = 1

    ''' <summary>
    ''' 実施日時出力区分 OutputJissiNichijiKbn　出力する
    ''' </summary>
    Private Const OutputJissiNichijiKbn As Integer = 0

    ''' <summary>
    ''' 実施日時出力区分 NoJissiNichijiKbn　出力しない
    ''' </summary>
    Private Const NoJissiNichijiKbn As Integer = 1

    ''' <summary>
    ''' 行区分 ErrRowKbn 誤り内容名称行
    ''' </summary>
    Private Const ErrRowKbn As Integer = 1

#End Region

#Region "publicメソッド"
    ''' <summary>
    ''' データ作成処理を行います.
    ''' </summary>
    ''' <param name="userContext">UserContext</param>
    ''' <param name="inputData">入力データ</param>
    ''' <returns>データ作成結果データ</returns>
    ''' <remarks>
    ''' </remarks>
    Public Function CreateReportData(ByVal userContext As UserContextData, ByVal inputData As ZaiKcShohizeiErrorListOutputInputData) As ZaiKcShohizeiErrorListOutputResultData
        ' Output-style info is read for the office and the client's internal ID and is passed into
        ' the result unchanged.
        Dim outputStyleDac As New ZaiOutputStyleDac
        Dim outputStyleInfo As ZaiOutputStyleData = _
            DirectCast(outputStyleDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, userContext.SubSystemVersion), _
            ZaiOutputStyleData)

        Dim kbnNameInfoDac As New ZaiKbnNameInfoDac
        ' The full category-name info is read here, but only the filtered copy from SelectNameInfo
        ' reaches the result.
        Dim kbnNameInfo As ZaiKbnNameInfoData = _
            DirectCast(kbnNameInfoDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, userContext.SubSystemVersion), _
            ZaiKbnNameInfoData)

        '区分名情報選択処理
        Dim selectedKbnNameInfo As ZaiKbnNameInfoData = SelectNameInfo(kbnNameInfo)

        'チェック期間を求める(From - To）
        Dim tsukisuCalcLogic As New ZaiFwTsukisuCalcLogic
        Dim fromDate As DateTime
        Dim toDate As DateTime
        ' Both period dates are computed even when the check period is not printed; MakeHeader
        ' only uses them when CheckKikanOutputKbn is 0.
        fromDate = tsukisuCalcLogic.GetTsukiFromDate(userContext, inputData.KiKbn, inputData.FromMonth)
        toDate = tsukisuCalcLogic.GetTsukiToDate(userContext, inputData.KiKbn, inputData.ToMonth)

        '担当者名称を取得
        Dim userInfoLogic As New FwkUserInfoLogic
        ' User info is fetched whatever UserOutputKbn holds; its name is only copied into the
        ' header when that value is 0.
        Dim userInfo As UserInfoResultData = userInfoLogic.GetUserInfo(userContext, userContext.User.UserID)

        Dim inputDataMeisai As CZaiShohizeiErrorListOutputMeisaiData
        inputDataMeisai = inputData.ShohizeiErrorListOutputMeisaiDs
        Dim errRowCount As Integer = 0
        For Each Row As CZaiShohizeiErrorListOutputMeisaiData.C_ZaiShohizeiErrorListOutputMeisaiRow In inputDataMeisai.C_ZaiShohizeiErrorListOutputMeisai
            ' All four names must hold a value, since DeleteSpace calls String.Replace on each
            ' one.
            Row.KariHyojiName = Me.DeleteSpace(Row.KariHyojiName)
            Row.KariHojoHyojiName = Me.DeleteSpace(Row.KariHojoHyojiName)
            Row.KashiHyojiName = Me.DeleteSpace(Row.KashiHyojiName)
            Row.KashiHojoHyojiName = Me.DeleteSpace(Row.KashiHojoHyojiName)
            '誤り行数のカウントを行う
            '明細データ通常行をカウント
            If Row.GyoKbn = ErrRowKbn Then
                ' Only rows whose GyoKbn is 1 are counted, so GyoKbn values 1, 2, 1, 3 give
                ' errRowCount 2.
                errRowCount += 1
            End If
            '明細データ取消行、訂正行が選択されている場合でも誤り行数はカウントしない
        Next

        'Fw2ZaiShohizeiErrorListOutputDataに設定
        Dim headerData As New CZaiShohizeiErrorListOutputHeaderData
        ' MakeHeader adds one row to this new, empty header dataset and returns the same object.
        headerData = Me.MakeHeader(headerData, userContext, errRowCount, inputData.CheckKikanOutputKbn, _
            fromDate, toDate, inputData.UserOutputKbn, inputData.JissiNichijiOutputKbn, userInfo)

        'ヘッダーデータと明細データを同居させる
        Dim result As New ZaiKcShohizeiErrorListOutputResultData
        result.OutputStyleDs = outputStyleInfo
        result.KbnNameInfoDs = selectedKbnNameInfo
        result.ShohizeiErrorListOutputHeaderDs = headerData
        result.ShohizeiErrorListOutputMeisaiDs = inputDataMeisai

        'チェック期間出力パラメータ設定
        If inputData.CheckKikanOutputKbn = OutputCheckKikan Then
            ' A value other than 0 or 1 matches neither branch, so the flag keeps the default of
            ' the result type; the same holds for the two flags below.
            result.IsCheckKikanOutput = True
        ElseIf inputData.CheckKikanOutputKbn = NoCheckKikan Then
            result.IsCheckKikanOutput = False
        End If

        '担当者名出力パラメータ設定
        If inputData.UserOutputKbn = OutputUserKbn Then
            result.IsUserOutput = True
        ElseIf inputData.UserOutputKbn = NoUserKbn Then
            result.IsUserOutput = False
        End If

        '実施日時出力パラメータ設定
        If inputData.JissiNichijiOutputKbn = OutputJissiNichijiKbn Then
            result.IsJissiNichijiOutput = True
        ElseIf inputData.JissiNichijiOutputKbn = NoJissiNichijiKbn Then
            result.IsJissiNichijiOutput = False
        End If

        '出力データの有無（誤り行の存在の有無）をセット
        If inputDataMeisai.C_ZaiShohizeiErrorListOutputMeisai.Select("GyoKbn = " & ErrRowKbn).Length = 0 Then
            '誤り行が存在しない
            result.OutputDataFlg = False
        Else
            '誤り行が存在する
            result.OutputDataFlg = True
        End If

        ' OutputDataFlg is true exactly when errRowCount is above zero, because its filter uses
        ' the same GyoKbn value that the loop counted.
        Return result

    End Function

#End Region

#Region "Privateメソッド"

    ''' <summary>
    ''' ヘッダー出力データの作成
    ''' </summary>
    ''' <param name="userContext">UserContext</param>
    ''' <param name="headerData">出力項目</param>
    ''' <param name="errRowCount">誤り行数</param>
    ''' <param name="checkKikanOutputKbn">チェック期間出力区分</param>
    ''' <param name="checkKikanFromDate">チェック期間From年月日</param>
    ''' <param name="checkKikanToDate">チェック期間To年月日</param>
    ''' <param name="userOutputKbn">担当者出力区分</param>
    ''' <param name="jissiNichijiOutputKbn">実施日時出力区分</param>
    ''' <param name="userInfo">担当者情報</param>
    ''' <returns>Fw2用ヘッダーデータ</returns>
    ''' <remarks></remarks>
    Private Function MakeHeader(ByVal headerData As CZaiShohizeiErrorListOutputHeaderData, ByVal userContext As UserContextData, _
        ByVal errRowCount As Integer, ByVal checkKikanOutputKbn As Integer, ByVal checkKikanFromDate As DateTime, ByVal checkKikanToDate As DateTime, _
        ByVal userOutputKbn As Integer, ByVal jissiNichijiOutputKbn As Integer, ByVal userInfo As UserInfoResultData) As CZaiShohizeiErrorListOutputHeaderData

        '出力項目データ行の生成
        Dim headerRow As CZaiShohizeiErrorListOutputHeaderData.C_ZaiShohizeiErrorListOutputHeaderRow
        ' The row is only created from the table here; it is filled in first and attached at the
        ' end of the method.
        headerRow = headerData.C_ZaiShohizeiErrorListOutputHeader.NewC_ZaiShohizeiErrorListOutputHeaderRow

        '固定情報データ
        '顧問先コード
        headerRow.KomonsakiCode = userContext.Komonsaki.KomonsakiID
        '顧問先名称
        headerRow.KomonsakiName = userContext.Komonsaki.Name

        '誤り行数
        headerRow.ErrorMaisu = errRowCount

        'チェック期間
        If checkKikanOutputKbn = OutputCheckKikan Then
            Dim jDateUtil As New DateUtil
            Dim japanFromDate As JapaneseEra
            Dim japanToDate As JapaneseEra
            japanFromDate = jDateUtil.ToJapaneseEra(checkKikanFromDate)
            ' The era name and era year come from the Japanese-era conversion, while month and day
            ' are taken straight from the DateTime values.
            japanToDate = jDateUtil.ToJapaneseEra(checkKikanToDate)
            'チェック期間From年月日
            headerRow.CheckKikanFromGengo = japanFromDate.Era
            headerRow.CheckKikanFromNen = japanFromDate.Year
            headerRow.CheckKikanFromTsuki = checkKikanFromDate.Month
            headerRow.CheckKikanFromHi = checkKikanFromDate.Day
            'チェック期間To年月日
            headerRow.CheckKikanToGengo = japanToDate.Era
            headerRow.CheckKikanToNen = japanToDate.Year
            headerRow.CheckKikanToTsuki = checkKikanToDate.Month
            headerRow.CheckKikanToHi = checkKikanToDate.Day
        ElseIf checkKikanOutputKbn = NoCheckKikan Then
            'チェック期間From年月日
            headerRow.CheckKikanFromGengo = String.Empty
            ' When the period is suppressed, the era names become empty strings and the numeric
            ' parts are set to DBNull through the N-prefixed properties; an out-of-range class
            ' value leaves all of them unset.
            headerRow.NCheckKikanFromNen = DBNull.Value
            headerRow.NCheckKikanFromTsuki = DBNull.Value
            headerRow.NCheckKikanFromHi = DBNull.Value
            'チェック期間To年月日
            headerRow.CheckKikanToGengo = String.Empty
            headerRow.NCheckKikanToNen = DBNull.Value
            headerRow.NCheckKikanToTsuki = DBNull.Value
            headerRow.NCheckKikanToHi = DBNull.Value
        End If

        '担当者
        If userOutputKbn = OutputUserKbn Then
            '担当者ID
            headerRow.UserID = userContext.User.UserID
            '担当者名
            headerRow.UserName = userInfo.UserName
        ElseIf userOutputKbn = NoUserKbn Then
            '担当者ID
            headerRow.UserID = String.Empty
            '担当者名
            headerRow.UserName = String.Empty
        End If

        '実施日時
        If jissiNichijiOutputKbn = OutputJissiNichijiKbn Then
            ' Now is read once so that all five parts come from one moment; separate reads at
            ' 23:59:59.9 could pair one day's date with the next day's hour.
            Dim jissiDateTime As DateTime = DateTime.Now
            headerRow.JissiNen = jissiDateTime.Year
            headerRow.JissiTsuki = jissiDateTime.Month
            headerRow.JissiHi = jissiDateTime.Day
            headerRow.JissiJi = jissiDateTime.Hour
            headerRow.JissiFun = jissiDateTime.Minute
        ElseIf jissiNichijiOutputKbn = NoJissiNichijiKbn Then
            '実施年
            headerRow.NJissiNen = DBNull.Value
            '実施月
            headerRow.NJissiTsuki = DBNull.Value
            '実施日
            headerRow.NJissiHi = DBNull.Value
            '実施時
            headerRow.NJissiJi = DBNull.Value
            '実施分
            headerRow.NJissiFun = DBNull.Value
        End If

        ' Because headerData is always new when it reaches this method, the header table ends up
        ' with exactly one row.
        headerData.C_ZaiShohizeiErrorListOutputHeader.AddC_ZaiShohizeiErrorListOutputHeaderRow(headerRow)

        Return headerData

    End Function

    ''' <summary>
    ''' 始期月区分名の抽出処理
    ''' </summary>
    ''' <param name="kbnNameInfoData">区分名情報</param>
    ''' <returns>選択区分情報</returns>
    ''' <remarks></remarks>
    Private Function SelectNameInfo(ByVal kbnNameInfoData As ZaiKbnNameInfoData) As ZaiKbnNameInfoData

        ' A new dataset is filled so that the source info is left unchanged; if no rows match, an
        ' empty dataset is returned.
        Dim selectedKbnNameInfoData As New ZaiKbnNameInfoData
        Dim row As ZaiKbnNameInfoData.M_ZaiKbnNameInfoRow
        Dim selectedRows As ZaiKbnNameInfoData.M_ZaiKbnNameInfoRow()

        '始期月区分に対する区分を抽出
        selectedRows = DirectCast(kbnNameInfoData.M_ZaiKbnNameInfo.Select("KbnNameID = 63"), ZaiKbnNameInfoData.M_ZaiKbnNameInfoRow())

        For Each outputRow As ZaiKbnNameInfoData.M_ZaiKbnNameInfoRow In selectedRows
            ' Each row is created from the target table, because a DataRow that belongs to another
            ' table cannot be added to it.
            row = selectedKbnNameInfoData.M_ZaiKbnNameInfo.NewM_ZaiKbnNameInfoRow

            ' Fields are copied through the N-prefixed properties, so null values carry over
            ' without strong-typing errors.
            row.NJimushoID = outputRow.NJimushoID
            row.NKbnNameID = outputRow.NKbnNameID
            row.NKbnNameItemID = outputRow.NKbnNameItemID
            row.NKbnName = outputRow.NKbnName
            row.NKbnNameItemName1 = outputRow.NKbnNameItemName1
            row.NKbnNameItemName2 = outputRow.NKbnNameItemName2
            row.NKbnNameItemName3 = outputRow.NKbnNameItemName3
            row.NRowVersion = outputRow.NRowVersion
            row.NLastUpdateUserID = outputRow.NLastUpdateUserID
            row.NLastUpdateTime = outputRow.NLastUpdateTime

            selectedKbnNameInfoData.M_ZaiKbnNameInfo.AddM_ZaiKbnNameInfoRow(row)
        Next

        Return selectedKbnNameInfoData

    End Function

    ''' <summary>
    ''' スペース削除処理
    ''' </summary>
    ''' <param name="target">対象項目</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function DeleteSpace(ByVal target As String) As String
        '半角スペース、全角スペースの順にすべて削除
        target = target.Replace(" ", "")
        target = target.Replace("　", "")
        Return target
    End Function

#End Region

End Class
