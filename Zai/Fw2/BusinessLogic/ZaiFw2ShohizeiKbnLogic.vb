Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.DataAccess
Imports Jalnorex.Ixvorio.Framework.Library
Imports System.ComponentModel

''' <summary>消費税区分データに依存するビジネスロジック</summary>
Public Class ZaiFw2ShohizeiKbnLogic
    Inherits BusinessLogicBase

    ''' <summary>
    ''' These strings are matched against YosoShikibetsuID when the four prefix lists are filled.
    ''' The first two are also passed to GetKamokuDataByYosoShikibetsuID to find the internal IDs of
    ''' the two special accounts.
    ''' </summary>
    Private Const ConKariukeShohizei As String = "KariukeShohizei" '仮受消費税
    Private Const ConKaribaraiShohizei As String = "KaribaraiShohizei" '仮払消費税
    ''' <summary>
    ''' Rows with RangeBS give element ID "2" and rows with RangeShueki give "3" in the
    ''' classification loops. Those IDs later decide whether an undecided KazeiKbn 99 defaults to 10
    ''' or to 40, and they select the M_ZaiKazeiKbnSettei row used for matching.
    ''' </summary>
    Private Const ConTaishakuContrastList As String = "RangeBS" '対借対象勘定科目対比一覧
    Private Const ConProfitsKamoku As String = "RangeShueki" '収益勘定科目

    ''' <summary>経過措置の消費税計算対象区分</summary>
    Private keikasochiOutSizeKazeiKbn As New System.Collections.ObjectModel.ReadOnlyCollection(Of Integer)(
        {45, 46, 47, 55, 56, 57, 65, 66, 67, 74, 75, 76})

    ''' <summary>
    ''' KamokuNaibuID values of the two special accounts. They come either from row 0 of the master
    ''' lookup or from the caller's arguments in the DB-less methods. Each side's KamokuNaibuID is
    ''' compared with them to force fixed defaults, and to require InputKbn "0" during checking.
    ''' </summary>
    Private kariukeShohizeiNaibuCode As Integer
    Private karibaraiShohizeiNaibuCode As Integer
    ''' <summary>
    ''' Together with setFlg these fields form the cache key. When setFlg is False, or either ID
    ''' differs from the user context, the loading and DB-less methods rebuild the prefix lists.
    ''' Depending on the method, they also reload or clear the master sets.
    ''' </summary>
    Private jimushoID As String
    Private naibuID As Integer
    ''' <summary>
    ''' Starts False, so the first call on a new instance always takes the loading or reset branch,
    ''' whichever method makes it.
    ''' </summary>
    Private setFlg As Boolean = False
    ''' <summary>
    ''' Element-identification rows kept from the last load, so that calls which skip loading can
    ''' still pass them on to the DB-less methods.
    ''' </summary>
    Private dsYosoShikibetsu As ZaiYosoShikibetsuData
    ''' <summary>
    ''' Account and sub-account tables for the whole cached client; each call filters rows for the
    ''' entry out of these. A reset in a DB-less method sets them to Nothing, which makes both
    ''' loading methods reload them on their next call.
    ''' </summary>
    Private kanjoKamoku As ZaiKanjoKamokuData
    Private hojoKamoku As ZaiHojoKamokuData
    ''' <summary>
    ''' Department, rate and early-tax sets are filled only by GetShiwakeShohizeiKbnDefault.
    ''' IsShiwakeKazeiKbnError2 and the DB-less resets clear them, so the next default request
    ''' reloads all five sets.
    ''' </summary>
    Private bumonInfo As CmmZaiKomonsakiBumonInfoData
    ''' <summary>
    ''' Rate rows from which GetShiwakeShohizeiKbnDefault builds the rate list it passes to the
    ''' DB-less method.
    ''' </summary>
    Private zeiritsuDs As ZaiZeiritsuData
    ''' <summary>
    ''' Early-tax settings used by GetShiwakeShohizeiKbnDefault both for ZaiShohizeiSetting and as
    ''' the DB-less method's dataKomonsakiEarlyShohizei.
    ''' </summary>
    Private komonsakiEarlyShohizeiDs As CmmKomonsakiEarlyShohizeiInfoData


    ''' <summary>
    ''' YosoKbn prefixes grouped by YosoShikibetsuID. An account's YosoKbn is tested with StartsWith
    ''' against each list in turn, giving "0" for the first list through "3" for the fourth, or "4"
    ''' when nothing matches. On reload each list is replaced with a new one, never appended to, so
    ''' prefixes from an earlier office do not carry over.
    ''' </summary>
    Private kariukeShohizeiEleKbn As New ArrayList
    Private karibaraiShohizeiEleKbn As New ArrayList
    Private taishakuContrastListEleKbn As New ArrayList
    Private profitsKamokuEleKbn As New ArrayList

    ''' <summary>
    ''' 仕訳消費税区分デフォルト設定処理
    ''' </summary>
    ''' <param name="userContext">ログインユーザーコンテキスト</param>
    ''' <param name="shiwakeShohizeiKbnDefaultSetteiInputData">仕訳消費税区分デフォルト設定処理入力項目</param>
    ''' <returns>デフォルト情報</returns>
    Public Function GetShiwakeShohizeiKbnDefault(
                                ByVal userContext As UserContextData,
                                ByVal shiwakeShohizeiKbnDefaultSetteiInputData As ZaiFw2ShiwakeShohizeiKbnDefaultSetteiInputData) As ZaiFw2ShiwakeShohizeiKbnDefaultSetteiOutputData

        Dim bumonData As CmmZaiKomonsakiBumonInfoData = Nothing
        Dim hojoData As ZaiHojoKamokuData = Nothing
        Dim kamokuData As ZaiKanjoKamokuData = Nothing
        Dim karibaraiShohizei As ZaiKanjoKamokuData = Nothing
        Dim kariukeShohizei As ZaiKanjoKamokuData = Nothing
        Dim bumonRows As CmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfoRow()
        ' Used only to build the rate list for the entry's date near the end of the method.
        Dim zeiritsuFw As New ZaiFwShohizeiKbnLogic
        Dim hojoRows As ZaiHojoKamokuData.M_ZaiHojoKamokuRow()
        Dim kamokuRows As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow()
        Dim kanjoKamokuLogic As ZaiFwKanjoKamokuLogic
        Dim yosoShikibetsuDac As ZaiFw2YosoShikibetsuDac

        ' The Finally block disposes only the DataSets created for this call. The cached field
        ' sets stay alive because later calls select from them.
        Try
            '初回時の呼出の場合
            If setFlg = False OrElse
               jimushoID <> userContext.JimushoID OrElse
               naibuID <> userContext.Komonsaki.NaibuID OrElse
               kanjoKamoku Is Nothing OrElse hojoKamoku Is Nothing OrElse bumonInfo Is Nothing OrElse
               zeiritsuDs Is Nothing OrElse komonsakiEarlyShohizeiDs Is Nothing Then

                ' setFlg, jimushoID and naibuID are shared with IsShiwakeKazeiKbnError2,
                ' GetShiwakeShohizeiKbnDefaultDBLess2 and IsShiwakeKazeiKbnErrorDBLess2.
                ' Whichever of them runs first for an office and client sets the flag, and the
                ' others then skip their own loading until the office or client changes; this
                ' method also reloads when any of its cached sets is missing.
                setFlg = True
                ' The key is stored before loading. If a load below throws, setFlg is already
                ' True, but the sets left as Nothing still force a reload on the next call,
                ' through the Is Nothing tests in the condition.
                jimushoID = userContext.JimushoID
                naibuID = userContext.Komonsaki.NaibuID

                ' Created only on the loading path; on other calls the locals stay unassigned and
                ' are simply cleared in Finally.
                kanjoKamokuLogic = New ZaiFwKanjoKamokuLogic
                yosoShikibetsuDac = New ZaiFw2YosoShikibetsuDac

                '仮受消費税勘定科目内部コード取得
                kariukeShohizei = kanjoKamokuLogic.GetKamokuDataByYosoShikibetsuID(userContext, ConKariukeShohizei)
                ' Row 0 is read without a length check, so the office must have an account for
                ' this YosoShikibetsuID. Otherwise the indexer throws and the exception leaves the
                ' method after Finally runs.
                kariukeShohizeiNaibuCode = kariukeShohizei.M_ZaiKanjoKamoku(0).KamokuNaibuID

                '仮払消費税勘定科目内部コード取得
                karibaraiShohizei = kanjoKamokuLogic.GetKamokuDataByYosoShikibetsuID(userContext, ConKaribaraiShohizei)
                karibaraiShohizeiNaibuCode = karibaraiShohizei.M_ZaiKanjoKamoku(0).KamokuNaibuID

                ' The general set returned by the data access call is cast to the typed set, and
                ' the loop below groups its rows by YosoShikibetsuID.
                dsYosoShikibetsu = CType(yosoShikibetsuDac.SelectInfoFw2ByYosoShikibetsuID(userContext.JimushoID), ZaiYosoShikibetsuData)
                ' Replacing the lists, rather than clearing them, also cuts off any references
                ' held from the previous office's lists.
                kariukeShohizeiEleKbn = New ArrayList
                karibaraiShohizeiEleKbn = New ArrayList
                taishakuContrastListEleKbn = New ArrayList
                profitsKamokuEleKbn = New ArrayList

                ' Rows whose YosoShikibetsuID matches none of the four constants are ignored.
                ' Several rows with the same ID each add one prefix.
                For Each YosoShikibetsu As ZaiYosoShikibetsuData.M_ZaiYosoShikibetsuRow In dsYosoShikibetsu.M_ZaiYosoShikibetsu
                    Select Case YosoShikibetsu.YosoShikibetsuID
                        Case ConKariukeShohizei
                            kariukeShohizeiEleKbn.Add(YosoShikibetsu.YosoKbn)

                        Case ConKaribaraiShohizei
                            karibaraiShohizeiEleKbn.Add(YosoShikibetsu.YosoKbn)

                        Case ConTaishakuContrastList
                            taishakuContrastListEleKbn.Add(YosoShikibetsu.YosoKbn)

                        Case ConProfitsKamoku
                            profitsKamokuEleKbn.Add(YosoShikibetsu.YosoKbn)
                    End Select
                Next

                ' Each set is loaded for the whole client under the key stored above. Later calls
                ' for the same office and client select from these in memory instead of querying
                ' again.
                kanjoKamoku = New ZaiKanjoKamokuDac().SelectInfo(jimushoID, naibuID)
                hojoKamoku = New ZaiHojoKamokuDac().SelectInfo(jimushoID, naibuID)
                bumonInfo = New CmmZaiKomonsakiBumonInfoDac().SelectInfo(jimushoID, naibuID)
                zeiritsuDs = New ZaiZeiritsuDac().SelectInfo(jimushoID, naibuID)
                komonsakiEarlyShohizeiDs = New CmmKomonsakiEarlyShohizeiInfoDac().SelectInfo(jimushoID, naibuID)

            End If

            '借方勘定科目
            kamokuData = New ZaiKanjoKamokuData
            ' DataTable.Select with a filter built from the Kari KamokuNaibuID. The typed-row
            ' array is empty when the ID is not in the cached table, and then the Kari side gets
            ' no account row.
            kamokuRows = CType(kanjoKamoku.M_ZaiKanjoKamoku.Select(String.Format(
                "KamokuNaibuID = {0}", shiwakeShohizeiKbnDefaultSetteiInputData.CShiwakeDs.M_ZaiShiwakeDenpyo(0).KariKamokuNaibuID)), ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow())
            ' Without a matching account nothing is copied for the Kari side. The DB-less method
            ' then leaves the Kari fields at their reset values.
            If 0 < kamokuRows.Length Then
                ' ImportRow copies the row into the per-call set, so disposing kamokuData in
                ' Finally leaves the cached table intact.
                kamokuData.M_ZaiKanjoKamoku.ImportRow(kamokuRows(0))
                ' Sub-account rows are copied only for accounts whose KazeiKbn is 99. Otherwise
                ' hojoData stays Nothing, and the DB-less method then skips sub-account lookups
                ' for that side.
                If kamokuRows(0).KazeiKbn = 99 Then
                    hojoData = New ZaiHojoKamokuData
                    hojoRows = CType(hojoKamoku.M_ZaiHojoKamoku.Select(String.Format(
                        "KamokuNaibuID = {0} AND HojoNaibuID = {1}", shiwakeShohizeiKbnDefaultSetteiInputData.CShiwakeDs.M_ZaiShiwakeDenpyo(0).KariKamokuNaibuID, shiwakeShohizeiKbnDefaultSetteiInputData.CShiwakeDs.M_ZaiShiwakeDenpyo(0).KariHojoNaibuID)), ZaiHojoKamokuData.M_ZaiHojoKamokuRow())
                    If 0 < hojoRows.Length Then
                        hojoData.M_ZaiHojoKamoku.ImportRow(hojoRows(0))
                    End If
                End If
            End If

            '貸方勘定科目
            kamokuRows = CType(kanjoKamoku.M_ZaiKanjoKamoku.Select(String.Format(
                "KamokuNaibuID = {0}", shiwakeShohizeiKbnDefaultSetteiInputData.CShiwakeDs.M_ZaiShiwakeDenpyo(0).KashiKamokuNaibuID)), ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow())
            If 0 < kamokuRows.Length Then
                ' When both sides use the same account, the row imported for the Kari side already
                ' serves both, so kamokuData holds at most one row per KamokuNaibuID.
                If shiwakeShohizeiKbnDefaultSetteiInputData.CShiwakeDs.M_ZaiShiwakeDenpyo(0).KariKamokuNaibuID <> shiwakeShohizeiKbnDefaultSetteiInputData.CShiwakeDs.M_ZaiShiwakeDenpyo(0).KashiKamokuNaibuID Then
                    kamokuData.M_ZaiKanjoKamoku.ImportRow(kamokuRows(0))
                End If
                If kamokuRows(0).KazeiKbn = 99 Then
                    ' The Kashi sub-account is looked up only when the account or the sub-account
                    ' differs from the Kari side. For an identical pair the row copied above
                    ' serves both sides.
                    If shiwakeShohizeiKbnDefaultSetteiInputData.CShiwakeDs.M_ZaiShiwakeDenpyo(0).KariKamokuNaibuID <> shiwakeShohizeiKbnDefaultSetteiInputData.CShiwakeDs.M_ZaiShiwakeDenpyo(0).KashiKamokuNaibuID OrElse
                       shiwakeShohizeiKbnDefaultSetteiInputData.CShiwakeDs.M_ZaiShiwakeDenpyo(0).KariHojoNaibuID <> shiwakeShohizeiKbnDefaultSetteiInputData.CShiwakeDs.M_ZaiShiwakeDenpyo(0).KashiHojoNaibuID Then
                        ' hojoData may already hold the Kari row. Both rows then share one table,
                        ' and the DB-less method tells them apart with its two-key filter.
                        If hojoData Is Nothing Then
                            hojoData = New ZaiHojoKamokuData
                        End If
                        hojoRows = CType(hojoKamoku.M_ZaiHojoKamoku.Select(String.Format(
                            "KamokuNaibuID = {0} AND HojoNaibuID = {1}", shiwakeShohizeiKbnDefaultSetteiInputData.CShiwakeDs.M_ZaiShiwakeDenpyo(0).KashiKamokuNaibuID, shiwakeShohizeiKbnDefaultSetteiInputData.CShiwakeDs.M_ZaiShiwakeDenpyo(0).KashiHojoNaibuID)), ZaiHojoKamokuData.M_ZaiHojoKamokuRow())
                        If 0 < hojoRows.Length Then
                            hojoData.M_ZaiHojoKamoku.ImportRow(hojoRows(0))
                        End If
                    End If
                End If
            End If

            ' Date used for the tax settings: the voucher date, or the GetZeiritsuValidDate result
            ' for KiKbn.ToJiki when it is null. The DB-less method computes its settings date the
            ' same way.
            Dim targetDate As Date
            If shiwakeShohizeiKbnDefaultSetteiInputData.CShiwakeDs.M_ZaiShiwakeDenpyo(0).IsDenpyoDateNull() Then
                targetDate = ZaiFwCommonLogic.GetZeiritsuValidDate(userContext, ZaiFwConst.KiKbn.ToJiki)
            Else
                targetDate = shiwakeShohizeiKbnDefaultSetteiInputData.CShiwakeDs.M_ZaiShiwakeDenpyo(0).DenpyoDate
            End If

            ' Settings as of targetDate. Only KazeiKbn and JigyobunruiHohoKbn are read here, to
            ' decide whether department rows must be copied.
            Dim shohizeiInfo As ZaiShohizeiSetting.ShohizeiInfo =
                New ZaiShohizeiSetting(shiwakeShohizeiKbnDefaultSetteiInputData.KomonsakiInfoDs,
                                       shiwakeShohizeiKbnDefaultSetteiInputData.BasicInfoDs,
                                       komonsakiEarlyShohizeiDs).GetShohizeiSetting(targetDate)

            '部門
            If shohizeiInfo.KazeiKbn.Equals("1") AndAlso shohizeiInfo.JigyobunruiHohoKbn.Equals("1") Then
                ' Department rows are copied only when both settings are "1"; otherwise bumonData
                ' stays Nothing. The DB-less method reads dataBumon only under those same two
                ' settings plus JigyobunruiKbn True, using the same inputs and date, so the set
                ' exists whenever it is read.
                bumonData = New CmmZaiKomonsakiBumonInfoData
                bumonRows = CType(bumonInfo.M_CmmZaiKomonsakiBumonInfo.Select(String.Format(
                    "BumonNaibuID = {0}", shiwakeShohizeiKbnDefaultSetteiInputData.CShiwakeDs.M_ZaiShiwakeDenpyo(0).KariBumonNaibuID)),
                    CmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfoRow())
                If 0 < bumonRows.Length Then
                    bumonData.M_CmmZaiKomonsakiBumonInfo.ImportRow(bumonRows(0))
                End If
                ' A second department row is copied only when the Kashi department differs, which
                ' avoids importing the same row twice.
                If shiwakeShohizeiKbnDefaultSetteiInputData.CShiwakeDs.M_ZaiShiwakeDenpyo(0).KariBumonNaibuID <> shiwakeShohizeiKbnDefaultSetteiInputData.CShiwakeDs.M_ZaiShiwakeDenpyo(0).KashiBumonNaibuID Then
                    bumonRows = CType(bumonInfo.M_CmmZaiKomonsakiBumonInfo.Select(String.Format(
                        "BumonNaibuID = {0}", shiwakeShohizeiKbnDefaultSetteiInputData.CShiwakeDs.M_ZaiShiwakeDenpyo(0).KashiBumonNaibuID)),
                        CmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfoRow())
                    If 0 < bumonRows.Length Then
                        bumonData.M_CmmZaiKomonsakiBumonInfo.ImportRow(bumonRows(0))
                    End If
                End If
            End If

            ' The rate-list date differs from targetDate when the voucher date is null: here the
            ' client's ToJigyoNendo is used, which matches the fallback the DB-less method uses
            ' for its rate checks.
            Dim zeiritsuDate As Date
            If shiwakeShohizeiKbnDefaultSetteiInputData.CShiwakeDs.M_ZaiShiwakeDenpyo(0).NDenpyoDate Is DBNull.Value Then
                zeiritsuDate = userContext.Komonsaki.ToJigyoNendo
            Else
                zeiritsuDate = shiwakeShohizeiKbnDefaultSetteiInputData.CShiwakeDs.M_ZaiShiwakeDenpyo(0).DenpyoDate
            End If

            '消費税率区分制御対応
            Dim zeiritsuData As ZaiFwZeiritsuListData() =
                zeiritsuFw.GetZeiritsuList(userContext, zeiritsuDs, -1, zeiritsuDate)

            ' The cached IDs and sets go in together with the filtered per-call copies. setFlg is
            ' now True and both IDs match the context, so the DB-less method keeps the prefix
            ' lists built here instead of resetting the cache.
            GetShiwakeShohizeiKbnDefault = GetShiwakeShohizeiKbnDefaultDBLess2(userContext, shiwakeShohizeiKbnDefaultSetteiInputData, kariukeShohizeiNaibuCode, karibaraiShohizeiNaibuCode, dsYosoShikibetsu, kamokuData, hojoData, bumonData, komonsakiEarlyShohizeiDs, zeiritsuData)
        Finally
            ' kariukeShohizei and karibaraiShohizei are Nothing on calls that skipped loading,
            ' hence the checks before each Dispose.
            If kariukeShohizei IsNot Nothing Then
                kariukeShohizei.Dispose()
                kariukeShohizei = Nothing
            End If
            If karibaraiShohizei IsNot Nothing Then
                karibaraiShohizei.Dispose()
                karibaraiShohizei = Nothing
            End If
            If kamokuData IsNot Nothing Then
                kamokuData.Dispose()
                kamokuData = Nothing
            End If
            If hojoData IsNot Nothing Then
                hojoData.Dispose()
                hojoData = Nothing
            End If
            If bumonData IsNot Nothing Then
                bumonData.Dispose()
                bumonData = Nothing
            End If
            kanjoKamokuLogic = Nothing
            yosoShikibetsuDac = Nothing
            kamokuRows = Nothing
            hojoRows = Nothing
            bumonRows = Nothing
        End Try
    End Function


    ''' <summary>
    ''' 課税区分別消費税区分デフォルト設定処理
    ''' </summary>
    ''' <param name="userContext">ログインユーザーコンテキスト</param>
    ''' <param name="kazeiKbnbetsuShohizeiKbnDefaultSetteiInputData">課税区分別消費税区分デフォルト設定処理入力項目</param>
    ''' <param name="targetDate">基準日</param>
    ''' <param name="komonsakiInfo">顧問先情報</param>
    ''' <param name="komonsakiEarlyShohizeiInfo">顧問先期首消費税情報</param>
    ''' <param name="basicInfo">基本情報</param>
    ''' <param name="yosoKbn">要素区分</param>
    ''' <returns>デフォルト情報</returns>
    Public Function GetKazeiKbnbetsuShohizeiKbnDefault(
                                ByVal userContext As UserContextData,
                                ByVal kazeiKbnbetsuShohizeiKbnDefaultSetteiInputData As ZaiFw2KazeiKbnbetsuShohizeiKbnDefaultSetteiInputData,
                                ByVal targetDate As Date,
                                ByVal komonsakiInfo As CmmKomonsakiInfoData,
                                ByVal komonsakiEarlyShohizeiInfo As CmmKomonsakiEarlyShohizeiInfoData,
                                ByVal basicInfo As ZaiBasicInfoData,
                                ByVal yosoKbn As String) As ZaiFw2KazeiKbnbetsuShohizeiKbnDefaultSetteiOutputData

        Dim kazeiKbnInfo As ZaiFwKazeiKbnData
        Dim Output As New ZaiFw2KazeiKbnbetsuShohizeiKbnDefaultSetteiOutputData
        ' The settings as of targetDate decide first whether any tax fields apply at all.
        Dim shohizeiInfo As ZaiShohizeiSetting.ShohizeiInfo =
            New ZaiShohizeiSetting(komonsakiInfo, basicInfo, komonsakiEarlyShohizeiInfo).GetShohizeiSetting(targetDate)

        '免税事業者の場合
        If shohizeiInfo.IsMenzei Then
            ' For a tax-exempt client every field gets its reset value and both Yuko flags are
            ' False, without consulting the KazeiKbn master.
            Output.InputKbn = "0"
            Output.ZeiritsuKbn = "0"
            Output.ZeiritsuHenkoKbn = "0"
            Output.SeikyuKbn = "2"
            Output.KazeiYukoKbn = False
            Output.SeikyuYukoKbn = False
            Return Output
        End If

        ' Looks up the requested KazeiKbn in the caller's KazeiKbnDs under the settings'
        ' JigyobunruiKbn and KazeiKbn, with the caller's ShoriKbn, KiKbn and invalid-use setting.
        ' The resulting "0"/"1" strings KazeiYukoKbn and SeikyuYukoKbn drive the rest of the
        ' method. It uses the shohizeiKbnLogic field.
        kazeiKbnInfo = shohizeiKbnLogic.GetKazeiKbnInfo(userContext, kazeiKbnbetsuShohizeiKbnDefaultSetteiInputData.KazeiKbnDs,
                                                        shohizeiInfo.JigyobunruiKbn,
                                                        shohizeiInfo.KazeiKbn,
                                                        kazeiKbnbetsuShohizeiKbnDefaultSetteiInputData.KazeiKbn,
                                                        kazeiKbnbetsuShohizeiKbnDefaultSetteiInputData.ShoriKbn,
                                                        kazeiKbnbetsuShohizeiKbnDefaultSetteiInputData.KiKbn,
                                                        kazeiKbnbetsuShohizeiKbnDefaultSetteiInputData.IsInvalidKazeiKbnUse)

        ' A failed lookup returns at once with Code 1, and every other output field keeps its
        ' default.
        If kazeiKbnInfo.Code <> 0 Then
            Output.Code = 1
            Return Output
        End If

        ' When the KazeiKbn does not apply, InputKbn, ZeiritsuKbn and ZeiritsuHenkoKbn become "0"
        ' and SeikyuKbn becomes "2", whatever the input held.
        If kazeiKbnInfo.KazeiYukoKbn.Equals("0") Then
            Output.InputKbn = "0"
            Output.ZeiritsuKbn = "0"
            Output.ZeiritsuHenkoKbn = "0"
            Output.SeikyuKbn = "2"
        Else
            ' Otherwise the caller's InputKbn, ZeiritsuHenkoKbn and ZeiritsuKbn pass through. Only
            ' SeikyuKbn is adjusted, plus InputKbn for six codes.
            Output.InputKbn = kazeiKbnbetsuShohizeiKbnDefaultSetteiInputData.InputKbn
            Output.ZeiritsuHenkoKbn = kazeiKbnbetsuShohizeiKbnDefaultSetteiInputData.ZeiritsuHenkoKbn
            Output.ZeiritsuKbn = kazeiKbnbetsuShohizeiKbnDefaultSetteiInputData.ZeiritsuKbn
            If kazeiKbnInfo.SeikyuYukoKbn.Equals("0") Then
                ' SeikyuKbn does not apply, so it is forced to "2". For KazeiKbn 42, 43, 52, 53,
                ' 62 and 63 InputKbn is also forced to "0", which is the only InputKbn the error
                ' checks accept for those codes.
                Output.SeikyuKbn = "2"
                Select Case kazeiKbnbetsuShohizeiKbnDefaultSetteiInputData.KazeiKbn
                    Case 42, 43, 52, 53, 62, 63
                        Output.InputKbn = "0"
                End Select
            Else
                ' For KazeiKbn 99 and a yosoKbn starting with one of the six listed prefixes,
                ' SeikyuKbn becomes "2". The looked-up SeikyuYukoKbn is also overwritten with "0",
                ' so SeikyuYukoKbn in the output reports False even though the master allows it.
                If kazeiKbnInfo.KazeiKbn = 99 AndAlso
                   (yosoKbn.StartsWith("3111111") OrElse
                    yosoKbn.StartsWith("3111131") OrElse
                    yosoKbn.StartsWith("311114") OrElse
                    yosoKbn.StartsWith("31121") OrElse
                    yosoKbn.StartsWith("3121") OrElse
                    yosoKbn.StartsWith("33")) Then
                    Output.SeikyuKbn = "2"
                    kazeiKbnInfo.SeikyuYukoKbn = "0"
                Else
                    ' A SeikyuKbn of "2" is lifted to "1", and any other value passes through. For
                    ' example, input "2" gives "1" and input "3" stays "3".
                    If kazeiKbnbetsuShohizeiKbnDefaultSetteiInputData.SeikyuKbn.Equals("2") Then
                        Output.SeikyuKbn = "1"
                    Else
                        Output.SeikyuKbn = kazeiKbnbetsuShohizeiKbnDefaultSetteiInputData.SeikyuKbn
                    End If
                End If
            End If
        End If

        ' The "0"/"1" strings become Booleans through an Int16 conversion. For example, " 1" trims
        ' to "1", then 1, then True; a value that is not an integer string makes Convert.ToInt16
        ' throw.
        Output.KazeiYukoKbn = Convert.ToBoolean(Convert.ToInt16(kazeiKbnInfo.KazeiYukoKbn.Trim()))
        Output.SeikyuYukoKbn = Convert.ToBoolean(Convert.ToInt16(kazeiKbnInfo.SeikyuYukoKbn.Trim()))
        Return Output
    End Function


    ''' <summary>
    ''' 課税区分エラーチェック処理(勘定科目)
    ''' </summary>
    ''' <param name="userContext">ログインユーザーコンテキスト</param>
    ''' <param name="kamokuKazeiKbnErrCheckInputData">勘定科目課税区分エラーチェック処理入力項目</param>
    ''' <param name="seikyuKbnData">請求区分</param>
    ''' <returns>入力された値に誤りが無いかをチェックする処理です</returns>
    Public Function IsKamokuKazeiKbnError(
                                ByVal userContext As UserContextData,
                                ByVal kamokuKazeiKbnErrCheckInputData As ZaiFw2KamokuKazeiKbnErrCheckInputData,
                                ByVal seikyuKbnData As System.Collections.ObjectModel.ReadOnlyCollection(Of ZaiFwSeikyuKbnData)) As Integer

        Dim kazeikbn As ZaiFwKazeiKbnData
        ' ShoriKbn "1" and KiKbn.ToTouki identify this as the account check; the sub-account check
        ' passes "2" and the per-description check "3".
        Dim shoriKbn As String = "1"

        ' Looked up in the caller's KazeiKbnDs with the caller's JigyobunruiType and KazeiType,
        ' not with settings computed here.
        kazeikbn = shohizeiKbnLogic.GetKazeiKbnInfo(userContext, kamokuKazeiKbnErrCheckInputData.KazeiKbnDs,
                                                    kamokuKazeiKbnErrCheckInputData.JigyobunruiType,
                                                    kamokuKazeiKbnErrCheckInputData.KazeiType,
                                                    kamokuKazeiKbnErrCheckInputData.KazeiKbn, shoriKbn, ZaiFwConst.KiKbn.ToTouki, kamokuKazeiKbnErrCheckInputData.IsInvalidKazeiKbnUse)

        ' Codes returned: 1 lookup failed, 2 InputKbn wrong, 3 ZeiritsuKbn wrong, 4 SeikyuKbn
        ' wrong, 0 no error. The checks run in that order and the first failure ends the method.
        If kazeikbn.Code <> 0 Then
            Return 1
        End If

        ' When the KazeiKbn applies, InputKbn "1"/"2" is refused for codes 42, 43, 52, 53, 62 and
        ' 63, and any other InputKbn is refused for every other code. For example, InputKbn "0"
        ' with KazeiKbn 10 returns 2, while the same InputKbn with KazeiKbn 42 passes.
        If kazeikbn.KazeiYukoKbn.Equals("1") Then
            If kamokuKazeiKbnErrCheckInputData.InputKbn.Equals("1") OrElse kamokuKazeiKbnErrCheckInputData.InputKbn.Equals("2") Then
                Select Case kamokuKazeiKbnErrCheckInputData.KazeiKbn
                    Case 42, 43, 52, 53, 62, 63
                        Return 2
                End Select
            Else
                Select Case kamokuKazeiKbnErrCheckInputData.KazeiKbn
                    Case 42, 43, 52, 53, 62, 63
                    Case Else
                        Return 2
                End Select
            End If
        Else
            ' When the KazeiKbn does not apply, only InputKbn "0" is accepted.
            If Not kamokuKazeiKbnErrCheckInputData.InputKbn.Equals("0") Then
                Return 2
            End If
        End If

        ' ZeiritsuKbn "*" is accepted only when the KazeiKbn applies, and no rate lookup is made
        ' for it.
        If kamokuKazeiKbnErrCheckInputData.ZeiritsuKbn.Equals("*") Then

            If Not kazeikbn.KazeiYukoKbn.Equals("1") Then   '課税区分マスタに存在しない場合
                Return 3
            End If

        Else
            ' The rate is looked up as of GetZeiritsuValidDate for KiKbn.ToJiki, not any voucher
            ' date, with 0 in the argument position where IsShiwakeKazeiKbnErrorDBLess2 passes
            ' UseBeforeTermNewTax.
            Dim zeirituData As ZaiFwZeiritsuListData = shohizeiKbnLogic.GetZeiritsu(userContext, kamokuKazeiKbnErrCheckInputData.ZeiritsuDs,
                0,
                ZaiFwCommonLogic.GetZeiritsuValidDate(userContext, ZaiFwConst.KiKbn.ToJiki),
                kamokuKazeiKbnErrCheckInputData.ZeiritsuKbn)

            ' Code 1 from the rate lookup refuses the ZeiritsuKbn before the applicability rules
            ' are checked.
            If zeirituData.Code = 1 Then
                Return 3
            End If

            'チェックする税率区分が税率データテーブルに存在する場合
            If kazeikbn.KazeiYukoKbn.Equals("1") Then
                '計算区分が無(0)の場合
                If kamokuKazeiKbnErrCheckInputData.ZeiritsuKbn.Equals("0") Then
                    ' When the KazeiKbn applies, ZeiritsuKbn "0" is refused.
                    Return 3
                ElseIf zeirituData.Zeiritsu >= 8 AndAlso Not zeirituData.IsReducedTax Then
                Else
                    ' A rate below 8, or one flagged IsReducedTax, is refused for the nine codes
                    ' 42–44, 52–54 and 62–64. A non-reduced rate of 8 or more passes for any code,
                    ' through the empty ElseIf branch above.
                    Select Case kamokuKazeiKbnErrCheckInputData.KazeiKbn
                        Case 42, 43, 44, 52, 53, 54, 62, 63, 64
                            Return 3
                    End Select
                End If
            Else
                '計算区分が無(0)でない場合
                If Not kamokuKazeiKbnErrCheckInputData.ZeiritsuKbn.Equals("0") Then
                    ' When the KazeiKbn does not apply, any ZeiritsuKbn other than "0" is refused,
                    ' even one found in the rate table.
                    Return 3
                End If
            End If
        End If

        ' When SeikyuKbn applies, it must appear in the caller's seikyuKbnData; otherwise only "2"
        ' is accepted.
        If kazeikbn.SeikyuYukoKbn.Equals("1") Then
            If seikyuKbnData.FirstOrDefault(Function(x) x.SeikyuKbn = kamokuKazeiKbnErrCheckInputData.SeikyuKbn) Is Nothing Then
                Return 4
            End If
        Else
            If Not kamokuKazeiKbnErrCheckInputData.SeikyuKbn.Equals("2") Then
                Return 4
            End If
        End If
        Return 0
    End Function

    ''' <summary>
    ''' 課税区分エラーチェック処理(適用単位課税区分入力画面の補助科目)
    ''' </summary>
    ''' <param name="userContext">ログインユーザーコンテキスト</param>
    ''' <param name="hojoKazeiKbnErrCheckInputData">補助科目課税区分エラーチェック処理入力項目</param>
    ''' <returns>入力された値に誤りが無いかをチェックする処理です</returns>
    Public Function IsHojoKazeiKbnError(
                                ByVal userContext As UserContextData,
                                ByVal hojoKazeiKbnErrCheckInputData As ZaiFw2HojoKazeiKbnErrCheckInputData,
                                ByVal seikyuKbnData As System.Collections.ObjectModel.ReadOnlyCollection(Of ZaiFwSeikyuKbnData)) As Integer

        ' A fresh ZaiFwShohizeiKbnLogic instance is used here rather than the shohizeiKbnLogic
        ' field.
        Dim zeirituKbn As New ZaiFwShohizeiKbnLogic

        Dim kazeikbn As ZaiFwKazeiKbnData
        Dim zeirituData As ZaiFwZeiritsuListData
        Dim code As Integer = 0

        ' ShoriKbn "2" with KiKbn.ToTouki separates this lookup from the account check, which
        ' passes "1".
        kazeikbn = zeirituKbn.GetKazeiKbnInfo(userContext, hojoKazeiKbnErrCheckInputData.KazeiKbnDs,
                                              hojoKazeiKbnErrCheckInputData.JigyobunruiType,
                                              hojoKazeiKbnErrCheckInputData.KazeiType,
                                              hojoKazeiKbnErrCheckInputData.KazeiKbn, "2", ZaiFwConst.KiKbn.ToTouki, hojoKazeiKbnErrCheckInputData.IsInvalidKazeiKbnUse)

        ' Same checks and codes as IsKamokuKazeiKbnError. They are written with a code variable
        ' and "code = 0" guards instead of early returns, so the first failing check still decides
        ' the result.
        If kazeikbn.Code <> 0 Then
            code = 1
        Else

            ' KazeiYukoKbn is read through an Int16-to-Boolean conversion here, so any non-zero
            ' integer string counts as applicable. The "*" test further down compares with "1"
            ' exactly.
            If Convert.ToBoolean(Convert.ToInt16(kazeikbn.KazeiYukoKbn)) Then
                If "1".Equals(hojoKazeiKbnErrCheckInputData.InputKbn) OrElse "2".Equals(hojoKazeiKbnErrCheckInputData.InputKbn) Then
                    Select Case hojoKazeiKbnErrCheckInputData.KazeiKbn
                        Case 42, 43, 52, 53, 62, 63
                            code = 2
                    End Select
                Else
                    Select Case hojoKazeiKbnErrCheckInputData.KazeiKbn
                        Case 42, 43, 52, 53, 62, 63
                        Case Else
                            code = 2
                    End Select
                End If
            Else
                If Not "0".Equals(hojoKazeiKbnErrCheckInputData.InputKbn) Then
                    code = 2
                End If
            End If

            ' Skipped once an InputKbn error has set code 2.
            If code = 0 Then
                If hojoKazeiKbnErrCheckInputData.ZeiritsuKbn.Equals("*") Then

                    If Not kazeikbn.KazeiYukoKbn.Equals("1") Then   '課税区分マスタに存在しない場合
                        code = 3
                    End If

                Else

                    ' The rate lookup uses the same fixed date and 0 argument as in the account
                    ' check.
                    zeirituData = zeirituKbn.GetZeiritsu(userContext, hojoKazeiKbnErrCheckInputData.ZeiritsuDs,
                    0,
                    ZaiFwCommonLogic.GetZeiritsuValidDate(userContext, ZaiFwConst.KiKbn.ToJiki),
                    hojoKazeiKbnErrCheckInputData.ZeiritsuKbn)

                    If zeirituData.Code = 1 Then
                        code = 3
                    Else
                        'チェックする税率区分が税率データテーブルに存在する場合
                        If Convert.ToBoolean(Convert.ToInt16(kazeikbn.KazeiYukoKbn)) Then
                            '計算区分が無(0)の場合
                            If "0".Equals(hojoKazeiKbnErrCheckInputData.ZeiritsuKbn) Then
                                code = 3
                            ElseIf zeirituData.Zeiritsu >= 8 AndAlso zeirituData.IsReducedTax = False Then
                            Else

                                Select Case hojoKazeiKbnErrCheckInputData.KazeiKbn
                                    Case 42, 43, 44, 52, 53, 54, 62, 63, 64
                                        code = 3
                                End Select

                            End If
                        Else
                            '計算区分が無(0)でない場合
                            If Not "0".Equals(hojoKazeiKbnErrCheckInputData.ZeiritsuKbn) Then
                                code = 3
                            End If
                        End If
                    End If
                End If
            End If

            ' The SeikyuKbn check runs only when the earlier checks all passed.
            If code = 0 Then
                ' An applicable SeikyuKbn must be in seikyuKbnData; a non-applicable one must be
                ' "2".
                If Convert.ToBoolean(Convert.ToInt16(kazeikbn.SeikyuYukoKbn)) Then
                    If seikyuKbnData.FirstOrDefault(Function(x) x.SeikyuKbn = hojoKazeiKbnErrCheckInputData.SeikyuKbn) Is Nothing Then
                        code = 4
                    End If
                Else
                    If Not "2".Equals(hojoKazeiKbnErrCheckInputData.SeikyuKbn) Then
                        code = 4
                    End If
                End If
            End If

        End If
        ' Dropping the instance reference has no further effect.
        zeirituKbn = Nothing

        Return code
    End Function


    ''' <summary> 
    ''' 消費税区分エラーチェック処理(伝票データ仕訳)
    ''' </summary>
    ''' <param name="userContext">ログインユーザーコンテキスト</param>
    ''' <param name="shiwakeKazeiKbnErrCheckInputData">仕訳消費税区分エラーチェック入力項目</param>
    ''' <returns>処理結果</returns>
    ''' <remarks>入力された値に誤りが無いかをチェックする処理です。 
    ''' <para>返り値が0の場合はエラー無し、それ以外の場合はエラー有りです。</para>
    ''' </remarks>
    <EditorBrowsable(EditorBrowsableState.Never)>
    Public Function IsShiwakeKazeiKbnError(
                                ByVal userContext As UserContextData,
                                ByVal shiwakeKazeiKbnErrCheckInputData As ZaiFw2ShiwakeKazeiKbnErrCheckInputData) As Integer
        ' The caller's IsInvalidKazeiKbnUse is overwritten with a new setting built with True
        ' before any check runs.
        shiwakeKazeiKbnErrCheckInputData.IsInvalidKazeiKbnUse = New ZaiFwInvalidKazeiKbnUseSettingData(True)

        ' This path keeps its own cache key in IsShiwakeKazeiKbnErrorGetFlg, separate from
        ' setFlg/jimushoID/naibuID, for the three client sets loaded below.
        With IsShiwakeKazeiKbnErrorGetFlg
            '初回時の呼出の場合
            If .setFlg = False OrElse
               .jimushoID <> userContext.JimushoID OrElse
               .naibuID <> userContext.Komonsaki.NaibuID Then

                .jimushoID = userContext.JimushoID
                .naibuID = userContext.Komonsaki.NaibuID
                .setFlg = True

                ' Client info, early-tax info and basic info are loaded only when the office or
                ' client changes; later calls reuse the fields.
                isShiwakeErr_KomonsakiInfo =
                    New CmmKomonsakiInfoDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID)

                isShiwakeErr_KomonsakiEarlyShohizeiInfo =
                    New CmmKomonsakiEarlyShohizeiInfoDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID)

                isShiwakeErr_BasicInfo = New ZaiBasicInfoDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID)

                ' -1 makes IsShiwakeKazeiKbnErrorDBLess2 take UseBeforeTermNewTax from the tax
                ' settings. It is set only on the call that reloads; on other calls the caller's
                ' value stands.
                shiwakeKazeiKbnErrCheckInputData.UseBeforeTermNewTax = -1

            End If

        End With

        ' The cached client sets are passed explicitly, so IsShiwakeKazeiKbnError2 does not look
        ' at this path's cache key.
        Return IsShiwakeKazeiKbnError2(userContext, shiwakeKazeiKbnErrCheckInputData,
                                       isShiwakeErr_KomonsakiInfo, isShiwakeErr_KomonsakiEarlyShohizeiInfo, isShiwakeErr_BasicInfo)
    End Function


    ''' <summary> 
    ''' 消費税区分エラーチェック処理(伝票データ仕訳)
    ''' </summary>
    ''' <param name="userContext">ログインユーザーコンテキスト</param>
    ''' <param name="shiwakeKazeiKbnErrCheckInputData">仕訳消費税区分エラーチェック入力項目</param>
    ''' <returns>処理結果</returns>
    ''' <remarks>入力された値に誤りが無いかをチェックする処理です。 
    ''' <para>返り値が0の場合はエラー無し、それ以外の場合はエラー有りです。</para>
    ''' </remarks>
    Public Function IsShiwakeKazeiKbnError2(
                                ByVal userContext As UserContextData,
                                ByVal shiwakeKazeiKbnErrCheckInputData As ZaiFw2ShiwakeKazeiKbnErrCheckInputData,
                                ByVal KomonsakiInfo As CmmKomonsakiInfoData,
                                ByVal KomonsakiEarlyShohizeiInfo As CmmKomonsakiEarlyShohizeiInfoData,
                                ByVal basicInfo As ZaiBasicInfoData) As Integer

        Dim hojoData As ZaiHojoKamokuData = Nothing
        Dim kamokuData As ZaiKanjoKamokuData = Nothing
        Dim karibaraiShohizei As ZaiKanjoKamokuData = Nothing
        Dim kariukeShohizei As ZaiKanjoKamokuData = Nothing
        Dim hojoRows As ZaiHojoKamokuData.M_ZaiHojoKamokuRow()
        Dim result As Integer
        Dim kamokuRows As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow()
        Dim kanjoKamokuLogic As ZaiFwKanjoKamokuLogic
        Dim yosoShikibetsuDac As ZaiFw2YosoShikibetsuDac

        Try
            '初回時の呼出の場合
            If setFlg = False OrElse
               jimushoID <> userContext.JimushoID OrElse
               naibuID <> userContext.Komonsaki.NaibuID OrElse
               kanjoKamoku Is Nothing OrElse hojoKamoku Is Nothing Then

                ' Reload happens on first use, on a change of office or client, or when a DB-less
                ' reset has cleared the account and sub-account tables.
                setFlg = True
                jimushoID = userContext.JimushoID
                naibuID = userContext.Komonsaki.NaibuID

                kanjoKamokuLogic = New ZaiFwKanjoKamokuLogic
                yosoShikibetsuDac = New ZaiFw2YosoShikibetsuDac

                '仮受消費税勘定科目内部コード取得
                kariukeShohizei = kanjoKamokuLogic.GetKamokuDataByYosoShikibetsuID(userContext, ConKariukeShohizei)
                ' As in GetShiwakeShohizeiKbnDefault, row 0 must exist for each special account,
                ' or the indexer throws.
                kariukeShohizeiNaibuCode = kariukeShohizei.M_ZaiKanjoKamoku(0).KamokuNaibuID

                '仮払消費税勘定科目内部コード取得
                karibaraiShohizei = kanjoKamokuLogic.GetKamokuDataByYosoShikibetsuID(userContext, ConKaribaraiShohizei)
                karibaraiShohizeiNaibuCode = karibaraiShohizei.M_ZaiKanjoKamoku(0).KamokuNaibuID

                ' The same grouping into four prefix lists as in GetShiwakeShohizeiKbnDefault,
                ' from a fresh element-identification load.
                dsYosoShikibetsu = CType(yosoShikibetsuDac.SelectInfoFw2ByYosoShikibetsuID(userContext.JimushoID), ZaiYosoShikibetsuData)
                kariukeShohizeiEleKbn = New ArrayList
                karibaraiShohizeiEleKbn = New ArrayList
                taishakuContrastListEleKbn = New ArrayList
                profitsKamokuEleKbn = New ArrayList

                For Each YosoShikibetsu As ZaiYosoShikibetsuData.M_ZaiYosoShikibetsuRow In dsYosoShikibetsu.M_ZaiYosoShikibetsu
                    Select Case YosoShikibetsu.YosoShikibetsuID
                        Case ConKariukeShohizei
                            kariukeShohizeiEleKbn.Add(YosoShikibetsu.YosoKbn)

                        Case ConKaribaraiShohizei
                            karibaraiShohizeiEleKbn.Add(YosoShikibetsu.YosoKbn)

                        Case ConTaishakuContrastList
                            taishakuContrastListEleKbn.Add(YosoShikibetsu.YosoKbn)

                        Case ConProfitsKamoku
                            profitsKamokuEleKbn.Add(YosoShikibetsu.YosoKbn)
                    End Select
                Next

                ' Only the account and sub-account tables are needed for the checks. The
                ' department, rate and early-tax sets are cleared below so that
                ' GetShiwakeShohizeiKbnDefault reloads all its sets on its next call.
                kanjoKamoku = New ZaiKanjoKamokuDac().SelectInfo(jimushoID, naibuID)
                hojoKamoku = New ZaiHojoKamokuDac().SelectInfo(jimushoID, naibuID)
                ' Clearing these three also keeps the cached sets of one client from being mixed
                ' with the key of another.
                bumonInfo = Nothing
                zeiritsuDs = Nothing
                komonsakiEarlyShohizeiDs = Nothing

            End If

            '借方勘定科目
            kamokuData = New ZaiKanjoKamokuData
            ' Filtering mirrors GetShiwakeShohizeiKbnDefault: at most one account row per side,
            ' and sub-account rows only for accounts whose KazeiKbn is 99.
            kamokuRows = CType(kanjoKamoku.M_ZaiKanjoKamoku.Select(String.Format(
                "KamokuNaibuID = {0}", shiwakeKazeiKbnErrCheckInputData.CShiwakeDs.M_ZaiShiwakeDenpyo(0).KariKamokuNaibuID)), ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow())
            If 0 < kamokuRows.Length Then
                kamokuData.M_ZaiKanjoKamoku.ImportRow(kamokuRows(0))
                '勘定科目に課税区分が設定されていて
                '補助科目が設定できる勘定科目の場合
                If kamokuRows(0).KazeiKbn = 99 Then
                    hojoData = New ZaiHojoKamokuData
                    '借方補助科目取得
                    hojoRows = CType(hojoKamoku.M_ZaiHojoKamoku.Select(String.Format(
                        "KamokuNaibuID = {0} AND HojoNaibuID = {1}", shiwakeKazeiKbnErrCheckInputData.CShiwakeDs.M_ZaiShiwakeDenpyo(0).KariKamokuNaibuID, shiwakeKazeiKbnErrCheckInputData.CShiwakeDs.M_ZaiShiwakeDenpyo(0).KariHojoNaibuID)), ZaiHojoKamokuData.M_ZaiHojoKamokuRow())
                    If 0 < hojoRows.Length Then
                        hojoData.M_ZaiHojoKamoku.ImportRow(hojoRows(0))
                    End If
                End If
            End If

            '貸方勘定科目
            kamokuRows = CType(kanjoKamoku.M_ZaiKanjoKamoku.Select(String.Format(
                "KamokuNaibuID = {0}", shiwakeKazeiKbnErrCheckInputData.CShiwakeDs.M_ZaiShiwakeDenpyo(0).KashiKamokuNaibuID)), ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow())
            If 0 < kamokuRows.Length Then
                If shiwakeKazeiKbnErrCheckInputData.CShiwakeDs.M_ZaiShiwakeDenpyo(0).KariKamokuNaibuID <> shiwakeKazeiKbnErrCheckInputData.CShiwakeDs.M_ZaiShiwakeDenpyo(0).KashiKamokuNaibuID Then
                    kamokuData.M_ZaiKanjoKamoku.ImportRow(kamokuRows(0))
                End If
                '勘定科目に課税区分が設定されていて
                '補助科目が設定できる勘定科目の場合
                If kamokuRows(0).KazeiKbn = 99 Then
                    If shiwakeKazeiKbnErrCheckInputData.CShiwakeDs.M_ZaiShiwakeDenpyo(0).KariKamokuNaibuID <> shiwakeKazeiKbnErrCheckInputData.CShiwakeDs.M_ZaiShiwakeDenpyo(0).KashiKamokuNaibuID OrElse
                       shiwakeKazeiKbnErrCheckInputData.CShiwakeDs.M_ZaiShiwakeDenpyo(0).KariHojoNaibuID <> shiwakeKazeiKbnErrCheckInputData.CShiwakeDs.M_ZaiShiwakeDenpyo(0).KashiHojoNaibuID Then
                        If hojoData Is Nothing Then
                            hojoData = New ZaiHojoKamokuData
                        End If
                        '貸方補助科目取得
                        hojoRows = CType(hojoKamoku.M_ZaiHojoKamoku.Select(String.Format(
                            "KamokuNaibuID = {0} AND HojoNaibuID = {1}", shiwakeKazeiKbnErrCheckInputData.CShiwakeDs.M_ZaiShiwakeDenpyo(0).KashiKamokuNaibuID, shiwakeKazeiKbnErrCheckInputData.CShiwakeDs.M_ZaiShiwakeDenpyo(0).KashiHojoNaibuID)), ZaiHojoKamokuData.M_ZaiHojoKamokuRow())
                        If 0 < hojoRows.Length Then
                            hojoData.M_ZaiHojoKamoku.ImportRow(hojoRows(0))
                        End If
                    End If
                End If
            End If

            ' Client info, early-tax info and basic info come from the caller.
            ' IsShiwakeKazeiKbnErrorDBLess then runs the DB-less2 check with seikyuKbnData Nothing
            ' and isAllCheck False, so the first failure comes back as a single code.
            result = IsShiwakeKazeiKbnErrorDBLess(userContext,
                                  shiwakeKazeiKbnErrCheckInputData,
                                  kariukeShohizeiNaibuCode,
                                  karibaraiShohizeiNaibuCode,
                                  dsYosoShikibetsu,
                                  kamokuData,
                                  hojoData,
                                  KomonsakiInfo,
                                  KomonsakiEarlyShohizeiInfo,
                                  basicInfo)
        Finally
            ' Only the per-call sets are disposed; cached field sets survive.
            If kariukeShohizei IsNot Nothing Then
                kariukeShohizei.Dispose()
                kariukeShohizei = Nothing
            End If
            If karibaraiShohizei IsNot Nothing Then
                karibaraiShohizei.Dispose()
                karibaraiShohizei = Nothing
            End If
            If kamokuData IsNot Nothing Then
                kamokuData.Dispose()
                kamokuData = Nothing
            End If
            If hojoData IsNot Nothing Then
                hojoData.Dispose()
                hojoData = Nothing
            End If
            kanjoKamokuLogic = Nothing
            yosoShikibetsuDac = Nothing
            kamokuRows = Nothing
            hojoRows = Nothing
        End Try

        ' result is read after Finally has disposed the per-call sets, which the check has
        ' finished using.
        Return result

    End Function


    ''' <summary>
    ''' 課税区分エラーチェック処理(適用単位課税区分入力画面)
    ''' </summary>
    ''' <param name="userContext">ログインユーザーコンテキスト</param>
    ''' <param name="tekiyoKazeiKbnErrorInput">適用単位課税区分入力画面エラーチェック処理入力項目</param>
    ''' <returns>処理結果</returns>
    ''' <remarks>入力された値に誤りが無いかをチェックする処理です。 
    ''' <para>返り値が０の場合はエラー無し、それ以外の場合はエラー有りです。</para>
    ''' </remarks>
    Public Function IsTekiyoKazeiKbnError(
                                ByVal userContext As UserContextData,
                                ByVal tekiyoKazeiKbnErrorInput As ZaiFw2IsTekiyoKazeiKbnErrorInput,
                                ByVal basicInfo As ZaiBasicInfoData) As Integer


        ' False keeps the normal InputKbn rules, which depend on the KazeiKbn master.
        Return IsTekiyoKazeiKbnError_Main(userContext, tekiyoKazeiKbnErrorInput, False, basicInfo)

    End Function


    ''' <summary>
    ''' 課税区分エラーチェック処理(適用単位課税区分入力画面) -- 消費税処理に関わらず課税区分・税率区分を検証する
    ''' </summary>
    ''' <param name="userContext">ログインユーザーコンテキスト</param>
    ''' <param name="tekiyoKazeiKbnErrorInput">適用単位課税区分入力画面エラーチェック処理入力項目</param>
    ''' <returns>処理結果</returns>
    ''' <remarks>入力された値に誤りが無いかをチェックする処理です。 
    ''' <para>返り値が０の場合はエラー無し、それ以外の場合はエラー有りです。</para>
    ''' </remarks>
    Public Function IsTekiyoKazeiKbnError_Zeigaku(
                                ByVal userContext As UserContextData,
                                ByVal tekiyoKazeiKbnErrorInput As ZaiFw2IsTekiyoKazeiKbnErrorInput,
                                ByVal basicInfo As ZaiBasicInfoData) As Integer


        ' True refuses KazeiKbn 0 and requires InputKbn "0" whatever the master says; the
        ' ZeiritsuKbn and SeikyuKbn checks are unchanged.
        Return IsTekiyoKazeiKbnError_Main(userContext, tekiyoKazeiKbnErrorInput, True, basicInfo)

    End Function


    ''' <summary>
    ''' Cache key for the paths that keep their own cache. A new Structure field starts with setFlg
    ''' False and both IDs empty, so the first call always loads.
    ''' </summary>
    Private Structure dataGetFlgInfo
        Public setFlg As Boolean
        Public jimushoID As String
        Public naibuID As Integer
    End Structure

    ''' <summary>
    ''' ShohizeiKbnDBLessDataGetFlg guards the rate and early-tax sets of
    ''' GetShiwakeShohizeiKbnDefaultDBLess; IsShiwakeKazeiKbnErrorGetFlg guards the three client
    ''' sets of IsShiwakeKazeiKbnError.
    ''' </summary>
    Private ShohizeiKbnDBLessDataGetFlg As dataGetFlgInfo
    Private IsShiwakeKazeiKbnErrorGetFlg As dataGetFlgInfo


    ''' <summary>
    ''' Filled only by GetShiwakeShohizeiKbnDefaultDBLess, and independent of the zeiritsuDs and
    ''' komonsakiEarlyShohizeiDs fields that the DB-less resets clear.
    ''' </summary>
    Private shohizeiKbnDBLessZeiritsuDs As ZaiZeiritsuData
    Private shohizeiKbnDBLessKomonsakiEarlyShohizeiDs As CmmKomonsakiEarlyShohizeiInfoData

    ''' <summary>
    ''' Filled by IsShiwakeKazeiKbnError and passed unchanged to IsShiwakeKazeiKbnError2 on each
    ''' call.
    ''' </summary>
    Private isShiwakeErr_KomonsakiInfo As CmmKomonsakiInfoData
    Private isShiwakeErr_KomonsakiEarlyShohizeiInfo As CmmKomonsakiEarlyShohizeiInfoData
    Private isShiwakeErr_BasicInfo As ZaiBasicInfoData

    ''' <summary>消費税区分のビジネスロジック</summary>
    Private shohizeiKbnLogic As New ZaiFwShohizeiKbnLogic

    ''' <summary>
    ''' 仕訳消費税区分デフォルト設定処理（DBレス）
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <param name="inputdata"></param>
    ''' <param name="kariukeShohizeiNaibuID"></param>
    ''' <param name="karibaraiShohizeiNaibuID"></param>
    ''' <param name="dataYosoShikibetsu"></param>
    ''' <param name="dataKamoku"></param>
    ''' <param name="dataHojo"></param>
    ''' <param name="dataBumon"></param>
    ''' <returns></returns>
    ''' <remarks>デフォルト情報を返す
    ''' 引数に設定されたものをそのまま利用し、デフォルト情報を返す処理です。
    ''' </remarks>
    <EditorBrowsable(EditorBrowsableState.Never)>
    Public Function GetShiwakeShohizeiKbnDefaultDBLess(
                                ByVal userContext As UserContextData,
                                ByVal inputdata As ZaiFw2ShiwakeShohizeiKbnDefaultSetteiInputData,
                                ByVal kariukeShohizeiNaibuID As Integer,
                                ByVal karibaraiShohizeiNaibuID As Integer,
                                ByVal dataYosoShikibetsu As ZaiYosoShikibetsuData,
                                ByVal dataKamoku As ZaiKanjoKamokuData,
                                ByVal dataHojo As ZaiHojoKamokuData,
                                ByVal dataBumon As CmmZaiKomonsakiBumonInfoData) As ZaiFw2ShiwakeShohizeiKbnDefaultSetteiOutputData

        ' Used only to build the rate list; released in Finally.
        Dim zeiritsuFw As New ZaiFwShohizeiKbnLogic
        Try

            'キャッシュ用
            With ShohizeiKbnDBLessDataGetFlg
                ' Loads the rate and early-tax sets once per office and client under this method's
                ' own key. Every other input comes from the caller.
                If .setFlg = False OrElse
               .jimushoID <> userContext.JimushoID OrElse
               .naibuID <> userContext.Komonsaki.NaibuID Then
                    .setFlg = True
                    .jimushoID = userContext.JimushoID
                    .naibuID = userContext.Komonsaki.NaibuID
                    Dim zeiritsuDac As New ZaiZeiritsuDac
                    ' The key fields just stored equal the user context's IDs, so this loads the
                    ' current client's rows.
                    shohizeiKbnDBLessZeiritsuDs = CType(zeiritsuDac.SelectInfo(ShohizeiKbnDBLessDataGetFlg.jimushoID, ShohizeiKbnDBLessDataGetFlg.naibuID), ZaiZeiritsuData)

                    Dim komonsakiEarlyShohizeiDac As New CmmKomonsakiEarlyShohizeiInfoDac

                    shohizeiKbnDBLessKomonsakiEarlyShohizeiDs =
                      komonsakiEarlyShohizeiDac.SelectInfo(ShohizeiKbnDBLessDataGetFlg.jimushoID,
                                                           ShohizeiKbnDBLessDataGetFlg.naibuID)


                End If
            End With


            ' The rate-list date is the voucher date, or the client's ToJigyoNendo when
            ' NDenpyoDate is DBNull; this matches the fallback DBLess2 uses for its rate checks.
            Dim ToJigyoNendo As Date
            If inputdata.CShiwakeDs.M_ZaiShiwakeDenpyo(0).NDenpyoDate Is DBNull.Value Then
                ToJigyoNendo = userContext.Komonsaki.ToJigyoNendo
            Else
                ToJigyoNendo = inputdata.CShiwakeDs.M_ZaiShiwakeDenpyo(0).DenpyoDate
            End If

            '消費税率区分制御対応
            Dim zeiritsuData As ZaiFwZeiritsuListData() =
                zeiritsuFw.GetZeiritsuList(userContext, shohizeiKbnDBLessZeiritsuDs, -1, ToJigyoNendo)

            'DBレスメソッド
            GetShiwakeShohizeiKbnDefaultDBLess = GetShiwakeShohizeiKbnDefaultDBLess2(userContext, inputdata, kariukeShohizeiNaibuID, karibaraiShohizeiNaibuID, dataYosoShikibetsu, dataKamoku, dataHojo, dataBumon, shohizeiKbnDBLessKomonsakiEarlyShohizeiDs, zeiritsuData)
        Finally
            ' Releasing the reference has no effect beyond this call.
            zeiritsuFw = Nothing
        End Try
    End Function


    ''' <summary>
    ''' 仕訳消費税区分デフォルト設定処理（DBレス）(消費税率廃止対応)
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <param name="inputdata"></param>
    ''' <param name="kariukeShohizeiNaibuID"></param>
    ''' <param name="karibaraiShohizeiNaibuID"></param>
    ''' <param name="dataYosoShikibetsu"></param>
    ''' <param name="dataKamoku"></param>
    ''' <param name="dataHojo"></param>
    ''' <param name="dataBumon"></param>
    ''' <returns></returns>
    ''' <remarks>デフォルト情報を返す
    ''' 引数に設定されたものをそのまま利用し、デフォルト情報を返す処理です。
    ''' </remarks>
    Public Function GetShiwakeShohizeiKbnDefaultDBLess2(
                                ByVal userContext As UserContextData,
                                ByVal inputdata As ZaiFw2ShiwakeShohizeiKbnDefaultSetteiInputData,
                                ByVal kariukeShohizeiNaibuID As Integer,
                                ByVal karibaraiShohizeiNaibuID As Integer,
                                ByVal dataYosoShikibetsu As ZaiYosoShikibetsuData,
                                ByVal dataKamoku As ZaiKanjoKamokuData,
                                ByVal dataHojo As ZaiHojoKamokuData,
                                ByVal dataBumon As CmmZaiKomonsakiBumonInfoData,
                                ByVal dataKomonsakiEarlyShohizei As CmmKomonsakiEarlyShohizeiInfoData,
                                ByVal zeiritsuKbnData As ZaiFwZeiritsuListData()) As ZaiFw2ShiwakeShohizeiKbnDefaultSetteiOutputData

        ' Output starts with the reset values on both sides (InputKbn "0", ZeiritsuKbn "0",
        ' KazeiKbn 0, SeikyuKbn "2", tab stops False). A tax-exempt client, or an entry with no
        ' matching M_ZaiKazeiKbnSettei row, receives them unchanged.
        Dim Output As New ZaiFw2ShiwakeShohizeiKbnDefaultSetteiOutputData

        ' This date is the settings date when the voucher date is null, and it is always the end
        ' date of the SeikyuKbn master lookup near the end of the method.
        Dim targetDate As Date = ZaiFwCommonLogic.GetZeiritsuValidDate(userContext, ZaiFwConst.KiKbn.ToJiki)

        Dim ToJigyoNendo As Date

        ' The settings date is the voucher date, else targetDate. The date cutoffs and rate checks
        ' further down use denpyoDate2 instead, which falls back to ToJigyoNendo.
        If inputdata.CShiwakeDs.M_ZaiShiwakeDenpyo(0).IsDenpyoDateNull Then
            ToJigyoNendo = targetDate
        Else
            ToJigyoNendo = inputdata.CShiwakeDs.M_ZaiShiwakeDenpyo(0).DenpyoDate
        End If

        Dim shouhizeiInfo As ZaiShohizeiSetting.ShohizeiInfo

        ' One settings snapshot drives every decision below: IsMenzei, KazeiKbn, JigyobunruiKbn,
        ' JigyobunruiHohoKbn and ShohizeiShoriHoho.
        shouhizeiInfo =
            New ZaiShohizeiSetting(inputdata.KomonsakiInfoDs,
                                   inputdata.BasicInfoDs,
                                   dataKomonsakiEarlyShohizei).GetShohizeiSetting(ToJigyoNendo)

        Output.KariInputKbn = "0"                '借 入力区分
        Output.KariZeiritsuKbn = "0"             '借 税率区分
        Output.KariKazeiKbn = 0                  '借 課税区分
        Output.KariSeikyuKbn = "2"               '借 請求区分

        Output.KashiInputKbn = "0"               '貸 入力区分
        Output.KashiZeiritsuKbn = "0"            '貸 税率区分
        Output.KashiKazeiKbn = 0                 '貸 課税区分
        Output.KashiSeikyuKbn = "2"              '貸 請求区分

        Output.KariKazeiKbnTabStopKbn = False    '借 課税区分タブストップ区分
        Output.KariZeiritsuKbnTabStopKbn = False '借 計算区分(税率区分)タブストップ区分
        Output.KashiKazeiKbnTabStopKbn = False   '貸 課税区分タブストップ区分
        Output.KashiZeiritsuKbnTabStopKbn = False '貸 計算区分(税率区分)タブストップ区分

        '勘定科目有無判定用フラグ
        Dim kariKanjoKamoku As Boolean = False
        ' Each flag records whether that side's account was found in dataKamoku. The final
        ' SeikyuKbn reconciliation runs for a found side even when no KazeiKbn lookup was made for
        ' it.
        Dim kashiKanjoKamoku As Boolean = False

        Dim zeiritsu As New ZaiFwShohizeiKbnLogic
        '最適な税率区分・税率の初期化
        Dim minZeiritsuKbn As Integer = -1
        ' minZeiritsuKbn ends as the index of the first M_ZaiKazeiKbnSettei row matching both
        ' element IDs and both ShikibetsuKbn1 values, or stays -1. shohizeiCount counts the rows
        ' passed over before the match.
        Dim shohizeiCount As Integer = 0
        Dim zeiritsuKbn As String = String.Empty
        ' Starting at -1 lets any rate, including 0, become the running maximum in the "*"
        ' resolution.
        Dim zeiritsuKbn_Zeiritsu As Decimal = -1

        ' elementId (Kari) and KashiYosoId stay Nothing when that side's account is not found. In
        ' that case the settings-table step, which needs both, is never reached.
        Dim elementId As String = Nothing
        Dim KashiYosoId As String = Nothing
        Dim kariKazeiInfo As ZaiFwKazeiKbnData = Nothing
        Dim kashiKazeiInfo As ZaiFwKazeiKbnData = Nothing

        '初回時の呼出の場合
        If setFlg = False OrElse
           jimushoID <> userContext.JimushoID OrElse
           naibuID <> userContext.Komonsaki.NaibuID Then

            ' Reset path, taken when this method runs first for an office or client. It clears
            ' every cached master set, so both loading methods reload theirs next time, and it
            ' takes the special account IDs from the arguments.
            setFlg = True
            jimushoID = userContext.JimushoID
            naibuID = userContext.Komonsaki.NaibuID

            '仮受消費税勘定科目内部コード取得
            kariukeShohizeiNaibuCode = kariukeShohizeiNaibuID
            ' Clearing these stops cached sets of a previous client from being reused under the
            ' new key.
            kanjoKamoku = Nothing
            hojoKamoku = Nothing
            bumonInfo = Nothing
            zeiritsuDs = Nothing
            komonsakiEarlyShohizeiDs = Nothing
            '仮払消費税勘定科目内部コード取得
            karibaraiShohizeiNaibuCode = karibaraiShohizeiNaibuID

            kariukeShohizeiEleKbn = New ArrayList
            karibaraiShohizeiEleKbn = New ArrayList
            taishakuContrastListEleKbn = New ArrayList
            profitsKamokuEleKbn = New ArrayList
            Dim YosoShikibetsu As ZaiYosoShikibetsuData.M_ZaiYosoShikibetsuRow
            '仮受消費税要素区分取得
            '仮払消費税要素区分取得
            '対借対象勘定科目対比一覧要素区分取得
            '収益勘定科目要素区分取得
            For Each YosoShikibetsu In dataYosoShikibetsu.M_ZaiYosoShikibetsu
                ' Same grouping as the loading methods, but from the caller's dataYosoShikibetsu.
                Select Case YosoShikibetsu.YosoShikibetsuID
                    Case ConKariukeShohizei
                        kariukeShohizeiEleKbn.Add(YosoShikibetsu.YosoKbn)

                    Case ConKaribaraiShohizei
                        karibaraiShohizeiEleKbn.Add(YosoShikibetsu.YosoKbn)

                    Case ConTaishakuContrastList
                        taishakuContrastListEleKbn.Add(YosoShikibetsu.YosoKbn)

                    Case ConProfitsKamoku
                        profitsKamokuEleKbn.Add(YosoShikibetsu.YosoKbn)
                End Select
            Next YosoShikibetsu

        End If


        '免税事業者の場合
        If shouhizeiInfo.IsMenzei Then
            ' A tax-exempt client gets the reset values at once; element IDs, rates and SeikyuKbn
            ' are not computed.
            Return Output
        End If

        '借方勘定科目がある場合
        Dim kariKamoku() As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow = _
            CType(dataKamoku.M_ZaiKanjoKamoku.Select(String.Format(
            "KamokuNaibuID = {0}", inputdata.CShiwakeDs.M_ZaiShiwakeDenpyo(0).KariKamokuNaibuID)), ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow())

        ' Stays Nothing when dataHojo is Nothing, which the later tests treat the same as no
        ' sub-account row.
        Dim kariHojoKamoku As ZaiHojoKamokuData.M_ZaiHojoKamokuRow() = Nothing

        ' The Kari side is processed only when its account is in dataKamoku; otherwise the Kari
        ' fields keep their reset values.
        If 0 < kariKamoku.Length Then

            kariKanjoKamoku = True

            '仮受消費税・仮払消費税判定
            '要素区分ＩＤ取得
            '仮受消費税要素区分の場合
            For i As Integer = 0 To kariukeShohizeiEleKbn.Count - 1
                ' The lists are tested in a fixed order and the first match wins, so an account
                ' matching prefixes in two lists takes the earlier list's ID. For example, with
                ' "AB" in the kariuke list and "ABC" in the RangeShueki list, YosoKbn "ABCD" gets
                ' "0".
                If kariKamoku(0).YosoKbn.StartsWith(kariukeShohizeiEleKbn(i)) Then
                    elementId = "0"
                    Exit For
                End If
            Next
            '仮払消費税要素区分の場合
            If elementId Is Nothing Then
                For i As Integer = 0 To karibaraiShohizeiEleKbn.Count - 1
                    If kariKamoku(0).YosoKbn.StartsWith(karibaraiShohizeiEleKbn(i)) Then
                        elementId = "1"
                        Exit For
                    End If
                Next
                '対借対象勘定科目対比一覧要素区分の場合
                If elementId Is Nothing Then
                    For i As Integer = 0 To taishakuContrastListEleKbn.Count - 1
                        If kariKamoku(0).YosoKbn.StartsWith(taishakuContrastListEleKbn(i)) Then
                            elementId = "2"
                            Exit For
                        End If
                    Next
                    '収益勘定科目要素区分の場合
                    If elementId Is Nothing Then
                        For i As Integer = 0 To profitsKamokuEleKbn.Count - 1
                            If kariKamoku(0).YosoKbn.StartsWith(profitsKamokuEleKbn(i)) Then
                                elementId = "3"
                                Exit For
                            End If
                        Next
                        If elementId Is Nothing Then
                            ' No prefix matched in any of the four lists.
                            elementId = "4"
                        End If
                    End If
                End If
            End If

            '補助科目が設定されている場合
            If dataHojo IsNot Nothing Then
                ' Selected by both IDs, because dataHojo may also hold the Kashi side's row.
                kariHojoKamoku = CType(dataHojo.M_ZaiHojoKamoku.Select(String.Format(
                "KamokuNaibuID = {0} AND HojoNaibuID = {1}", inputdata.CShiwakeDs.M_ZaiShiwakeDenpyo(0).KariKamokuNaibuID, inputdata.CShiwakeDs.M_ZaiShiwakeDenpyo(0).KariHojoNaibuID)), ZaiHojoKamokuData.M_ZaiHojoKamokuRow())
            End If

            ' Assigned on every branch below and read for the ZeiritsuKbn tab stop.
            Dim kariZeiritsuHenkoKbn As String

            '勘定科目に課税区分がある場合
            If kariKamoku(0).KazeiKbn = 99 Then
                '補助科目に課税区分がある場合
                If kariHojoKamoku IsNot Nothing AndAlso 0 < kariHojoKamoku.Length AndAlso Not kariHojoKamoku(0).IsKazeiKbnNull Then
                    ' For an account with KazeiKbn 99 and a sub-account with its own KazeiKbn, all
                    ' four values and ZeiritsuHenkoKbn come from the sub-account.
                    Output.KariInputKbn = kariHojoKamoku(0).InputKbn
                    Output.KariZeiritsuKbn = kariHojoKamoku(0).ZeirituKbn
                    Output.KariKazeiKbn = kariHojoKamoku(0).KazeiKbn
                    Output.KariSeikyuKbn = kariHojoKamoku(0).SeikyuKbn
                    kariZeiritsuHenkoKbn = kariHojoKamoku(0).ZeiritsuHenkoKbn
                Else
                    ' Otherwise the account's values are used, except SeikyuKbn, which the
                    ' sub-account overrides whenever it exists and its SeikyuKbn is not "2".
                    Output.KariInputKbn = kariKamoku(0).InputKbn
                    Output.KariZeiritsuKbn = kariKamoku(0).ZeirituKbn
                    Output.KariKazeiKbn = kariKamoku(0).KazeiKbn
                    If kariHojoKamoku IsNot Nothing AndAlso 0 < kariHojoKamoku.Length AndAlso Not kariHojoKamoku(0).SeikyuKbn = "2" Then
                        Output.KariSeikyuKbn = kariHojoKamoku(0).SeikyuKbn
                    Else
                        Output.KariSeikyuKbn = kariKamoku(0).SeikyuKbn
                    End If
                    kariZeiritsuHenkoKbn = kariKamoku(0).ZeiritsuHenkoKbn
                End If
            Else '勘定科目に課税区分がある場合
                ' For an account with a fixed KazeiKbn the same rule holds: the account supplies
                ' the values and a sub-account can still override SeikyuKbn.
                Output.KariInputKbn = kariKamoku(0).InputKbn
                Output.KariZeiritsuKbn = kariKamoku(0).ZeirituKbn
                Output.KariKazeiKbn = kariKamoku(0).KazeiKbn
                If kariHojoKamoku IsNot Nothing AndAlso 0 < kariHojoKamoku.Length AndAlso Not kariHojoKamoku(0).SeikyuKbn = "2" Then
                    Output.KariSeikyuKbn = kariHojoKamoku(0).SeikyuKbn
                Else
                    Output.KariSeikyuKbn = kariKamoku(0).SeikyuKbn
                End If
                kariZeiritsuHenkoKbn = kariKamoku(0).ZeiritsuHenkoKbn
            End If

            ' Empty branch: KazeiKbn "1" with JigyobunruiKbn True and JigyobunruiHohoKbn "0"
            ' leaves the values as read.
            If shouhizeiInfo.KazeiKbn.Equals("1") AndAlso (shouhizeiInfo.JigyobunruiKbn = True AndAlso
                    shouhizeiInfo.JigyobunruiHohoKbn.Equals("0")) Then

            Else
                ' Department mapping applies only with KazeiKbn "1", JigyobunruiKbn True and
                ' JigyobunruiHohoKbn "1".
                If shouhizeiInfo.KazeiKbn.Equals("1") AndAlso
                   shouhizeiInfo.JigyobunruiKbn = True AndAlso
                   shouhizeiInfo.JigyobunruiHohoKbn.Equals("1") Then

                    ' A KazeiKbn of 10–16, or an undecided 99 on an element-"3" account, is mapped
                    ' to 10 plus the department's JigyoKbn. For example, 12 with JigyoKbn "4"
                    ' becomes 14, and JigyoKbn "9" gives 10. With no department row the value is
                    ' left unchanged.
                    If (9 < Output.KariKazeiKbn AndAlso Output.KariKazeiKbn < 17) OrElse
                        (kariKamoku(0).KazeiKbn = 99 AndAlso Output.KariKazeiKbn = 99 AndAlso "3".Equals(elementId)) Then

                        ' dataBumon must be non-null here; GetShiwakeShohizeiKbnDefault supplies
                        ' it under exactly these settings.
                        Dim zaiKomonsakiBumon As CmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfoRow() =
                          CType(dataBumon.M_CmmZaiKomonsakiBumonInfo.Select(String.Format(
                          "BumonNaibuID = {0}", inputdata.CShiwakeDs.M_ZaiShiwakeDenpyo(0).KariBumonNaibuID)),
                                CmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfoRow())
                        If 0 < zaiKomonsakiBumon.Length Then
                            Select Case zaiKomonsakiBumon(0).JigyoKbn

                                Case "1"
                                    Output.KariKazeiKbn = 11
                                Case "2"
                                    Output.KariKazeiKbn = 12
                                Case "3"
                                    Output.KariKazeiKbn = 13
                                Case "4"
                                    Output.KariKazeiKbn = 14
                                Case "5"
                                    Output.KariKazeiKbn = 15
                                Case "6"
                                    Output.KariKazeiKbn = 16
                                Case Else
                                    Output.KariKazeiKbn = 10

                            End Select
                        End If
                    End If
                    ' Tests the account's own KazeiKbn, which here equals the output because only
                    ' KazeiKbn 99 accounts take values from a sub-account. For example, account 21
                    ' with JigyoKbn "3" becomes 23. A value already mapped to 11–16 above cannot
                    ' fall in this range.
                    If 19 < kariKamoku(0).KazeiKbn AndAlso kariKamoku(0).KazeiKbn < 27 Then

                        Dim zaiKomonsakiBumon As CmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfoRow() =
                          CType(dataBumon.M_CmmZaiKomonsakiBumonInfo.Select(String.Format(
                          "BumonNaibuID = {0}", inputdata.CShiwakeDs.M_ZaiShiwakeDenpyo(0).KariBumonNaibuID)),
                                CmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfoRow())
                        If 0 < zaiKomonsakiBumon.Length Then
                            Select Case zaiKomonsakiBumon(0).JigyoKbn

                                Case "1"
                                    Output.KariKazeiKbn = 21
                                Case "2"
                                    Output.KariKazeiKbn = 22
                                Case "3"
                                    Output.KariKazeiKbn = 23
                                Case "4"
                                    Output.KariKazeiKbn = 24
                                Case "5"
                                    Output.KariKazeiKbn = 25
                                Case "6"
                                    Output.KariKazeiKbn = 26
                                Case Else
                                    Output.KariKazeiKbn = 20

                            End Select
                        End If
                    End If
                End If
            End If


            '算出された税率でタブストップ
            If kariZeiritsuHenkoKbn.Equals("1") Then
                ' ZeiritsuHenkoKbn "1" on the source row, whether account or sub-account, makes
                ' the ZeiritsuKbn field a tab stop.
                Output.KariZeiritsuKbnTabStopKbn = True '借 計算区分(税率区分)タブストップ区分
            End If

            'ヘッダに一度も課税区分が入っていない場合、フォーカスをあてる
            If kariKamoku(0).KazeiKbn = 99 Then

                ' The KazeiKbn field is a tab stop for an account with KazeiKbn 99 when no
                ' sub-account row exists or the sub-account has no KazeiKbn.
                If kariHojoKamoku Is Nothing OrElse kariHojoKamoku.Length = 0 Then
                    Output.KariKazeiKbnTabStopKbn = True '借 課税区分タブストップ区分
                Else
                    If kariHojoKamoku(0).IsKazeiKbnNull Then
                        Output.KariKazeiKbnTabStopKbn = True '借 課税区分タブストップ区分
                    End If
                End If

            End If

        End If

        ' InputKbn is made to agree with ShohizeiShoriHoho: "1" becomes "2" under method "1". A
        ' value changed here cannot trigger the next test, which needs method "0".
        If Output.KariInputKbn.Equals("1") AndAlso shouhizeiInfo.ShohizeiShoriHoho.Equals("1") Then
            Output.KariInputKbn = "2"
        End If
        ' Under method "0", "2" becomes "1", the reverse of the conversion above.
        If Output.KariInputKbn.Equals("2") AndAlso shouhizeiInfo.ShohizeiShoriHoho.Equals("0") Then
            Output.KariInputKbn = "1"
        End If

        '借方の課税区分が未確定の場合
        If Output.KariKazeiKbn = 99 Then
            ' A KazeiKbn still at 99 becomes 10 for element "3"; any other element gives 40, with
            ' a SeikyuKbn of "2" lifted to "1". An element-"2" account goes to 40 on this side.
            If "3".Equals(elementId) Then
                Output.KariKazeiKbn = 10
            Else
                Output.KariKazeiKbn = 40
                If "2".Equals(Output.KariSeikyuKbn) Then
                    Output.KariSeikyuKbn = "1"
                End If
            End If
        End If


        '貸方勘定科目がある場合
        Dim KashiKamoku() As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow = _
            CType(dataKamoku.M_ZaiKanjoKamoku.Select(String.Format(
            "KamokuNaibuID = {0}", inputdata.CShiwakeDs.M_ZaiShiwakeDenpyo(0).KashiKamokuNaibuID)), ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow())

        Dim KashiHojoKamokuData As ZaiHojoKamokuData.M_ZaiHojoKamokuRow() = Nothing

        ' The Kashi side repeats the Kari steps. Here elements "2" and "3" both qualify for the
        ' undecided-99 department mapping and for the 99-to-10 default.
        If 0 < KashiKamoku.Length Then

            kashiKanjoKamoku = True
            '仮受消費税・仮払消費税判定
            '要素区分ＩＤ取得
            '仮受消費税要素区分の場合
            For i As Integer = 0 To kariukeShohizeiEleKbn.Count - 1
                ' Same first-match prefix order as on the Kari side.
                If KashiKamoku(0).YosoKbn.StartsWith(kariukeShohizeiEleKbn(i)) Then
                    KashiYosoId = "0"
                    Exit For
                End If
            Next
            '仮払消費税要素区分の場合
            If KashiYosoId Is Nothing Then
                For i As Integer = 0 To karibaraiShohizeiEleKbn.Count - 1
                    If KashiKamoku(0).YosoKbn.StartsWith(karibaraiShohizeiEleKbn(i)) Then
                        KashiYosoId = "1"
                        Exit For
                    End If
                Next
                '対借対象勘定科目対比一覧要素区分の場合
                If KashiYosoId Is Nothing Then
                    For i As Integer = 0 To taishakuContrastListEleKbn.Count - 1
                        If KashiKamoku(0).YosoKbn.StartsWith(taishakuContrastListEleKbn(i)) Then
                            KashiYosoId = "2"
                            Exit For
                        End If
                    Next
                    '収益勘定科目要素区分の場合
                    If KashiYosoId Is Nothing Then
                        For i As Integer = 0 To profitsKamokuEleKbn.Count - 1
                            If KashiKamoku(0).YosoKbn.StartsWith(profitsKamokuEleKbn(i)) Then
                                KashiYosoId = "3"
                                Exit For
                            End If
                        Next
                        If KashiYosoId Is Nothing Then
                            KashiYosoId = "4"
                        End If
                    End If
                End If
            End If

            '補助科目が設定されている場合
            If dataHojo IsNot Nothing Then
                ' Selected by the Kashi IDs, so a Kari row in the same table is not picked.
                KashiHojoKamokuData = CType(dataHojo.M_ZaiHojoKamoku.Select(String.Format(
                                        "KamokuNaibuID = {0} AND HojoNaibuID = {1}", inputdata.CShiwakeDs.M_ZaiShiwakeDenpyo(0).KashiKamokuNaibuID, inputdata.CShiwakeDs.M_ZaiShiwakeDenpyo(0).KashiHojoNaibuID)), ZaiHojoKamokuData.M_ZaiHojoKamokuRow())
            End If

            Dim kashiZeiritsuHenkoKbn As String

            '勘定科目に課税区分がある場合
            If KashiKamoku(0).KazeiKbn = 99 Then
                '補助科目に課税区分がある場合
                If KashiHojoKamokuData IsNot Nothing AndAlso 0 < KashiHojoKamokuData.Length AndAlso Not KashiHojoKamokuData(0).IsKazeiKbnNull Then
                    ' Same source rules as the Kari side: the sub-account supplies everything when
                    ' the account's KazeiKbn is 99 and the sub-account has a KazeiKbn; otherwise a
                    ' non-"2" sub-account SeikyuKbn still overrides.
                    Output.KashiInputKbn = KashiHojoKamokuData(0).InputKbn
                    Output.KashiZeiritsuKbn = KashiHojoKamokuData(0).ZeirituKbn
                    Output.KashiKazeiKbn = KashiHojoKamokuData(0).KazeiKbn
                    Output.KashiSeikyuKbn = KashiHojoKamokuData(0).SeikyuKbn
                    kashiZeiritsuHenkoKbn = KashiHojoKamokuData(0).ZeiritsuHenkoKbn
                Else
                    Output.KashiInputKbn = KashiKamoku(0).InputKbn
                    Output.KashiZeiritsuKbn = KashiKamoku(0).ZeirituKbn
                    Output.KashiKazeiKbn = KashiKamoku(0).KazeiKbn
                    If KashiHojoKamokuData IsNot Nothing AndAlso 0 < KashiHojoKamokuData.Length AndAlso Not KashiHojoKamokuData(0).SeikyuKbn = "2" Then
                        Output.KashiSeikyuKbn = KashiHojoKamokuData(0).SeikyuKbn
                    Else
                        Output.KashiSeikyuKbn = KashiKamoku(0).SeikyuKbn
                    End If
                    kashiZeiritsuHenkoKbn = KashiKamoku(0).ZeiritsuHenkoKbn
                End If
            Else '勘定科目に課税区分がある場合
                Output.KashiInputKbn = KashiKamoku(0).InputKbn
                Output.KashiZeiritsuKbn = KashiKamoku(0).ZeirituKbn
                Output.KashiKazeiKbn = KashiKamoku(0).KazeiKbn
                If KashiHojoKamokuData IsNot Nothing AndAlso 0 < KashiHojoKamokuData.Length AndAlso Not KashiHojoKamokuData(0).SeikyuKbn = "2" Then
                    Output.KashiSeikyuKbn = KashiHojoKamokuData(0).SeikyuKbn
                Else
                    Output.KashiSeikyuKbn = KashiKamoku(0).SeikyuKbn
                End If
                kashiZeiritsuHenkoKbn = KashiKamoku(0).ZeiritsuHenkoKbn
            End If

            ' Empty branch for JigyobunruiHohoKbn "0", as on the Kari side.
            If shouhizeiInfo.KazeiKbn.Equals("1") AndAlso (shouhizeiInfo.JigyobunruiKbn = True AndAlso
                    shouhizeiInfo.JigyobunruiHohoKbn.Equals("0")) Then

            Else
                If shouhizeiInfo.KazeiKbn.Equals("1") AndAlso
                   shouhizeiInfo.JigyobunruiKbn = True AndAlso
                   shouhizeiInfo.JigyobunruiHohoKbn.Equals("1") Then

                    ' Maps 10–16, or an undecided 99 on an element "2" or "3" account, to 10 plus
                    ' the department's JigyoKbn, looked up by the Kashi department.
                    If (9 < Output.KashiKazeiKbn AndAlso Output.KashiKazeiKbn < 17) OrElse
                   (KashiKamoku(0).KazeiKbn = 99 AndAlso Output.KashiKazeiKbn = 99 AndAlso ("2".Equals(KashiYosoId) OrElse "3".Equals(KashiYosoId))) Then
                        Dim zaiKomonsakiBumon As CmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfoRow() =
                          CType(dataBumon.M_CmmZaiKomonsakiBumonInfo.Select(String.Format(
                          "BumonNaibuID = {0} ", inputdata.CShiwakeDs.M_ZaiShiwakeDenpyo(0).KashiBumonNaibuID)),
                                CmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfoRow())
                        If 0 < zaiKomonsakiBumon.Length Then
                            Select Case zaiKomonsakiBumon(0).JigyoKbn
                                Case "1"
                                    Output.KashiKazeiKbn = 11
                                Case "2"
                                    Output.KashiKazeiKbn = 12
                                Case "3"
                                    Output.KashiKazeiKbn = 13
                                Case "4"
                                    Output.KashiKazeiKbn = 14
                                Case "5"
                                    Output.KashiKazeiKbn = 15
                                Case "6"
                                    Output.KashiKazeiKbn = 16
                                Case Else
                                    Output.KashiKazeiKbn = 10
                            End Select
                        End If
                    End If
                    ' Maps accounts in 20–26 to 20 plus JigyoKbn, with 20 for any other JigyoKbn
                    ' value.
                    If 19 < KashiKamoku(0).KazeiKbn AndAlso KashiKamoku(0).KazeiKbn < 27 Then

                        Dim zaiKomonsakiBumon As CmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfoRow() =
                          CType(dataBumon.M_CmmZaiKomonsakiBumonInfo.Select(String.Format(
                          "BumonNaibuID = {0} ", inputdata.CShiwakeDs.M_ZaiShiwakeDenpyo(0).KashiBumonNaibuID)),
                                CmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfoRow())
                        If 0 < zaiKomonsakiBumon.Length Then
                            Select Case zaiKomonsakiBumon(0).JigyoKbn

                                Case "1"
                                    Output.KashiKazeiKbn = 21
                                Case "2"
                                    Output.KashiKazeiKbn = 22
                                Case "3"
                                    Output.KashiKazeiKbn = 23
                                Case "4"
                                    Output.KashiKazeiKbn = 24
                                Case "5"
                                    Output.KashiKazeiKbn = 25
                                Case "6"
                                    Output.KashiKazeiKbn = 26
                                Case Else
                                    Output.KashiKazeiKbn = 20

                            End Select
                        End If
                    End If
                End If
            End If

            '算出された税率でタブストップ
            If kashiZeiritsuHenkoKbn.Equals("1") Then
                ' ZeiritsuHenkoKbn "1" makes the Kashi ZeiritsuKbn a tab stop.
                Output.KashiZeiritsuKbnTabStopKbn = True '貸 計算区分(税率区分)タブストップ区分
            End If

            'ヘッダに一度も課税区分が入っていない場合、フォーカスをあてる
            If KashiKamoku(0).KazeiKbn = 99 Then

                ' KazeiKbn tab stop when the account has KazeiKbn 99 and no sub-account KazeiKbn
                ' is available.
                If KashiHojoKamokuData Is Nothing OrElse KashiHojoKamokuData.Length = 0 Then
                    Output.KashiKazeiKbnTabStopKbn = True '貸 課税区分タブストップ区分
                Else
                    If KashiHojoKamokuData(0).IsKazeiKbnNull Then
                        Output.KashiKazeiKbnTabStopKbn = True '貸 課税区分タブストップ区分
                    End If
                End If

            End If

        End If

        ' Same InputKbn reconciliation with ShohizeiShoriHoho as on the Kari side.
        If Output.KashiInputKbn.Equals("1") AndAlso shouhizeiInfo.ShohizeiShoriHoho.Equals("1") Then
            Output.KashiInputKbn = "2"
        End If
        If Output.KashiInputKbn.Equals("2") AndAlso shouhizeiInfo.ShohizeiShoriHoho.Equals("0") Then
            Output.KashiInputKbn = "1"
        End If

        '貸方の課税区分が未確定の場合
        If Output.KashiKazeiKbn = 99 Then
            ' For a Kashi KazeiKbn still at 99: 10 for element "2" or "3", otherwise 40 with
            ' SeikyuKbn "2" lifted to "1".
            If "2".Equals(KashiYosoId) OrElse "3".Equals(KashiYosoId) Then
                Output.KashiKazeiKbn = 10
            Else
                Output.KashiKazeiKbn = 40
                If "2".Equals(Output.KashiSeikyuKbn) Then
                    Output.KashiSeikyuKbn = "1"
                End If
            End If
        End If

        'ここから先ダイアログ用の値設定処理
        '消費税区分選択ダイアログに対する制御処理
        'このロジックは、フリーコード変換設定を行う為、アプリ依存
        'まず、仮受消費税とされている勘定科目が借方勘定科目として使用されている場合
        If inputdata.CShiwakeDs.M_ZaiShiwakeDenpyo(0).KariKamokuNaibuID = kariukeShohizeiNaibuCode Then
            ' Fixed values for the special accounts override everything computed above.
            ' ZeiritsuKbn "*" is resolved to a concrete rate further down when more than one rate
            ' exists.
            Output.KariInputKbn = "0"                '借 入力区分
            Output.KariZeiritsuKbn = "*"               '借 税率区分
            Output.KariKazeiKbn = 10                   '借 課税区分
            Output.KariSeikyuKbn = "2"             '借 請求区分
        End If

        '借方が仮払消費税の場合
        If inputdata.CShiwakeDs.M_ZaiShiwakeDenpyo(0).KariKamokuNaibuID = karibaraiShohizeiNaibuCode Then
            ' The karibarai account gets KazeiKbn 40 and SeikyuKbn "1".
            Output.KariInputKbn = "0"                '借 入力区分
            Output.KariZeiritsuKbn = "*"               '借 税率区分
            Output.KariKazeiKbn = 40                   '借 課税区分
            Output.KariSeikyuKbn = "1"                  '借 請求区分
        End If

        '同じく仮受消費税とされている勘定科目が貸方勘定科目として使用されている場合
        If inputdata.CShiwakeDs.M_ZaiShiwakeDenpyo(0).KashiKamokuNaibuID = kariukeShohizeiNaibuCode Then
            ' The same fixed values apply when the kariuke account is on the Kashi side.
            Output.KashiInputKbn = "0"               '貸 入力区分
            Output.KashiZeiritsuKbn = "*"              '貸 税率区分
            Output.KashiKazeiKbn = 10                 '貸 課税区分
            Output.KashiSeikyuKbn = "2"             '貸 請求区分
        End If

        '同じく仮払消費税とされている勘定科目が貸方勘定科目として使用されている場合
        If inputdata.CShiwakeDs.M_ZaiShiwakeDenpyo(0).KashiKamokuNaibuID = karibaraiShohizeiNaibuCode Then
            ' The karibarai account on the Kashi side gets KazeiKbn 40 and SeikyuKbn "1".
            Output.KashiInputKbn = "0"               '貸 入力区分
            Output.KashiZeiritsuKbn = "*"              '貸 税率区分
            Output.KashiKazeiKbn = 40                 '貸 課税区分
            Output.KashiSeikyuKbn = "1"            '貸 請求区分
        End If

        ' The settings-table step runs only when both sides have an account; with one side
        ' missing, the values from the account rows stand.
        If kariKanjoKamoku Then
            If kashiKanjoKamoku Then
                '貸借両方に勘定科目がある場合

                Dim kiKbn As ZaiFwConst.KiKbn
                ' KiKbn.ToJiki when the voucher date is after the client's ToJigyoNendo;
                ' otherwise, including a null date, ToTouki.
                If Not inputdata.CShiwakeDs.M_ZaiShiwakeDenpyo(0).IsDenpyoDateNull() AndAlso
                userContext.Komonsaki.ToJigyoNendo < inputdata.CShiwakeDs.M_ZaiShiwakeDenpyo(0).DenpyoDate Then
                    kiKbn = ZaiFwConst.KiKbn.ToJiki
                Else
                    kiKbn = ZaiFwConst.KiKbn.ToTouki
                End If

                ' This first lookup uses the current output KazeiKbn with ShoriKbn "0" and a new
                ' True invalid-use setting. Its only purpose is to get ShikibetsuKbn1 and
                ' ShikibetsuKbn2 for matching.
                kariKazeiInfo = zeiritsu.GetKazeiKbnInfo(userContext, inputdata.KazeiKbnDs,
                                                        shouhizeiInfo.JigyobunruiKbn,
                                                        shouhizeiInfo.KazeiKbn, Output.KariKazeiKbn, "0", kiKbn, New ZaiFwInvalidKazeiKbnUseSettingData(True))

                Dim kariShikibetsuKbn1 As String
                Dim kariShikibetsuKbn2 As String
                ' The special accounts match settings rows with ShikibetsuKbn1 "0" whatever their
                ' KazeiKbn info says; ShikibetsuKbn2 still comes from the lookup.
                If inputdata.CShiwakeDs.M_ZaiShiwakeDenpyo(0).KariKamokuNaibuID = kariukeShohizeiNaibuCode OrElse inputdata.CShiwakeDs.M_ZaiShiwakeDenpyo(0).KariKamokuNaibuID = karibaraiShohizeiNaibuCode Then
                    kariShikibetsuKbn1 = "0"
                    kariShikibetsuKbn2 = kariKazeiInfo.ShikibetsuKbn2
                Else
                    kariShikibetsuKbn1 = kariKazeiInfo.ShikibetsuKbn1
                    kariShikibetsuKbn2 = kariKazeiInfo.ShikibetsuKbn2
                End If

                ' Same lookup for the Kashi side's current KazeiKbn.
                kashiKazeiInfo = zeiritsu.GetKazeiKbnInfo(userContext, inputdata.KazeiKbnDs,
                                                        shouhizeiInfo.JigyobunruiKbn,
                                                        shouhizeiInfo.KazeiKbn, Output.KashiKazeiKbn, "0", kiKbn, New ZaiFwInvalidKazeiKbnUseSettingData(True))

                Dim kashiShikibetsuKbn1 As String
                Dim kashiShikibetsuKbn2 As String
                ' The special-account rule also applies on the Kashi side.
                If inputdata.CShiwakeDs.M_ZaiShiwakeDenpyo(0).KashiKamokuNaibuID = kariukeShohizeiNaibuCode OrElse inputdata.CShiwakeDs.M_ZaiShiwakeDenpyo(0).KashiKamokuNaibuID = karibaraiShohizeiNaibuCode Then
                    kashiShikibetsuKbn1 = "0"
                    kashiShikibetsuKbn2 = kashiKazeiInfo.ShikibetsuKbn2
                Else
                    kashiShikibetsuKbn1 = kashiKazeiInfo.ShikibetsuKbn1
                    kashiShikibetsuKbn2 = kashiKazeiInfo.ShikibetsuKbn2
                End If

                ' Linear scan for the first row whose four search columns equal the two element
                ' IDs and the two ShikibetsuKbn1 values.
                For Each kazeiKbnData As ZaiKazeiKbnSetteiData.M_ZaiKazeiKbnSetteiRow In inputdata.KazeiKbnSetteiDs.M_ZaiKazeiKbnSettei
                    If elementId.Equals(kazeiKbnData.SearchKariYoso1) AndAlso
                       kariShikibetsuKbn1.Equals(kazeiKbnData.SearchKariShikibetsuKbn1) AndAlso
                       KashiYosoId.Equals(kazeiKbnData.SearchKashiYoso1) AndAlso
                       kashiShikibetsuKbn1.Equals(kazeiKbnData.SearchKashiShikibetsuKbn1) Then
                        ' For example, if rows 0 and 1 do not match and row 2 does, shohizeiCount
                        ' is 2 at the match, so minZeiritsuKbn indexes that same row below.
                        minZeiritsuKbn = shohizeiCount
                        Exit For
                    End If
                    shohizeiCount = shohizeiCount + 1
                Next

                ' With no matching row both sides are reset and returned, which skips the rate and
                ' SeikyuKbn steps.
                If minZeiritsuKbn = -1 Then

                    Output.KariInputKbn = "0" '借 入力区分
                    Output.KariZeiritsuKbn = "0" '借 税率区分
                    Output.KariKazeiKbn = 0 '借 課税区分
                    Output.KariSeikyuKbn = "2" '借 請求区分

                    Output.KashiInputKbn = "0" '貸 入力区分
                    Output.KashiZeiritsuKbn = "0" '貸 税率区分
                    Output.KashiKazeiKbn = 0 '貸 課税区分
                    Output.KashiSeikyuKbn = "2" '貸 請求区分

                    Output.KariKazeiKbnTabStopKbn = False    '借 課税区分タブストップ区分
                    Output.KariZeiritsuKbnTabStopKbn = False '借 計算区分(税率区分)タブストップ区分
                    Output.KashiKazeiKbnTabStopKbn = False   '貸 課税区分タブストップ区分
                    Output.KashiZeiritsuKbnTabStopKbn = False '貸 計算区分(税率区分)タブストップ区分

                    Return Output

                End If
                ' The row's KariDefaultKazeiKbn replaces the current value only when their
                ' ShikibetsuKbn2 differ, so a current value in the default's group is kept. For
                ' example, current 12 and default 10 with equal ShikibetsuKbn2 leave 12.
                kariKazeiInfo = zeiritsu.GetKazeiKbnInfo(userContext, inputdata.KazeiKbnDs,
                                                        shouhizeiInfo.JigyobunruiKbn,
                                                        shouhizeiInfo.KazeiKbn, inputdata.KazeiKbnSetteiDs.M_ZaiKazeiKbnSettei(minZeiritsuKbn).KariDefaultKazeiKbn, "0", kiKbn, New ZaiFwInvalidKazeiKbnUseSettingData(True))

                ' The comparison uses ShikibetsuKbn2 saved from the first lookup, before
                ' kariKazeiInfo was overwritten.
                If Not kariShikibetsuKbn2.Equals(kariKazeiInfo.ShikibetsuKbn2) Then
                    Output.KariKazeiKbn = inputdata.KazeiKbnSetteiDs.M_ZaiKazeiKbnSettei(minZeiritsuKbn).KariDefaultKazeiKbn
                End If

                ' Department mapping is repeated for a value that may have been replaced. Both
                ' ranges here test the output, and a value mapped to 11–16 does not fall in 20–26.
                If shouhizeiInfo.KazeiKbn.Equals("1") AndAlso
                   shouhizeiInfo.JigyobunruiKbn = True AndAlso
                   shouhizeiInfo.JigyobunruiHohoKbn.Equals("1") Then
                    If 9 < Output.KariKazeiKbn AndAlso Output.KariKazeiKbn < 17 Then
                        Dim zaiKomonsakiBumon As CmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfoRow() =
                          CType(dataBumon.M_CmmZaiKomonsakiBumonInfo.Select(String.Format(
                          "BumonNaibuID = {0}", inputdata.CShiwakeDs.M_ZaiShiwakeDenpyo(0).KariBumonNaibuID)),
                                CmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfoRow())
                        If 0 < zaiKomonsakiBumon.Length Then
                            Select Case zaiKomonsakiBumon(0).JigyoKbn

                                Case "1"
                                    Output.KariKazeiKbn = 11
                                Case "2"
                                    Output.KariKazeiKbn = 12
                                Case "3"
                                    Output.KariKazeiKbn = 13
                                Case "4"
                                    Output.KariKazeiKbn = 14
                                Case "5"
                                    Output.KariKazeiKbn = 15
                                Case "6"
                                    Output.KariKazeiKbn = 16
                                Case Else
                                    Output.KariKazeiKbn = 10

                            End Select
                        End If
                    End If
                    ' This range also catches a default taken from the settings row.
                    If 19 < Output.KariKazeiKbn AndAlso Output.KariKazeiKbn < 27 Then

                        Dim zaiKomonsakiBumon As CmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfoRow() =
                          CType(dataBumon.M_CmmZaiKomonsakiBumonInfo.Select(String.Format(
                          "BumonNaibuID = {0}", inputdata.CShiwakeDs.M_ZaiShiwakeDenpyo(0).KariBumonNaibuID)),
                                CmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfoRow())
                        If 0 < zaiKomonsakiBumon.Length Then
                            Select Case zaiKomonsakiBumon(0).JigyoKbn

                                Case "1"
                                    Output.KariKazeiKbn = 21
                                Case "2"
                                    Output.KariKazeiKbn = 22
                                Case "3"
                                    Output.KariKazeiKbn = 23
                                Case "4"
                                    Output.KariKazeiKbn = 24
                                Case "5"
                                    Output.KariKazeiKbn = 25
                                Case "6"
                                    Output.KariKazeiKbn = 26
                                Case Else
                                    Output.KariKazeiKbn = 20

                            End Select
                        End If
                    End If
                End If


                ' The final lookup for the settled KazeiKbn decides applicability. If it does not
                ' apply, InputKbn, ZeiritsuKbn, SeikyuKbn and the tab stops are reset while
                ' KazeiKbn itself is kept; if SeikyuKbn does not apply it becomes "2"; otherwise a
                ' "2" becomes "1".
                kariKazeiInfo = zeiritsu.GetKazeiKbnInfo(userContext, inputdata.KazeiKbnDs,
                                                        shouhizeiInfo.JigyobunruiKbn,
                                                        shouhizeiInfo.KazeiKbn, Output.KariKazeiKbn, "0", kiKbn, New ZaiFwInvalidKazeiKbnUseSettingData(True))


                '課税区分が有効でない場合
                If kariKazeiInfo.KazeiYukoKbn.Equals("0") Then
                    Output.KariInputKbn = "0"
                    Output.KariZeiritsuKbn = "0"
                    Output.KariSeikyuKbn = "2"
                    Output.KariKazeiKbnTabStopKbn = False    '借 課税区分タブストップ区分
                    Output.KariZeiritsuKbnTabStopKbn = False '借 計算区分(税率区分)タブストップ区分
                Else
                    If kariKazeiInfo.SeikyuYukoKbn.Equals("0") Then '請求区分が有効でない場合
                        Output.KariSeikyuKbn = "2"
                    Else
                        If Output.KariSeikyuKbn.Equals("2") Then   '借方請求区分が初期選択の場合
                            Output.KariSeikyuKbn = "1"
                        End If
                    End If
                End If

                ' Same default-replacement rule for the Kashi side, using KashiDefaultKazeiKbn
                ' from the same row.
                kashiKazeiInfo = zeiritsu.GetKazeiKbnInfo(userContext, inputdata.KazeiKbnDs,
                                                        shouhizeiInfo.JigyobunruiKbn,
                                                        shouhizeiInfo.KazeiKbn, inputdata.KazeiKbnSetteiDs.M_ZaiKazeiKbnSettei(minZeiritsuKbn).KashiDefaultKazeiKbn, "0", kiKbn, New ZaiFwInvalidKazeiKbnUseSettingData(True))

                ' Compared with the Kashi ShikibetsuKbn2 saved from the first lookup.
                If Not kashiShikibetsuKbn2.Equals(kashiKazeiInfo.ShikibetsuKbn2) Then
                    Output.KashiKazeiKbn = inputdata.KazeiKbnSetteiDs.M_ZaiKazeiKbnSettei(minZeiritsuKbn).KashiDefaultKazeiKbn
                End If

                ' Department mapping for the Kashi side under the same settings condition.
                If shouhizeiInfo.KazeiKbn.Equals("1") AndAlso
                   shouhizeiInfo.JigyobunruiKbn = True AndAlso
                   shouhizeiInfo.JigyobunruiHohoKbn.Equals("1") Then
                    If 9 < Output.KashiKazeiKbn AndAlso Output.KashiKazeiKbn < 17 Then
                        Dim zaiKomonsakiBumon As CmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfoRow() =
                          CType(dataBumon.M_CmmZaiKomonsakiBumonInfo.Select(String.Format(
                          "BumonNaibuID = {0}", inputdata.CShiwakeDs.M_ZaiShiwakeDenpyo(0).KashiBumonNaibuID)),
                                CmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfoRow())
                        If 0 < zaiKomonsakiBumon.Length Then
                            Select Case zaiKomonsakiBumon(0).JigyoKbn

                                Case "1"
                                    Output.KashiKazeiKbn = 11
                                Case "2"
                                    Output.KashiKazeiKbn = 12
                                Case "3"
                                    Output.KashiKazeiKbn = 13
                                Case "4"
                                    Output.KashiKazeiKbn = 14
                                Case "5"
                                    Output.KashiKazeiKbn = 15
                                Case "6"
                                    Output.KashiKazeiKbn = 16
                                Case Else
                                    Output.KashiKazeiKbn = 10
                            End Select
                        End If
                    End If
                    If 19 < Output.KashiKazeiKbn AndAlso Output.KashiKazeiKbn < 27 Then

                        Dim zaiKomonsakiBumon As CmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfoRow() =
                          CType(dataBumon.M_CmmZaiKomonsakiBumonInfo.Select(String.Format(
                          "BumonNaibuID = {0}", inputdata.CShiwakeDs.M_ZaiShiwakeDenpyo(0).KashiBumonNaibuID)),
                                CmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfoRow())
                        If 0 < zaiKomonsakiBumon.Length Then
                            Select Case zaiKomonsakiBumon(0).JigyoKbn

                                Case "1"
                                    Output.KashiKazeiKbn = 21
                                Case "2"
                                    Output.KashiKazeiKbn = 22
                                Case "3"
                                    Output.KashiKazeiKbn = 23
                                Case "4"
                                    Output.KashiKazeiKbn = 24
                                Case "5"
                                    Output.KashiKazeiKbn = 25
                                Case "6"
                                    Output.KashiKazeiKbn = 26
                                Case Else
                                    Output.KashiKazeiKbn = 20

                            End Select
                        End If
                    End If
                End If


                ' The final Kashi lookup. Its SeikyuYukoKbn also decides below whether the Kashi
                ' SeikyuKbn is reconciled with the SeikyuKbn lists.
                kashiKazeiInfo = zeiritsu.GetKazeiKbnInfo(userContext, inputdata.KazeiKbnDs,
                                                        shouhizeiInfo.JigyobunruiKbn,
                                                        shouhizeiInfo.KazeiKbn, Output.KashiKazeiKbn, "0", kiKbn, New ZaiFwInvalidKazeiKbnUseSettingData(True))

                '課税区分が有効でない場合
                If kashiKazeiInfo.KazeiYukoKbn.Equals("0") Then
                    Output.KashiInputKbn = "0"
                    Output.KashiZeiritsuKbn = "0"
                    Output.KashiSeikyuKbn = "2"
                    Output.KashiKazeiKbnTabStopKbn = False   '貸 課税区分タブストップ区分
                    Output.KashiZeiritsuKbnTabStopKbn = False '貸 計算区分(税率区分)タブストップ区分
                Else
                    If kashiKazeiInfo.SeikyuYukoKbn.Equals("0") Then '請求区分が有効でない場合
                        Output.KashiSeikyuKbn = "2"
                    Else
                        If Output.KashiSeikyuKbn.Equals("2") Then
                            Output.KashiSeikyuKbn = "1"
                        End If
                    End If
                End If

            End If

        End If

        ' denpyoDate2 falls back to ToJigyoNendo, the same date the callers used to build
        ' zeiritsuKbnData.
        Dim denpyoDate2 As Date
        If inputdata.CShiwakeDs.M_ZaiShiwakeDenpyo(0).NDenpyoDate Is DBNull.Value Then
            denpyoDate2 = userContext.Komonsaki.ToJigyoNendo
        Else
            denpyoDate2 = inputdata.CShiwakeDs.M_ZaiShiwakeDenpyo(0).DenpyoDate
        End If

        '税率区分制御
        If 1 <= zeiritsuKbnData.Length Then

            ' A concrete ZeiritsuKbn becomes "*" when CheckZeiritsu reports it absent from the
            ' list or listed first as IsBeforeTermNewTax. "0" and "*" are left alone, and an empty
            ' list skips the whole step.
            If Not Output.KariZeiritsuKbn = "0" Then
                If Not "*".Equals(Output.KariZeiritsuKbn) Then
                    If CheckZeiritsu(Output.KariZeiritsuKbn, zeiritsuKbnData) Then
                        Output.KariZeiritsuKbn = "*"
                    End If
                End If
            End If

            ' Same replacement for the Kashi ZeiritsuKbn.
            If Not Output.KashiZeiritsuKbn = "0" Then
                If Not "*".Equals(Output.KashiZeiritsuKbn) Then
                    If CheckZeiritsu(Output.KashiZeiritsuKbn, zeiritsuKbnData) Then
                        Output.KashiZeiritsuKbn = "*"
                    End If
                End If
            End If

        End If

        '税率が複数ある場合
        If 1 < zeiritsuKbnData.Length Then
            '借方・貸方どちらかに標準税率がある場合
            If "*".Equals(Output.KariZeiritsuKbn) OrElse "*".Equals(Output.KashiZeiritsuKbn) Then
                ' With more than one rate, "*" is resolved to the ZeiritsuKbn with the highest
                ' Zeiritsu among entries that are neither reduced nor IsBeforeTermNewTax. Ties
                ' keep the earlier entry because of the strict "<". For example, (A, 5), (B, 8)
                ' and (C, 8, reduced) give B.
                For i As Integer = 0 To zeiritsuKbnData.Length - 1
                    If Not zeiritsuKbnData(i).IsReducedTax AndAlso
                       Not zeiritsuKbnData(i).IsBeforeTermNewTax AndAlso
                   zeiritsuKbn_Zeiritsu < zeiritsuKbnData(i).Zeiritsu Then
                        '最大の税率区分を保持
                        zeiritsuKbn = zeiritsuKbnData(i).ZeiritsuKbn
                        zeiritsuKbn_Zeiritsu = zeiritsuKbnData(i).Zeiritsu
                    End If
                Next
                ' With exactly one rate "*" stays as it is. If no entry qualified, zeiritsuKbn is
                ' still String.Empty and that is what gets written.
                If "*".Equals(Output.KariZeiritsuKbn) Then
                    Output.KariZeiritsuKbn = zeiritsuKbn
                End If
                If "*".Equals(Output.KashiZeiritsuKbn) Then
                    Output.KashiZeiritsuKbn = zeiritsuKbn
                End If
            End If
        End If

        '消費税率の検証
        If denpyoDate2 < #4/1/2015# Then
            ' Before the earlier cutoff literal, KazeiKbn 16 and 26 step down by one, to 15 and
            ' 25.
            If Output.KariKazeiKbn = 16 OrElse Output.KariKazeiKbn = 26 Then
                Output.KariKazeiKbn -= 1
            End If
            If Output.KashiKazeiKbn = 16 OrElse Output.KashiKazeiKbn = 26 Then
                Output.KashiKazeiKbn -= 1
            End If
        End If

        '消費税率の検証
        If denpyoDate2 < #10/1/2015# Then
            ' Before the later cutoff literal, the nine codes 42–44, 52–54 and 62–64 reset that
            ' side to its reset values.
            Select Case Output.KariKazeiKbn
                Case 42, 43, 44, 52, 53, 54, 62, 63, 64

                    Output.KariInputKbn = "0"
                    Output.KariZeiritsuKbn = "0"
                    Output.KariKazeiKbn = 0
                    Output.KariSeikyuKbn = "2"
                    Output.KariKazeiKbnTabStopKbn = False
                    Output.KariZeiritsuKbnTabStopKbn = False
            End Select
            ' The same reset applies independently to the Kashi side.
            Select Case Output.KashiKazeiKbn
                Case 42, 43, 44, 52, 53, 54, 62, 63, 64

                    Output.KashiInputKbn = "0"
                    Output.KashiZeiritsuKbn = "0"
                    Output.KashiKazeiKbn = 0
                    Output.KashiSeikyuKbn = "2"
                    Output.KashiKazeiKbnTabStopKbn = False
                    Output.KashiZeiritsuKbnTabStopKbn = False
            End Select
        End If

        ' The master runs from the client's FromJigyoNendo to targetDate with two True flags. It
        ' is used only to find a replacement when the output SeikyuKbn is missing from the
        ' date-filtered list.
        Dim seikyuKbnMaster As System.Collections.ObjectModel.ReadOnlyCollection(Of ZaiFwSeikyuKbnData) =
                New ZaiFwSeikyuKbnLogic().GetSeikyuKbnMaster(userContext,
                                            userContext.Komonsaki.FromJigyoNendo,
                                            targetDate, True, True)

        ' The effective list is for ToJigyoNendo (voucher date or targetDate), taking the basic
        ' info's UseKeikasochiOutSide and UseKeikasochiKimatsu into account.
        Dim seikyuKbnData As System.Collections.ObjectModel.ReadOnlyCollection(Of ZaiFwSeikyuKbnData) =
                New ZaiFwSeikyuKbnLogic().GetSeikyuKbn(userContext,
                                            ToJigyoNendo,
                                            inputdata.BasicInfoDs.M_ZaiBasicInfo(0).UseKeikasochiOutSide,
                                            inputdata.BasicInfoDs.M_ZaiBasicInfo(0).UseKeikasochiKimatsu)


        '借方の場合
        If (kariKanjoKamoku AndAlso kariKazeiInfo Is Nothing) OrElse
           (kariKazeiInfo IsNot Nothing AndAlso kariKazeiInfo.SeikyuYukoKbn.Equals("1")) Then

            ' Runs when the Kari account exists and no lookup was made, or when the last lookup
            ' says SeikyuKbn applies. A code found in the effective list is kept. If it is missing
            ' from both the effective list and the master, the value is left unchanged.
            Dim kariSeikyuInfo As ZaiFwSeikyuKbnData = seikyuKbnData.FirstOrDefault(Function(x) x.SeikyuKbn = Output.KariSeikyuKbn)
            If kariSeikyuInfo Is Nothing Then
                Dim kariSeikyuMasterInfo As ZaiFwSeikyuKbnData = seikyuKbnMaster.FirstOrDefault(Function(x) x.SeikyuKbn = Output.KariSeikyuKbn)
                If kariSeikyuMasterInfo IsNot Nothing Then
                    ' A replacement must share ControlKbn and Remarks with the master entry. Equal
                    ' UseOutSide is required only when the master's UseOutSide equals the fixed
                    ' literal.
                    Dim kariSeikyuControlInfo As ZaiFwSeikyuKbnData = seikyuKbnData.FirstOrDefault(
                        Function(x) x.ControlKbn = kariSeikyuMasterInfo.ControlKbn AndAlso
                                    x.Remarks = kariSeikyuMasterInfo.Remarks AndAlso
                                    ((kariSeikyuMasterInfo.UseOutSide = #12/31/9998# AndAlso x.UseOutSide = kariSeikyuMasterInfo.UseOutSide) OrElse
                                     kariSeikyuMasterInfo.UseOutSide <> #12/31/9998#))
                    If kariSeikyuControlInfo IsNot Nothing Then
                        Output.KariSeikyuKbn = kariSeikyuControlInfo.SeikyuKbn
                    Else
                        ' With no replacement, a master entry starting after ToJigyoNendo gives
                        ' "1", and one that has already started resets the whole Kari side.
                        If kariSeikyuMasterInfo.FromDate > ToJigyoNendo Then
                            Output.KariSeikyuKbn = "1"
                        Else
                            Output.KariInputKbn = "0"
                            Output.KariZeiritsuKbn = "0"
                            Output.KariKazeiKbn = 0
                            Output.KariSeikyuKbn = "2"
                            Output.KariKazeiKbnTabStopKbn = False    '借 課税区分タブストップ区分
                            Output.KariZeiritsuKbnTabStopKbn = False '借 計算区分(税率区分)タブストップ区分
                        End If
                    End If
                End If
            Else
                Output.KariSeikyuKbn = kariSeikyuInfo.SeikyuKbn
            End If
        End If


        '貸方の場合
        If (kashiKanjoKamoku AndAlso kashiKazeiInfo Is Nothing) OrElse
           (kashiKazeiInfo IsNot Nothing AndAlso kashiKazeiInfo.SeikyuYukoKbn.Equals("1")) Then

            ' Same reconciliation for the Kashi side, driven by kashiKanjoKamoku and the last
            ' Kashi lookup.
            Dim kashiSeikyuInfo As ZaiFwSeikyuKbnData = seikyuKbnData.FirstOrDefault(Function(x) x.SeikyuKbn = Output.KashiSeikyuKbn)
            If kashiSeikyuInfo Is Nothing Then
                Dim kashiSeikyuMasterInfo As ZaiFwSeikyuKbnData = seikyuKbnMaster.FirstOrDefault(Function(x) x.SeikyuKbn = Output.KashiSeikyuKbn)
                If kashiSeikyuMasterInfo IsNot Nothing Then
                    Dim kashiSeikyuControlInfo As ZaiFwSeikyuKbnData = seikyuKbnData.FirstOrDefault(
                        Function(x) x.ControlKbn = kashiSeikyuMasterInfo.ControlKbn AndAlso
                                    x.Remarks = kashiSeikyuMasterInfo.Remarks AndAlso
                                    ((kashiSeikyuMasterInfo.UseOutSide = #12/31/9998# AndAlso x.UseOutSide = kashiSeikyuMasterInfo.UseOutSide) OrElse
                                     kashiSeikyuMasterInfo.UseOutSide <> #12/31/9998#))
                    If kashiSeikyuControlInfo IsNot Nothing Then
                        Output.KashiSeikyuKbn = kashiSeikyuControlInfo.SeikyuKbn
                    Else
                        If kashiSeikyuMasterInfo.FromDate > ToJigyoNendo Then
                            Output.KashiSeikyuKbn = "1"
                        Else
                            Output.KashiInputKbn = "0"
                            Output.KashiZeiritsuKbn = "0"
                            Output.KashiKazeiKbn = 0
                            Output.KashiSeikyuKbn = "2"
                            Output.KashiKazeiKbnTabStopKbn = False    '貸 課税区分タブストップ区分
                            Output.KashiZeiritsuKbnTabStopKbn = False '貸 計算区分(税率区分)タブストップ区分
                        End If
                    End If
                End If
            Else
                Output.KashiSeikyuKbn = kashiSeikyuInfo.SeikyuKbn
            End If
        End If

        ' Values for both sides plus the four tab-stop flags.
        Return Output

    End Function


    ''' <summary>
    ''' 仕訳消費税区分エラーチェック処理（DBレス）
    ''' </summary>
    ''' <param name="userContext">ログインユーザーコンテキスト</param>
    ''' <param name="inputData">仕訳消費税区分エラーチェック入力項目</param>
    ''' <param name="dataYosoShikibetsu"></param>
    ''' <returns>入力された値に誤りが無いかをチェックする処理です</returns>
    Public Function IsShiwakeKazeiKbnErrorDBLess(
                                ByVal userContext As UserContextData,
                                ByVal inputData As ZaiFw2ShiwakeKazeiKbnErrCheckInputData,
                                ByVal kariukeShohizeiNaibuID As Integer,
                                ByVal karibaraiShohizeiNaibuID As Integer,
                                ByVal dataYosoShikibetsu As ZaiYosoShikibetsuData,
                                ByVal dataKamoku As ZaiKanjoKamokuData,
                                ByVal dataHojo As ZaiHojoKamokuData,
                                ByVal komonsakiInfo As CmmKomonsakiInfoData,
                                ByVal komonsakiEarlyShohizeiInfo As CmmKomonsakiEarlyShohizeiInfoData,
                                    ByVal basicInfo As ZaiBasicInfoData) As Integer

        ' seikyuKbnData Nothing makes the DB-less2 check load the SeikyuKbn list for the voucher
        ' date. isAllCheck False makes it return the first failure as one code instead of a bit
        ' mask.
        Return IsShiwakeKazeiKbnErrorDBLess2(userContext,
                                inputData,
                                kariukeShohizeiNaibuID,
                                karibaraiShohizeiNaibuID,
                                dataYosoShikibetsu,
                                dataKamoku,
                                dataHojo,
                                komonsakiInfo,
                                komonsakiEarlyShohizeiInfo,
                                    basicInfo,
                                Nothing,
                                False)
    End Function


    ''' <summary>
    ''' 仕訳消費税区分エラーチェック処理（DBレス）(消費税率廃止対応)
    ''' </summary>
    ''' <param name="userContext">ログインユーザーコンテキスト</param>
    ''' <param name="inputData">仕訳消費税区分エラーチェック入力項目</param>
    ''' <param name="dataYosoShikibetsu"></param>
    ''' <returns>入力された値に誤りが無いかをチェックする処理です</returns>
    Public Function IsShiwakeKazeiKbnErrorDBLess2(
                                ByVal userContext As UserContextData,
                                ByVal inputData As ZaiFw2ShiwakeKazeiKbnErrCheckInputData,
                                ByVal kariukeShohizeiNaibuID As Integer,
                                ByVal karibaraiShohizeiNaibuID As Integer,
                                ByVal dataYosoShikibetsu As ZaiYosoShikibetsuData,
                                ByVal dataKamoku As ZaiKanjoKamokuData,
                                ByVal dataHojo As ZaiHojoKamokuData,
                                ByVal komonsakiInfo As CmmKomonsakiInfoData,
                                ByVal komonsakiEarlyShohizei As CmmKomonsakiEarlyShohizeiInfoData,
                                ByVal basicInfo As ZaiBasicInfoData,
                                ByVal seikyuKbnData As System.Collections.ObjectModel.ReadOnlyCollection(Of ZaiFwSeikyuKbnData),
                               ByVal isAllCheck As Boolean) As Integer

        ' Stay Nothing for a side whose KamokuNaibuID is null.
        Dim kariKamoku As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow() = Nothing
        Dim kashiKamoku As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow() = Nothing
        Dim kariYosoId As String = Nothing
        Dim kariShikibetsuKbn1 As String = Nothing
        Dim kariKamokuKazeiKbn As Integer = 0
        Dim kashiYosoId As String = Nothing
        Dim kashiShikibetsuKbn1 As String = Nothing
        Dim kashiKamokuKazeiKbn As Integer = 0
        Dim denpyoDate As Date
        Dim kariHojoKamoku As ZaiHojoKamokuData.M_ZaiHojoKamokuRow()
        Dim kariKazeiInfo As ZaiFwKazeiKbnData
        Dim kariZeiritsu As ZaiFwZeiritsuListData
        Dim kashiHojoKamoku As ZaiHojoKamokuData.M_ZaiHojoKamokuRow()
        Dim kashiKazeiInfo As ZaiFwKazeiKbnData
        Dim kashiZeiritsu As ZaiFwZeiritsuListData
        Dim zeiritsuLogic As ZaiFwShohizeiKbnLogic
        Dim columnName As String
        Dim isBothKamoku As Boolean
        Dim kariKeikasochi As Boolean
        Dim kariInputKbnNashi As Boolean
        Dim kariSeikyuInfo As ZaiFwSeikyuKbnData
        Dim kashiKeikasochi As Boolean
        Dim kashiInputKbnNashi As Boolean
        Dim kashiSeikyuInfo As ZaiFwSeikyuKbnData
        Dim kiKbn As ZaiFwConst.KiKbn
        ' In all-check mode result is a bit mask: 1 InputKbn pair, 2 ZeiritsuKbn pair, 4/8/16/32
        ' Kari KazeiKbn/InputKbn/ZeiritsuKbn/SeikyuKbn, and 64/128/256/512 the same for Kashi.
        ' Otherwise the first failure returns 11–14, 21–24, 1 or 2. For example, a wrong Kari
        ' InputKbn with a wrong Kashi ZeiritsuKbn gives 8 Or 256 = 264.
        Dim result As Integer = 0

        ' One instance serves every KazeiKbn and rate lookup in this call.
        zeiritsuLogic = New ZaiFwShohizeiKbnLogic

        '初回時の呼出の場合
        If setFlg = False OrElse
           jimushoID <> userContext.JimushoID OrElse
           naibuID <> userContext.Komonsaki.NaibuID Then

            ' Same reset as GetShiwakeShohizeiKbnDefaultDBLess2, sharing its key, so the two
            ' DB-less methods do not reset each other for the same office and client.
            setFlg = True
            jimushoID = userContext.JimushoID
            naibuID = userContext.Komonsaki.NaibuID

            kariukeShohizeiNaibuCode = kariukeShohizeiNaibuID
            karibaraiShohizeiNaibuCode = karibaraiShohizeiNaibuID
            kanjoKamoku = Nothing
            hojoKamoku = Nothing
            bumonInfo = Nothing
            zeiritsuDs = Nothing
            komonsakiEarlyShohizeiDs = Nothing

            kariukeShohizeiEleKbn = New ArrayList
            karibaraiShohizeiEleKbn = New ArrayList
            taishakuContrastListEleKbn = New ArrayList
            profitsKamokuEleKbn = New ArrayList
            Dim YosoShikibetsu As ZaiYosoShikibetsuData.M_ZaiYosoShikibetsuRow

            '仮受消費税要素区分取得
            '仮払消費税要素区分取得
            '対借対象勘定科目対比一覧要素区分取得
            '収益勘定科目要素区分取得
            For Each YosoShikibetsu In dataYosoShikibetsu.M_ZaiYosoShikibetsu

                Select Case YosoShikibetsu.YosoShikibetsuID

                    Case ConKariukeShohizei
                        kariukeShohizeiEleKbn.Add(YosoShikibetsu.YosoKbn)

                    Case ConKaribaraiShohizei
                        karibaraiShohizeiEleKbn.Add(YosoShikibetsu.YosoKbn)

                    Case ConTaishakuContrastList
                        taishakuContrastListEleKbn.Add(YosoShikibetsu.YosoKbn)

                    Case ConProfitsKamoku
                        profitsKamokuEleKbn.Add(YosoShikibetsu.YosoKbn)
                End Select

            Next YosoShikibetsu

        End If

        ' KiKbn.ToJiki only when a voucher date exists and lies after the client's ToJigyoNendo.
        If Not inputData.CShiwakeDs.M_ZaiShiwakeDenpyo(0).IsDenpyoDateNull() AndAlso
           userContext.Komonsaki.ToJigyoNendo < inputData.CShiwakeDs.M_ZaiShiwakeDenpyo(0).DenpyoDate Then
            kiKbn = ZaiFwConst.KiKbn.ToJiki
        Else
            kiKbn = ZaiFwConst.KiKbn.ToTouki
        End If

        ' This date drives the settings, both date cutoffs and the SeikyuKbn list load.
        If inputData.CShiwakeDs.M_ZaiShiwakeDenpyo(0).NDenpyoDate Is DBNull.Value Then
            denpyoDate = userContext.Komonsaki.ToJigyoNendo
        Else
            denpyoDate = inputData.CShiwakeDs.M_ZaiShiwakeDenpyo(0).DenpyoDate
        End If

        ' The settings come from the caller's client, early-tax and basic info, not from cached
        ' fields.
        Dim shohizeiInfo As ZaiShohizeiSetting.ShohizeiInfo =
            New ZaiShohizeiSetting(komonsakiInfo, basicInfo, komonsakiEarlyShohizei).GetShohizeiSetting(denpyoDate)

        ' A value of -1 is replaced with the settings value; any other value from the caller is
        ' kept and passed to GetZeiritsu.
        If inputData.UseBeforeTermNewTax = -1 Then
            inputData.UseBeforeTermNewTax = shohizeiInfo.UseBeforeTermNewTax
        End If

        '免税事業者の場合
        If shohizeiInfo.IsMenzei Then
            ' A tax-exempt client passes every check with 0.
            Return result
        End If

        ' Cleared for each call because the same locals decide both the date cutoff and the
        ' InputKbn rules.
        kariKeikasochi = False
        kariInputKbnNashi = False
        kashiKeikasochi = False
        kashiInputKbnNashi = False

        ' kariKeikasochi marks the nine codes 42–44, 52–54 and 62–64; kariInputKbnNashi marks the
        ' six of them that need InputKbn "0".
        Select Case inputData.CShiwakeDs.M_ZaiShiwakeDenpyo(0).KariKazeiKbn
            Case 42, 43, 52, 53, 62, 63
                kariKeikasochi = True
                kariInputKbnNashi = True
            Case 44, 54, 64
                kariKeikasochi = True
        End Select

        Select Case inputData.CShiwakeDs.M_ZaiShiwakeDenpyo(0).KashiKazeiKbn
            Case 42, 43, 52, 53, 62, 63
                kashiKeikasochi = True
                kashiInputKbnNashi = True
            Case 44, 54, 64
                kashiKeikasochi = True
        End Select

        ' Loaded only when the caller gives no list; basicInfo must have a row 0.
        If seikyuKbnData Is Nothing Then
            seikyuKbnData = New ZaiFwSeikyuKbnLogic().GetSeikyuKbn(userContext, denpyoDate, basicInfo.M_ZaiBasicInfo(0).UseKeikasochiOutSide, basicInfo.M_ZaiBasicInfo(0).UseKeikasochiKimatsu)
        End If

        ' Either may be Nothing when the entered SeikyuKbn is not in the list. Both the per-side
        ' checks and the cross checks below depend on that.
        kariSeikyuInfo = seikyuKbnData.FirstOrDefault(Function(x) x.SeikyuKbn = inputData.CShiwakeDs.M_ZaiShiwakeDenpyo(0).KariSeikyuKbn)
        kashiSeikyuInfo = seikyuKbnData.FirstOrDefault(Function(x) x.SeikyuKbn = inputData.CShiwakeDs.M_ZaiShiwakeDenpyo(0).KashiSeikyuKbn)

        '借方のチェック
        If Not inputData.CShiwakeDs.M_ZaiShiwakeDenpyo(0).IsKariKamokuNaibuIDNull() Then
            ' A Kari account with a null KazeiKbn is a KazeiKbn error (4 or 11).
            If inputData.CShiwakeDs.M_ZaiShiwakeDenpyo(0).IsKariKazeiKbnNull() Then
                If isAllCheck Then
                    result = result Or 4
                Else
                    Return 11
                End If
            End If

            ' Uses ShoriKbn "0" and the caller's invalid-use setting. A failed lookup skips every
            ' Kari field check and reports 4 or 11 through the ElseIf at the end of this block.
            kariKazeiInfo = zeiritsuLogic.GetKazeiKbnInfo(userContext, inputData.KazeiKbnDs, shohizeiInfo.JigyobunruiKbn, shohizeiInfo.KazeiKbn,
                                                          inputData.CShiwakeDs.M_ZaiShiwakeDenpyo(0).KariKazeiKbn, "0", kiKbn, inputData.IsInvalidKazeiKbnUse)
            ' Date, InputKbn, ZeiritsuKbn and SeikyuKbn are checked in that order, so in single
            ' mode the earliest failing kind is the one reported.
            If kariKazeiInfo.Code = 0 Then
                ' Before the earlier cutoff literal, KazeiKbn 16 and 26 are KazeiKbn errors.
                If denpyoDate < #4/1/2015# Then
                    If inputData.CShiwakeDs.M_ZaiShiwakeDenpyo(0).KariKazeiKbn = 16 OrElse inputData.CShiwakeDs.M_ZaiShiwakeDenpyo(0).KariKazeiKbn = 26 Then
                        If isAllCheck Then
                            result = result Or 4
                        Else
                            Return 11
                        End If
                    End If
                End If

                ' Before the later cutoff literal, any kariKeikasochi code is a KazeiKbn error.
                If denpyoDate < #10/1/2015# Then
                    If kariKeikasochi Then
                        If isAllCheck Then
                            result = result Or 4
                        Else
                            Return 11
                        End If
                    End If
                End If

                '入力区分
                If inputData.CShiwakeDs.M_ZaiShiwakeDenpyo(0).KariKamokuNaibuID = karibaraiShohizeiNaibuCode OrElse
                   inputData.CShiwakeDs.M_ZaiShiwakeDenpyo(0).KariKamokuNaibuID = kariukeShohizeiNaibuCode Then
                    ' The special accounts must have InputKbn "0".
                    If Not inputData.CShiwakeDs.M_ZaiShiwakeDenpyo(0).KariInputKbn.Equals("0") Then
                        If isAllCheck Then
                            result = result Or 8
                        Else
                            Return 12
                        End If
                    End If
                ElseIf kariKazeiInfo.KazeiYukoKbn.Equals("1") Then
                    ' For an applicable KazeiKbn, InputKbn "1"/"2" is wrong for the six
                    ' kariInputKbnNashi codes, and any other InputKbn is wrong for every other
                    ' code. A non-applicable code needs "0".
                    If inputData.CShiwakeDs.M_ZaiShiwakeDenpyo(0).KariInputKbn.Equals("1") OrElse inputData.CShiwakeDs.M_ZaiShiwakeDenpyo(0).KariInputKbn.Equals("2") Then
                        If kariInputKbnNashi Then
                            If isAllCheck Then
                                result = result Or 8
                            Else
                                Return 12
                            End If
                        End If
                    ElseIf Not kariInputKbnNashi Then
                        If isAllCheck Then
                            result = result Or 8
                        Else
                            Return 12
                        End If
                    End If
                ElseIf Not inputData.CShiwakeDs.M_ZaiShiwakeDenpyo(0).KariInputKbn.Equals("0") Then
                    If isAllCheck Then
                        result = result Or 8
                    Else
                        Return 12
                    End If
                End If

                ' InputKbn must also agree with ShohizeiShoriHoho: "1" is refused under method "1"
                ' and "2" under method "0". These are the same pairs the default logic converts.
                If inputData.CShiwakeDs.M_ZaiShiwakeDenpyo(0).KariInputKbn.Equals("1") AndAlso shohizeiInfo.ShohizeiShoriHoho.Equals("1") Then
                    If isAllCheck Then
                        result = result Or 8
                    Else
                        Return 12
                    End If
                ElseIf inputData.CShiwakeDs.M_ZaiShiwakeDenpyo(0).KariInputKbn.Equals("2") AndAlso shohizeiInfo.ShohizeiShoriHoho.Equals("0") Then
                    If isAllCheck Then
                        result = result Or 8
                    Else
                        Return 12
                    End If
                End If

                '税率区分
                Dim kariZeiritsuDate As Date
                ' The rate date falls back to ToJigyoNendo when the voucher date is null.
                If Not inputData.CShiwakeDs.M_ZaiShiwakeDenpyo(0).IsDenpyoDateNull() Then
                    kariZeiritsuDate = inputData.CShiwakeDs.M_ZaiShiwakeDenpyo(0).DenpyoDate
                Else
                    kariZeiritsuDate = userContext.Komonsaki.ToJigyoNendo
                End If
                ' A non-zero Code from GetZeiritsu means the ZeiritsuKbn is not valid for that
                ' date and UseBeforeTermNewTax value.
                kariZeiritsu = zeiritsuLogic.GetZeiritsu(userContext, inputData.ZeiritsuDs, inputData.UseBeforeTermNewTax, kariZeiritsuDate, inputData.CShiwakeDs.M_ZaiShiwakeDenpyo(0).KariZeiritsuKbn)
                If kariZeiritsu.Code <> 0 Then
                    If isAllCheck Then
                        result = result Or 16
                    Else
                        Return 13
                    End If
                End If

                ' For an applicable KazeiKbn, "0" is refused and kariKeikasochi codes need a
                ' non-reduced rate of 8 or more. A non-applicable KazeiKbn accepts only "0".
                If kariKazeiInfo.KazeiYukoKbn.Equals("1") Then
                    If inputData.CShiwakeDs.M_ZaiShiwakeDenpyo(0).KariZeiritsuKbn.Equals("0") Then
                        If isAllCheck Then
                            result = result Or 16
                        Else
                            Return 13
                        End If
                    ElseIf kariKeikasochi AndAlso (kariZeiritsu.Zeiritsu < 8 OrElse kariZeiritsu.IsReducedTax) Then
                        If isAllCheck Then
                            result = result Or 16
                        Else
                            Return 13
                        End If
                    End If
                ElseIf Not inputData.CShiwakeDs.M_ZaiShiwakeDenpyo(0).KariZeiritsuKbn.Equals("0") Then
                    If isAllCheck Then
                        result = result Or 16
                    Else
                        Return 13
                    End If
                End If

                '請求区分
                If kariKazeiInfo.SeikyuYukoKbn.Equals("1") Then
                    ' When SeikyuKbn applies, "2" is refused unless KazeiKbn is 99, and a code
                    ' missing from the list is refused.
                    If (inputData.CShiwakeDs.M_ZaiShiwakeDenpyo(0).KariSeikyuKbn.Equals("2") AndAlso Not inputData.CShiwakeDs.M_ZaiShiwakeDenpyo(0).KariKazeiKbn.Equals(99)) OrElse
                       kariSeikyuInfo Is Nothing Then
                        If isAllCheck Then
                            result = result Or 32
                        Else
                            Return 14
                        End If
                    End If

                    ' ControlKbn "2" or "3" on the chosen SeikyuKbn refuses any KazeiKbn in
                    ' keikasochiOutSizeKazeiKbn.
                    If kariSeikyuInfo IsNot Nothing Then
                        If kariSeikyuInfo.ControlKbn = "2" OrElse kariSeikyuInfo.ControlKbn = "3" Then
                            ' The list holds no 0, so a non-zero FirstOrDefault result means the
                            ' code is in it.
                            If keikasochiOutSizeKazeiKbn.FirstOrDefault(Function(x) x = inputData.CShiwakeDs.M_ZaiShiwakeDenpyo(0).KariKazeiKbn) <> 0 Then
                                If isAllCheck Then
                                    result = result Or 32
                                Else
                                    Return 14
                                End If
                            End If
                        End If
                    End If

                    ' ControlKbn "2" also refuses InputKbn "0".
                    If kariSeikyuInfo IsNot Nothing AndAlso kariSeikyuInfo.ControlKbn = "2" AndAlso inputData.CShiwakeDs.M_ZaiShiwakeDenpyo(0).KariInputKbn = "0" Then
                        If isAllCheck Then
                            result = result Or 32
                        Else
                            Return 14
                        End If
                    End If
                ElseIf Not inputData.CShiwakeDs.M_ZaiShiwakeDenpyo(0).KariSeikyuKbn.Equals("2") Then
                    ' When SeikyuKbn does not apply, only "2" is accepted.
                    If isAllCheck Then
                        result = result Or 32
                    Else
                        Return 14
                    End If
                End If
            ElseIf isAllCheck Then
                ' A failed Kari KazeiKbn lookup.
                result = result Or 4
            Else
                Return 11
            End If
        End If

        '貸方のチェック
        If Not inputData.CShiwakeDs.M_ZaiShiwakeDenpyo(0).IsKashiKamokuNaibuIDNull() Then
            ' The Kashi block mirrors the Kari checks, with bits 64–512 and codes 21–24.
            If inputData.CShiwakeDs.M_ZaiShiwakeDenpyo(0).IsKashiKazeiKbnNull() Then
                If isAllCheck Then
                    result = result Or 64
                Else
                    Return 21
                End If
            End If

            ' The Kashi lookup uses the same ShoriKbn "0" and KiKbn as the Kari side.
            kashiKazeiInfo = zeiritsuLogic.GetKazeiKbnInfo(userContext, inputData.KazeiKbnDs, shohizeiInfo.JigyobunruiKbn, shohizeiInfo.KazeiKbn,
                                                           inputData.CShiwakeDs.M_ZaiShiwakeDenpyo(0).KashiKazeiKbn, "0", kiKbn, inputData.IsInvalidKazeiKbnUse)
            If kashiKazeiInfo.Code = 0 Then
                If denpyoDate < #4/1/2015# Then
                    If inputData.CShiwakeDs.M_ZaiShiwakeDenpyo(0).KashiKazeiKbn = 16 OrElse inputData.CShiwakeDs.M_ZaiShiwakeDenpyo(0).KashiKazeiKbn = 26 Then
                        If isAllCheck Then
                            result = result Or 64
                        Else
                            Return 21
                        End If
                    End If
                End If

                If denpyoDate < #10/1/2015# Then
                    If kashiKeikasochi Then
                        If isAllCheck Then
                            result = result Or 64
                        Else
                            Return 21
                        End If
                    End If
                End If

                '入力区分
                If inputData.CShiwakeDs.M_ZaiShiwakeDenpyo(0).KashiKamokuNaibuID = karibaraiShohizeiNaibuCode OrElse
                   inputData.CShiwakeDs.M_ZaiShiwakeDenpyo(0).KashiKamokuNaibuID = kariukeShohizeiNaibuCode Then
                    ' The special accounts on the Kashi side must also have InputKbn "0".
                    If Not inputData.CShiwakeDs.M_ZaiShiwakeDenpyo(0).KashiInputKbn.Equals("0") Then
                        If isAllCheck Then
                            result = result Or 128
                        Else
                            Return 22
                        End If
                    End If
                ElseIf kashiKazeiInfo.KazeiYukoKbn.Equals("1") Then
                    ' Same InputKbn rules as the Kari side, using kashiInputKbnNashi.
                    If inputData.CShiwakeDs.M_ZaiShiwakeDenpyo(0).KashiInputKbn.Equals("1") OrElse inputData.CShiwakeDs.M_ZaiShiwakeDenpyo(0).KashiInputKbn.Equals("2") Then
                        If kashiInputKbnNashi Then
                            If isAllCheck Then
                                result = result Or 128
                            Else
                                Return 22
                            End If
                        End If
                    ElseIf Not kashiInputKbnNashi Then
                        If isAllCheck Then
                            result = result Or 128
                        Else
                            Return 22
                        End If
                    End If
                ElseIf Not inputData.CShiwakeDs.M_ZaiShiwakeDenpyo(0).KashiInputKbn.Equals("0") Then
                    If isAllCheck Then
                        result = result Or 128
                    Else
                        Return 22
                    End If
                End If

                If inputData.CShiwakeDs.M_ZaiShiwakeDenpyo(0).KashiInputKbn.Equals("1") AndAlso shohizeiInfo.ShohizeiShoriHoho.Equals("1") Then
                    If isAllCheck Then
                        result = result Or 128
                    Else
                        Return 22
                    End If
                ElseIf inputData.CShiwakeDs.M_ZaiShiwakeDenpyo(0).KashiInputKbn.Equals("2") AndAlso shohizeiInfo.ShohizeiShoriHoho.Equals("0") Then
                    If isAllCheck Then
                        result = result Or 128
                    Else
                        Return 22
                    End If
                End If

                '税率区分
                Dim kashiZeiritsuDate As Date
                If Not inputData.CShiwakeDs.M_ZaiShiwakeDenpyo(0).IsDenpyoDateNull() Then
                    kashiZeiritsuDate = inputData.CShiwakeDs.M_ZaiShiwakeDenpyo(0).DenpyoDate
                Else
                    kashiZeiritsuDate = userContext.Komonsaki.ToJigyoNendo
                End If
                ' Same rate lookup, with the Kashi ZeiritsuKbn and the same UseBeforeTermNewTax.
                kashiZeiritsu = zeiritsuLogic.GetZeiritsu(userContext, inputData.ZeiritsuDs, inputData.UseBeforeTermNewTax, kashiZeiritsuDate, inputData.CShiwakeDs.M_ZaiShiwakeDenpyo(0).KashiZeiritsuKbn)
                If kashiZeiritsu.Code <> 0 Then
                    If isAllCheck Then
                        result = result Or 256
                    Else
                        Return 23
                    End If
                End If

                If kashiKazeiInfo.KazeiYukoKbn.Equals("1") Then
                    If inputData.CShiwakeDs.M_ZaiShiwakeDenpyo(0).KashiZeiritsuKbn.Equals("0") Then
                        If isAllCheck Then
                            result = result Or 256
                        Else
                            Return 23
                        End If
                    ElseIf kashiKeikasochi AndAlso (kashiZeiritsu.Zeiritsu < 8 OrElse kashiZeiritsu.IsReducedTax) Then
                        If isAllCheck Then
                            result = result Or 256
                        Else
                            Return 23
                        End If
                    End If
                ElseIf Not inputData.CShiwakeDs.M_ZaiShiwakeDenpyo(0).KashiZeiritsuKbn.Equals("0") Then
                    If isAllCheck Then
                        result = result Or 256
                    Else
                        Return 23
                    End If
                End If

                '請求区分
                If kashiKazeiInfo.SeikyuYukoKbn.Equals("1") Then
                    ' Same SeikyuKbn rules as the Kari side.
                    If (inputData.CShiwakeDs.M_ZaiShiwakeDenpyo(0).KashiSeikyuKbn.Equals("2") AndAlso Not inputData.CShiwakeDs.M_ZaiShiwakeDenpyo(0).KashiKazeiKbn.Equals(99)) OrElse
                       kashiSeikyuInfo Is Nothing Then
                        If isAllCheck Then
                            result = result Or 512
                        Else
                            Return 24
                        End If
                    End If

                    If kashiSeikyuInfo IsNot Nothing Then
                        If kashiSeikyuInfo.ControlKbn = "2" OrElse kashiSeikyuInfo.ControlKbn = "3" Then
                            If keikasochiOutSizeKazeiKbn.FirstOrDefault(Function(x) x = inputData.CShiwakeDs.M_ZaiShiwakeDenpyo(0).KashiKazeiKbn) <> 0 Then
                                If isAllCheck Then
                                    result = result Or 512
                                Else
                                    Return 24
                                End If
                            End If
                        End If
                    End If

                    If kashiSeikyuInfo IsNot Nothing AndAlso kashiSeikyuInfo.ControlKbn = "2" AndAlso inputData.CShiwakeDs.M_ZaiShiwakeDenpyo(0).KashiInputKbn = "0" Then
                        If isAllCheck Then
                            result = result Or 512
                        Else
                            Return 24
                        End If
                    End If
                ElseIf Not inputData.CShiwakeDs.M_ZaiShiwakeDenpyo(0).KashiSeikyuKbn.Equals("2") Then
                    If isAllCheck Then
                        result = result Or 512
                    Else
                        Return 24
                    End If
                End If
            ElseIf isAllCheck Then
                ' A failed Kashi KazeiKbn lookup.
                result = result Or 64
            Else
                Return 21
            End If
        End If

        '貸借の整合性チェック
        isBothKamoku = True
        ' The pair checks need both accounts. In single mode a missing side ends the method here
        ' with 0, because every earlier failure has already returned; in all-check mode
        ' isBothKamoku skips those checks.
        If inputData.CShiwakeDs.M_ZaiShiwakeDenpyo(0).IsKariKamokuNaibuIDNull() OrElse inputData.CShiwakeDs.M_ZaiShiwakeDenpyo(0).IsKashiKamokuNaibuIDNull() Then
            If isAllCheck Then
                isBothKamoku = False
            Else
                Return result
            End If
        End If

        ' When both InputKbn values are not "0", they must not mix "1" and "2". For example, Kari
        ' "2" with Kashi "1" gives error 1.
        If isBothKamoku AndAlso
           Not inputData.CShiwakeDs.M_ZaiShiwakeDenpyo(0).KariInputKbn.Equals("0") AndAlso
           Not inputData.CShiwakeDs.M_ZaiShiwakeDenpyo(0).KashiInputKbn.Equals("0") Then
            If inputData.CShiwakeDs.M_ZaiShiwakeDenpyo(0).KariInputKbn.Equals("1") Then
                If inputData.CShiwakeDs.M_ZaiShiwakeDenpyo(0).KashiInputKbn.Equals("2") Then
                    If isAllCheck Then
                        result = result Or 1
                    Else
                        Return 1
                    End If
                End If
            ElseIf inputData.CShiwakeDs.M_ZaiShiwakeDenpyo(0).KashiInputKbn.Equals("1") Then
                If isAllCheck Then
                    result = result Or 1
                Else
                    Return 1
                End If
            End If
        End If

        ' Two ZeiritsuKbn values that are both not "0" must be equal.
        If isBothKamoku AndAlso
           Not inputData.CShiwakeDs.M_ZaiShiwakeDenpyo(0).KariZeiritsuKbn.Equals("0") AndAlso
           Not inputData.CShiwakeDs.M_ZaiShiwakeDenpyo(0).KashiZeiritsuKbn.Equals("0") AndAlso
           Not inputData.CShiwakeDs.M_ZaiShiwakeDenpyo(0).KariZeiritsuKbn.Equals(inputData.CShiwakeDs.M_ZaiShiwakeDenpyo(0).KashiZeiritsuKbn) Then
            If isAllCheck Then
                result = result Or 2
            Else
                Return 2
            End If
        End If

        ' Cross checks need only both SeikyuKbn entries found. A ControlKbn "2"/"3" on the Kari
        ' side refuses a keikasochiOutSizeKazeiKbn code on the Kashi side, and this is reported
        ' under the Kari bits.
        If kariSeikyuInfo IsNot Nothing AndAlso kashiSeikyuInfo IsNot Nothing Then
            If kariSeikyuInfo.ControlKbn = "2" OrElse kariSeikyuInfo.ControlKbn = "3" Then
                If keikasochiOutSizeKazeiKbn.FirstOrDefault(Function(x) x = inputData.CShiwakeDs.M_ZaiShiwakeDenpyo(0).KashiKazeiKbn) <> 0 Then
                    If isAllCheck Then
                        result = result Or 32
                    Else
                        Return 14
                    End If
                End If
            End If
            ' The reverse: a Kashi ControlKbn "2"/"3" refuses such a Kari code, reported under the
            ' Kashi bits.
            If kashiSeikyuInfo.ControlKbn = "2" OrElse kashiSeikyuInfo.ControlKbn = "3" Then
                If keikasochiOutSizeKazeiKbn.FirstOrDefault(Function(x) x = inputData.CShiwakeDs.M_ZaiShiwakeDenpyo(0).KariKazeiKbn) <> 0 Then
                    If isAllCheck Then
                        result = result Or 512
                    Else
                        Return 24
                    End If
                End If
            End If
            ' When both sides have ControlKbn "2"/"3", their Remarks must match.
            If kariSeikyuInfo.ControlKbn = "2" OrElse kariSeikyuInfo.ControlKbn = "3" Then
                If kashiSeikyuInfo.ControlKbn = "2" OrElse kashiSeikyuInfo.ControlKbn = "3" Then
                    If kariSeikyuInfo.Remarks <> kashiSeikyuInfo.Remarks Then
                        If isAllCheck Then
                            result = result Or 32
                        Else
                            Return 14
                        End If
                    End If
                End If
            End If
        End If

        '借方勘定科目
        If Not inputData.CShiwakeDs.M_ZaiShiwakeDenpyo(0).IsKariKamokuNaibuIDNull() Then
            ' From here the account rows are read only to work out element IDs and ShikibetsuKbn1
            ' for the settings-table check.
            kariKamoku = CType(dataKamoku.M_ZaiKanjoKamoku.Select(String.Format(
                "KamokuNaibuID = {0}", inputData.CShiwakeDs.M_ZaiShiwakeDenpyo(0).KariKamokuNaibuID)), ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow())
            If 0 < kariKamoku.Length Then
                ' The sub-account KazeiKbn is used only when the account has KazeiKbn 99 and
                ' HojoShiyoKbn is set, and the sub-account row has a KazeiKbn. A Kari account
                ' missing from dataKamoku leaves kariYosoId Nothing and kariKamokuKazeiKbn 0.
                If kariKamoku(0).KazeiKbn = 99 AndAlso kariKamoku(0).HojoShiyoKbn Then
                    kariHojoKamoku = CType(dataHojo.M_ZaiHojoKamoku.Select(String.Format(
                        "KamokuNaibuID = {0} AND HojoNaibuID = {1}", inputData.CShiwakeDs.M_ZaiShiwakeDenpyo(0).KariKamokuNaibuID, inputData.CShiwakeDs.M_ZaiShiwakeDenpyo(0).KariHojoNaibuID)), ZaiHojoKamokuData.M_ZaiHojoKamokuRow())
                    If 0 < kariHojoKamoku.Length AndAlso Not kariHojoKamoku(0).IsKazeiKbnNull() Then
                        kariKamokuKazeiKbn = kariHojoKamoku(0).KazeiKbn
                    Else
                        kariKamokuKazeiKbn = kariKamoku(0).KazeiKbn
                    End If
                Else
                    kariKamokuKazeiKbn = kariKamoku(0).KazeiKbn
                End If

                ' Department codes collapse to their base, 11–16 to 10 and 21–26 to 20, so
                ' matching uses the base code's ShikibetsuKbn1. For example, 23 becomes 20.
                If kariKamokuKazeiKbn = 11 OrElse kariKamokuKazeiKbn = 12 OrElse kariKamokuKazeiKbn = 13 OrElse kariKamokuKazeiKbn = 14 OrElse kariKamokuKazeiKbn = 15 OrElse kariKamokuKazeiKbn = 16 Then
                    kariKamokuKazeiKbn = 10
                ElseIf kariKamokuKazeiKbn = 21 OrElse kariKamokuKazeiKbn = 22 OrElse kariKamokuKazeiKbn = 23 OrElse kariKamokuKazeiKbn = 24 OrElse kariKamokuKazeiKbn = 25 OrElse kariKamokuKazeiKbn = 26 Then
                    kariKamokuKazeiKbn = 20
                End If

                '仮受消費税要素区分の場合
                For i As Integer = 0 To kariukeShohizeiEleKbn.Count - 1
                    ' Same first-match prefix order as the default logic.
                    If kariKamoku(0).YosoKbn.StartsWith(kariukeShohizeiEleKbn(i)) Then
                        kariYosoId = "0"
                        Exit For
                    End If
                Next
                '仮払消費税要素区分の場合
                If kariYosoId Is Nothing Then
                    For i As Integer = 0 To karibaraiShohizeiEleKbn.Count - 1
                        If kariKamoku(0).YosoKbn.StartsWith(karibaraiShohizeiEleKbn(i)) Then
                            kariYosoId = "1"
                            Exit For
                        End If
                    Next
                    '対借対象勘定科目対比一覧要素区分の場合
                    If kariYosoId Is Nothing Then
                        For i As Integer = 0 To taishakuContrastListEleKbn.Count - 1
                            If kariKamoku(0).YosoKbn.StartsWith(taishakuContrastListEleKbn(i)) Then
                                kariYosoId = "2"
                                Exit For
                            End If
                        Next
                        '収益勘定科目要素区分の場合
                        If kariYosoId Is Nothing Then
                            For i As Integer = 0 To profitsKamokuEleKbn.Count - 1
                                If kariKamoku(0).YosoKbn.StartsWith(profitsKamokuEleKbn(i)) Then
                                    kariYosoId = "3"
                                    Exit For
                                End If
                            Next
                            If kariYosoId Is Nothing Then
                                kariYosoId = "4"
                            End If
                        End If
                    End If
                End If
            End If
        End If

        '貸方勘定科目
        If Not inputData.CShiwakeDs.M_ZaiShiwakeDenpyo(0).IsKashiKamokuNaibuIDNull() Then
            ' The Kashi account is read the same way as the Kari account.
            kashiKamoku = CType(dataKamoku.M_ZaiKanjoKamoku.Select(String.Format(
                "KamokuNaibuID = {0}", inputData.CShiwakeDs.M_ZaiShiwakeDenpyo(0).KashiKamokuNaibuID)), ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow())
            If 0 < kashiKamoku.Length Then
                If kashiKamoku(0).KazeiKbn = 99 AndAlso kashiKamoku(0).HojoShiyoKbn Then
                    kashiHojoKamoku = CType(dataHojo.M_ZaiHojoKamoku.Select(String.Format(
                        "KamokuNaibuID = {0} AND HojoNaibuID = {1}", inputData.CShiwakeDs.M_ZaiShiwakeDenpyo(0).KashiKamokuNaibuID, inputData.CShiwakeDs.M_ZaiShiwakeDenpyo(0).KashiHojoNaibuID)), ZaiHojoKamokuData.M_ZaiHojoKamokuRow())
                    If 0 < kashiHojoKamoku.Length AndAlso Not kashiHojoKamoku(0).IsKazeiKbnNull() Then
                        kashiKamokuKazeiKbn = kashiHojoKamoku(0).KazeiKbn
                    Else
                        kashiKamokuKazeiKbn = kashiKamoku(0).KazeiKbn
                    End If
                Else
                    kashiKamokuKazeiKbn = kashiKamoku(0).KazeiKbn
                End If

                ' The Kashi department codes collapse the same way.
                If kashiKamokuKazeiKbn = 11 OrElse kashiKamokuKazeiKbn = 12 OrElse kashiKamokuKazeiKbn = 13 OrElse kashiKamokuKazeiKbn = 14 OrElse kashiKamokuKazeiKbn = 15 OrElse kashiKamokuKazeiKbn = 16 Then
                    kashiKamokuKazeiKbn = 10
                ElseIf kashiKamokuKazeiKbn = 21 OrElse kashiKamokuKazeiKbn = 22 OrElse kashiKamokuKazeiKbn = 23 OrElse kashiKamokuKazeiKbn = 24 OrElse kashiKamokuKazeiKbn = 25 OrElse kashiKamokuKazeiKbn = 26 Then
                    kashiKamokuKazeiKbn = 20
                End If

                '仮受消費税要素区分の場合
                For i As Integer = 0 To kariukeShohizeiEleKbn.Count - 1
                    If kashiKamoku(0).YosoKbn.StartsWith(kariukeShohizeiEleKbn(i)) Then
                        kashiYosoId = "0"
                        Exit For
                    End If
                Next
                '仮払消費税要素区分の場合
                If kashiYosoId Is Nothing Then
                    For i As Integer = 0 To karibaraiShohizeiEleKbn.Count - 1
                        If kashiKamoku(0).YosoKbn.StartsWith(karibaraiShohizeiEleKbn(i)) Then
                            kashiYosoId = "1"
                            Exit For
                        End If
                    Next
                    '対借対象勘定科目対比一覧要素区分の場合
                    If kashiYosoId Is Nothing Then
                        For i As Integer = 0 To taishakuContrastListEleKbn.Count - 1
                            If kashiKamoku(0).YosoKbn.StartsWith(taishakuContrastListEleKbn(i)) Then
                                kashiYosoId = "2"
                                Exit For
                            End If
                        Next
                        '収益勘定科目要素区分の場合
                        If kashiYosoId Is Nothing Then
                            For i As Integer = 0 To profitsKamokuEleKbn.Count - 1
                                If kashiKamoku(0).YosoKbn.StartsWith(profitsKamokuEleKbn(i)) Then
                                    kashiYosoId = "3"
                                    Exit For
                                End If
                            Next
                            If kashiYosoId Is Nothing Then
                                kashiYosoId = "4"
                            End If
                        End If
                    End If
                End If
            End If
        End If

        If Not inputData.CShiwakeDs.M_ZaiShiwakeDenpyo(0).IsKariKamokuNaibuIDNull() Then
            ' This lookup uses ShoriKbn "1", unlike the "0" used for the field checks, and only
            ' ShikibetsuKbn1 is taken from it.
            kariKazeiInfo = zeiritsuLogic.GetKazeiKbnInfo(userContext, inputData.KazeiKbnDs, shohizeiInfo.JigyobunruiKbn, shohizeiInfo.KazeiKbn, kariKamokuKazeiKbn, "1", kiKbn, inputData.IsInvalidKazeiKbnUse)
            kariShikibetsuKbn1 = kariKazeiInfo.ShikibetsuKbn1
        End If

        If Not inputData.CShiwakeDs.M_ZaiShiwakeDenpyo(0).IsKashiKamokuNaibuIDNull() Then
            ' The same lookup is made for the Kashi base code.
            kashiKazeiInfo = zeiritsuLogic.GetKazeiKbnInfo(userContext, inputData.KazeiKbnDs, shohizeiInfo.JigyobunruiKbn, shohizeiInfo.KazeiKbn, kashiKamokuKazeiKbn, "1", kiKbn, inputData.IsInvalidKazeiKbnUse)
            kashiShikibetsuKbn1 = kashiKazeiInfo.ShikibetsuKbn1
        End If

        '課税区分設定マスタによるチェック
        If Not shohizeiInfo.ShiwakeKazeiCheckLevelKbn.Equals("2") Then
            ' ShiwakeKazeiCheckLevelKbn "2" skips this whole step. With both accounts present, a
            ' row matching both element IDs and both ShikibetsuKbn1 values must exist; because the
            ' filter is built by concatenation, a Nothing value becomes an empty literal.
            If isBothKamoku Then
                Dim kazeiKbnSetteiRows As ZaiKazeiKbnSetteiData.M_ZaiKazeiKbnSetteiRow() =
                    CType(inputData.KazeiKbnSetteiDs.M_ZaiKazeiKbnSettei.Select(
                          "SearchKariYoso1 = '" & kariYosoId &
                          "' AND SearchKariShikibetsuKbn1 = '" & kariShikibetsuKbn1 &
                          "' AND SearchKashiYoso1 = '" & kashiYosoId &
                          "' AND SearchKashiShikibetsuKbn1 = '" & kashiShikibetsuKbn1 & "'"),
                          ZaiKazeiKbnSetteiData.M_ZaiKazeiKbnSetteiRow())

                ' A missing row is reported under the Kari bits only.
                If kazeiKbnSetteiRows.Length = 0 Then
                    If isAllCheck Then
                        result = result Or 4
                    Else
                        Return 11
                    End If
                End If

                ' The column test is skipped when CheckLevel is "1" and the entered KazeiKbn lies
                ' in 10–37. It reads the column named "KariKazeiKbn" plus the code; for example,
                ' 21 reads KariKazeiKbn21.
                If Not shohizeiInfo.ShiwakeKazeiCheckLevelKbn.Equals("1") OrElse
                   inputData.CShiwakeDs.M_ZaiShiwakeDenpyo(0).KariKazeiKbn < 10 OrElse
                   inputData.CShiwakeDs.M_ZaiShiwakeDenpyo(0).KariKazeiKbn > 37 Then
                    If kazeiKbnSetteiRows.Length <> 0 Then
                        columnName = "KariKazeiKbn" & inputData.CShiwakeDs.M_ZaiShiwakeDenpyo(0).KariKazeiKbn.ToString()
                        ' A "0" in that column refuses the code, unless the account's YosoKbn is
                        ' in UseHenkanTaikaKazeiKbnKamoku and the code is 20–26. A "2" refuses it
                        ' only when ShoriKbn is not 0, and any other value passes.
                        If NullReplace.NStr(kazeiKbnSetteiRows(0)(columnName)).Equals("0") Then
                            If Not ZaiFw2Const.UseHenkanTaikaKazeiKbnKamoku.Contains(kariKamoku(0).YosoKbn) OrElse
                               inputData.CShiwakeDs.M_ZaiShiwakeDenpyo(0).KariKazeiKbn < 20 OrElse
                               inputData.CShiwakeDs.M_ZaiShiwakeDenpyo(0).KariKazeiKbn > 26 Then
                                If isAllCheck Then
                                    result = result Or 4
                                Else
                                    Return 11
                                End If
                            End If
                        ElseIf inputData.ShoriKbn <> 0 AndAlso NullReplace.NStr(kazeiKbnSetteiRows(0)(columnName)).Equals("2") Then
                            If isAllCheck Then
                                result = result Or 4
                            Else
                                Return 11
                            End If
                        End If
                    End If
                End If

                ' Same column test for the Kashi side, using its own KazeiKbn range and column
                ' name.
                If (Not shohizeiInfo.ShiwakeKazeiCheckLevelKbn.Equals("1") OrElse
                    inputData.CShiwakeDs.M_ZaiShiwakeDenpyo(0).KashiKazeiKbn < 10 OrElse
                    inputData.CShiwakeDs.M_ZaiShiwakeDenpyo(0).KashiKazeiKbn > 37) AndAlso
                   kazeiKbnSetteiRows.Length <> 0 Then
                    columnName = "KashiKazeiKbn" & inputData.CShiwakeDs.M_ZaiShiwakeDenpyo(0).KashiKazeiKbn.ToString()
                    If NullReplace.NStr(kazeiKbnSetteiRows(0)(columnName)).Equals("0") Then
                        If Not ZaiFw2Const.UseHenkanTaikaKazeiKbnKamoku.Contains(kashiKamoku(0).YosoKbn) OrElse
                           inputData.CShiwakeDs.M_ZaiShiwakeDenpyo(0).KashiKazeiKbn < 20 OrElse
                           inputData.CShiwakeDs.M_ZaiShiwakeDenpyo(0).KashiKazeiKbn > 26 Then
                            If isAllCheck Then
                                result = result Or 64
                            Else
                                Return 21
                            End If
                        End If
                    ElseIf inputData.ShoriKbn <> 0 AndAlso NullReplace.NStr(kazeiKbnSetteiRows(0)(columnName)).Equals("2") Then
                        If isAllCheck Then
                            result = result Or 64
                        Else
                            Return 21
                        End If
                    End If
                End If
            ElseIf isAllCheck Then
                ' In all-check mode with one account missing, each present side is matched against
                ' rows for that side alone and needs a 1 in its KazeiKbn column.
                If Not inputData.CShiwakeDs.M_ZaiShiwakeDenpyo(0).IsKariKamokuNaibuIDNull() Then
                    Dim kariSetteiRows As ZaiKazeiKbnSetteiData.M_ZaiKazeiKbnSetteiRow() =
                        CType(inputData.KazeiKbnSetteiDs.M_ZaiKazeiKbnSettei.Select(String.Format(
                              "SearchKariYoso1 = '{0}' AND SearchKariShikibetsuKbn1 = '{1}' AND {2} = 1 ",
                              kariYosoId, kariShikibetsuKbn1, "KariKazeiKbn" & inputData.CShiwakeDs.M_ZaiShiwakeDenpyo(0).KariKazeiKbn.ToString())),
                              ZaiKazeiKbnSetteiData.M_ZaiKazeiKbnSetteiRow())
                    If kariSetteiRows.Length = 0 Then
                        result = result Or 4
                    End If
                End If
                If Not inputData.CShiwakeDs.M_ZaiShiwakeDenpyo(0).IsKashiKamokuNaibuIDNull() Then
                    Dim kashiSetteiRows As ZaiKazeiKbnSetteiData.M_ZaiKazeiKbnSetteiRow() =
                        CType(inputData.KazeiKbnSetteiDs.M_ZaiKazeiKbnSettei.Select(String.Format(
                              "SearchKashiYoso1 = '{0}' AND SearchKashiShikibetsuKbn1 = '{1}' AND {2} = 1 ",
                              kashiYosoId, kashiShikibetsuKbn1, "KashiKazeiKbn" & inputData.CShiwakeDs.M_ZaiShiwakeDenpyo(0).KashiKazeiKbn.ToString())),
                              ZaiKazeiKbnSetteiData.M_ZaiKazeiKbnSetteiRow())
                    If kashiSetteiRows.Length = 0 Then
                        result = result Or 64
                    End If
                End If
            End If
        End If

        ' Still 0 in single mode whenever this line is reached.
        Return result
    End Function


    ''' <summary>
    ''' 課税区分エラーチェック処理(適用単位課税区分入力)
    ''' </summary>
    ''' <param name="userContext">ログインユーザーコンテキスト</param>
    ''' <param name="tekiyoKazeiKbnErrorInput">適用単位課税区分入力画面エラーチェック処理入力項目</param>
    ''' <param name="isKariUkeKariBaraiShouhizei">仮受・仮払消費税チェックフラグ</param>
    ''' <returns>入力された値に誤りが無いかをチェックする処理です</returns>
    Private Function IsTekiyoKazeiKbnError_Main(
                                ByVal userContext As UserContextData,
                                ByVal tekiyoKazeiKbnErrorInput As ZaiFw2IsTekiyoKazeiKbnErrorInput,
                                ByVal isKariUkeKariBaraiShouhizei As Boolean,
                                ByVal basicInfo As ZaiBasicInfoData) As Integer

        ' A fresh ZaiFwShohizeiKbnLogic instance is used for both the KazeiKbn and the rate
        ' lookups.
        Dim zeirituKbn As New ZaiFwShohizeiKbnLogic

        Dim kazeikbn As New ZaiFwKazeiKbnData

        Dim zeirituData As New ZaiFwZeiritsuListData()

        ' ShoriKbn "3" with KiKbn.ToTouki marks this as the per-description check.
        kazeikbn = zeirituKbn.GetKazeiKbnInfo(userContext, tekiyoKazeiKbnErrorInput.KazeiKbnDs,
                                              tekiyoKazeiKbnErrorInput.JigyobunruiType,
                                              tekiyoKazeiKbnErrorInput.KazeiType,
                                              tekiyoKazeiKbnErrorInput.KazeiKbn, "3", ZaiFwConst.KiKbn.ToTouki, tekiyoKazeiKbnErrorInput.IsInvalidKazeiKbnUse)

        ' Codes returned: 1 lookup failed (or KazeiKbn 0 in special-account mode), 5 KariKashiKbn
        ' not "0"/"1", 2 InputKbn, 3 ZeiritsuKbn, 4 SeikyuKbn, 0 no error.
        If kazeikbn.Code <> 0 Then
            Return 1
        End If

        ' In special-account mode KazeiKbn 0 is refused even when the lookup succeeds.
        If isKariUkeKariBaraiShouhizei AndAlso tekiyoKazeiKbnErrorInput.KazeiKbn = 0 Then
            Return 1
        End If

        ' KariKashiKbn is checked before InputKbn, so a bad side value is reported even when other
        ' fields are also wrong.
        If Not tekiyoKazeiKbnErrorInput.KariKashiKbn.Equals("0") AndAlso Not tekiyoKazeiKbnErrorInput.KariKashiKbn.Equals("1") Then
            Return 5
        End If

        ' In special-account mode InputKbn must be "0", whatever the KazeiKbn master says.
        If isKariUkeKariBaraiShouhizei Then
            If Not tekiyoKazeiKbnErrorInput.InputKbn.Equals("0") Then
                Return 2
            End If
        Else
            ' The same InputKbn rules as the account check.
            If kazeikbn.KazeiYukoKbn.Equals("1") Then
                If tekiyoKazeiKbnErrorInput.InputKbn.Equals("1") OrElse tekiyoKazeiKbnErrorInput.InputKbn.Equals("2") Then
                    Select Case tekiyoKazeiKbnErrorInput.KazeiKbn
                        Case 42, 43, 52, 53, 62, 63
                            Return 2
                    End Select
                Else
                    Select Case tekiyoKazeiKbnErrorInput.KazeiKbn
                        Case 42, 43, 52, 53, 62, 63
                        Case Else
                            Return 2
                    End Select
                End If
            Else
                If Not tekiyoKazeiKbnErrorInput.InputKbn.Equals("0") Then
                    Return 2
                End If
            End If
        End If

        ' "*" is accepted only for an applicable KazeiKbn.
        If "*".Equals(tekiyoKazeiKbnErrorInput.ZeiritsuKbn) Then

            If Not kazeikbn.KazeiYukoKbn.Equals("1") Then   '課税区分マスタに存在しない場合
                Return 3
            End If

        Else
            ' The rate lookup uses the same fixed date and 0 argument as the account check.
            zeirituData = zeirituKbn.GetZeiritsu(userContext, tekiyoKazeiKbnErrorInput.ZeiritsuDs,
            0,
            ZaiFwCommonLogic.GetZeiritsuValidDate(userContext, ZaiFwConst.KiKbn.ToJiki),
            tekiyoKazeiKbnErrorInput.ZeiritsuKbn)

            If zeirituData.Code = 1 Then
                Return 3
            End If

            'チェックする税率区分が税率データテーブルに存在する場合
            If kazeikbn.KazeiYukoKbn.Equals("1") Then
                '計算区分が無(0)の場合
                If tekiyoKazeiKbnErrorInput.ZeiritsuKbn.Equals("0") Then
                    Return 3
                ElseIf zeirituData.Zeiritsu >= 8 AndAlso Not zeirituData.IsReducedTax Then
                Else
                    Select Case tekiyoKazeiKbnErrorInput.KazeiKbn
                        Case 42, 43, 44, 52, 53, 54, 62, 63, 64
                            Return 3
                    End Select
                End If
            Else
                '計算区分が無(0)でない場合
                If Not tekiyoKazeiKbnErrorInput.ZeiritsuKbn.Equals("0") Then
                    Return 3
                End If
            End If
        End If

        ' The SeikyuKbn master runs from FromJigyoNendo to the ToJiki valid date with the basic
        ' info's two flags; basicInfo must have a row 0.
        Dim seikyuKbnData As System.Collections.ObjectModel.ReadOnlyCollection(Of ZaiFwSeikyuKbnData) =
             New ZaiFwSeikyuKbnLogic().GetSeikyuKbnMaster(userContext,
                                                          userContext.Komonsaki.FromJigyoNendo,
                                                          ZaiFwCommonLogic.GetZeiritsuValidDate(userContext, ZaiFwConst.KiKbn.ToJiki), basicInfo.M_ZaiBasicInfo(0).UseKeikasochiOutSide, basicInfo.M_ZaiBasicInfo(0).UseKeikasochiKimatsu)
        ' An applicable SeikyuKbn must be in the master list; a non-applicable one must be "2".
        If kazeikbn.SeikyuYukoKbn.Equals("1") Then
            If seikyuKbnData.FirstOrDefault(Function(x) x.SeikyuKbn = tekiyoKazeiKbnErrorInput.SeikyuKbn) Is Nothing Then
                Return 4
            End If
        Else
            If Not tekiyoKazeiKbnErrorInput.SeikyuKbn.Equals("2") Then
                Return 4
            End If
        End If
        Return 0
    End Function

    ''' <summary>
    ''' 税率区分の標準税率置換可否を判定する
    ''' </summary>
    ''' <param name="zeiritsuKbn">税率区分</param>
    ''' <param name="zeiritsuKbnData">税率一覧</param>
    ''' <returns>置換可能な場合True</returns>
    Private Function CheckZeiritsu(ByVal zeiritsuKbn As String, ByVal zeiritsuKbnData As ZaiFwZeiritsuListData()) As Boolean
        ' Returns True, meaning replace with "*", when the code is absent or its first matching
        ' entry is IsBeforeTermNewTax. Only the first match is examined. For example, ("1",
        ' before-term) followed by ("1", current) returns True.
        For i As Integer = 0 To zeiritsuKbnData.Length - 1
            If zeiritsuKbnData(i).ZeiritsuKbn = zeiritsuKbn Then
                If Not zeiritsuKbnData(i).IsBeforeTermNewTax Then
                    Return False
                End If
                Return True
            End If
        Next
        ' A code missing from the list is treated like a before-term entry.
        Return True
    End Function

End Class
