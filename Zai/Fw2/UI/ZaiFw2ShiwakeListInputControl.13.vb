' Sets up and looks up the data the journal-entry list input control works with. InitData resolves
' the internal IDs of tax-related accounts from the identification data and fills the tax-logic
' parameter objects, which all share one single-row journal dataset. It also fills the era,
' input-kind, tax-rate and guide-text lists. SetLoadData prepares adjusted copies of the client
' settings, the management-use flags and the billing master. The Get helpers search cached guide
' tables or lists by code or internal ID, return the first match, and return Nothing or an empty
' string when nothing matches.
Imports System.Collections.ObjectModel
Imports System.Linq
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw2.Data

Partial Public Class ZaiFw2ShiwakeListInputControl
    Inherits ZaiFwUserControlBase

#Region "メンバ変数"



#End Region

#Region "プロパティ（内部情報設定取得）"

    Private Sub InitData()
        '画面初期化制御
        '予想識別コードにて必要なデータを取得
        Dim kamokuDs As ZaiKanjoKamokuData


        ' The amount-input settings are fetched from the service once per initialisation and kept
        ' in a field for the rest of the control.
        m_ShiwakeKingakuInputControlData = New ZaiFwSystemInfoLogicGW().GetShiwakeKingakuInputControlData(Me.UserContext)

        '消費税処理区分 
        m_YosoShikibetsuShohizeiKbn = ZaiFwUIUtil.GetYosoShikibestu(ZaiFwUIUtil.KamokuKbn.ALL, "'KariukeShohizei','KaribaraiShohizei','RangeBS','RangeShueki','ShokuchiKanjo','FukugoKanjo'", controlData.YosoShikibetsuData)

        '予想識別IDから勘定科目情報に情報を持つ変数を設定する
        '仮受消費税勘定科目内部ID特定
        kamokuDs = ZaiFwUIUtil.GetKamokuDataByYosoShikibetsuID("'KariukeShohizei'", controlData.YosoShikibetsuData, Me.KamokuData)
        ' Only the first matching account is used. When none matches, m_KariukeShohizeiNaibuID is
        ' left unchanged rather than reset.
        If kamokuDs.M_ZaiKanjoKamoku.Count <> 0 Then
            m_KariukeShohizeiNaibuID = kamokuDs.M_ZaiKanjoKamoku(0).KamokuNaibuID
        End If
        ' Each lookup returns a new dataset, so it is disposed before kamokuDs is reassigned to
        ' the next lookup.
        kamokuDs.Dispose()
        '仮払消費税勘定科目内部ID特定
        kamokuDs = ZaiFwUIUtil.GetKamokuDataByYosoShikibetsuID("'KaribaraiShohizei'", m_YosoShikibetsuShohizeiKbn, Me.KamokuData)
        If kamokuDs.M_ZaiKanjoKamoku.Count <> 0 Then
            m_KaribaraiShohizeiNaibuID = kamokuDs.M_ZaiKanjoKamoku(0).KamokuNaibuID
        End If
        kamokuDs.Dispose()

        '直置き勘定科目内部ID特定
        kamokuDs = ZaiFwUIUtil.GetKamokuDataByYosoShikibetsuID("'ShokuchiKanjo'", m_YosoShikibetsuShohizeiKbn, Me.KamokuData)
        If kamokuDs.M_ZaiKanjoKamoku.Count <> 0 Then
            m_ShokuchiKanjoNaibuID = kamokuDs.M_ZaiKanjoKamoku(0).KamokuNaibuID
        End If
        kamokuDs.Dispose()
        '複合勘定科目内部ID特定
        kamokuDs = ZaiFwUIUtil.GetKamokuDataByYosoShikibetsuID("'FukugoKanjo'", m_YosoShikibetsuShohizeiKbn, Me.KamokuData)
        If kamokuDs.M_ZaiKanjoKamoku.Count <> 0 Then
            m_FukugoKanjoNaibuID = kamokuDs.M_ZaiKanjoKamoku(0).KamokuNaibuID
        End If
        kamokuDs.Dispose()

        '収益科目内部ID特定
        m_RangeShuekiKamokuNaibuID = New List(Of Integer)
        kamokuDs = ZaiFwUIUtil.GetKamokuDataByYosoShikibetsuID("'RangeShueki'", m_YosoShikibetsuShohizeiKbn, Me.KamokuData)
        For Each kamoku As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow In kamokuDs.M_ZaiKanjoKamoku
            m_RangeShuekiKamokuNaibuID.Add(kamoku.KamokuNaibuID)
        Next
        kamokuDs.Dispose()
        '消費税ロジックパラメータ用仕訳データ生成
        shohizeiLogicShiwakeRow.JimushoID = Me.UserContext.JimushoID
        shohizeiLogicShiwakeRow.NaibuID = Me.UserContext.Komonsaki.NaibuID
        shohizeiLogicShiwakeRow.SerialNumber = 0
        shohizeiLogicShiwakeRow.KariHojoNaibuID = 0
        shohizeiLogicShiwakeRow.KashiHojoNaibuID = 0

        ' Both parameter objects below reference this same dataset. Any later change to
        ' shohizeiLogicShiwakeRow is therefore seen by both the tax-category error check and the
        ' default tax-category logic.
        shohizeiLogicShiwakeDs.M_ZaiShiwakeDenpyo.AddM_ZaiShiwakeDenpyoRow(shohizeiLogicShiwakeRow)

        prmShiwakeKazeiKbnError.CShiwakeDs = shohizeiLogicShiwakeDs
        prmShiwakeKazeiKbnError.KazeiKbnDs = KazeiKbnData
        prmShiwakeKazeiKbnError.KazeiKbnSetteiDs = controlData.KazeiKbnSetteiData
        prmShiwakeKazeiKbnError.ZeiritsuDs = controlData.ZeiritsuData

        '変換区分のnon使用版で変換
        prmShiwakeKazeiKbnError.ShoriKbn = 0
        '新税率使用開始年月チェックを無効化
        prmShiwakeKazeiKbnError.UseBeforeTermNewTax = -1

        prmShiwakeShohizeiKbnDefault.CShiwakeDs = shohizeiLogicShiwakeDs
        prmShiwakeShohizeiKbnDefault.KomonsakiInfoDs = KomonsakiData
        prmShiwakeShohizeiKbnDefault.KazeiKbnDs = KazeiKbnData
        prmShiwakeShohizeiKbnDefault.KazeiKbnSetteiDs = controlData.KazeiKbnSetteiData
        prmShiwakeShohizeiKbnDefault.BasicInfoDs = BasicInfoData


        '課税区分も確認
        kazeiKbnbetsuDefaultData.KazeiKbnDs = KazeiKbnData
        ' Unlike prmShiwakeKazeiKbnError.ShoriKbn, which is set to the number 0, this ShoriKbn is
        ' set as the string "0".
        kazeiKbnbetsuDefaultData.ShoriKbn = "0"

        '年号 
        eraList = New List(Of DateUtil.JapaneseEraInfo)
        ' Every era from dateUtil is copied into eraList, so GetEraInfo and GetEraInfoNumber
        ' search only this local list.
        For i As Integer = 0 To dateUtil.JapaneseEraInfoCollectionCount - 1
            eraList.Add(dateUtil.JapaneseEraInfoCollectionInfo(i))
        Next
        ' An empty filter selects all rows, and the sort argument orders them by KbnNameItemID.
        ' Each ID is then mapped to its third name column.
        For Each row As ZaiKbnNameInfoData.M_ZaiKbnNameInfoRow In controlData.InputKbnNameData.M_ZaiKbnNameInfo.Select("", "KbnNameItemID")
            Me.inputKbnList.Add(row.KbnNameItemID, row.KbnNameItemName3)
        Next
        '税率区分
        GetZeiritsuList(Date.MinValue)
        ' Date.MinValue is passed for both lists. GetZeiritsuList passes it through GetValidDate
        ' before calling the service.
        UpdateSeikyuKbnData(Date.MinValue)

        'このフォームで使用するガイドのガイド情報を取得する
        Dim fixGuideData As Framework.Data.FixGuideData

        ' The list is cleared first so that guide texts from a previous call are not kept.
        fixGuideList.Clear()

        ' The parent form must be a Framework.UI.FormBase, otherwise DirectCast throws. Its FormID
        ' selects which guide texts are loaded.
        fixGuideData = New Framework.UI.ServiceGateway.FwkFixGuideLogicGW().GetGuideData(Me.UserContext, DirectCast(Me.ParentForm, Framework.UI.FormBase).FormID)

        For Each _row As DataRow In fixGuideData.FixGuide.Tables(0).Rows
            ' Rows whose GuideInfo is blank or only whitespace are skipped.
            If NStr(_row.Item("GuideInfo")).Trim.Equals(String.Empty) = False Then
                ' The key is the GuideID with every occurrence of the control name plus "_"
                ' removed. For example, with Name "ctlList" and GuideID "ctlList_Kamoku", the key
                ' becomes "Kamoku".
                Me.fixGuideList.Add(NStr(_row("GuideID")).Replace(Me.Name & "_", ""), NStr(_row("GuideInfo")))
            End If
        Next
        fixGuideData.FixGuide.Dispose()
        fixGuideData = Nothing
    End Sub

    ''' <summary>
    ''' LoadData（入力される情報が変更になった際の動作の切り分け）
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetLoadData()
        ' Copies are taken so that the processing-method changes below do not alter the data held
        ' in controlData.
        Me.dmmyKomonsakiInfo = DirectCast(controlData.KomonsakiData.Copy, CmmKomonsakiInfoData)
        Me.dmmyEarlyShohizei = DirectCast(controlData.KomonsakiEarlyShohizeiData.Copy, CmmKomonsakiEarlyShohizeiInfoData)

        If Mode <> ModeType.NormalImportMode Then
            ' Outside NormalImportMode, the copied client settings are forced to processing method
            ' "2". The early-tax copy is changed only when it exists and has exactly one row.
            Me.dmmyKomonsakiInfo.M_CmmKomonsakiInfo(0).ShohizeiShoriHoho = "2"
            If Me.dmmyEarlyShohizei IsNot Nothing AndAlso Me.dmmyEarlyShohizei.M_CmmKomonsakiEarlyShohizeiInfo.Rows.Count = 1 Then
                Me.dmmyEarlyShohizei.M_CmmKomonsakiEarlyShohizeiInfo(0).ShohizeiShoriHoho = "2"
            End If
        End If

        ' The tax settings object is built from KomonsakiData and KomonsakiEarlyShohizeiData, not
        ' from the adjusted copies made above.
        _shohizeiSetting = New ZaiShohizeiSetting(KomonsakiData, BasicInfoData, KomonsakiEarlyShohizeiData)

        _BumonKanriShiyoKbn = BasicInfoData.M_ZaiBasicInfo(0).BumonKanriShiyoKbn
        _ProjectKanriShiyoKbn = BasicInfoData.M_ZaiBasicInfo(0).ProjectKanriShiyoKbn

        _SeikyuDataMaster = seikyuKbnLogicGW.GetSeikyuKbnMaster(Me.UserContext, Me.UserContext.Komonsaki.FromJigyoNendo, ZaiFwUIUtil.GetZeiritsuValidDate(UserContext, ZaiFwConst.KiKbn.AllKB), True, True)
    End Sub

