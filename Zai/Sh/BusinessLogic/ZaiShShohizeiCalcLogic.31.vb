' Splits the accounting span from fromMonth to toMonth into up to three back-to-back date parts
' and tags each part with a ShohizeiShoriHoho code, returning them in a CZaiDivideJudgementData.
' DivideJudgement first gathers its inputs in a fixed order: the span's start and end from the
' month table, the invoice registration day, the early-application code and flag, the basic-info
' code, and whether journal entries exist in the span. Where the span lies against a fixed
' boundary day picks one of three date blocks, which fills a work table. Neighbouring parts with
' equal codes are then merged, and the remaining parts are copied into the result.
Option Explicit On
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Collections
Imports Jalnorex.Ixvorio.Framework.Library.Math
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw2.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Sh.DataAccess
Imports Jalnorex.Ixvorio.Zai.Sh.Data
Imports Jalnorex.Ixvorio.Zai.Sh.Common
Imports Jalnorex.Ixvorio.Common2.DataAccess
Imports System.Data.SqlClient
Partial Public Class ZaiShShohizeiCalcLogic
    Inherits BusinessLogicBase

    '決算四半期開始月

#Region "DivideJudgement"

    ''' <summary>
    ''' 課税方式区分判定処理のメソッド
    ''' </summary>
    Public Function DivideJudgement(ByVal userContext As Jalnorex.Ixvorio.Framework.Data.UserContextData, _
                                ByVal kiKbn As Integer, _
                                ByVal fromMonth As Integer, _
                                ByVal toMonth As Integer) As CZaiDivideJudgementData
        Dim cmmKomonsakiEarlyShohizeiInfoData As CmmKomonsakiEarlyShohizeiInfoData = New CmmKomonsakiEarlyShohizeiInfoData
        Dim cmmKomonsakiInvoiceInfoData As CmmKomonsakiInvoiceInfoData = New CmmKomonsakiInvoiceInfoData
        Dim DivideJudgementData As CZaiDivideJudgementData = New CZaiDivideJudgementData
        Dim DivideJudgementWork As DataTable
        ' TotaoDate is the boundary day. GetsuDate below is 864,000,000,000 ticks earlier, which
        ' is exactly one day. A part that ends on GetsuDate and the next part that starts on
        ' TotaoDate therefore meet with no gap and no overlap.
        Dim TotaoDate As DateTime = New DateTime(638317152000000000)     '2023/10/01
        Dim GetsuDate As DateTime = New DateTime(638316288000000000)     '2023/09/30
        '2023/04/25 早期適用開始フラグセット

        Dim fEarlyShohizeiFlag As Boolean = False                       '2023/04/25 課税区分判定部・早期適用開始フラグ
        '2024/05/21 新様式課税区分判定・インボイスフラグセット
        Dim fInvoiceKazei As Boolean = False                            '2024/05/21 新様式課税区分判定・インボイスフラグセット
        ' Stays Nothing when no early-application row is found. Every branch that reads it is
        ' reached only when an invoice row exists or fEarlyShohizeiFlag is set.
        Dim fEarlyShohizeiCalcMethodKbn As String
        ' Keeps the default DateTime.MinValue when there is no invoice row. Tests such as
        ' dateStart < RegistrationDate, dateEnd < RegistrationDate or TotaoDate = RegistrationDate
        ' are then false.
        Dim RegistrationDate As DateTime                                '2024/05/21 インボイス登録開始日
        ' Turns True only when an invoice row supplies RegistrationDate. While it is False, the
        ' boundary-spanning and after-boundary blocks use only the basic-info code and never split
        ' at a registration day.
        Dim KazeiKuBunHanteiFirst As Boolean = False
        Dim ZaiShiwakeDenpyoData As ZaiShiwakeDenpyoData               '旧課税区分取得用会計期間内の仕訳チェック 2024/6/7
        ' When True, the merge step joins only the second and third parts and never folds the
        ' first part into them.
        Dim FukugoKazeiCheck As Boolean = False                         '旧課税区分取得用会計期間内の仕訳チェック有無 2024/6/7
        ' Slots 1 to 3 hold the work rows by their Kikan value, and slot 0 is never filled. No
        ' branch adds more than three rows.
        Dim row(3) As DataRow
        Dim rowCnt As Integer

        ' The columns are added without a type, so they hold strings. Later Kikan tests compare
        ' these strings with integers and string literals through late-bound conversion.
        DivideJudgementWork = New DataTable
        With DivideJudgementWork
            .Columns.Add("Kikan")        '課税期間
            .Columns.Add("DateFrom")
            .Columns.Add("DateTo")
            .Columns.Add("KessanKbn")
            .Columns.Add("ShohizeiShoriHoho")
            .Columns.Add("KikansetKbn")
        End With

        '対象となる期間を抽出
        Dim rowNo As Integer = 1
        Dim tuki As New ZaiFwTsukisuCalcLogic
        Dim tsukiDate As New CZaiTsukisuData
        ' The two Select calls below each pick the month rows whose Kikbn and Tsuki match, and
        ' only the first match of each is used.
        tsukiDate = tuki.GetTsukiInfo(userContext, kiKbn)
        Dim nenDate() As CZaiTsukisuData.C_ZaiTsukisuRow = _
            DirectCast(tsukiDate.C_ZaiTsukisu, DataTable).Select( _
            String.Format("Kikbn={0} and Tsuki={1}", _
            kiKbn, _
            fromMonth))
        Dim tnenDate() As CZaiTsukisuData.C_ZaiTsukisuRow = _
            DirectCast(tsukiDate.C_ZaiTsukisu, DataTable).Select( _
            String.Format("Kikbn={0} and Tsuki={1}", _
            kiKbn, _
            toMonth))

        Dim dateStart, dateEnd As DateTime                              '2023/05/08 会計期間開始日・終了日
        ' The span starts at the KikanFrom of the fromMonth row and ends at the KikanTo of the
        ' toMonth row. fromMonth and toMonth must each match a row for kiKbn, or indexing element
        ' 0 throws.
        dateStart = nenDate(0).KikanFrom
        dateEnd = tnenDate(0).KikanTo

        'インボイス登録日取得
        cmmKomonsakiInvoiceInfoData = New CmmKomonsakiInvoiceInfoDac().SelectInfo(userContext.JimushoId, _
                                                                   userContext.Komonsaki.NaibuId, _
                                                                   Nothing, _
                                                                   Nothing, _
                                                                   userContext.SubSystemVersion)

        ' Only the first invoice row is used. Its RegistrationDate decides whether a span is split
        ' at the registration day.
        If cmmKomonsakiInvoiceInfoData IsNot Nothing Then
            If cmmKomonsakiInvoiceInfoData.M_CmmKomonsakiInvoiceInfo.Count <> 0 Then
                RegistrationDate = cmmKomonsakiInvoiceInfoData.M_CmmKomonsakiInvoiceInfo(0).RegistrationDate
                KazeiKuBunHanteiFirst = True
            End If
        End If

        '早期適用の課税区分取得（M_CmmKomonsakiEarlyShohizeiInfo(早期適用情報)を参照）
        cmmKomonsakiEarlyShohizeiInfoData = New CmmKomonsakiEarlyShohizeiInfoDac().SelectInfo(userContext.JimushoId, _
                                                                         userContext.Komonsaki.NaibuId, _
                                                                         Nothing, _
                                                                         Nothing, _
                                                                         userContext.SubSystemVersion)
        ' Only the first early-application row supplies the early code. fEarlyShohizeiFlag is
        ' raised only when that row's ApplyDate differs from the client's FromJigyoNendo, so an
        ' early setting that starts with the fiscal year leaves the flag False.
        If cmmKomonsakiEarlyShohizeiInfoData IsNot Nothing Then
            If cmmKomonsakiEarlyShohizeiInfoData.M_CmmKomonsakiEarlyShohizeiInfo.Count <> 0 Then
                fEarlyShohizeiCalcMethodKbn = cmmKomonsakiEarlyShohizeiInfoData.M_CmmKomonsakiEarlyShohizeiInfo(0).ShohizeiCalcMethodKbn

                '2023/04/25 早期適用開始フラグセット（年度開始日と早期適用開始日が異なる場合フラグセット）
                If userContext.Komonsaki.FromJigyoNendo <> cmmKomonsakiEarlyShohizeiInfoData.M_CmmKomonsakiEarlyShohizeiInfo(0).ApplyDate Then
                    fEarlyShohizeiFlag = True
                End If
            End If
        End If

        Dim ZaiBasicInfo As ZaiBasicInfoData

        ZaiBasicInfo = New ZaiBasicInfoDac().SelectInfo(userContext.JimushoId, _
        userContext.Komonsaki.NaibuId, _
        Nothing, _
        Nothing, _
        0)
        ' The code is read from the first row of M_ZaiBasicInfo with no count check, so that table
        ' must have a row. The boundary-spanning and after-boundary branches test only "0" to "3";
        ' any other value adds no row there.
        Dim basicShohizeiCalcMethodKbn As String = ZaiBasicInfo.M_ZaiBasicInfo(0).ShohizeiCalcMethodKbn

        '旧課税区分取得用会計期間内の仕訳チェック 2024/6/7
        ZaiShiwakeDenpyoData = New ZaiFw2ShiwakeDenpyoDac().SelectInfoFw2Zeikomi(userContext, _
                                                                                 dateStart, _
                                                                                 dateEnd, _
                                                                                 Nothing, _
                                                                                 Nothing, _
                                                                                 0)

        ' Any journal row returned by SelectInfoFw2Zeikomi for dateStart..dateEnd sets
        ' FukugoKazeiCheck, which switches the merge step below.
        If Not ZaiShiwakeDenpyoData Is Nothing Then
            If ZaiShiwakeDenpyoData.M_ZaiShiwakeDenpyo.Count <> 0 Then
                FukugoKazeiCheck = True
            End If
        End If

        ' kessanKbn goes only to single rows in the before and after cases: "2" when both months
        ' are KessanTsuki, "1" when only toMonth is, otherwise "0". In split rows every part but
        ' the last gets "0", and the last gets "1" when toMonth is KessanTsuki, never "2".
        Dim kessanKbn As String
        If fromMonth = KessanTsuki AndAlso toMonth = KessanTsuki Then                       '決算四半期かつ第4四半期
            kessanKbn = "2"
        ElseIf toMonth = KessanTsuki Then                                                   '第4四半期
            kessanKbn = "1"
        Else
            kessanKbn = "0"
        End If

        ' This is the span wholly before the boundary. It gives one row with KikansetKbn "0",
        ' coded with the early code when fEarlyShohizeiFlag is set and otherwise with the
        ' basic-info code unchanged, whatever the invoice data. For a span whose start is not
        ' after its end, this block, the spanning block and the after-boundary block exclude one
        ' another, so at most one of them adds rows.
        If dateEnd < TotaoDate Then

            ' 早期適用開始フラグありの場合は早期適用の課税区分
            If fEarlyShohizeiFlag = True Then
                DivideJudgementWorkAddRow(DivideJudgementWork, 1, dateStart, dateEnd, kessanKbn, fEarlyShohizeiCalcMethodKbn, "0")
            Else
                DivideJudgementWorkAddRow(DivideJudgementWork, 1, dateStart, dateEnd, kessanKbn, basicShohizeiCalcMethodKbn, "0")
            End If

        End If

        '2024/06/04 8%経過期間と軽減措置で行ごとの課税区分判定部（複合）を追加

        '2024/06/04 新様式判定(10月分前から)
        If (dateStart < TotaoDate) AndAlso (TotaoDate <= dateEnd) Then
            ' With no invoice row the span is split at the boundary by the basic-info code alone.
            ' From TotaoDate on, "0" becomes "3" and "1" becomes "2", "2" stays a single row, and
            ' "3" keeps "3" on both sides.
            If KazeiKuBunHanteiFirst = False Then
                '課税区分判定部（複合）NEW_0
                If basicShohizeiCalcMethodKbn.Equals("0") Then

                    ' Example: basic "0" gives row 1 dateStart..GetsuDate with code "0" and row 2
                    ' TotaoDate..dateEnd with code "3", both with KikansetKbn "1". The codes
                    ' differ, so merging keeps both rows.
                    DivideJudgementWorkAddRow(DivideJudgementWork, 1, dateStart, GetsuDate, "0", basicShohizeiCalcMethodKbn, "1")

                    '2024/05/17 GetsuDateを考慮した課税区分判定(軽減)
                    DivideJudgementWorkAddRow(DivideJudgementWork, 2, TotaoDate, dateEnd, If(toMonth = KessanTsuki, "1", "0"), "3", "1")

                    '課税区分判定部（複合）NEW_1
                ElseIf basicShohizeiCalcMethodKbn.Equals("1") Then

                    ' For basic "1" the parts are "1" then "2", with KikansetKbn "0" on both. The
                    ' "0" and "3" cases instead mark both parts "1".
                    DivideJudgementWorkAddRow(DivideJudgementWork, 1, dateStart, GetsuDate, "0", basicShohizeiCalcMethodKbn, "0")

                    '2024/05/17 課税区分判定(一般)
                    DivideJudgementWorkAddRow(DivideJudgementWork, 2, TotaoDate, dateEnd, If(toMonth = KessanTsuki, "1", "0"), "2", "0")

                    '課税区分判定部（複合）NEW_2
                ElseIf basicShohizeiCalcMethodKbn.Equals("2") Then
                    '課税区分判定部（国税_2以外）→課税区分判定部にシフト
                    DivideJudgementWorkAddRow(DivideJudgementWork, 1, dateStart, dateEnd, If(toMonth = KessanTsuki, "1", "0"), basicShohizeiCalcMethodKbn, "0")
                    '課税区分判定部（複合）NEW_3
                ElseIf basicShohizeiCalcMethodKbn.Equals("3") Then
                    '課税区分判定部（複合）NEW_0と同じ記載
                    DivideJudgementWorkAddRow(DivideJudgementWork, 1, dateStart, GetsuDate, "0", basicShohizeiCalcMethodKbn, "1")

                    '2024/05/17 GetsuDateを考慮した課税区分判定(軽減)
                    DivideJudgementWorkAddRow(DivideJudgementWork, 2, TotaoDate, dateEnd, If(toMonth = KessanTsuki, "1", "0"), basicShohizeiCalcMethodKbn, "1")
                End If
            ElseIf TotaoDate = RegistrationDate Then '＝新基本情報
                ' Registration falls on the boundary day itself, and fEarlyShohizeiFlag is not
                ' consulted here. The part before keeps the early code, and the part from
                ' TotaoDate on takes the basic-info code, with basic "1" turned into "0". Under
                ' early code "2", basic "2" gives KikansetKbn "0" on both parts and other basic
                ' codes give "1"; for any other early code both parts get "1". Example: early "2"
                ' with basic "2" gives "2","2", which merging collapses into one row for
                ' dateStart..dateEnd.
                If fEarlyShohizeiCalcMethodKbn.Equals("2") Then
                    ' 指摘による修正　早期適用が一般(1)の場合は一般(2)が適用される。（一般＞国税一般2＞国税2）
                    ' 指摘による修正　早期適用が国税一般2(2)の場合は一般(2)が適用される。（一般＜国税一般2＜国税2）
                    If basicShohizeiCalcMethodKbn.Equals("2") Then
                        '課税区分判定部（複合）NEW_0(旧)
                        DivideJudgementWorkAddRow(DivideJudgementWork, 1, dateStart, GetsuDate, "0", fEarlyShohizeiCalcMethodKbn, "0")
                        '課税区分判定部（複合）NEW_0(新)
                        DivideJudgementWorkAddRow(DivideJudgementWork, 2, TotaoDate, dateEnd, If(toMonth = KessanTsuki, "1", "0"), basicShohizeiCalcMethodKbn, "0")
                    ElseIf basicShohizeiCalcMethodKbn.Equals("1") Then
                        '課税区分判定部（複合）NEW_0(旧)
                        DivideJudgementWorkAddRow(DivideJudgementWork, 1, dateStart, GetsuDate, "0", fEarlyShohizeiCalcMethodKbn, "1")
                        '課税区分判定部（複合）NEW_0(新)
                        DivideJudgementWorkAddRow(DivideJudgementWork, 2, TotaoDate, dateEnd, If(toMonth = KessanTsuki, "1", "0"), "0", "1")
                    Else
                        '課税区分判定部（複合）NEW_0(旧)
                        DivideJudgementWorkAddRow(DivideJudgementWork, 1, dateStart, GetsuDate, "0", fEarlyShohizeiCalcMethodKbn, "1")
                        '課税区分判定部（複合）NEW_0(新)
                        DivideJudgementWorkAddRow(DivideJudgementWork, 2, TotaoDate, dateEnd, If(toMonth = KessanTsuki, "1", "0"), basicShohizeiCalcMethodKbn, "1")
                    End If
                Else
                    '課税区分判定部（複合）NEW_0(旧)
                    DivideJudgementWorkAddRow(DivideJudgementWork, 1, dateStart, GetsuDate, "0", fEarlyShohizeiCalcMethodKbn, "1")
                    '課税区分判定部（複合）NEW_0(新)
                    DivideJudgementWorkAddRow(DivideJudgementWork, 2, TotaoDate, dateEnd, If(toMonth = KessanTsuki, "1", "0"), If(basicShohizeiCalcMethodKbn.Equals("1"), "0", basicShohizeiCalcMethodKbn), "1")
                End If
            ElseIf (TotaoDate < RegistrationDate) AndAlso (RegistrationDate <= dateEnd) Then
                ' Registration is after the boundary but inside the span. Early codes "0", "1" and
                ' "3" give three parts: dateStart..GetsuDate with the early code, TotaoDate..the
                ' day before registration, and the registration day..dateEnd with the basic code
                ' ("1" becomes "0"). The middle part maps the early code as the boundary split
                ' does: "0" to "3", "1" to "2", and "3" unchanged. These If blocks are not chained
                ' with ElseIf, but each tests a different value of the same string, so at most one
                ' adds rows.
                If fEarlyShohizeiCalcMethodKbn.Equals("0") Then
                    If basicShohizeiCalcMethodKbn.Equals("1") Then '2024/06/20 指摘により追加
                        '課税区分判定部（複合）NEW_0(旧)
                        DivideJudgementWorkAddRow(DivideJudgementWork, 1, dateStart, GetsuDate, "0", fEarlyShohizeiCalcMethodKbn, "1")
                        '2024/05/17 登録日前までの課税区分の旧判定
                        DivideJudgementWorkAddRow(DivideJudgementWork, 2, TotaoDate, RegistrationDate.AddDays(-1), "0", "3", "1")
                        '2024/05/17 GetsuDateを考慮した課税区分判定(一般)
                        DivideJudgementWorkAddRow(DivideJudgementWork, 3, RegistrationDate, dateEnd, If(toMonth = KessanTsuki, "1", "0"), "0", "1")
                    Else
                        '課税区分判定部（複合）NEW_0(旧)
                        DivideJudgementWorkAddRow(DivideJudgementWork, 1, dateStart, GetsuDate, "0", fEarlyShohizeiCalcMethodKbn, "1")
                        '2024/05/17 登録日前までの課税区分の旧判定
                        DivideJudgementWorkAddRow(DivideJudgementWork, 2, TotaoDate, RegistrationDate.AddDays(-1), "0", "3", "1")
                        '2024/05/17 GetsuDateを考慮した課税区分判定(一般)
                        DivideJudgementWorkAddRow(DivideJudgementWork, 3, RegistrationDate, dateEnd, If(toMonth = KessanTsuki, "1", "0"), basicShohizeiCalcMethodKbn, "1")
                    End If
                End If
                ' Here KikansetKbn is "1" only when basic is "1". Example: early "1" with basic
                ' "2" gives "1","2","2" with KikansetKbn "0". Without journal entries, merging
                ' joins rows 2 and 3 into TotaoDate..dateEnd with code "2"; row 1 differs, so two
                ' rows remain.
                If fEarlyShohizeiCalcMethodKbn.Equals("1") Then
                    If basicShohizeiCalcMethodKbn.Equals("1") Then
                        '課税区分判定部（複合）NEW_0(旧)
                        DivideJudgementWorkAddRow(DivideJudgementWork, 1, dateStart, GetsuDate, "0", fEarlyShohizeiCalcMethodKbn, "1")
                        '2024/05/17 登録日前までの課税区分の旧判定
                        DivideJudgementWorkAddRow(DivideJudgementWork, 2, TotaoDate, RegistrationDate.AddDays(-1), "0", "2", "1")
                        '2024/05/17 GetsuDateを考慮した課税区分判定(一般)
                        DivideJudgementWorkAddRow(DivideJudgementWork, 3, RegistrationDate, dateEnd, If(toMonth = KessanTsuki, "1", "0"), "0", "1")
                    Else
                        '課税区分判定部（複合）NEW_0(旧)
                        DivideJudgementWorkAddRow(DivideJudgementWork, 1, dateStart, GetsuDate, "0", fEarlyShohizeiCalcMethodKbn, "0")
                        '2024/05/17 登録日前までの課税区分の旧判定
                        DivideJudgementWorkAddRow(DivideJudgementWork, 2, TotaoDate, RegistrationDate.AddDays(-1), "0", "2", "0")
                        '2024/05/17 GetsuDateを考慮した課税区分判定(一般)
                        DivideJudgementWorkAddRow(DivideJudgementWork, 3, RegistrationDate, dateEnd, If(toMonth = KessanTsuki, "1", "0"), basicShohizeiCalcMethodKbn, "0")
                    End If
                End If
                ' Early code "2" is split only at the registration day, not at the boundary.
                ' dateStart..the day before registration keeps "2", and the rest takes the basic
                ' code with "1" turned into "0"; both parts have KikansetKbn "0".
                If fEarlyShohizeiCalcMethodKbn.Equals("2") Then
                    If basicShohizeiCalcMethodKbn.Equals("1") Then
                        '課税区分判定部（複合）NEW_0(旧)
                        DivideJudgementWorkAddRow(DivideJudgementWork, 1, dateStart, RegistrationDate.AddDays(-1), "0", fEarlyShohizeiCalcMethodKbn, "0")
                        '課税区分判定部（複合）NEW_0(新)
                        DivideJudgementWorkAddRow(DivideJudgementWork, 2, RegistrationDate, dateEnd, If(toMonth = KessanTsuki, "1", "0"), "0", "0")
                    Else
                        '課税区分判定部（複合）NEW_0(旧)
                        DivideJudgementWorkAddRow(DivideJudgementWork, 1, dateStart, RegistrationDate.AddDays(-1), "0", fEarlyShohizeiCalcMethodKbn, "0")
                        '課税区分判定部（複合）NEW_0(新)
                        DivideJudgementWorkAddRow(DivideJudgementWork, 2, RegistrationDate, dateEnd, If(toMonth = KessanTsuki, "1", "0"), basicShohizeiCalcMethodKbn, "0")
                    End If
                End If
                ' Early "3" keeps "3" on both parts before registration. Example: basic "2" gives
                ' "3","3","2". Without journal entries, merging leaves row 1 as dateStart..the day
                ' before registration with "3" and row 2 as registration..dateEnd with "2". With
                ' journal entries all three rows stay.
                If fEarlyShohizeiCalcMethodKbn.Equals("3") Then
                    If basicShohizeiCalcMethodKbn.Equals("1") Then
                        '課税区分判定部（複合）NEW_0(旧)
                        DivideJudgementWorkAddRow(DivideJudgementWork, 1, dateStart, GetsuDate, "0", fEarlyShohizeiCalcMethodKbn, "1")
                        '課税区分判定部（複合）NEW_0(旧)
                        DivideJudgementWorkAddRow(DivideJudgementWork, 2, TotaoDate, RegistrationDate.AddDays(-1), "0", fEarlyShohizeiCalcMethodKbn, "1")
                        '課税区分判定部（複合）NEW_0(新)
                        DivideJudgementWorkAddRow(DivideJudgementWork, 3, RegistrationDate, dateEnd, If(toMonth = KessanTsuki, "1", "0"), "0", "1")
                    Else
                        '課税区分判定部（複合）NEW_0(旧)
                        DivideJudgementWorkAddRow(DivideJudgementWork, 1, dateStart, GetsuDate, "0", fEarlyShohizeiCalcMethodKbn, "1")
                        '課税区分判定部（複合）NEW_0(旧)
                        DivideJudgementWorkAddRow(DivideJudgementWork, 2, TotaoDate, RegistrationDate.AddDays(-1), "0", fEarlyShohizeiCalcMethodKbn, "1")
                        '課税区分判定部（複合）NEW_0(新)
                        DivideJudgementWorkAddRow(DivideJudgementWork, 3, RegistrationDate, dateEnd, If(toMonth = KessanTsuki, "1", "0"), basicShohizeiCalcMethodKbn, "1")
                    End If
                End If
            ElseIf dateEnd < RegistrationDate Then
                '登録日が期間後の場合
                If fEarlyShohizeiFlag = True Then
                    ' Registration is after the span and the early flag is set. The boundary split
                    ' is the same as in the no-invoice case, but it is driven by the early code
                    ' instead of the basic-info code.
                    If fEarlyShohizeiCalcMethodKbn.Equals("0") Then
                        DivideJudgementWorkAddRow(DivideJudgementWork, 1, dateStart, GetsuDate, "0", fEarlyShohizeiCalcMethodKbn, "1")
                        DivideJudgementWorkAddRow(DivideJudgementWork, 2, TotaoDate, dateEnd, If(toMonth = KessanTsuki, "1", "0"), "3", "1")
                    ElseIf fEarlyShohizeiCalcMethodKbn.Equals("1") Then
                        DivideJudgementWorkAddRow(DivideJudgementWork, 1, dateStart, GetsuDate, "0", fEarlyShohizeiCalcMethodKbn, "0")
                        DivideJudgementWorkAddRow(DivideJudgementWork, 2, TotaoDate, dateEnd, If(toMonth = KessanTsuki, "1", "0"), "2", "0")
                    ElseIf fEarlyShohizeiCalcMethodKbn.Equals("2") Then
                        DivideJudgementWorkAddRow(DivideJudgementWork, 1, dateStart, dateEnd, If(toMonth = KessanTsuki, "1", "0"), fEarlyShohizeiCalcMethodKbn, "0")
                    ElseIf fEarlyShohizeiCalcMethodKbn.Equals("3") Then
                        DivideJudgementWorkAddRow(DivideJudgementWork, 1, dateStart, GetsuDate, "0", fEarlyShohizeiCalcMethodKbn, "1")
                        DivideJudgementWorkAddRow(DivideJudgementWork, 2, TotaoDate, dateEnd, If(toMonth = KessanTsuki, "1", "0"), fEarlyShohizeiCalcMethodKbn, "1")
                    End If
                ElseIf basicShohizeiCalcMethodKbn.Equals("0") Then
                    ' Without the early flag, the basic-info code drives the same boundary split
                    ' as when no invoice row exists.
                    DivideJudgementWorkAddRow(DivideJudgementWork, 1, dateStart, GetsuDate, "0", basicShohizeiCalcMethodKbn, "1")
                    DivideJudgementWorkAddRow(DivideJudgementWork, 2, TotaoDate, dateEnd, If(toMonth = KessanTsuki, "1", "0"), "3", "1")
                ElseIf basicShohizeiCalcMethodKbn.Equals("1") Then
                    DivideJudgementWorkAddRow(DivideJudgementWork, 1, dateStart, GetsuDate, "0", basicShohizeiCalcMethodKbn, "0")
                    DivideJudgementWorkAddRow(DivideJudgementWork, 2, TotaoDate, dateEnd, If(toMonth = KessanTsuki, "1", "0"), "2", "0")
                ElseIf basicShohizeiCalcMethodKbn.Equals("2") Then
                    DivideJudgementWorkAddRow(DivideJudgementWork, 1, dateStart, dateEnd, If(toMonth = KessanTsuki, "1", "0"), basicShohizeiCalcMethodKbn, "0")
                ElseIf basicShohizeiCalcMethodKbn.Equals("3") Then
                    DivideJudgementWorkAddRow(DivideJudgementWork, 1, dateStart, GetsuDate, "0", basicShohizeiCalcMethodKbn, "1")
                    DivideJudgementWorkAddRow(DivideJudgementWork, 2, TotaoDate, dateEnd, If(toMonth = KessanTsuki, "1", "0"), basicShohizeiCalcMethodKbn, "1")
                End If
            End If
        End If

        '2024/06/04 旧判定である条件（仕訳単位で判定）
        '2024/05/17 10%経過期間
        If TotaoDate <= dateStart Then
            ' The span lies wholly on or after the boundary, with no invoice row. It gives one row
            ' using the mapping "0" to "3" and "1" to "2", with "2" and "3" unchanged.
            If KazeiKuBunHanteiFirst = False Then '基本情報フラグ無し(旧判定)
                '2024/05/31 課税区分（判定）0（一般，軽減）
                If basicShohizeiCalcMethodKbn.Equals("0") Then
                    DivideJudgementWorkAddRow(DivideJudgementWork, 1, dateStart, dateEnd, kessanKbn, "3", "0")
                ElseIf basicShohizeiCalcMethodKbn.Equals("1") Then '課税区分（判定）1（一般のみ）
                    DivideJudgementWorkAddRow(DivideJudgementWork, 1, dateStart, dateEnd, kessanKbn, "2", "0")
                ElseIf basicShohizeiCalcMethodKbn.Equals("2") OrElse basicShohizeiCalcMethodKbn.Equals("3") Then
                    '課税区分（判定）2,3
                    DivideJudgementWorkAddRow(DivideJudgementWork, 1, dateStart, dateEnd, kessanKbn, basicShohizeiCalcMethodKbn, "0")

                End If
            ElseIf RegistrationDate <= dateStart Then '基本情報フラグ有り(新判定)
                ' Registration is on or before dateStart. It gives one row with basic "1" turned
                ' into "0" and the other codes unchanged; the early code is not consulted.
                If basicShohizeiCalcMethodKbn.Equals("1") Then
                    DivideJudgementWorkAddRow(DivideJudgementWork, 1, dateStart, dateEnd, kessanKbn, "0", "0")
                Else
                    DivideJudgementWorkAddRow(DivideJudgementWork, 1, dateStart, dateEnd, kessanKbn, basicShohizeiCalcMethodKbn, "0")
                End If
            End If

            '2024/06/04 新単独課税区分判定部（複合）
            '2024/05/03 インボイス基本情報(10%判定で、開始<登録開始日)
            If dateStart < RegistrationDate AndAlso RegistrationDate <= dateEnd Then
                ' Registration is inside the span, after dateStart, giving two parts split at the
                ' registration day with KikansetKbn "0". The first part uses the early code mapped
                ' "0" to "3" and "1" to "2", with "2" and "3" unchanged. The second part uses the
                ' basic code with "1" turned into "0". Example: early "0" with basic "1" gives "3"
                ' then "0", and both survive merging.
                If fEarlyShohizeiCalcMethodKbn.Equals("0") Then
                    If basicShohizeiCalcMethodKbn.Equals("1") Then
                        '2024/05/17 登録日前までの課税区分の旧判定
                        DivideJudgementWorkAddRow(DivideJudgementWork, 1, dateStart, RegistrationDate.AddDays(-1), "0", "3", "0")
                        DivideJudgementWorkAddRow(DivideJudgementWork, 2, RegistrationDate, dateEnd, If(toMonth = KessanTsuki, "1", "0"), "0", "0")
                    Else
                        '2024/05/17 登録日前までの課税区分の旧判定
                        DivideJudgementWorkAddRow(DivideJudgementWork, 1, dateStart, RegistrationDate.AddDays(-1), "0", "3", "0")
                        DivideJudgementWorkAddRow(DivideJudgementWork, 2, RegistrationDate, dateEnd, If(toMonth = KessanTsuki, "1", "0"), basicShohizeiCalcMethodKbn, "0")
                    End If
                ElseIf fEarlyShohizeiCalcMethodKbn.Equals("1") Then
                    If basicShohizeiCalcMethodKbn.Equals("1") Then
                        '2024/05/17 登録日前までの課税区分の旧判定
                        DivideJudgementWorkAddRow(DivideJudgementWork, 1, dateStart, RegistrationDate.AddDays(-1), "0", "2", "0")
                        DivideJudgementWorkAddRow(DivideJudgementWork, 2, RegistrationDate, dateEnd, If(toMonth = KessanTsuki, "1", "0"), "0", "0")
                    Else
                        '2024/05/17 登録日前までの課税区分の旧判定
                        DivideJudgementWorkAddRow(DivideJudgementWork, 1, dateStart, RegistrationDate.AddDays(-1), "0", "2", "0")
                        DivideJudgementWorkAddRow(DivideJudgementWork, 2, RegistrationDate, dateEnd, If(toMonth = KessanTsuki, "1", "0"), basicShohizeiCalcMethodKbn, "0")
                    End If
                ElseIf fEarlyShohizeiCalcMethodKbn.Equals("2") OrElse fEarlyShohizeiCalcMethodKbn.Equals("3") Then
                    If basicShohizeiCalcMethodKbn.Equals("1") Then
                        '2024/05/17 登録日前までの課税区分の旧判定
                        DivideJudgementWorkAddRow(DivideJudgementWork, 1, dateStart, RegistrationDate.AddDays(-1), "0", fEarlyShohizeiCalcMethodKbn, "0")
                        DivideJudgementWorkAddRow(DivideJudgementWork, 2, RegistrationDate, dateEnd, If(toMonth = KessanTsuki, "1", "0"), "0", "0")
                    Else
                        '2024/05/17 登録日前までの課税区分の旧判定
                        DivideJudgementWorkAddRow(DivideJudgementWork, 1, dateStart, RegistrationDate.AddDays(-1), "0", fEarlyShohizeiCalcMethodKbn, "0")
                        DivideJudgementWorkAddRow(DivideJudgementWork, 2, RegistrationDate, dateEnd, If(toMonth = KessanTsuki, "1", "0"), basicShohizeiCalcMethodKbn, "0")
                    End If
                End If
            End If
            '2024/06/04 新単独課税区分判定部（複合）
            If dateEnd < RegistrationDate Then
                ' Registration is after the span, giving one row. With the early flag, the early
                ' code is mapped "0" to "3" and "1" to "2"; otherwise the basic code gets the same
                ' mapping.
                If fEarlyShohizeiFlag = True Then
                    If fEarlyShohizeiCalcMethodKbn.Equals("0") Then
                        DivideJudgementWorkAddRow(DivideJudgementWork, 1, dateStart, dateEnd, kessanKbn, "3", "0")
                    ElseIf fEarlyShohizeiCalcMethodKbn.Equals("1") Then
                        DivideJudgementWorkAddRow(DivideJudgementWork, 1, dateStart, dateEnd, kessanKbn, "2", "0")
                    ElseIf fEarlyShohizeiCalcMethodKbn.Equals("2") OrElse fEarlyShohizeiCalcMethodKbn.Equals("3") Then
                        DivideJudgementWorkAddRow(DivideJudgementWork, 1, dateStart, dateEnd, kessanKbn, fEarlyShohizeiCalcMethodKbn, "0")
                    End If
                ElseIf basicShohizeiCalcMethodKbn.Equals("0") Then
                    DivideJudgementWorkAddRow(DivideJudgementWork, 1, dateStart, dateEnd, kessanKbn, "3", "0")
                ElseIf basicShohizeiCalcMethodKbn.Equals("1") Then
                    DivideJudgementWorkAddRow(DivideJudgementWork, 1, dateStart, dateEnd, kessanKbn, "2", "0")
                ElseIf basicShohizeiCalcMethodKbn.Equals("2") OrElse basicShohizeiCalcMethodKbn.Equals("3") Then
                    DivideJudgementWorkAddRow(DivideJudgementWork, 1, dateStart, dateEnd, kessanKbn, basicShohizeiCalcMethodKbn, "0")
                End If
            End If
        End If

        '========================================================================================
        '行集約 START
        '========================================================================================
        '抽出した行に対し、同じ課税区分が続いている場合、行を集約
        '2024/05/22 行集約のVBを修正した
        rowCnt = DivideJudgementWork.Rows.Count
        ' getCount is how many of row(1..3) are copied out. Both merge branches overwrite this
        ' initial 3 with rowCnt before any merging.
        Dim getCount As Integer = 3

        'row1～row3までデータをセット
        For i As Integer = 1 To DivideJudgementWork.Rows.Count
            ' Each slot is found by matching the string Kikan against the loop integer. Every
            ' branch numbers Kikan 1..rowCnt without gaps, so First always finds a row. With no
            ' rows the loop body does not run.
            row(i) = (From x1 In DivideJudgementWork Where x1.Item("Kikan") = i).First
        Next

        ' Kikan > "0" is a string comparison that "1", "2" and "3" all pass. This branch is
        ' therefore taken when at least one row exists and journal entries were found for the
        ' span.
        If (From x3 In DivideJudgementWork Where x3.Item("Kikan") > "0").Count > 0 AndAlso FukugoKazeiCheck <> False Then
            getCount = rowCnt
            '半年＝3行抽出
            If rowCnt = 3 Then
                ' Merging copies the later part's DateTo and KessanKbn into the earlier part.
                ' ShohizeiShoriHoho already agrees, and KikansetKbn is not compared.
                If row(2).Item("ShohizeiShoriHoho").Equals(row(3).Item("ShohizeiShoriHoho")) Then
                    row(2).Item("DateTo") = row(3).Item("DateTo")
                    row(2).Item("KessanKbn") = row(3).Item("KessanKbn")
                    getCount = 2
                End If
            End If
        Else
            '2024.05.15 通常の行集約
            getCount = rowCnt
            '半年＝3行抽出
            If rowCnt = 3 Then
                ' Example: codes "1","2","2" make row 2 extend to row 3's end; row 1's "1" then
                ' differs, so getCount is 2. Codes "3","3","3" collapse into row 1 covering
                ' dateStart..dateEnd, and getCount is 1.
                If row(2).Item("ShohizeiShoriHoho").Equals(row(3).Item("ShohizeiShoriHoho")) Then
                    row(2).Item("DateTo") = row(3).Item("DateTo")
                    row(2).Item("KessanKbn") = row(3).Item("KessanKbn")
                    getCount = 2
                    If row(1).Item("ShohizeiShoriHoho").Equals(row(2).Item("ShohizeiShoriHoho")) Then
                        row(1).Item("DateTo") = row(2).Item("DateTo")
                        row(1).Item("KessanKbn") = row(2).Item("KessanKbn")
                        getCount = 1
                    End If
                ElseIf row(1).Item("ShohizeiShoriHoho").Equals(row(2).Item("ShohizeiShoriHoho")) Then
                    ' Only parts 1 and 2 match here. Part 1 absorbs part 2, and row(2) is
                    ' overwritten with part 3's dates and code, so the first two slots are the
                    ' ones copied out. row(2) keeps Kikan "2".
                    row(1).Item("DateTo") = row(2).Item("DateTo")
                    row(1).Item("KessanKbn") = row(2).Item("KessanKbn")
                    row(2).Item("DateFrom") = row(3).Item("DateFrom")
                    row(2).Item("DateTo") = row(3).Item("DateTo")
                    row(2).Item("KessanKbn") = row(3).Item("KessanKbn")
                    row(2).Item("ShohizeiShoriHoho") = row(3).Item("ShohizeiShoriHoho")
                    getCount = 2
                End If
            ElseIf rowCnt = 2 Then
                ' Two parts with the same code collapse into row 1 covering dateStart..dateEnd.
                If row(1).Item("ShohizeiShoriHoho").Equals(row(2).Item("ShohizeiShoriHoho")) Then
                    row(1).Item("DateTo") = row(2).Item("DateTo")
                    row(1).Item("KessanKbn") = row(2).Item("KessanKbn")
                    getCount = 1
                End If
            End If
        End If
        '========================================================================================
        '行集約 END
        '========================================================================================

        '2022/10/07 追加
        For i As Integer = 1 To getCount
            '2024/05/31 課税区分判定行情報のカラムに追加
            DivideJudgementAddRow(DivideJudgementData, CInt(row(i).Item("Kikan")), CDate(row(i).Item("DateFrom")), _
                                  CDate(row(i).Item("DateTo")), CStr(row(i).Item("KessanKbn")), _
                                  CStr(row(i).Item("ShohizeiShoriHoho")))
        Next


        ' Holds rows 1..getCount with their Kikan, dates, KessanKbn and ShohizeiShoriHoho.
        ' KikansetKbn stays in the work table and is not passed on.
        Return DivideJudgementData
    End Function
#End Region
End Class
