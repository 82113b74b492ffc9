' Checks whether a journal entry date may be entered within the allowed range of months.
' CheckHiduke reads ShiwakeInputKaishiTsuki from the first basic-info row for the office and
' client, then passes it to CheckHidukeDBLess. CheckHidukeDBLess turns the from month, the to
' month and the checked date into sequential month counts using a month table built from that
' start month. It returns 2 when the date does not exist and 1 when it falls outside the range.
' Otherwise it returns 0.
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Framework.BusinessLogic

Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.DataAccess
''' <summary>
''' 仕訳伝票のエラーチェックビジネスロジック
''' </summary>
''' <remarks></remarks>
<ClassVersionAttribute("1.1.0")> _
Public Class ZaiSwShiwakeDenpyoErrCheckLogic
    Inherits BusinessLogicBase

    ''' <summary>
    ''' Only the first M_ZaiBasicInfo row is read. All other arguments are passed through unchanged.
    ''' </summary>
    Public Function CheckHiduke(ByVal userContext As UserContextData, _
                                ByVal fromShiwakeInputTsuki As Integer, _
                                ByVal toShiwakeInputTsuki As Integer, _
                                ByVal kiKbn As Integer, _
                                ByVal checkMonth As Integer, _
                                ByVal checkDay As Integer) As Integer
        Dim dac As New ZaiBasicInfoDac
        Dim BasicInfo As ZaiBasicInfoData = CType(dac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID), ZaiBasicInfoData)
        Dim shiwakeInputKaishiTsuki As Integer = BasicInfo.M_ZaiBasicInfo(0).ShiwakeInputKaishiTsuki

        Return CheckHidukeDBLess(userContext, fromShiwakeInputTsuki, toShiwakeInputTsuki, kiKbn, checkMonth, checkDay, shiwakeInputKaishiTsuki)
    End Function
    ''' <summary>
    ''' 仕訳伝票入力時の日付チェック
    ''' </summary>
    ''' <param name="fromShiwakeInputTsuki">入力対象開始月</param>
    ''' <param name="toShiwakeInputTsuki">入力対象終了月</param>
    ''' <param name="checkMonth">チェック対象月</param>
    ''' <param name="checkDay">チェック対象日</param>
    ''' <returns>
    ''' 0: エラーなし
    ''' 1: 仮決算済みにより入力不可
    ''' 2: 存在しない日付
    ''' </returns>
    ''' <remarks></remarks>
    Public Function CheckHidukeDBLess(ByVal userContext As UserContextData, _
                                ByVal fromShiwakeInputTsuki As Integer, _
                                ByVal toShiwakeInputTsuki As Integer, _
                                ByVal kiKbn As Integer, _
                                ByVal checkMonth As Integer, _
                                ByVal checkDay As Integer, ByVal shiwakeInputKaishiTsuki As Integer) As Integer
        Dim tsukiInfo As CZaiTsukisuData = Nothing
        Dim logic As ZaiFwTsukisuCalcLogic

        Try
            Dim startMonthTsukiSu As Integer = 0
            Dim endMonthTsukiSu As Integer = 0
            logic = New ZaiFwTsukisuCalcLogic

            tsukiInfo = logic.GetTsukiInfoDBLess(userContext, kiKbn, shiwakeInputKaishiTsuki)

            ' Months are looked up by kiKbn and calendar month. A month with no row leaves its
            ' bound at 0, so a missing to month makes every positive month count fail the range
            ' check with 1.
            Dim rows As CZaiTsukisuData.C_ZaiTsukisuRow() = CType(tsukiInfo.C_ZaiTsukisu.Select(String.Format("KiKbn = {0} AND Tsuki = {1}", kiKbn, fromShiwakeInputTsuki)), CZaiTsukisuData.C_ZaiTsukisuRow())

            If rows.Length > 0 Then
                startMonthTsukiSu = rows(0).Tsukisu
            End If

            rows = CType(tsukiInfo.C_ZaiTsukisu.Select(String.Format("KiKbn = {0} AND Tsuki = {1}", kiKbn, toShiwakeInputTsuki)), CZaiTsukisuData.C_ZaiTsukisuRow())

            If rows.Length > 0 Then
                endMonthTsukiSu = rows(0).Tsukisu
            End If
            Dim checkMonthTsukiSu As Integer
            Dim checkDate As System.DateTime
            ' Month 13 is taken directly as month count 13, and its date is converted by the
            ' closing-month converter. Other months use the kiKbn-aware converters.
            If checkMonth = 13 Then
                checkMonthTsukiSu = 13
                checkDate = logic.ConvertKessantsukiDateDBLess(userContext, checkDay, shiwakeInputKaishiTsuki)
            Else
                checkMonthTsukiSu = logic.ConvertGappiToTsukisuDBLess(userContext, kiKbn, checkMonth, checkDay, shiwakeInputKaishiTsuki)
                checkDate = logic.ConvertGappiToNengetsuDBLess(userContext, kiKbn, checkMonth, checkDay, shiwakeInputKaishiTsuki)
            End If

            '存在しない年月
            If checkDate = System.DateTime.Parse("1900/01/01") Then
                Return 2
            End If

            ' Both bounds are inclusive. With a start of 4 and an end of 6, a month count of 7
            ' returns 1, while 4, 5 and 6 return 0.
            If checkMonthTsukiSu < startMonthTsukiSu OrElse _
                endMonthTsukiSu < checkMonthTsukiSu Then
                Return 1
            End If

            Return 0
        Finally
            ' The month table is disposed on every path, including each early Return.
            If tsukiInfo IsNot Nothing Then
                tsukiInfo.Dispose()
                tsukiInfo = Nothing
            End If
            logic = Nothing
        End Try
    End Function
End Class
