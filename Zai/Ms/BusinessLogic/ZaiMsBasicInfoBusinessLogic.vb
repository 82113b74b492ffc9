' Thin service layer for the basic-information settings. Each public method builds a new
' data-access object, makes one call on it and returns that result. No state is kept between
' calls, so the methods may be called in any order. SetData alone does work before delegating:
' when a balance recalculation is requested, it converts the configured journal-input start month
' into a month count. GetSubInputUser filters distribution-control rows in memory and joins the
' matching user IDs into one string.
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Ms.Data
Imports Jalnorex.Ixvorio.Zai.Ms.DataAccess

Public Class ZaiMsBasicInfoBusinessLogic
    Inherits BusinessLogicBase

    ''' <summary>
    ''' 　基本情報データ取得
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function GetData(ByVal userContext As UserContextData) As ZaiMsBasicInfoResultData

        Dim dac As New ZaiMsBasicInfoResultDac

        Return dac.SelectData(userContext)

    End Function

    ''' <summary>
    ''' 　基本情報登録
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <param name="resultData"></param>
    ''' <remarks></remarks>
    Public Function SetData(ByVal userContext As UserContextData, ByVal resultData As ZaiMsBasicInfoResultData, ByVal isMultiUserEnable As Boolean, ByVal isKabunushiTotalReCalc As Boolean, _
                            ByVal isZandakaRecalc As Boolean, ByVal isKazeiKbnSettei As Boolean, ByVal kazeiKbnSetteiFromTsuki As Integer, ByVal kazeiKbnSetteiToTsuki As Integer) As String

        ' マルチユーザー対応

        Dim tsukiSu As Integer = -1
        ' tsukiSu stays -1 unless a recalculation is requested, and that -1 is forwarded to
        ' DeleteInsertData as it is.
        If isZandakaRecalc = True Then
            ' Only the first basic-info row is read, so the table must hold at least one row
            ' whenever isZandakaRecalc is True.
            Dim zandakaKaishiTsukiSu As Integer = resultData.ZaiBasicInfoData.M_ZaiBasicInfo(0).ShiwakeInputKaishiTsuki
            Dim tsukisuCalcLogic As New ZaiFwTsukisuCalcLogic
            ' Both range arguments are the same start month, and the resulting count replaces the
            ' -1 default.
            tsukiSu = tsukisuCalcLogic.ConvertTsukiToTsukisuDBLess(userContext, 1, zandakaKaishiTsukiSu, zandakaKaishiTsukiSu)
        End If

        Dim dac As New ZaiMsBasicInfoResultDac
        ' All flags and both tax-class month bounds pass through untouched, and the string
        ' returned by DeleteInsertData becomes this method's result.
        Return dac.DeleteInsertData(userContext, resultData, isMultiUserEnable, isKabunushiTotalReCalc, isZandakaRecalc, tsukiSu, isKazeiKbnSettei, kazeiKbnSetteiFromTsuki, kazeiKbnSetteiToTsuki)

    End Function

    ''' <summary>
    ''' 　科目データ取得
    ''' </summary>
    ''' <param name="usercontext"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function GetRiekikinShobunNameData(ByVal usercontext As UserContextData) As ZaiKessanshoRiekikinShobunNameData

        Dim dac As New ZaiMsBasicInfoResultDac

        Return dac.SetRiekikinNameData(usercontext, Nothing, Nothing, 0)

    End Function

    ''' <summary>
    ''' 　使用開始前消費税率変更月
    ''' </summary>
    ''' <remarks></remarks>
    Public Function GetShiwakeUseBeforeTermNewTaxMonth(ByVal usercontext As UserContextData) As Integer

        Dim dac As New ZaiMsBasicInfoResultDac

        ' This method differs from GetTokiUseBeforeTermNewTaxMonth only in which data-access
        ' method it calls.
        Return dac.GetShiwakeUseBeforeTermNewTaxMonth(usercontext, Nothing, Nothing, 0)

    End Function

    ''' <summary>
    ''' 　使用開始前消費税率変更月
    ''' </summary>
    ''' <remarks></remarks>
    Public Function GetTokiUseBeforeTermNewTaxMonth(ByVal usercontext As UserContextData) As Integer

        Dim dac As New ZaiMsBasicInfoResultDac

        Return dac.GetTokiUseBeforeTermNewTaxMonth(usercontext, Nothing, Nothing, 0)

    End Function

    ''' <summary>
    ''' 　補助者取得
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function GetSubInputUser(ByVal userContext As UserContextData) As String

        Dim dac As New ZaiBunsanControlDac
        Dim bunsanControlData As ZaiBunsanControlData = DirectCast(dac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0), ZaiBunsanControlData)
        ' DataTable.Select applies the filter in memory to rows already loaded. The result is cast
        ' to the typed row array so that UserID can be read directly.
        Dim subInputRows() As ZaiBunsanControlData.M_ZaiBunsanControlRow = DirectCast(bunsanControlData.M_ZaiBunsanControl.Select("SubInputKbn = 1"), ZaiBunsanControlData.M_ZaiBunsanControlRow())
        ' When no rows match, the method returns an empty string rather than Nothing.
        If bunsanControlData IsNot Nothing AndAlso subInputRows.Length <> 0 Then

            Dim userIds As New List(Of String)
            Dim temp_dataRow As ZaiBunsanControlData.M_ZaiBunsanControlRow
            For Each temp_dataRow In subInputRows

                '他に一覧としての形をとるため、文字列連結
                userIds.Add(temp_dataRow.UserID)
            Next

            ' The IDs are joined with CRLF, so two matches A and B give A, then CRLF, then B. A
            ' single match returns just that ID with no separator.
            Return String.Join(vbCrLf, userIds.ToArray)
        Else
            Return String.Empty
        End If

    End Function

    ''' <summary>
    ''' Invoice制度対応経過措置税率使用チェック
    ''' </summary>
    ''' <param name="usercontext">ユーザーコンテキスト</param>
    ''' <returns>chkData 使用月</returns>
    ''' <remarks></remarks>
    Public Function GetInvoiceKeikasochiUse(ByVal usercontext As UserContextData, ByVal isUseOutSide As Boolean) As List(Of Integer)

        Dim dac As New ZaiShiwakeDenpyoDac

        ' The tax-rate valid date is taken for the Toki period class. isUseOutSide passes straight
        ' through, and the list from the data-access call is returned unchanged.
        Return dac.GetInvoiceKeikasochiUse(usercontext.JimushoID, usercontext.Komonsaki.NaibuID, isUseOutSide, ZaiFwCommonLogic.GetZeiritsuValidDate(usercontext, ZaiFwConst.KiKbn.Toki), Nothing, Nothing, 0)

    End Function

End Class