#Region "Getルーチン:年号関連"

    ''' <summary>
    ''' 年号番号を元に年号情報を取得する
    ''' </summary>
    ''' <param name="eraNumber">年号番号</param>
    ''' <returns>年号情報</returns>
    ''' <remarks></remarks>
    Private Function GetEraInfoNumber(ByVal eraNumber As String) As DateUtil.JapaneseEraInfo
        Dim eraDataList As IEnumerable(Of DateUtil.JapaneseEraInfo)

        ' The Where clause is deferred, so Count and the (0) index, which resolves to
        ' ElementAtOrDefault, each enumerate eraList again. The first era with that number is
        ' returned.
        eraDataList = eraList.Where(Function(era) era.Number = eraNumber)
        If eraDataList.Count = 0 Then
            Return Nothing
        Else
            Return eraDataList(0)
        End If
    End Function

    ''' <summary>
    ''' 年号記号を元に年号情報を取得する
    ''' </summary>
    ''' <param name="symbol">年号記号</param>
    ''' <returns>年号情報</returns>
    ''' <remarks></remarks>
    Private Function GetEraInfo(ByVal symbol As String) As DateUtil.JapaneseEraInfo
        Dim eraDataList As IEnumerable(Of DateUtil.JapaneseEraInfo)

        ' Works like GetEraInfoNumber but matches on the era symbol.
        eraDataList = eraList.Where(Function(era) era.Symbol = symbol)
        If eraDataList.Count = 0 Then
            Return Nothing
        Else
            Return eraDataList(0)
        End If

    End Function

