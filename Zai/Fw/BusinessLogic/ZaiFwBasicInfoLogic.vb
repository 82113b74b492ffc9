' Reads and saves a client's basic accounting settings through ZaiBasicInfoDac, always keyed by
' the office ID and the client's NaibuID taken from the user context. CheckInvoiceKeikasochiUse
' compares the two Keikasochi flags in the settings the caller passes with usage counts from
' ZaiShiwakeDenpyoDac. When a flag is off but usage is found, it writes that flag back through
' UpdateInvoiceKeikasochiUse and reports which flags were found with a bit code. Every method
' creates its own data access object, so the class keeps no state between calls.
Option Explicit On
Option Strict On

Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data

''' <summary>
''' 会計機能基情報ロジッククラス
''' </summary>
Public Class ZaiFwBasicInfoLogic
    Inherits Jalnorex.Ixvorio.Framework.BusinessLogic.BusinessLogicBase

    ''' <summary>
    ''' 会計機能基情報の取得
    ''' </summary>
    ''' <param name="UserContext">UserDC</param>
    ''' <returns>ZaiBasicInfoData</returns>
    Public Function GetBasicInfoData(ByVal UserContext As UserContextData) As ZaiBasicInfoData
        Dim dac As New Jalnorex.Ixvorio.Zai.Fw.DataAccess.ZaiBasicInfoDac
        ' DirectCast throws InvalidCastException if SelectInfo returns an object that is not a
        ' ZaiBasicInfoData, so the caller gets either the typed data set or an exception.
        Dim DS As ZaiBasicInfoData = DirectCast(dac.SelectInfo(UserContext.JimushoID, UserContext.Komonsaki.NaibuID, Nothing, Nothing, 0), ZaiBasicInfoData)

        Return DS
    End Function

    ''' <summary>
    ''' 仕訳入力開始月を取得する
    ''' </summary>
    Public Function GetShiwakeInputKaishiTsuki(ByVal userContext As UserContextData) As Integer
        Dim dac As New Jalnorex.Ixvorio.Zai.Fw.DataAccess.ZaiBasicInfoDac
        Return dac.GetShiwakeInputKaishiTsuki(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0)
    End Function

    ''' <summary>
    ''' 会計機能基情報の保存
    ''' </summary>
    ''' <param name="userContext">UserDC</param>
    ''' <param name="zaiBasicInfo">保存するデータ</param>
    ''' <returns>更新行数</returns>
    Public Function UpdateBasicInfoData(ByVal userContext As UserContextData, ByVal zaiBasicInfo As ZaiBasicInfoData) As Integer
        Dim dac As New Jalnorex.Ixvorio.Zai.Fw.DataAccess.ZaiBasicInfoDac
        ' UpdateInfo returns an untyped value; CInt turns it into the row count, and a Nothing
        ' result becomes 0.
        Dim updaterow As Integer = CInt(dac.UpdateInfo(zaiBasicInfo, Nothing, Nothing, 0, ""))
        Return updaterow
    End Function

    ''' <summary>
    ''' Returns 0 when nothing is written, 1 when only the kikan count is nonzero, 2 when only the
    ''' kimatsu count is nonzero, and 3 when both are.
    ''' </summary>
    Public Function CheckInvoiceKeikasochiUse(ByVal userContext As UserContextData, ByVal zaiBasicInfo As ZaiBasicInfoData) As Integer

        Dim retval As Integer = 0

        ' With KiKbn.Kessan the base date is three months past the fiscal year end, e.g. a year
        ' ending on the last day of March gives the last day of June.
        Dim baseDate As Date = ZaiFwCommonLogic.GetZeiritsuValidDate(userContext, ZaiFwConst.KiKbn.Kessan)
        Dim shiwakeDac As New Jalnorex.Ixvorio.Zai.Fw.DataAccess.ZaiShiwakeDenpyoDac

        Dim kikanInvoiceKeikasochiOutSideUse As Integer = 0
        ' Row 0 must exist, or indexing throws. When the flag is already on, the count stays 0 and
        ' no query runs, so an on flag never causes a write.
        If zaiBasicInfo.M_ZaiBasicInfo(0).UseKeikasochiOutSide = False Then
            ' This call and the kimatsu call below differ only in the third argument, True here
            ' and False there. The returned counts are summed, so any nonzero total means usage
            ' was found.
            kikanInvoiceKeikasochiOutSideUse = shiwakeDac.GetInvoiceKeikasochiUse(userContext.JimushoID, userContext.Komonsaki.NaibuID, True, baseDate, Nothing, Nothing, 0).Sum()
        End If

        Dim kimatsuInvoiceKeikasochiOutSideUse As Integer = 0
        If zaiBasicInfo.M_ZaiBasicInfo(0).UseKeikasochiKimatsu = False Then
            kimatsuInvoiceKeikasochiOutSideUse = shiwakeDac.GetInvoiceKeikasochiUse(userContext.JimushoID, userContext.Komonsaki.NaibuID, False, baseDate, Nothing, Nothing, 0).Sum()
        End If

        ' Each flag is passed as True only when its own count is nonzero. A flag that was already
        ' on, or had no usage, is passed as False.
        If kikanInvoiceKeikasochiOutSideUse <> 0 OrElse kimatsuInvoiceKeikasochiOutSideUse <> 0 Then
            Dim zaiBasicInfoDac As New Jalnorex.Ixvorio.Zai.Fw.DataAccess.ZaiBasicInfoDac
            zaiBasicInfoDac.UpdateInvoiceKeikasochiUse(userContext.JimushoID, userContext.Komonsaki.NaibuID, kikanInvoiceKeikasochiOutSideUse <> 0, kimatsuInvoiceKeikasochiOutSideUse <> 0, userContext.User.UserID)

            If kikanInvoiceKeikasochiOutSideUse <> 0 Then
                retval += 1
            End If

            If kimatsuInvoiceKeikasochiOutSideUse <> 0 Then
                retval += 2
            End If


        End If

        Return retval

    End Function

End Class
