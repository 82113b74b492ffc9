' Builds the header and detail data for a cash-flow breakdown report. CreateReportData is the
' entry point and must set UserContext first, because every lazily loaded master property and name
' lookup reads the office and client IDs from it. It writes one header row holding the fiscal
' period in Japanese era form and the unit label. MakeCfKamokuMeisai then walks the CF items in
' display order and appends item rows to the shared meisaiData table. For item kinds "0" and "3"
' it adds child rows built by MakeCfKamokuInyoSetteiMeisai from the allocation settings and the
' cached master and balance tables. Finally the amounts are optionally scaled to thousands and the
' output style is attached.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Cf.Data
Imports Jalnorex.Ixvorio.Zai.Cf.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess

<ClassVersion("1.8.1")>
Public Class ZaiCfUchiwakehyoOutputCreateLogic
    Inherits Framework.BusinessLogic.BusinessLogicBase

#Region "member"
    ''' <summary>
    ''' Shared output table for detail rows, created once per instance and only ever appended to, so
    ''' repeated CreateReportData calls on one instance accumulate rows.
    ''' </summary>
    Dim meisaiData As CZaiCfUchiwakehyoOutputMeisaiData = New CZaiCfUchiwakehyoOutputMeisaiData
    ''' <summary>
    ''' Lazy caches behind the read-only properties below: each is filled on first read for the
    ''' current office and client and then kept for the life of the instance.
    ''' </summary>
    Private _cfKanjoKamokuData As ZaiCFKanjoKamokuData = Nothing
    Private _cfHojoKamokuData As ZaiCFHojoKamokuData = Nothing
    Private _gokeiKamokuData As ZaiGokeiKamokuData = Nothing
    Private _cfChoseikamokuData As ZaiCFChoseiKamokuData = Nothing
    Private _cfZaimuZandakaData As ZaiCFZaimuZandakaData = Nothing
    Private _choseiKamokuInfoData As CZaiCfChoseiKamokuInfoData = Nothing
    Private _userContext As UserContextData = Nothing
    ''' <summary>
    ''' ID-to-label maps filled on first use by GetInyoKbnName and GetShikibetsuKamokuKbnName, then
    ''' reused for the life of the instance.
    ''' </summary>
    Private _inyoKbnHash As Hashtable = Nothing
    Private _shikibetsuKamokuKbnHash As Hashtable = Nothing

    ''' <summary>
    ''' Inside MakeCfKamokuInyoSetteiMeisai a Decimal local of the same name hides this constant,
    ''' and the label there is written as a literal instead.
    ''' </summary>
    Private Const ChoseiGaku As String = "調整額"

#End Region

#Region "property"

    ''' <summary>
    ''' Loads the whole account master for the client on first access; reading it before UserContext
    ''' is set fails on the Nothing context.
    ''' </summary>
    Public ReadOnly Property CfKanjoKamokuData As ZaiCFKanjoKamokuData
        Get
            If _cfKanjoKamokuData Is Nothing Then
                Dim logic As New ZaiCFKanjoKamokuDac
                _cfKanjoKamokuData = logic.SelectInfo(UserContext.JimushoID, UserContext.Komonsaki.NaibuID, Nothing, Nothing, 0)
            End If
            Return _cfKanjoKamokuData
        End Get
    End Property

    Public ReadOnly Property CfHojoKamokuData As ZaiCFHojoKamokuData
        Get
            If _cfHojoKamokuData Is Nothing Then
                Dim logic As New ZaiCFHojoKamokuDac
                _cfHojoKamokuData = logic.SelectInfo(UserContext.JimushoID, UserContext.Komonsaki.NaibuID, Nothing, Nothing, 0)
            End If
            Return _cfHojoKamokuData
        End Get
    End Property

    ''' <summary>
    ''' Unlike the other masters, this one is loaded through SelectInfoShiyoKbn with True as an
    ''' extra argument.
    ''' </summary>
    Public ReadOnly Property GokeiKamokuData As ZaiGokeiKamokuData
        Get
            If _gokeiKamokuData Is Nothing Then
                Dim logic As New ZaiCfGokeiKamokuDac
                _gokeiKamokuData = logic.SelectInfoShiyoKbn(UserContext.JimushoID, UserContext.Komonsaki.NaibuID, True, Nothing, Nothing, 0)
            End If
            Return _gokeiKamokuData
        End Get
    End Property

    Public ReadOnly Property CfChoseiKamokudata As ZaiCFChoseiKamokuData
        Get
            If _cfChoseikamokuData Is Nothing Then
                Dim logic As New ZaiCFChoseiKamokuDac
                _cfChoseikamokuData = logic.SelectInfo(UserContext.JimushoID, UserContext.Komonsaki.NaibuID, Nothing, Nothing, 0)
            End If

            Return _cfChoseikamokuData
        End Get
    End Property

    ''' <summary>
    ''' Set by CreateReportData; every lazy property and both name lookups depend on it being
    ''' assigned first.
    ''' </summary>
    Public Property UserContext() As UserContextData
        Get
            Return _userContext
        End Get
        Set(ByVal Value As UserContextData)
            _userContext = Value
        End Set
    End Property

    ''' <summary>
    ''' Balances are fetched for ZaiFwConst.KiKbn.Ki1, the same period key MakeCfKamokuMeisai uses
    ''' for CF item balances.
    ''' </summary>
    Public ReadOnly Property CfZaimuZandakaData As ZaiCFZaimuZandakaData
        Get
            If _cfZaimuZandakaData Is Nothing Then
                Dim logic As New ZaiCfCfZaimuZandakaDac
                _cfZaimuZandakaData = logic.SelectInfoByKiKbn(UserContext.JimushoID, UserContext.Komonsaki.NaibuID, NullReplace.NStr(ZaiFwConst.KiKbn.Ki1), Nothing, Nothing, 0)
            End If

            Return _cfZaimuZandakaData
        End Get
    End Property

    ''' <summary>
    ''' Built by ZaiCfChoseiKamokuLogic.ChoseiKamokuCalc for the current context;
    ''' MakeCfKamokuInyoSetteiMeisai reads Kingaku from it by ChoseiKamokuNaibuID.
    ''' </summary>
    Public ReadOnly Property ChoseiKamokuInfoData As CZaiCfChoseiKamokuInfoData
        Get
            If _choseiKamokuInfoData Is Nothing Then
                Dim logic As New ZaiCfChoseiKamokuLogic
                _choseiKamokuInfoData = logic.ChoseiKamokuCalc(UserContext)
            End If

            Return _choseiKamokuInfoData
        End Get
    End Property