#End Region

#Region "Getルーチン:勘定科目関連"

    ''' <summary>
    ''' 勘定科目コードを元に、勘定科目データを取得する
    ''' </summary>
    ''' <param name="kamokuCode">勘定科目コード</param>
    ''' <returns>該当科目データ</returns>
    ''' <remarks></remarks>
    Private Function GetKamouRow(ByVal kamokuCode As String) As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow
        Dim rows() As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow

        ' The code is trimmed before matching. Only rows with ShiyoKbn=1 can be found, so an
        ' account that is not in use returns Nothing.
        rows = guiKamokuGuide.GuideData.M_ZaiKanjoKamoku.Select(String.Format("KamokuCodeChar='{0}' AND ShiyoKbn=1", kamokuCode.Trim))
        If rows.Length = 0 Then
            Return Nothing
        End If

        Return rows(0)

    End Function


    ''' <summary>
    ''' 勘定科目内部IDより、勘定科目データを取得する
    ''' </summary>
    ''' <param name="kamokuNaibuID">勘定科目内部ID</param>
    ''' <returns>勘定科目データ</returns>
    ''' <remarks></remarks>
    Private Function GetKamouRow(ByVal kamokuNaibuID As Integer) As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow
        Dim rows() As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow

        ' This overload is chosen when an Integer is passed. It applies the same ShiyoKbn=1 rule
        ' but matches on the internal ID.
        rows = guiKamokuGuide.GuideData.M_ZaiKanjoKamoku.Select(String.Format("KamokuNaibuID={0}  AND ShiyoKbn=1", kamokuNaibuID))
        If rows.Length = 0 Then
            Return Nothing
        End If
        Return rows(0)
    End Function

