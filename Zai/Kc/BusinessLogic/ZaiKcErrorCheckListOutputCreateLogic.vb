' Assembles the result data for printing the journal error check list. CreateReportData loads
' output style and error-correction settings for the context's JimushoID and Komonsaki.NaibuID,
' converts the requested month/day range into dates and fetches the logged-in user's info. It then
' strips spaces from account names in the caller's detail rows while counting error rows, and
' calls MakeHeader to build a single header row. The caller's detail dataset is modified in place
' and placed into the result with the header, the loaded settings and three flags driven by the
' same 0/1 switches MakeHeader reads.
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw.BusinessLogic

<ClassVersionAttribute("1.0.0")> _
Public Class ZaiKcErrorCheckListOutputCreateLogic
    Inherits Framework.BusinessLogic.BusinessLogicBase

#Region " 定数 "
    ''' <summary>
    ''' チェック時の出力区分(チェック期間) 出力する
    ''' </summary>
    ''' <remarks></remarks>
    Private Const OutputCheckKikan As Integer = 0

    ''' <summary>
    ''' チェック時の出力区分(チェック期間) 出力しない
    ''' </summary>
    ''' <remarks></remarks>
    Private Const NoCheckKikan As Integer = 1

    ''' <summary>
    ''' ユーザ出力区分 出力する
    ''' </summary>
    ''' <remarks></remarks>
    Private Const OutputUserKbn As Integer = 0

    ''' <summary>
    ''' ユーザ出力区分 出力しない
    ''' </summary>
    ''' <remarks></remarks>
    Private Const NoUserKbn As Integer = 1

    ''' <summary>
    ''' チェック実行日時出力区分 出力する
    ''' </summary>
    ''' <remarks></remarks>
    Private Const OutputJissiNichijiKbn As Integer = 0

    ''' <summary>
    ''' チェック実行日時出力区分 出力しない
    ''' </summary>
    ''' <remarks></remarks>
    Private Const NoJissiNichijiKbn As Integer = 1

    ''' <summary>
    ''' 行区分 エラー
    ''' </summary>
    ''' <remarks></remarks>
    Private Const ErrRowKbn As Integer = 1