#End Region

#Region "method"
    ''' <summary>
    ''' tanni is 0 for yen or 1 for thousands of yen; it selects both the header unit label and the
    ''' scaling of the detail amounts.
    ''' </summary>
    Public Function CreateReportData(ByVal userContext As UserContextData, ByVal tanni As Integer) As ZaiCfUchiwakehyoOutputResultData
        Me.UserContext = userContext
        '帳票データ
        Dim zaiBasicInfoDac As New ZaiBasicInfoDac
        Dim zaiBasicInfoData As ZaiBasicInfoData
        ' Only the first basic-info row is used for the period and closing-month setting; if no
        ' row exists, the indexing in the header step throws.
        zaiBasicInfoData = zaiBasicInfoDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0)

        'ヘッダー情報
        Dim header As CZaiCfUchiwakehyoOutputHeader = Me.MakeHeader(tanni, zaiBasicInfoData.M_ZaiBasicInfo(0).KeisanKikanFrom, zaiBasicInfoData.M_ZaiBasicInfo(0).KeisanKikanTo, zaiBasicInfoData.M_ZaiBasicInfo(0).KessanTsukiShiteiKbn)

        'CF科目情報
        Dim cfKamokuDac As New ZaiCfCfKamokuDac
        ' CF items and all their allocation settings are loaded in full for the client;
        ' MakeCfKamokuMeisai filters the settings per item.
        Dim cfKamokuData As ZaiCFKamokuData = DirectCast(cfKamokuDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0), ZaiCFKamokuData)

        Dim cfKamokuInyoSetteiDac As New ZaiCfCfKamokuInyoSetteiDac
        Dim cfKamokuInyoSetteiData As ZaiCFKamokuInyoSetteiData = DirectCast(cfKamokuInyoSetteiDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0), ZaiCFKamokuInyoSetteiData)

        '内訳表のデータ部抽出用のデータテーブル作成
        MakeCfKamokuMeisai(userContext, cfKamokuData, cfKamokuInyoSetteiData)

        ' 2008/07/11 対応 ADD START
        '千円の場合、小数点以下は切り捨てる
        If tanni = 1 Then
            ' Each row is scaled on its own after all rows exist, so totals can drift: children of
            ' 1,500 and 1,500 become 1 and 1, while a parent of 3,000 becomes 3. Rows with a null
            ' amount (heading rows) are skipped.
            For i As Integer = 0 To meisaiData.C_ZaiCFUchiwakehyoOutputMeisai.Rows.Count - 1
                If Not meisaiData.C_ZaiCFUchiwakehyoOutputMeisai(i).IsKingakuNull Then
                    meisaiData.C_ZaiCFUchiwakehyoOutputMeisai(i).Kingaku = Math.RoundDownAfterPoint(meisaiData.C_ZaiCFUchiwakehyoOutputMeisai(i).Kingaku / 1000, 0)
                End If
            Next
        End If
        ' 2008/07/11 対応 ADD END

        ' 2015/11/06 対応 UPDATE START 標準の金額出力仕様に変更

        Dim result As New ZaiCfUchiwakehyoOutputResultData
        '出力スタイル
        Dim outputStyleDac As New ZaiOutputStyleDac
        Dim outputStyleData As ZaiOutputStyleData
        ' The output style is passed through unchanged for the report layer.
        outputStyleData = outputStyleDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0)
        result.OutputStyleDs = outputStyleData

        result.UchiwakehyoOutputHeaderDs = header
        result.UchiwakehyoOutputMeisaiDs = meisaiData
        ' OutputDataFlg is False only when no detail rows were produced at all.
        If result.UchiwakehyoOutputMeisaiDs.C_ZaiCFUchiwakehyoOutputMeisai.Rows.Count = 0 Then
            result.OutputDataFlg = False
        Else
            result.OutputDataFlg = True
        End If
        Return result
    End Function

    ''' <summary>
    ''' ヘッダー項目作成
    ''' </summary>
    ''' <param name="tanni">単位：0…円，1…千円</param>
    ''' <returns>ヘッダーデータ</returns>
    Private Function MakeHeader(ByVal tanni As Integer, ByVal kikanFrom As Date, ByVal kikanTo As Date, ByVal kessanTsukiShiteiKbn As String) As CZaiCfUchiwakehyoOutputHeader
        ' Builds exactly one header row.
        Dim header As New CZaiCfUchiwakehyoOutputHeader
        Dim currentRow As CZaiCfUchiwakehyoOutputHeader.C_ZaiCFUchiwakehyoOutputHeaderRow = header.C_ZaiCFUchiwakehyoOutputHeader.NewC_ZaiCFUchiwakehyoOutputHeaderRow
        Dim dateUtil As New DateUtil

        ' DateUtil converts both period ends into era, year, month and day parts, which are stored
        ' separately in the row.
        Dim japaneseEraFrom As JapaneseEra = dateUtil.ToJapaneseEra(kikanFrom)
        Dim japaneseEraTo As JapaneseEra = dateUtil.ToJapaneseEra(kikanTo)

        '事業年度
        currentRow.FromJigyoNendoGGG = japaneseEraFrom.Era
        currentRow.FromJigyoNendoYY = japaneseEraFrom.Year
        currentRow.FromJigyoNendoMM = japaneseEraFrom.Month
        currentRow.FromJigyoNendoDD = japaneseEraFrom.Day

        currentRow.ToJigyoNendoGGG = japaneseEraTo.Era
        currentRow.ToJigyoNendoYY = japaneseEraTo.Year
        currentRow.ToJigyoNendoMM = japaneseEraTo.Month
        currentRow.ToJigyoNendoDD = japaneseEraTo.Day
        currentRow.KessanTsukiShiteiKbn = kessanTsukiShiteiKbn
        '単位の設定
        If tanni = 0 Then
            currentRow.Tanni = "円"
        ElseIf tanni = 1 Then
            currentRow.Tanni = "千円"
        End If

        header.C_ZaiCFUchiwakehyoOutputHeader.AddC_ZaiCFUchiwakehyoOutputHeaderRow(currentRow)

        Return header
    End Function



    ''' <summary>
    ''' 内訳表データ部作成
    ''' </summary>
    ''' <param name="usercontext">ユーザコンテキスト</param>
    ''' <param name="cfKamokuData">CF科目データ</param>
    ''' <param name="cfKamokuInyoSetteiData">CF科目引当設定データ</param>
    Private Sub MakeCfKamokuMeisai(ByVal usercontext As UserContextData, ByVal cfKamokuData As ZaiCFKamokuData, ByVal cfKamokuInyoSetteiData As ZaiCFKamokuInyoSetteiData)
        Dim currentRow As CZaiCfUchiwakehyoOutputMeisaiData.C_ZaiCFUchiwakehyoOutputMeisaiRow = meisaiData.C_ZaiCFUchiwakehyoOutputMeisai.NewC_ZaiCFUchiwakehyoOutputMeisaiRow


        ' An empty filter selects every item; the sort makes the output order follow DisplayOrder.
        For Each kamokuSort As ZaiCFKamokuData.M_ZaiCFKamokuRow In cfKamokuData.M_ZaiCFKamoku.Select("", "DisplayOrder ASC")
            currentRow = meisaiData.C_ZaiCFUchiwakehyoOutputMeisai.NewC_ZaiCFUchiwakehyoOutputMeisaiRow
            currentRow.DisplayOrder = kamokuSort.DisplayOrder
            currentRow.CFKamokuCode = kamokuSort.CFKamokuCode
            currentRow.CFKamokuName = kamokuSort.CFKamokuName
            currentRow.MidashiMeisaiKbn = kamokuSort.MidashiMeisaiKbn

            ' Item rows carry only code, name and amount, so every detail column is cleared; child
            ' rows fill these in instead.
            currentRow.NShikibetsuKamokuKbn = DBNull.Value
            currentRow.NShikibetsuKamokuCode = DBNull.Value
            currentRow.NChoseiKamokuName = DBNull.Value
            currentRow.NZaimuKamokuName = DBNull.Value
            ' "0" marks an item row; child rows use "2" for account entries and "1" for total and
            ' adjustment entries.
            currentRow.TateLineKbn = "0"
            currentRow.NHojoCode = DBNull.Value
            currentRow.NHojoName = DBNull.Value

            ' Kind "2" rows get no amount. Every other kind triggers one balance query per item,
            ' takes the first row's Zandaka, and falls back to 0 when nothing is found.
            If kamokuSort.MidashiMeisaiKbn.Equals("2") Then
                currentRow.NKingaku = DBNull.Value
            Else
                Dim CFKamokuZandakaDac As New ZaiCFZandakaDac
                Dim cfKamokuZandakaData As ZaiCFZandakaData
                '残高情報抽出
                cfKamokuZandakaData = CFKamokuZandakaDac.SelectInfo(usercontext.JimushoID, usercontext.Komonsaki.NaibuID, _
                                                                    NullReplace.NStr(ZaiFwConst.KiKbn.Ki1), kamokuSort.CFKamokuNaibuID, Nothing, Nothing, 0)

                If cfKamokuZandakaData.M_ZaiCFZandaka.Count > 0 Then
                    currentRow.Kingaku = NullReplace.NDec(cfKamokuZandakaData.M_ZaiCFZandaka(0).Zandaka)
                Else
                    currentRow.Kingaku = 0
                End If
            End If

            currentRow.NKagenKbn = DBNull.Value
            currentRow.NInyoKbn = DBNull.Value

            ' Kind "0" rows appear only if at least one child row survived filtering, while kind
            ' "3" rows always appear. For example, a "0" item whose settings all produce zero
            ' amounts is omitted entirely. Other kinds are added with no children.
            If kamokuSort.MidashiMeisaiKbn.Equals("0") OrElse kamokuSort.MidashiMeisaiKbn.Equals("3") Then
                Dim kamokuInyoSetteiList As CZaiCfUchiwakehyoOutputMeisaiData = Me.MakeCfKamokuInyoSetteiMeisai(usercontext, kamokuSort, cfKamokuInyoSetteiData)

                If kamokuInyoSetteiList.C_ZaiCFUchiwakehyoOutputMeisai.Rows.Count > 0 OrElse kamokuSort.MidashiMeisaiKbn.Equals("3") Then
                    meisaiData.C_ZaiCFUchiwakehyoOutputMeisai.AddC_ZaiCFUchiwakehyoOutputMeisaiRow(currentRow)

                    Dim currentShikibetsuKamokuCode As String = String.Empty

                    ' ShikibetsuKamokuKbn here holds the display label set by
                    ' MakeCfKamokuInyoSetteiMeisai, so the first sort key orders by label text
                    ' rather than by code.
                    For Each Row As DataRow In kamokuInyoSetteiList.C_ZaiCFUchiwakehyoOutputMeisai.Select("", "ShikibetsuKamokuKbn, ShikibetsuKamokuCode,HojoCode")
                        'クローンの作成
                        Dim tempRow As CZaiCfUchiwakehyoOutputMeisaiData.C_ZaiCFUchiwakehyoOutputMeisaiRow = meisaiData.C_ZaiCFUchiwakehyoOutputMeisai.NewC_ZaiCFUchiwakehyoOutputMeisaiRow()
                        ' The child rows belong to another table, so their values are copied into
                        ' a new row of meisaiData before it is added.
                        tempRow.ItemArray = Row.ItemArray
                        ' 2010/06/28 対応 START
                        '識別科目コードクリア
                        If currentShikibetsuKamokuCode.Equals(tempRow.ShikibetsuKamokuCode) Then
                            tempRow.ShikibetsuKamokuCode = String.Empty
                            tempRow.ShikibetsuKamokuKbn = String.Empty
                            tempRow.ZaimuKamokuName = String.Empty
                        Else
                            currentShikibetsuKamokuCode = tempRow.ShikibetsuKamokuCode
                        End If
                        ' 2010/06/28 対応 E N D
                        If tempRow.ShikibetsuKamokuKbn.Equals(Me.GetShikibetsuKamokuKbnName("2")) Then
                            tempRow.ShikibetsuKamokuCode = NullReplace.NStr(NullReplace.NInt(tempRow.ShikibetsuKamokuCode))
                        End If
                        meisaiData.C_ZaiCFUchiwakehyoOutputMeisai.AddC_ZaiCFUchiwakehyoOutputMeisaiRow(tempRow)
                    Next
                End If
            Else
                meisaiData.C_ZaiCFUchiwakehyoOutputMeisai.AddC_ZaiCFUchiwakehyoOutputMeisaiRow(currentRow)

            End If

        Next
    End Sub

    ''' <summary>
    ''' CF科目引当設定部作成
    ''' </summary>
    ''' <param name="cfKamokuRowData">CF科目データ</param>
    ''' <param name="cfKamokuInyoSetteiData">CF科目引当設定データ</param>
    ''' <returns>一覧表データテーブル</returns>
    Private Function MakeCfKamokuInyoSetteiMeisai(ByVal usercontext As UserContextData, ByVal cfKamokuRowData As ZaiCFKamokuData.M_ZaiCFKamokuRow, ByVal cfKamokuInyoSetteiData As ZaiCFKamokuInyoSetteiData) As CZaiCfUchiwakehyoOutputMeisaiData
        ' Fresh table per item holding only that item's child rows; the caller copies them into
        ' meisaiData.
        Dim cfKamokuInyoSetteiMeisaiData As CZaiCfUchiwakehyoOutputMeisaiData = New CZaiCfUchiwakehyoOutputMeisaiData

        Dim cfKamokuKanjoRowData As ZaiCFKanjoKamokuData.M_ZaiCFKanjoKamokuRow()
        Dim gokeiKamokuRowData As ZaiGokeiKamokuData.M_ZaiGokeiKamokuRow()

        Dim choseiKanjoKamokuRowData As ZaiCFChoseiKamokuData.M_ZaiCFChoseiKamokuRow()

        Dim choseiKamokuRowData As CZaiCfChoseiKamokuInfoData.C_ZaiCfChoseiKamokuInfoRow()
        Dim hojoKamokuRowData As ZaiCFHojoKamokuData.M_ZaiCFHojoKamokuRow()

        Dim GenZandakaRowData As ZaiCFZaimuZandakaData.M_ZaiCFZaimuZandakaRow()

        ' 2008/03/11 対応 START
        Dim kbnNameInfoDac As ZaiCfKbnNameInfoDac
        Dim kbnNameInfoData As ZaiKbnNameInfoData

        Dim ShikibetsuKamokuName As String
        Dim ShikibetsuKamokuCode As String

        Dim GokeiKamokuCode As String
        Dim GokeiKamokuName As String

        Dim HojoCode As String
        Dim HojoName As String

        Dim ChoseiKamokuCode As String
        Dim ChoseiKamokuName As String
        Dim HojoShiyoKbn As Boolean

        Dim TogetsuZandaka As Decimal
        Dim ZengetsuZandaka As Decimal
        Dim KariHasseiGaku As Decimal
        Dim KashiHasseiGaku As Decimal
        Dim ChoseiGaku As Decimal

        Dim isNotFoundFlg As Boolean = False

        kbnNameInfoDac = New ZaiCfKbnNameInfoDac

        Dim HonGenKbnName As String = String.Empty
        Dim KashiHasseiGokeiKbnName As String = String.Empty


        '区分名称マスタから本源・仮支
        kbnNameInfoData = kbnNameInfoDac.SelectInfoKbnName23(usercontext.JimushoID, Nothing, Nothing, 0)
        For j As Integer = 0 To kbnNameInfoData.M_ZaiKbnNameInfo.Count - 1
            Select Case kbnNameInfoData.M_ZaiKbnNameInfo(j).KbnNameItemID
                Case "0"
                    HonGenKbnName = kbnNameInfoData.M_ZaiKbnNameInfo(j).KbnNameItemName2
                Case "1"
                    KashiHasseiGokeiKbnName = kbnNameInfoData.M_ZaiKbnNameInfo(j).KbnNameItemName2
            End Select
        Next

        '2008/03/11 対応 END

        For Each kamokuInyoSetteiSort As ZaiCFKamokuInyoSetteiData.M_ZaiCFKamokuInyoSetteiRow In cfKamokuInyoSetteiData.M_ZaiCFKamokuInyoSettei.Select("CFKamokuNaibuID = " & cfKamokuRowData.CFKamokuNaibuID, "ShikibetsuKamokuKbn")
            Dim currentRow As CZaiCfUchiwakehyoOutputMeisaiData.C_ZaiCFUchiwakehyoOutputMeisaiRow = cfKamokuInyoSetteiMeisaiData.C_ZaiCFUchiwakehyoOutputMeisai.NewC_ZaiCFUchiwakehyoOutputMeisaiRow

            ' Kind "1" resolves through the account master, "2" through the total-account master
            ' and "3" through the adjustment master. A failed lookup only sets isNotFoundFlg,
            ' which later drops the row.
            Select Case kamokuInyoSetteiSort.ShikibetsuKamokuKbn
                Case "1"
                    '科目コード・科目名称抽出
                    cfKamokuKanjoRowData = DirectCast(CfKanjoKamokuData.M_ZaiCFKanjoKamoku.Select("kamokuNaibuID = " & kamokuInyoSetteiSort.ShikibetsuKamokuNaibuID, "KamokuCodeChar"), ZaiCFKanjoKamokuData.M_ZaiCFKanjoKamokuRow())

                    If cfKamokuKanjoRowData.Length > 0 Then
                        ShikibetsuKamokuCode = NullReplace.NStr(cfKamokuKanjoRowData(0).KamokuCodeChar)
                        ' Both half-width and full-width spaces are removed from the display name.
                        ShikibetsuKamokuName = cfKamokuKanjoRowData(0).HyojiName.Replace(" ", "").Replace("　", "")
                        ' HojoShiyoKbn is not reset between settings, but when this lookup fails
                        ' the row is dropped by isNotFoundFlg anyway.
                        HojoShiyoKbn = cfKamokuKanjoRowData(0).HojoShiyoKbn
                    Else
                        isNotFoundFlg = True
                    End If
                    ' The name is Nothing only before the first end-of-loop reset, so this guard
                    ' matters only for a failed lookup on the first setting.
                    If ShikibetsuKamokuName Is Nothing Then
                        ShikibetsuKamokuName = String.Empty
                        ShikibetsuKamokuCode = String.Empty
                    End If
                Case "2"
                    'ShikibetsuKamokuNaibuIDから合計科目マスタを検索
                    gokeiKamokuRowData = DirectCast(GokeiKamokuData.M_ZaiGokeiKamoku.Select("GokeiNaibuID = " & kamokuInyoSetteiSort.ShikibetsuKamokuNaibuID, "GokeiCode"), ZaiGokeiKamokuData.M_ZaiGokeiKamokuRow())

                    If gokeiKamokuRowData.Length > 0 Then
                        ' The code is zero-padded to four digits, so 12 becomes "0012"; the caller
                        ' strips this padding again after copying.
                        GokeiKamokuCode = String.Format("{0:0000}", gokeiKamokuRowData(0).GokeiCode)
                        GokeiKamokuName = gokeiKamokuRowData(0).HyojiName.Replace(" ", "").Replace("　", "")
                    Else
                        isNotFoundFlg = True
                    End If

                Case "3"
                    ''ShikibetsuKamokuNaibuIDから調整科目マスタを検索
                    choseiKanjoKamokuRowData = DirectCast(CfChoseiKamokudata.M_ZaiCFChoseiKamoku.Select("ChoseiKamokuNaibuID = " & kamokuInyoSetteiSort.ShikibetsuKamokuNaibuID & " AND ChoseiInputKbn = " & kamokuInyoSetteiSort.ChoseiInputKbn, "ChoseiKamokuCode"), ZaiCFChoseiKamokuData.M_ZaiCFChoseiKamokuRow())

                    If choseiKanjoKamokuRowData.Length > 0 Then
                        ChoseiKamokuCode = NullReplace.NStr(choseiKanjoKamokuRowData(0).ChoseiKamokuCode)
                        ' 2010/06/17 対応 START
                        ' 調整科目名称は文字サイズの調整を行わない
                        ChoseiKamokuName = NullReplace.NStr(choseiKanjoKamokuRowData(0).ChoseiKamokuName)
                        ' 2010/06/17 対応 E N D
                    Else
                        isNotFoundFlg = True
                    End If

            End Select

            'HojoKamokuInfoData出力
            'CF科目引当設定データの補助科目内部ID,
            hojoKamokuRowData = DirectCast(CfHojoKamokuData.M_ZaiCFHojoKamoku.Select("KamokuNaibuID = " & kamokuInyoSetteiSort.ShikibetsuKamokuNaibuID & " AND HojoNaibuID = " & kamokuInyoSetteiSort.HojoNaibuID, "HojoCode"), ZaiCFHojoKamokuData.M_ZaiCFHojoKamokuRow())
            If hojoKamokuRowData.Length > 0 Then
                HojoCode = NullReplace.NStr(hojoKamokuRowData(0).HojoCode)
                HojoName = NullReplace.NStr(hojoKamokuRowData(0).HyojiName)
            End If

            ' A setting without a sub-account matches only balance rows whose HojoNaibuID is null,
            ' that is the account-level balance; otherwise the specific sub-account row is taken.
            If kamokuInyoSetteiSort.IsHojoNaibuIDNull Then
                GenZandakaRowData = DirectCast(CfZaimuZandakaData.M_ZaiCFZaimuZandaka.Select("ShikibetsuKamokuKbn = " & kamokuInyoSetteiSort.ShikibetsuKamokuKbn & " AND ShikibetsuKamokuNaibuID = " & kamokuInyoSetteiSort.ShikibetsuKamokuNaibuID & " AND HojoNaibuID is Null"), ZaiCFZaimuZandakaData.M_ZaiCFZaimuZandakaRow())
            Else
                GenZandakaRowData = DirectCast(CfZaimuZandakaData.M_ZaiCFZaimuZandaka.Select("ShikibetsuKamokuKbn = " & kamokuInyoSetteiSort.ShikibetsuKamokuKbn & " AND ShikibetsuKamokuNaibuID = " & kamokuInyoSetteiSort.ShikibetsuKamokuNaibuID & " AND HojoNaibuID = " & kamokuInyoSetteiSort.HojoNaibuID), ZaiCFZaimuZandakaData.M_ZaiCFZaimuZandakaRow())

            End If

            ' Only the first matching balance row is used; with no match all four amounts stay 0
            ' from the reset.
            If GenZandakaRowData.Length > 0 Then
                TogetsuZandaka = GenZandakaRowData(0).TogetsuZandaka
                ZengetsuZandaka = GenZandakaRowData(0).ZengetsuZandaka
                KariHasseiGaku = GenZandakaRowData(0).KariHasseiGaku
                KashiHasseiGaku = GenZandakaRowData(0).KashiHasseiGaku
            End If

            ' The adjustment amount is looked up for every kind, but it is used only for kind "3".
            choseiKamokuRowData = DirectCast(ChoseiKamokuInfoData.C_ZaiCfChoseiKamokuInfo.Select("ChoseiKamokuNaibuID = " & kamokuInyoSetteiSort.ShikibetsuKamokuNaibuID), CZaiCfChoseiKamokuInfoData.C_ZaiCfChoseiKamokuInfoRow())

            If choseiKamokuRowData.Length > 0 Then
                ChoseiGaku = choseiKamokuRowData(0).Kingaku
            End If

            currentRow.DisplayOrder = cfKamokuRowData.DisplayOrder
            currentRow.CFKamokuCode = cfKamokuRowData.CFKamokuCode
            currentRow.CFKamokuName = cfKamokuRowData.CFKamokuName
            currentRow.MidashiMeisaiKbn = cfKamokuRowData.MidashiMeisaiKbn
            ' Stores the kind's display label, not its code; the caller's sort and the kind "2"
            ' comparison rely on this.
            currentRow.ShikibetsuKamokuKbn = GetShikibetsuKamokuKbnName(kamokuInyoSetteiSort.ShikibetsuKamokuKbn)
            '識別科目とコード、名称を設定
            If kamokuInyoSetteiSort.ShikibetsuKamokuKbn.Equals("1") Then
                currentRow.NShikibetsuKamokuCode = ShikibetsuKamokuCode
                currentRow.ZaimuKamokuName = ShikibetsuKamokuName
                currentRow.NChoseiKamokuName = DBNull.Value
                currentRow.TateLineKbn = "2"
            ElseIf kamokuInyoSetteiSort.ShikibetsuKamokuKbn.Equals("2") Then
                currentRow.NShikibetsuKamokuCode = GokeiKamokuCode
                currentRow.NChoseiKamokuName = DBNull.Value
                currentRow.ZaimuKamokuName = GokeiKamokuName
                currentRow.TateLineKbn = "1"
            ElseIf kamokuInyoSetteiSort.ShikibetsuKamokuKbn.Equals("3") Then
                currentRow.NShikibetsuKamokuCode = ChoseiKamokuCode
                currentRow.NChoseiKamokuName = ChoseiKamokuName
                currentRow.NZaimuKamokuName = DBNull.Value
                currentRow.TateLineKbn = "1"
            End If


            ' Sub-account columns are filled only for kind "1" accounts that use sub-accounts. A
            ' setting with no sub-account shows "***" and the all-sub-accounts label. A named
            ' sub-account missing from the master drops the row.
            If kamokuInyoSetteiSort.ShikibetsuKamokuKbn.Equals("1") Then
                If HojoShiyoKbn Then
                    If kamokuInyoSetteiSort.IsHojoNaibuIDNull Then
                        currentRow.NHojoCode = "***"
                        currentRow.NHojoName = "全補助指定"
                    Else
                        currentRow.NHojoCode = HojoCode
                        currentRow.NHojoName = HojoName

                        If hojoKamokuRowData Is Nothing OrElse hojoKamokuRowData.Length = 0 Then
                            isNotFoundFlg = True
                        End If
                    End If
                ElseIf Not HojoShiyoKbn Then
                    currentRow.NHojoCode = DBNull.Value
                    currentRow.NHojoName = DBNull.Value
                End If
            Else
                currentRow.NHojoCode = DBNull.Value
                currentRow.NHojoName = DBNull.Value
            End If


            ' The amount depends on InyoKbn: "0" is the current balance minus the previous one
            ' (for example 500 − 300 = 200), "1" is KariHasseiGaku, "2" is KashiHasseiGaku, "3" is
            ' the previous balance and "4" is the current balance. Kind "3" always uses the
            ' adjustment amount.
            If kamokuInyoSetteiSort.ShikibetsuKamokuKbn.Equals("1") OrElse kamokuInyoSetteiSort.ShikibetsuKamokuKbn.Equals("2") Then
                If kamokuInyoSetteiSort.InyoKbn.Equals("0") Then
                    currentRow.Kingaku = TogetsuZandaka - ZengetsuZandaka
                ElseIf kamokuInyoSetteiSort.InyoKbn.Equals("1") Then
                    currentRow.Kingaku = KariHasseiGaku
                ElseIf kamokuInyoSetteiSort.InyoKbn.Equals("2") Then
                    currentRow.Kingaku = KashiHasseiGaku
                ElseIf kamokuInyoSetteiSort.InyoKbn.Equals("3") Then
                    currentRow.Kingaku = ZengetsuZandaka
                ElseIf kamokuInyoSetteiSort.InyoKbn.Equals("4") Then
                    currentRow.Kingaku = TogetsuZandaka
                End If
            ElseIf kamokuInyoSetteiSort.ShikibetsuKamokuKbn.Equals("3") Then
                currentRow.Kingaku = ChoseiGaku
            End If

            ' KagenKbn "0" and "1" map to the labels loaded at the top; other values leave the
            ' column unset.
            If kamokuInyoSetteiSort.KagenKbn = "0" Then
                currentRow.KagenKbn = HonGenKbnName
            ElseIf kamokuInyoSetteiSort.KagenKbn = "1" Then
                currentRow.KagenKbn = KashiHasseiGokeiKbnName
            End If

            ' Adjustment rows get the fixed label, while other rows get the name from
            ' GetInyoKbnName, or null when no InyoKbn is set.
            If kamokuInyoSetteiSort.ShikibetsuKamokuKbn = "3" Then
                currentRow.InyoKbn = "調整額"
            Else
                If kamokuInyoSetteiSort.IsInyoKbnNull Then
                    currentRow.NInyoKbn = DBNull.Value
                Else
                    currentRow.InyoKbn = GetInyoKbnName(kamokuInyoSetteiSort.InyoKbn)
                End If
            End If
            'エラー中は関係のない金額データは作らない、金額ゼロ円もつくらない

            If isNotFoundFlg = False AndAlso Not currentRow.Kingaku = 0 Then
                ' A row is kept only if every lookup succeeded and its amount is nonzero. For
                ' example, InyoKbn "0" with 300 in both months gives 0 and is dropped.
                cfKamokuInyoSetteiMeisaiData.C_ZaiCFUchiwakehyoOutputMeisai.AddC_ZaiCFUchiwakehyoOutputMeisaiRow(currentRow)
            End If

            ' Clears the per-setting values so a setting whose lookups fail does not inherit the
            ' previous setting's codes, names or amounts.
            ShikibetsuKamokuCode = String.Empty
            ShikibetsuKamokuName = String.Empty
            GokeiKamokuCode = String.Empty
            GokeiKamokuName = String.Empty
            HojoCode = String.Empty
            HojoName = String.Empty
            ChoseiKamokuCode = String.Empty
            ChoseiKamokuName = String.Empty
            TogetsuZandaka = 0
            ZengetsuZandaka = 0
            KariHasseiGaku = 0
            KashiHasseiGaku = 0
            ChoseiGaku = 0
            isNotFoundFlg = False

        Next

        Return cfKamokuInyoSetteiMeisaiData
    End Function

    ''' <summary>
    ''' On first use, loads name list 24 into a hash keyed by item ID using the first name column. A
    ''' duplicate ID makes Hashtable.Add throw, and an unknown key returns Nothing, which NStr then
    ''' converts.
    ''' </summary>
    Private Function GetInyoKbnName(ByVal inyoKbn As String) As String
        If _inyoKbnHash Is Nothing Then
            _inyoKbnHash = New Hashtable
            Dim kbnNameInfoDac As New ZaiCfKbnNameInfoDac
            Dim kbnNameInfoData As ZaiKbnNameInfoData = kbnNameInfoDac.SelectInfoKbnName24(Me.UserContext.JimushoID, Nothing, Nothing, 0)

            For Each row As ZaiKbnNameInfoData.M_ZaiKbnNameInfoRow In kbnNameInfoData.M_ZaiKbnNameInfo
                _inyoKbnHash.Add(row.KbnNameItemID, row.KbnNameItemName1)
            Next
        End If
        Return NullReplace.NStr(_inyoKbnHash(inyoKbn))
    End Function

    ''' <summary>
    ''' Works the same way as GetInyoKbnName, but with name list 38 and its second name column;
    ''' MakeCfKamokuInyoSetteiMeisai and the caller's label comparison both depend on this mapping.
    ''' </summary>
    Private Function GetShikibetsuKamokuKbnName(ByVal shikibetsuKamokuKbn As String) As String
        If _shikibetsuKamokuKbnHash Is Nothing Then
            _shikibetsuKamokuKbnHash = New Hashtable
            Dim kbnNameInfoDac As New ZaiCfKbnNameInfoDac
            Dim kbnNameInfoData As ZaiKbnNameInfoData = kbnNameInfoDac.SelectInfoKbnName38(Me.UserContext.JimushoID, Nothing, Nothing, 0)

            For Each row As ZaiKbnNameInfoData.M_ZaiKbnNameInfoRow In kbnNameInfoData.M_ZaiKbnNameInfo
                _shikibetsuKamokuKbnHash.Add(row.KbnNameItemID, row.KbnNameItemName2)
            Next
        End If
        Return NullReplace.NStr(_shikibetsuKamokuKbnHash(shikibetsuKamokuKbn))
    End Function
#End Region

End Class