#End Region

#Region "Getルーチン:補助科目"

    ''' <summary>
    ''' 補助科目コードを元に、勘定科目コードの属する補助科目データを取得する
    ''' </summary>
    ''' <param name="kamokuNaibuID">勘定科目内部ID</param>
    ''' <param name="hojoCode">補助科目コード</param>
    ''' <returns>該当補助科目データ</returns>
    ''' <remarks></remarks>
    Private Function GetHojoRow(ByVal kamokuNaibuID As Integer, ByVal hojoCode As String) As ZaiHojoKamokuData.M_ZaiHojoKamokuRow
        Dim rows() As ZaiHojoKamokuData.M_ZaiHojoKamokuRow

        ' With VB string comparison, a Nothing code also equals String.Empty, so both return
        ' Nothing without searching the guide.
        If hojoCode = String.Empty Then
            Return Nothing
        End If
        ' Sub-account codes are unique only within their account, so the account internal ID is
        ' part of the match.
        rows = guiHojoGuide.GuideData.M_ZaiHojoKamoku.Select(String.Format("KamokuNaibuID={0} and HojoCode='{1}'", kamokuNaibuID, hojoCode.Trim))

        If rows.Length = 0 Then
            Return Nothing
        End If
        Return rows(0)
    End Function

    ''' <summary>
    ''' 補助科目内部IDを元に、補助科目データを取得する
    ''' </summary>
    ''' <param name="kamokuNaibuID">勘定日目内部ID</param>
    ''' <param name="hojoNaibuID">補助科目内部ID</param>
    ''' <returns>該当補助科目データ</returns>
    ''' <remarks></remarks>
    Private Function GetHojoRow(ByVal kamokuNaibuID As Integer, ByVal hojoNaibuID As Integer) As ZaiHojoKamokuData.M_ZaiHojoKamokuRow
        Dim rows() As ZaiHojoKamokuData.M_ZaiHojoKamokuRow

        rows = guiHojoGuide.GuideData.M_ZaiHojoKamoku.Select(String.Format("KamokuNaibuID={0} and HojoNaibuID={1}", kamokuNaibuID, hojoNaibuID))

        If rows.Length = 0 Then
            Return Nothing
        End If
        Return rows(0)

    End Function