#End Region


    ''' <summary>
    ''' 帳票出力データ作成処理
    ''' </summary>
    ''' <param name="userContext">ユーザコンテキスト情報</param>
    ''' <param name="inputData">条件設定からのデータ</param>
    ''' <returns>帳票出力データ</returns>
    ''' <remarks></remarks>
    Public Function CreateReportData( _
                            ByVal userContext As UserContextData, _
                            ByVal inputData As Kc.Data.ZaiKcErrorCheckListOutputInputData) _
                                     As Kc.Data.ZaiKcErrorCheckListOutputResultData

        'スタイル情報データ
        Dim outputStyleDac As Fw.DataAccess.ZaiOutputStyleDac
        ' Style settings are passed through to the result unchanged.
        Dim styleData As Fw.Data.ZaiOutputStyleData
        'チェックエラー訂正データ
        Dim shiwakeErrCheckDac As Fw.DataAccess.ZaiShiwakeErrCheckDac
        ' Error-correction settings are loaded with the same keys as the style settings and are
        ' likewise passed through unchanged.
        Dim shiwakeErrCheckData As Fw.Data.ZaiShiwakeErrCheckData

        ' Start and end of the check period come from KiKbn plus the month and day inputs, and
        ' they reach the header only when CheckKikanOutputKbn is 0.
        Dim fromDate As DateTime
        Dim toDate As DateTime
        ' Counts the detail rows whose GyoKbn equals ErrRowKbn, and the result becomes the
        ' header's ErrorMaisu.
        Dim errRowCount As Integer
        Dim columnHd As Fw2.Data.CZaiShiwakeErrorListHeaderData
        Dim meisaiData As Fw2.Data.CZaiShiwakeErrorListMeisaiData
        Dim outputData As Kc.Data.ZaiKcErrorCheckListOutputResultData

        outputStyleDac = New Fw.DataAccess.ZaiOutputStyleDac
        styleData = outputStyleDac.SelectInfo(userContext.JimushoID, _
                                                           userContext.Komonsaki.NaibuID, _
                                                           Nothing, _
                                                            Nothing, _
                                                            userContext.SubSystemVersion)

        Dim fwTsukisu As New Fw.BusinessLogic.ZaiFwTsukisuCalcLogic

        shiwakeErrCheckDac = New Fw.DataAccess.ZaiShiwakeErrCheckDac
        shiwakeErrCheckData = shiwakeErrCheckDac.SelectInfo(userContext.JimushoID, _
                                                            userContext.Komonsaki.NaibuID, _
                                                            Nothing, _
                                                            Nothing, _
                                                            userContext.SubSystemVersion)

        ' Both dates are converted on every call, even when the period will not be printed.
        fromDate = fwTsukisu.ConvertGappiToNengetsu(userContext, inputData.KiKbn, inputData.FromMonth, inputData.FromDay)
        toDate = fwTsukisu.ConvertGappiToNengetsu(userContext, inputData.KiKbn, inputData.ToMonth, inputData.ToDay)

        Dim userDac As New FwkUserInfoLogic
        Dim userData As UserInfoResultData
        ' Of the fetched user info only UserName is used, and only when UserOutputKbn is 0.
        userData = userDac.GetUserInfo(userContext, userContext.User.UserID)

        ' エラー行数取得処理
        meisaiData = inputData.ShiwakeErrorListMeisaiDs
        errRowCount = 0
        ' One pass both normalizes name columns on the caller's rows in place and counts error
        ' rows. For example, rows with GyoKbn 1, 0, 1 give errRowCount 2.
        For Each row As Fw2.Data.CZaiShiwakeErrorListMeisaiData.C_ZaiShiwakeErrorListMeisaiRow In meisaiData.C_ZaiShiwakeErrorListMeisai

            '科目名称・補助科目名称の全角スペース、半角スペース削除
            row.KariHyojiName = DeleteSpace(row.KariHyojiName)
            ' All four name columns go through DeleteSpace, which needs a non-null string, so
            ' these columns must hold values here.
            row.KariHojoHyojiName = DeleteSpace(row.KariHojoHyojiName)
            row.KashiHyojiName = DeleteSpace(row.KashiHyojiName)
            row.KashiHojoHyojiName = DeleteSpace(row.KashiHojoHyojiName)

            ' Only GyoKbn 1 counts, and rows with any other value are skipped.
            If row.GyoKbn = ErrRowKbn Then
                errRowCount = errRowCount + 1
            End If
        Next

        'ヘッダーデータを設定
        columnHd = New Fw2.Data.CZaiShiwakeErrorListHeaderData
        ' MakeHeader appends its row to the dataset it receives and returns that same instance, so
        ' after this assignment columnHd holds the filled dataset.
        columnHd = MakeHeader(columnHd, _
                              userContext, _
                              errRowCount, _
                              inputData.CheckKikanOutputKbn, _
                              fromDate, _
                              toDate, _
                              inputData.UserOutputKbn, _
                              inputData.JissiNichijiOutputKbn, _
                              userData)

        outputData = New Data.ZaiKcErrorCheckListOutputResultData

        'スタイル情報を設定
        outputData.OutputStyleDs = styleData

        'チェックエラー訂正情報を設定
        outputData.ShiwakeErrCheckDs = shiwakeErrCheckData

        '作成したヘッダーデータを設定
        outputData.ShiwakeErrorListHeaderDs = columnHd

        '作成した明細データを設定
        outputData.ShiwakeErrorListMeisaiDs = meisaiData

        ' チェック時出力区分-「0：出力する」or ユーザ出力区分-「0：出力する」の場合
        ' （チェック時確認期間、ユーザー名）出力フラグをTrueに
        If inputData.CheckKikanOutputKbn = OutputCheckKikan Then
            ' A switch value other than 0 or 1 matches neither branch and leaves the flag
            ' unassigned here. MakeHeader likewise sets no fields for such a value.
            outputData.IsCheckKikanOutput = True
        ElseIf inputData.CheckKikanOutputKbn = NoCheckKikan Then
            outputData.IsCheckKikanOutput = False
        End If
        If inputData.UserOutputKbn = OutputUserKbn Then
            outputData.IsUserOutput = True
        ElseIf inputData.UserOutputKbn = NoUserKbn Then
            outputData.IsUserOutput = False
        End If

        ' チェック実行日時出力区分-「0：出力する」の場合
        ' 実行日時出力フラグをTrueに
        If inputData.JissiNichijiOutputKbn = OutputJissiNichijiKbn Then
            outputData.IsJissiNichijiOutput = True
        ElseIf inputData.JissiNichijiOutputKbn = NoJissiNichijiKbn Then
            outputData.IsJissiNichijiOutput = False
        End If


        ' This filter uses the same GyoKbn = 1 condition as the counting loop, so OutputDataFlg is
        ' True exactly when errRowCount is greater than zero.
        If meisaiData.C_ZaiShiwakeErrorListMeisai.Select("GyoKbn = 1").Length = 0 Then

            outputData.OutputDataFlg = False

        Else

            outputData.OutputDataFlg = True

        End If

        Return outputData

    End Function

    '--------------------------------------------------------------------------------
    Private Function MakeHeader( _
        ByVal headerData As Fw2.Data.CZaiShiwakeErrorListHeaderData, _
        ByVal userContext As Framework.Data.UserContextData, _
       ByVal errRowCount As Integer, _
       ByVal checkKikanOutputKbn As Integer, _
       ByVal checkKikanFromDate As Date, _
       ByVal checkKikanToDate As Date, _
       ByVal userOutputKbn As Integer, _
       ByVal jissiNichijiOutputKbn As Integer, _
       ByVal userInfo As Jalnorex.Ixvorio.Framework.Data.UserInfoResultData) _
                         As Fw2.Data.CZaiShiwakeErrorListHeaderData

        ' Each call adds exactly one header row, so calling MakeHeader twice on the same dataset
        ' would leave two rows.
        Dim contextRow As Fw2.Data.CZaiShiwakeErrorListHeaderData.C_ZaiShiwakeErrorListHeaderRow

        contextRow = headerData.C_ZaiShiwakeErrorListHeader.NewC_ZaiShiwakeErrorListHeaderRow

        '---------- ヘッダーに対する設定 ----------
        '---- 顧問先コード,顧問先名
        contextRow.KomonsakiCode = userContext.Komonsaki.KomonsakiID
        ' Client code and name are always taken from the context, whatever the switches say.
        contextRow.KomonsakiName = userContext.Komonsaki.Name

        ' エラー件数
        contextRow.ErrorMaisu = errRowCount

        ' チェック確認年月
        If checkKikanOutputKbn = OutputCheckKikan Then
            ' 出力セットならヘッダ設定
            Dim dateUtility As New Framework.Library.DateUtil
            Dim japaneseDate As Framework.Library.JapaneseEra

            ' Era name and era year come from DateUtil, while month and day are read from the
            ' Gregorian date directly, since both are the same in either calendar.
            japaneseDate = dateUtility.ToJapaneseEra(checkKikanFromDate)
            contextRow.CheckKikanFromGengo = japaneseDate.Era
            contextRow.CheckKikanFromNen = japaneseDate.Year
            contextRow.CheckKikanFromTsuki = checkKikanFromDate.Month
            contextRow.CheckKikanFromHi = checkKikanFromDate.Day

            japaneseDate = dateUtility.ToJapaneseEra(checkKikanToDate)
            contextRow.CheckKikanToGengo = japaneseDate.Era
            contextRow.CheckKikanToNen = japaneseDate.Year
            contextRow.CheckKikanToTsuki = checkKikanToDate.Month
            contextRow.CheckKikanToHi = checkKikanToDate.Day

        ElseIf checkKikanOutputKbn = NoCheckKikan Then
            ' When the period is hidden, the era text becomes an empty string and the numeric
            ' parts are cleared to DBNull through their N-prefixed members.
            contextRow.CheckKikanFromGengo = String.Empty
            contextRow.NCheckKikanFromNen = DBNull.Value
            contextRow.NCheckKikanFromTsuki = DBNull.Value
            contextRow.NCheckKikanFromHi = DBNull.Value

            contextRow.CheckKikanToGengo = String.Empty
            contextRow.NCheckKikanToNen = DBNull.Value
            contextRow.NCheckKikanToTsuki = DBNull.Value
            contextRow.NCheckKikanToHi = DBNull.Value
        End If

        ' ユーザー名
        If userOutputKbn = OutputUserKbn Then
            ' 出力セットならヘッダ設定
            contextRow.UserID = userContext.User.UserID
            ' UserID comes from the context and UserName from the fetched user info.
            contextRow.UserName = userInfo.UserName
        ElseIf userOutputKbn = NoUserKbn Then
            ' 対象が無い場合には、フィールドをセットしない。
            contextRow.UserID = String.Empty
            ' Hidden user columns are set to empty strings rather than to DBNull.
            contextRow.UserName = String.Empty
        End If

        ' 実行日時
        If jissiNichijiOutputKbn = OutputJissiNichijiKbn Then
            ' 出力セットならヘッダ設定
            Dim todayNow As DateTime
            ' DateTime.Now is read once, so year, month, day, hour and minute all describe the
            ' same instant. Reading it per field could mix values across a boundary, such as a
            ' time of 23:59 paired with the next day's date.
            todayNow = DateTime.Now
            contextRow.JissiNen = todayNow.Year
            contextRow.JissiTsuki = todayNow.Month
            contextRow.JissiHi = todayNow.Day
            contextRow.JissiJi = todayNow.Hour
            contextRow.JissiFun = todayNow.Minute

        ElseIf jissiNichijiOutputKbn = NoJissiNichijiKbn Then
            ' 対象が無い場合には、フィールドをセットしない。
            contextRow.NJissiNen = DBNull.Value
            contextRow.NJissiTsuki = DBNull.Value
            contextRow.NJissiHi = DBNull.Value
            contextRow.NJissiJi = DBNull.Value
            contextRow.NJissiFun = DBNull.Value
        End If

        ' The row is added only after every field has been set.
        headerData.C_ZaiShiwakeErrorListHeader.AddC_ZaiShiwakeErrorListHeaderRow(contextRow)

        Return headerData

    End Function

    '--------------------------------------------------------------------------------
    Private Function DeleteSpace( _
        ByVal target As String) As String

        target = target.Replace(" ", "")
        target = target.Replace("　", "")

        Return target

    End Function

End Class