#End Region

#Region "Getルーチン:部門"

    ''' <summary>
    ''' 部門データ取得
    ''' </summary>
    ''' <param name="bumonCode">部門コード</param>
    ''' <param name="kamokuCode">補助科目にひも付く勘定科目コード</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function GetBumonRow(ByVal bumonCode As String, ByVal kamokuCode As String) As CmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfoRow

        '補助科目にひも付く勘定科目から、部門コードリストを作る
        Return GetBumonRow(bumonCode, GetKamouRow(kamokuCode))
    End Function

    ''' <summary>
    ''' 部門データ取得
    ''' </summary>
    ''' <param name="bumonCode">部門コード</param>
    ''' <param name="kamokuRow">補助科目にひも付く勘定科目</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function GetBumonRow(ByVal bumonCode As String, ByVal kamokuRow As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow) As CmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfoRow

        Dim rows() As CmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfoRow

        ' Only level-0 departments whose KyotsuhiBumon value is in the list built by BumonFillter
        ' for this account can match.
        rows = guiBumonGuide.GuideData.M_CmmZaiKomonsakiBumonInfo.Select(String.Format("BumonCode='{0}' and BumonLevel='0' and KyotsuhiBumon in({1})", bumonCode, BumonFillter(kamokuRow)))
        If rows.Length = 0 Then
            Return Nothing
        End If
        Return rows(0)
    End Function

    ''' <summary>
    ''' 内部番号による検索
    ''' </summary>
    ''' <param name="bumonNaibuID">部門内部ID</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function GetBumonRow(ByVal bumonNaibuID As Integer, ByVal kamokuCode As String) As CmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfoRow
        Dim rows() As CmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfoRow = Nothing

        '補助科目にひも付く勘定科目から、部門コードリストを作る レベル条件は新部門対応
        rows = guiBumonGuide.GuideData.M_CmmZaiKomonsakiBumonInfo.Select(String.Format("BumonNaibuID={0} and BumonLevel='0' and KyotsuhiBumon in({1})", bumonNaibuID, BumonFillter(GetKamouRow(kamokuCode))))
        If rows.Length = 0 Then
            Return Nothing
        End If
        Return rows(0)
    End Function

    ''' <summary>
    ''' Builds the quoted KyotsuhiBumon values allowed for an account. Department management adds
    ''' '0','1' and project management adds '5','6'. Each applies only when the flag is on and the
    ''' account is Nothing or allows it. For example, with both flags on and kamokuRow Nothing, the
    ''' result is "'0','1','5','6'". With only department management on and BumonShiyoKbn True, the
    ''' result is "'0','1'".
    ''' </summary>
    Private Function BumonFillter(ByVal kamokuRow As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow) As String

        Dim wk As New List(Of String)

        If BumonKanriShiyoKbn = True Then
            '部門管理使用項目
            If kamokuRow Is Nothing OrElse kamokuRow.BumonShiyoKbn = True Then
                wk.AddRange({"'0'", "'1'"})

            End If
        End If


        If ProjectKanriShiyoKbn = True Then
            If kamokuRow Is Nothing OrElse kamokuRow.ProjectShiyoKbn = True Then
                wk.AddRange({"'5'", "'6'"})

            End If
        End If


        ' When neither type applies, an empty string is returned, which leaves the in() list of
        ' the callers' filter empty.
        If wk.Count = 0 Then
            Return String.Empty
        Else
            Return String.Join(",", wk.ToArray)
        End If


    End Function

#End Region

#Region "Getルーチン:課税区分"

    ''' <summary>
    ''' 課税区分コードを元に課税区分データを取得する
    ''' </summary>
    ''' <param name="kazeiKbn">課税区分コード</param>
    ''' <returns>該当課税区分データ</returns>
    ''' <remarks></remarks>
    Private Function GetKazeiRow(ByVal kazeiKbn As Integer) As ZaiFwKazeiKbnData
        ' The lookup is delegated entirely to the tax-category guide control.
        Return guiKazeiKbnGuide.GetSelectRow(kazeiKbn)
    End Function

#End Region

#Region "Getルーチン:税率"

    ''' <summary>
    ''' 税率区分一覧を取得する
    ''' </summary>
    ''' <param name="validDate">有効日付</param>
    ''' <remarks></remarks>
    Private Sub GetZeiritsuList(ByVal validDate As Date)
        Dim svc As New ZaiFwShohizeiKbnLogicGW
        ' The date is normalised by GetValidDate before the service call. The resulting list
        ' replaces zeiritsuListData, which the three functions below search.
        validDate = GetValidDate(validDate)

        zeiritsuListData = svc.GetZeiritsuListUnknownTax(UserContext, controlData.ZeiritsuData, controlData.BasicInfoData.M_ZaiBasicInfo(0).UseBeforeTermNewTax, validDate, True)
    End Sub
    ''' <summary>
    ''' 税率区分名称
    ''' </summary>
    ''' <param name="zeiritsuKbn"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function GetZeiritsuName(ByVal zeiritsuKbn As String) As String
        Dim rows() As ZaiFwZeiritsuListData
        ' The first entry with this tax-rate category supplies the display name. An empty string
        ' is returned when the category is not in the current list.
        rows = zeiritsuListData.Where(Function(row) row.ZeiritsuKbn = zeiritsuKbn).ToArray

        If rows.Count <> 0 Then
            Return rows(0).ZeiritsuName.Replace("0%", "%").Replace(".0%", "%")
        End If

        Return String.Empty
    End Function

    ''' <summary>
    ''' 税率区分
    ''' </summary>
    ''' <param name="zeiritsuInputNo"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function GetZeiritsuKbn(ByVal zeiritsuInputNo As String) As String
        Dim rows() As ZaiFwZeiritsuListData
        ' Maps the number typed in the grid to its tax-rate category. An empty string is returned
        ' for an unknown number.
        rows = zeiritsuListData.Where(Function(row) row.ZeiritsuInputNo = zeiritsuInputNo).ToArray

        If rows.Count <> 0 Then
            Return rows(0).ZeiritsuKbn
        End If

        Return String.Empty
    End Function

    ''' <summary>
    ''' 税率区分名称
    ''' </summary>
    ''' <param name="zeiritsuKbn"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function GetZeiritsuInputNo(ByVal zeiritsuKbn As String) As String
        Dim rows() As ZaiFwZeiritsuListData
        ' Despite its summary, this returns the input number for a category. It is the reverse of
        ' GetZeiritsuKbn and returns an empty string when there is no match.
        rows = zeiritsuListData.Where(Function(row) row.ZeiritsuKbn = zeiritsuKbn).ToArray

        If rows.Count <> 0 Then
            Return rows(0).ZeiritsuInputNo
        End If

        Return String.Empty
    End Function

#End Region

#Region "請求書区分一覧取得処理"

    ''' <summary>
    ''' 請求書区分の名称、税額入力方法の取得
    ''' </summary>
    ''' <param name="code"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function GetSeikyuCodeData(ByVal code As Integer) As ZaiFwSeikyuKbnData
        Dim result As ZaiFwSeikyuKbnData

        ' The first billing entry whose SeikyuKbn equals the code is returned. When none matches,
        ' FirstOrDefault yields the type's default value, which is Nothing for a reference type.
        result = seikyuKbnList.Values.FirstOrDefault(Function(s) s.SeikyuKbn = code)

        Return result
    End Function

#End Region

#Region "月末判定に関係するデータの取得"
    ''' <summary>
    ''' 決算除外月末判定の対象になる月末設定情報を返す。
    ''' </summary>
    ''' <param name="dateValue">判定日付</param>
    ''' <returns>該当月末情報行</returns>
    ''' <remarks></remarks>
    Private Function GetTsukisuData(ByVal dateValue As Date) As CZaiTsukisuData.C_ZaiTsukisuRow

        ' Rows are checked in table order with both bounds inclusive, so a date equal to KikanTo
        ' still matches. The first containing period wins, and Nothing is returned when no period
        ' contains the date.
        For Each row As CZaiTsukisuData.C_ZaiTsukisuRow In controlData.TsukisuData.C_ZaiTsukisu
            If row.KikanFrom <= dateValue AndAlso dateValue <= row.KikanTo Then
                Return row
            End If
        Next

        Return Nothing
    End Function

#End Region

#End Region

End Class
