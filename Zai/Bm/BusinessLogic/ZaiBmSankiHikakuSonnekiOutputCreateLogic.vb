' Builds report data sets that compare three sets of figures for each month number in the
' requested range and each BumonNaibuID in the requested code range. CreateReportData drives the
' work: GetData loads the output style, the Bumon list, the month table, three
' CZaiBumonGokeiZandakaData sets and the order view into fields, and GetGokeiKamokuNaibuID then
' finds the total IDs used as ratio denominators and for allocation sub-rows. For each month and
' Bumon it builds a header with CreateHeaderData, sets the denominator fields with
' CalcKoseihiBunbo, and builds the detail rows with CreateMeisaiData. CreateMeisaiData takes the
' order rows in groups, gets amounts through SelectBumonGokeiZandakaData and has CalcMeisaiKingaku
' compute the amounts, ratios and differences. The loaded fields are shared state that lasts one
' call, and CreateReportData's Finally block disposes and clears them.
Option Explicit On
Option Strict On

Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Fw.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw2.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.DataAccess
Imports Jalnorex.Ixvorio.Zai.Bm.Data
Imports Jalnorex.Ixvorio.Zai.Gt.Data

<ClassVersionAttribute("10.2.1")> _
Public Class ZaiBmSankiHikakuSonnekiOutputCreateLogic
    Inherits BusinessLogicBase

#Region " Constants "
    ''' <summary>
    ''' Period selectors passed to GetGokeiBumonZandakaInfo in GetData. Each call fills one of the
    ''' three CZaiBumonGokeiZandakaData fields.
    ''' </summary>
    Private Const Toki As Integer = 1
    Private Const Zenki As Integer = 2
    Private Const ZenZenki As Integer = 3

    ''' <summary>
    ''' Input Tanni codes. TanniSenYen selects the header unit label and the divide-by-1000 step in
    ''' CreateMeisaiData, which runs after the ratios are computed.
    ''' </summary>
    Private Const TanniYen As Integer = 0
    Private Const TanniSenYen As Integer = 1

    ''' <summary>
    ''' Input HaifuGakuSettei codes. GetData turns them into the Boolean passed to
    ''' GetGokeiBumonZandakaInfo, and CreateMeisaiData uses them to pick the label of an allocation
    ''' sub-row.
    ''' </summary>
    Private Const HaifuGakuSetteiFukumu As Integer = 1
    Private Const HaifuGakuSetteiFukumanai As Integer = 0

    ''' <summary>
    ''' Compared with the output style's BumonSankiHikakuSonnekiZenkiOutput. "0" makes the Zenki and
    ''' ZenZenki figures read the KessanTsuki columns, and "1" makes them read the same month as
    ''' Toki.
    ''' </summary>
    Private Const ZenkiOutputKimatsu As String = "0"
    Private Const ZenkiOutputDogetsu As String = "1"

    ''' <summary>
    ''' Values of BumonSankiHikakuSonnekiSeizoGenkaKoseihiBunbo. "0" makes TitleKbn 2 rows reuse the
    ''' JunUriage denominators, and "1" loads a separate TokiSeizoGenka total as their denominator.
    ''' </summary>
    Private Const SeizoGenkaKoseihiBunboJunuriage As String = "0"
    Private Const SeizoGenkaKoseihiBunboSeizoGenka As String = "1"

    ''' <summary>
    ''' Input HasseiKbn codes. They choose the column name prefix: 1 gives HasseiGaku
    ''' (HaifuHasseiGaku for sub-rows), and 0 gives Zandaka (HaifuRuikeiGaku).
    ''' </summary>
    Private Const HasseiKbnRuikei As Integer = 0
    Private Const HasseiKbnHassei As Integer = 1

    ''' <summary>
    ''' Input KessanShiwake codes. 0 appends "KessanNashi" to every amount column name, and 1
    ''' appends nothing.
    ''' </summary>
    Private Const KessanShiwakeFukumu As Integer = 1
    Private Const KessanShiwakeFukumanai As Integer = 0

    ''' <summary>
    ''' Sign codes. P maps to a multiplier of +1 and M to -1. Any other code leaves the multiplier
    ''' at whatever value it already had.
    ''' </summary>
    Private Const SeifuKbnP As String = "P"
    Private Const SeifuKbnM As String = "M"

    ''' <summary>
    ''' GyoKbn codes of order rows. SelectBumonGokeiZandakaData maps "0" to KamokuKbn "0" and "2" to
    ''' KamokuKbn "1" when it looks up balance rows.
    ''' </summary>
    Private Const GyoKbnKamoku As String = "0"
    Private Const GyoKbnGokei As String = "2"

    Private Const KamokuKbnKamoku As String = "0"
    Private Const KamokuKbnGokei As String = "1"

    ''' <summary>
    ''' Detail rows with HyoKbn 3 or 4 get TitleKbn 1, and rows with HyoKbn 5 get TitleKbn 2. The
    ''' TitleKbn decides which denominator set CalcMeisaiKingaku divides by.
    ''' </summary>
    Private Const TitleKbnSoneki As Integer = 1
    Private Const TitleKbnSeizoGenka As Integer = 2

    ''' <summary>
    ''' Edaban 0 marks a normal detail row. Edaban 1 marks the extra row added after a total row
    ''' whose ID is in m_KyotsuhiKamokuNaibuID, and CalcMeisaiKingaku reads the Haifu columns for
    ''' it.
    ''' </summary>
    Private Const EdabanTsujo As Integer = 0
    Private Const EdabanEdaban As Integer = 1

    ''' <summary>
    ''' Month number put into Zenki and ZenZenki column names when ZenkiOutput is "0", for example
    ''' "Zandaka13".
    ''' </summary>
    Private Const KessanTsuki As Integer = 13
#End Region

#Region " Variables "
    ''' <summary>
    ''' Loaded by GetData and disposed in CreateReportData's Finally block, so they hold data only
    ''' during one CreateReportData call.
    ''' </summary>
    Private m_OutputStyleDs As ZaiOutputStyleData
    Private m_BumonInfoDs As CmmZaiKomonsakiBumonInfoData
    Private m_CTsukisuDs As CZaiTsukisuData
    Private m_CBumonGokeiZandakaTokiDs As CZaiBumonGokeiZandakaData
    Private m_CBumonGokeiZandakaZenkiDs As CZaiBumonGokeiZandakaData
    Private m_CBumonGokeiZandakaZenZenkiDs As CZaiBumonGokeiZandakaData
    Private m_VChohyoOrderExDs As VZaiChohyoOrderExData

    ''' <summary>
    ''' Denominator rows for the Bumon being processed, set by GetBumonGokeiZandakaKoseihiBunbo. The
    ''' SeizoGenka rows are only assigned when the output style selects "1".
    ''' </summary>
    Private m_JunUriageTokiRow As CZaiBumonGokeiZandakaData.C_ZaiBumonGokeiZandakaRow
    Private m_JunUriageZenkiRow As CZaiBumonGokeiZandakaData.C_ZaiBumonGokeiZandakaRow
    Private m_JunUriageZenZenkiRow As CZaiBumonGokeiZandakaData.C_ZaiBumonGokeiZandakaRow
    Private m_SeizoGenkaTokiRow As CZaiBumonGokeiZandakaData.C_ZaiBumonGokeiZandakaRow
    Private m_SeizoGenkaZenkiRow As CZaiBumonGokeiZandakaData.C_ZaiBumonGokeiZandakaRow
    Private m_SeizoGenkaZenZenkiRow As CZaiBumonGokeiZandakaData.C_ZaiBumonGokeiZandakaRow

    ''' <summary>
    ''' Filled in the row order of m_BumonInfoDs. That order sets the slot order of Bumon within
    ''' each month in the output arrays.
    ''' </summary>
    Private m_BumonNaibuIDList As New List(Of Integer)

    ''' <summary>
    ''' These stay -1 when no total is found. A filter on -1 matches no row, so the related
    ''' denominators stay zero and every ratio against them is 0.
    ''' </summary>
    Private m_JunUriageKamokuNaibuID As Integer = -1
    Private m_SeizoGenkaKamokuNaibuID As Integer = -1
    ''' <summary>
    ''' Every GokeiNaibuID returned for "RangeKyotsuhiOutput". A total detail row whose
    ''' InyoKamokuNaibuID is in this list is followed by an Edaban 1 row.
    ''' </summary>
    Private m_KyotsuhiKamokuNaibuID As New List(Of Integer)
    Private m_JunUriageSeifuKbn As String
    Private m_SeizoGenkaSeifuKbn As String

    ''' <summary>
    ''' Set once per call in CreateReportData. They are joined as
    ''' "{HasseiKbnName}{month}{KessanShiwakeName}" to name amount columns, for example
    ''' "HasseiGaku6KessanNashi".
    ''' </summary>
    Private m_KessanShiwakeName As String = String.Empty
    Private m_HasseiKbnName As String = String.Empty
    Private m_HasseiKbnNameHaifu As String = String.Empty

    ''' <summary>
    ''' Recomputed for each month and Bumon by CalcKoseihiBunbo. A zero value makes
    ''' CalcMeisaiKingaku set the matching ratio to 0 instead of dividing.
    ''' </summary>
    Private m_SonekiTokiKoseihiBunbo As Decimal
    Private m_SonekiZenkiKoseihiBunbo As Decimal
    Private m_SonekiZenZenkiKoseihiBunbo As Decimal
    Private m_SeizoGenkaTokiKoseihiBunbo As Decimal
    Private m_SeizoGenkaZenkiKoseihiBunbo As Decimal
    Private m_SeizoGenkaZenZenkiKoseihiBunbo As Decimal
#End Region

    ''' <summary>
    ''' [This method name:CreateReportData]<br/>
    '''  帳票出力処理を行います。
    ''' </summary>
    ''' <returns>帳票データ・帳票の出力に必要なデータ</returns>
    ''' <remarks>
    ''' <para>Created:  2012/10/22</para>
    ''' <para>History :  2022/07/01 インボイス対応で修正 </para>
    ''' </remarks>
    Public Function CreateReportData(ByVal userContext As UserContextData, ByVal bumonSankiHikakuSonnekiInputData As ZaiBmSankiHikakuSonnekiInputData) As ZaiBmSankiHikakuSonnekiOutputResultData
        ' The Finally block releases the field data sets whether the method returns early, returns
        ' normally or throws.
        Try
            Dim result As New ZaiBmSankiHikakuSonnekiOutputResultData

            ' GetData returns False only when no Bumon matches the code range. The result then
            ' goes back with no header or detail arrays set.
            If Not GetData(userContext, bumonSankiHikakuSonnekiInputData) Then
                '対象データ０件
                Return result
            End If

            ' This must come after GetData, because it reads m_OutputStyleDs to decide whether to
            ' load the SeizoGenka total.
            GetGokeiKamokuNaibuID(userContext)

            Dim drs As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow()
            ' Takes the SeifuKbn of the first order row that references the JunUriage total. If no
            ' row matches, m_JunUriageSeifuKbn stays Nothing, CalcKoseihiBunbo's multiplier stays
            ' zero, and every TitleKbn 1 ratio becomes 0.
            drs = CType(m_VChohyoOrderExDs.V_ZaiChohyoOrderEx.Select(String.Format("InyoKamokuNaibuID = {0}", m_JunUriageKamokuNaibuID)), VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow())
            If 0 < drs.Length Then
                m_JunUriageSeifuKbn = drs(0).SeifuKbn
            End If

            ' When the output style selects "0", m_SeizoGenkaKamokuNaibuID is still -1, nothing
            ' matches, and m_SeizoGenkaSeifuKbn stays Nothing.
            drs = CType(m_VChohyoOrderExDs.V_ZaiChohyoOrderEx.Select(String.Format("InyoKamokuNaibuID = {0}", m_SeizoGenkaKamokuNaibuID)), VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow())
            If 0 < drs.Length Then
                m_SeizoGenkaSeifuKbn = drs(0).SeifuKbn
            End If

            drs = Nothing

            With bumonSankiHikakuSonnekiInputData
                ' For values other than 0 or 1, the name parts keep their initial empty strings.
                If .KessanShiwake = KessanShiwakeFukumu Then
                    m_KessanShiwakeName = String.Empty
                ElseIf .KessanShiwake = KessanShiwakeFukumanai Then
                    m_KessanShiwakeName = "KessanNashi"
                End If

                If .HasseiKbn = HasseiKbnHassei Then
                    m_HasseiKbnName = "HasseiGaku"
                    m_HasseiKbnNameHaifu = "HaifuHasseiGaku"
                ElseIf .HasseiKbn = HasseiKbnRuikei Then
                    m_HasseiKbnName = "Zandaka"
                    m_HasseiKbnNameHaifu = "HaifuRuikeiGaku"
                End If

                ' Worked example: TsukisuFrom 4, TsukisuTo 6 and two Bumon give 3 × 2 = 6 slots.
                ' Slot i is (month − From) × Bumon count + Bumon position, so month 5 with the
                ' second Bumon lands in slot 3.
                Dim intRowCount As Integer = (.TsukisuTo - .TsukisuFrom + 1) * m_BumonNaibuIDList.Count
                Dim sankiHikakuSonnekiHeaderDs(intRowCount - 1) As CZaiBumonSankiHikakuSonnekiOutputHeaderData
                Dim sankiHikakuSonnekiMeisaiDs(intRowCount - 1) As CZaiBumonSankiHikakuSonnekiOutputMeisaiData

                Dim i As Integer = 0
                For tsukisu As Integer = .TsukisuFrom To .TsukisuTo
                    For Each bumonNaibuID As Integer In m_BumonNaibuIDList.ToArray()
                        ' CalcKoseihiBunbo overwrites the shared denominator fields, so it must
                        ' run before CreateMeisaiData for the same month and Bumon. The header
                        ' does not depend on it.
                        sankiHikakuSonnekiHeaderDs(i) = CreateHeaderData(userContext, tsukisu, bumonNaibuID, .HasseiKbn, .Tanni)
                        CalcKoseihiBunbo(tsukisu, bumonNaibuID)
                        ' Both header rows carry the same Bumon, so the first row's BumonCode goes
                        ' on every detail row.
                        sankiHikakuSonnekiMeisaiDs(i) = CreateMeisaiData(tsukisu, bumonNaibuID, sankiHikakuSonnekiHeaderDs(i).C_ZaiBumonSankiHikakuSonnekiOutputHeader(0).BumonCode, .Tanni, .HaifuGakuSettei)

                        ' Post-pass over neighbouring detail rows, stopping at Count − 2 so the
                        ' last row is never a left-hand row. A row's KasenKbn is raised to the
                        ' next row's value when that is larger, for example 1 followed by 3
                        ' becomes 3. When the next row has a larger Edaban (a normal row followed
                        ' by its sub-row), the row's KasenKbn is set null instead, because the
                        ' null step runs after the raise.
                        For row As Integer = 0 To sankiHikakuSonnekiMeisaiDs(i).C_ZaiBumonSankiHikakuSonnekiOutputMeisai.Count - 2
                            If sankiHikakuSonnekiMeisaiDs(i).C_ZaiBumonSankiHikakuSonnekiOutputMeisai(row).KasenKbn < sankiHikakuSonnekiMeisaiDs(i).C_ZaiBumonSankiHikakuSonnekiOutputMeisai(row + 1).KasenKbn Then
                                sankiHikakuSonnekiMeisaiDs(i).C_ZaiBumonSankiHikakuSonnekiOutputMeisai(row).KasenKbn = sankiHikakuSonnekiMeisaiDs(i).C_ZaiBumonSankiHikakuSonnekiOutputMeisai(row + 1).KasenKbn
                            End If

                            If sankiHikakuSonnekiMeisaiDs(i).C_ZaiBumonSankiHikakuSonnekiOutputMeisai(row).Edaban < sankiHikakuSonnekiMeisaiDs(i).C_ZaiBumonSankiHikakuSonnekiOutputMeisai(row + 1).Edaban Then
                                sankiHikakuSonnekiMeisaiDs(i).C_ZaiBumonSankiHikakuSonnekiOutputMeisai(row).SetKasenKbnNull()
                            End If
                        Next

                        i += 1
                    Next
                Next

                ' Headers are built for every slot even when empty, so OutputDataFlg is the only
                ' sign that at least one detail data set has rows.
                For Each mDs As CZaiBumonSankiHikakuSonnekiOutputMeisaiData In sankiHikakuSonnekiMeisaiDs
                    If 0 < mDs.C_ZaiBumonSankiHikakuSonnekiOutputMeisai.Count Then
                        result.OutputDataFlg = True
                        Exit For
                    End If
                Next

                result.HasseiKbn = .HasseiKbn
                result.OutputStyleDs = m_OutputStyleDs
                result.SankiHikakuSonnekiHeaderDs = sankiHikakuSonnekiHeaderDs
                result.SankiHikakuSonnekiMeisaiDs = sankiHikakuSonnekiMeisaiDs
            End With

            Return result
        Finally
            ' Each field is disposed and set to Nothing, and the lists are set to Nothing as well,
            ' so no loaded data outlives this call.
            If m_OutputStyleDs IsNot Nothing Then
                m_OutputStyleDs.Dispose()
                m_OutputStyleDs = Nothing
            End If
            If m_BumonInfoDs IsNot Nothing Then
                m_BumonInfoDs.Dispose()
                m_BumonInfoDs = Nothing
            End If
            If m_CTsukisuDs IsNot Nothing Then
                m_CTsukisuDs.Dispose()
                m_CTsukisuDs = Nothing
            End If
            If m_CBumonGokeiZandakaTokiDs IsNot Nothing Then
                m_CBumonGokeiZandakaTokiDs.Dispose()
                m_CBumonGokeiZandakaTokiDs = Nothing
            End If
            If m_CBumonGokeiZandakaZenkiDs IsNot Nothing Then
                m_CBumonGokeiZandakaZenkiDs.Dispose()
                m_CBumonGokeiZandakaZenkiDs = Nothing
            End If
            If m_CBumonGokeiZandakaZenZenkiDs IsNot Nothing Then
                m_CBumonGokeiZandakaZenZenkiDs.Dispose()
                m_CBumonGokeiZandakaZenZenkiDs = Nothing
            End If
            If m_VChohyoOrderExDs IsNot Nothing Then
                m_VChohyoOrderExDs.Dispose()
                m_VChohyoOrderExDs = Nothing
            End If
            m_JunUriageTokiRow = Nothing
            m_JunUriageZenkiRow = Nothing
            m_JunUriageZenZenkiRow = Nothing
            m_SeizoGenkaTokiRow = Nothing
            m_SeizoGenkaZenkiRow = Nothing
            m_SeizoGenkaZenZenkiRow = Nothing
            m_BumonNaibuIDList = Nothing
            m_KyotsuhiKamokuNaibuID = Nothing
        End Try
    End Function

    ''' <summary>
    ''' [This method name:GetData]<br/>
    '''  帳票設定に必要なデータを取得します。
    ''' </summary>
    ''' <returns>成否</returns>
    ''' <remarks>
    ''' <para>Created:  2012/10/22</para>
    ''' </remarks>
    Private Function GetData(ByVal userContext As UserContextData, ByVal bumonSankiHikakuSonnekiInputData As ZaiBmSankiHikakuSonnekiInputData) As Boolean
        ' Only the first M_ZaiOutputStyle row is read, both here and in every later method.
        m_OutputStyleDs = New ZaiFwEditBaseLogic().GetOutputStyle(userContext)

        ' Bumon are filtered by BumonKbn and the From/To code range. An empty result makes GetData
        ' return False before any other data is loaded.
        m_BumonInfoDs = CType(New CmmFw2ZaiKomonsakiBumonInfoDac().SelectInfoFw2BumonKbnAndBumonCode(userContext.JimushoID, userContext.Komonsaki.NaibuID, bumonSankiHikakuSonnekiInputData.BumonKbn, _
                                                                            bumonSankiHikakuSonnekiInputData.FromBumonCode, bumonSankiHikakuSonnekiInputData.ToBumonCode, Nothing, Nothing, 0), CmmZaiKomonsakiBumonInfoData)
        If m_BumonInfoDs.M_CmmZaiKomonsakiBumonInfo.Count = 0 Then
            Return False
        End If

        Dim config As Boolean
        Dim kessan As String
        Dim infoRow As CmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfoRow

        For Each infoRow In m_BumonInfoDs.M_CmmZaiKomonsakiBumonInfo
            m_BumonNaibuIDList.Add(infoRow.BumonNaibuID)
        Next infoRow

        ' CreateHeaderData later filters this month table on KiKbn = 1 and YukoKbn = True.
        m_CTsukisuDs = New ZaiFwTsukisuCalcLogic().GetTsukiInfo(userContext, 1)

        With bumonSankiHikakuSonnekiInputData
            ' kessan is the KessanShiwake number as text, for example "0". config stays False for
            ' any HaifuGakuSettei other than 1.
            kessan = .KessanShiwake.ToString
            If .HaifuGakuSettei = HaifuGakuSetteiFukumu Then
                config = True
            ElseIf .HaifuGakuSettei = HaifuGakuSetteiFukumanai Then
                config = False
            End If
        End With

        ' The three calls differ only in the period constant. Each returns rows for every Bumon in
        ' the list, and later steps pick rows by BumonNaibuID.
        m_CBumonGokeiZandakaTokiDs = New ZaiFw2ZandakaLogic().GetGokeiBumonZandakaInfo(userContext, Toki, m_BumonNaibuIDList.ToArray(), kessan, config)
        m_CBumonGokeiZandakaZenkiDs = New ZaiFw2ZandakaLogic().GetGokeiBumonZandakaInfo(userContext, Zenki, m_BumonNaibuIDList.ToArray(), kessan, config)
        m_CBumonGokeiZandakaZenZenkiDs = New ZaiFw2ZandakaLogic().GetGokeiBumonZandakaInfo(userContext, ZenZenki, m_BumonNaibuIDList.ToArray(), kessan, config)
        ' The row order of this view drives the grouping loop in CreateMeisaiData and decides
        ' which group each detail row comes from.
        m_VChohyoOrderExDs = CType(New ZaiFw2VChohyoOrderExDac().SelectInfoFw2NikiHikakuSonneki(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0), VZaiChohyoOrderExData)

        ' Returns True once Bumon exist, even if the data sets loaded after that are empty.
        Return True
    End Function

    ''' <summary>
    ''' [This method name:GetGokeiKamokuNaibuID]<br/>
    '''  合計科目内部IDを取得します。
    ''' </summary>
    ''' <remarks>
    ''' <para>Created:  2012/10/22</para>
    ''' <para>History:  2016/07/01 自治体コード対応</para>
    ''' </remarks>
    Private Sub GetGokeiKamokuNaibuID(ByVal userContext As UserContextData)
        Dim gokeiKamokuLogic As New ZaiFwGokeiKamokuLogic
        Dim gokeiKamoku As ZaiGokeiKamokuData
        Dim zaiBasicInfo As ZaiBasicInfoData = New ZaiFwBasicInfoLogic().GetBasicInfoData(userContext)

        Dim yosoShikibetsuID As String
        ' Only the first basic-info row is consulted. GyoshuKbn "2" selects "JunUriageKei", and
        ' every other value selects "JunUriage".
        If Not "2".Equals(zaiBasicInfo.M_ZaiBasicInfo(0).GyoshuKbn) Then
            yosoShikibetsuID = "JunUriage"
        Else
            yosoShikibetsuID = "JunUriageKei"
        End If
        gokeiKamoku = gokeiKamokuLogic.GetGokeiKamokuDataByYosoShikibetsuID(userContext, yosoShikibetsuID)
        If gokeiKamoku IsNot Nothing Then
            ' Only the first returned row is used. A Nothing result leaves
            ' m_JunUriageKamokuNaibuID at -1.
            m_JunUriageKamokuNaibuID = gokeiKamoku.M_ZaiGokeiKamoku(0).GokeiNaibuID
        End If

        '製品売上原価分の場合、科目ID取得
        If SeizoGenkaKoseihiBunboSeizoGenka.Equals(m_OutputStyleDs.M_ZaiOutputStyle(0).BumonSankiHikakuSonnekiSeizoGenkaKoseihiBunbo) Then
            ' Loaded only when the output style selects "1". Otherwise the ID stays -1 and no
            ' SeizoGenka denominator row is ever found.
            gokeiKamoku = gokeiKamokuLogic.GetGokeiKamokuDataByYosoShikibetsuID(userContext, "TokiSeizoGenka")
            If gokeiKamoku IsNot Nothing Then
                m_SeizoGenkaKamokuNaibuID = gokeiKamoku.M_ZaiGokeiKamoku(0).GokeiNaibuID
            End If
        End If

        gokeiKamoku = gokeiKamokuLogic.GetGokeiKamokuDataByYosoShikibetsuID(userContext, "RangeKyotsuhiOutput")
        If gokeiKamoku IsNot Nothing Then
            Dim gokeiKamokuRow As ZaiGokeiKamokuData.M_ZaiGokeiKamokuRow
            For Each gokeiKamokuRow In gokeiKamoku.M_ZaiGokeiKamoku
                ' All returned rows are added, so several totals can each get an allocation
                ' sub-row.
                m_KyotsuhiKamokuNaibuID.Add(gokeiKamokuRow.GokeiNaibuID)
            Next
        End If

        gokeiKamokuLogic = Nothing
        If gokeiKamoku IsNot Nothing Then
            gokeiKamoku.Dispose()
            gokeiKamoku = Nothing
        End If
        zaiBasicInfo = Nothing
    End Sub

    ''' <summary>
    ''' [This method name:GetBumonGokeiZandakaKoseihiBunbo]<br/>
    '''  構成比分母となる部門合計残高行を取得します。
    ''' </summary>
    ''' <remarks>
    ''' <para>Created:  2012/10/22</para>
    ''' </remarks>
    Private Sub GetBumonGokeiZandakaKoseihiBunbo(ByVal bumonNaibuID As Integer)
        Dim rows As CZaiBumonGokeiZandakaData.C_ZaiBumonGokeiZandakaRow()

        ' Reset first, so a Bumon with no matching row cannot inherit the previous Bumon's
        ' denominator row.
        m_JunUriageTokiRow = Nothing
        m_JunUriageZenkiRow = Nothing
        m_JunUriageZenZenkiRow = Nothing

        ' KamokuKbn '1' is the kind SelectBumonGokeiZandakaData assigns to GyoKbn "2" rows, so
        ' these filters find total rows. When several rows match, the first one is used.
        rows = CType(m_CBumonGokeiZandakaTokiDs.C_ZaiBumonGokeiZandaka.Select(String.Format("BumonNaibuID = {0} AND KamokuKbn = '1' AND GokeiNaibuID = {1}", bumonNaibuID, m_JunUriageKamokuNaibuID)), CZaiBumonGokeiZandakaData.C_ZaiBumonGokeiZandakaRow())
        If 0 < rows.Length Then
            m_JunUriageTokiRow = rows(0)
        End If

        rows = CType(m_CBumonGokeiZandakaZenkiDs.C_ZaiBumonGokeiZandaka.Select(String.Format("BumonNaibuID = {0} AND KamokuKbn = '1' AND GokeiNaibuID = {1}", bumonNaibuID, m_JunUriageKamokuNaibuID)), CZaiBumonGokeiZandakaData.C_ZaiBumonGokeiZandakaRow())
        If 0 < rows.Length Then
            m_JunUriageZenkiRow = rows(0)
        End If

        rows = CType(m_CBumonGokeiZandakaZenZenkiDs.C_ZaiBumonGokeiZandaka.Select(String.Format("BumonNaibuID = {0} AND KamokuKbn = '1' AND GokeiNaibuID = {1}", bumonNaibuID, m_JunUriageKamokuNaibuID)), CZaiBumonGokeiZandakaData.C_ZaiBumonGokeiZandakaRow())
        If 0 < rows.Length Then
            m_JunUriageZenZenkiRow = rows(0)
        End If

        '製品売上原価分の場合
        If SeizoGenkaKoseihiBunboSeizoGenka.Equals(m_OutputStyleDs.M_ZaiOutputStyle(0).BumonSankiHikakuSonnekiSeizoGenkaKoseihiBunbo) Then
            ' These are reset only in this branch, because outside it they are never assigned.
            m_SeizoGenkaTokiRow = Nothing
            m_SeizoGenkaZenkiRow = Nothing
            m_SeizoGenkaZenZenkiRow = Nothing

            rows = CType(m_CBumonGokeiZandakaTokiDs.C_ZaiBumonGokeiZandaka.Select(String.Format("BumonNaibuID = {0} AND KamokuKbn = '1' AND GokeiNaibuID = {1}", bumonNaibuID, m_SeizoGenkaKamokuNaibuID)), CZaiBumonGokeiZandakaData.C_ZaiBumonGokeiZandakaRow())
            If 0 < rows.Length Then
                m_SeizoGenkaTokiRow = rows(0)
            End If

            rows = CType(m_CBumonGokeiZandakaZenkiDs.C_ZaiBumonGokeiZandaka.Select(String.Format("BumonNaibuID = {0} AND KamokuKbn = '1' AND GokeiNaibuID = {1}", bumonNaibuID, m_SeizoGenkaKamokuNaibuID)), CZaiBumonGokeiZandakaData.C_ZaiBumonGokeiZandakaRow())
            If 0 < rows.Length Then
                m_SeizoGenkaZenkiRow = rows(0)
            End If

            rows = CType(m_CBumonGokeiZandakaZenZenkiDs.C_ZaiBumonGokeiZandaka.Select(String.Format("BumonNaibuID = {0} AND KamokuKbn = '1' AND GokeiNaibuID = {1}", bumonNaibuID, m_SeizoGenkaKamokuNaibuID)), CZaiBumonGokeiZandakaData.C_ZaiBumonGokeiZandakaRow())
            If 0 < rows.Length Then
                m_SeizoGenkaZenZenkiRow = rows(0)
            End If
        End If
    End Sub

    ''' <summary>
    ''' [This method name:CreateHeaderData]<br/>
    '''  ヘッダーデータを作成します。
    ''' </summary>
    ''' <returns>ヘッダーデータ</returns>
    ''' <remarks>
    ''' <para>Created:  2012/10/22</para>
    ''' </remarks>
    Private Function CreateHeaderData(ByVal userContext As UserContextData, ByVal tsukisu As Integer, ByVal bumonNaibuID As Integer, ByVal hasseiKbn As Integer, ByVal tanniKbn As Integer) As CZaiBumonSankiHikakuSonnekiOutputHeaderData
        Dim headerData As New CZaiBumonSankiHikakuSonnekiOutputHeaderData
        Dim headerDataRow As CZaiBumonSankiHikakuSonnekiOutputHeaderData.C_ZaiBumonSankiHikakuSonnekiOutputHeaderRow
        ' At least one matching month row is needed: with none, tsukiSuRow(0) throws. Its KikanTo
        ' supplies the Teishutsu era, year and month.
        Dim tsukiSuRow As CZaiTsukisuData.C_ZaiTsukisuRow() = CType(m_CTsukisuDs.C_ZaiTsukisu.Select(String.Format("Tsukisu = {0} AND KiKbn = 1 AND YukoKbn = True", tsukisu)), CZaiTsukisuData.C_ZaiTsukisuRow())
        ' The lookup uses the bumon-info primary key. BumonNaibuID values come from this same
        ' table in GetData, so the lookup finds the row.
        Dim bumonInfoRow As CmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfoRow = m_BumonInfoDs.M_CmmZaiKomonsakiBumonInfo.FindByJimushoIDNaibuIDBumonNaibuID(userContext.JimushoID, userContext.Komonsaki.NaibuID, bumonNaibuID)
        Dim dateUtility As New DateUtil
        Dim jigyoNendoFrom As JapaneseEra = dateUtility.ToJapaneseEra(userContext.Komonsaki.FromJigyoNendo)
        Dim jigyoNendoTo As JapaneseEra = dateUtility.ToJapaneseEra(userContext.Komonsaki.ToJigyoNendo)
        Dim teishutsuKikan As JapaneseEra = dateUtility.ToJapaneseEra(tsukiSuRow(0).KikanTo)
        dateUtility = Nothing

        ' Produces two header rows per data set, TitleKbn 1 and then 2, which are identical except
        ' for TitleKbn.
        For Each titleKbn As Integer In New Integer() {TitleKbnSoneki, TitleKbnSeizoGenka}
            headerDataRow = headerData.C_ZaiBumonSankiHikakuSonnekiOutputHeader.NewC_ZaiBumonSankiHikakuSonnekiOutputHeaderRow

            headerDataRow.Tsukisu = tsukisu
            headerDataRow.NBumonCode = bumonInfoRow.NBumonCode
            headerDataRow.TitleKbn = titleKbn

            headerDataRow.KomonsakiID = userContext.Komonsaki.KomonsakiID
            headerDataRow.KomonsakiName = userContext.Komonsaki.Name
            headerDataRow.NBumonName = bumonInfoRow.NBumonName

            headerDataRow.FromJigyoNendoGGG = jigyoNendoFrom.Era
            headerDataRow.FromJigyoNendoYY = jigyoNendoFrom.Year
            headerDataRow.FromJigyoNendoMM = userContext.Komonsaki.FromJigyoNendo.Month
            headerDataRow.FromJigyoNendoDD = userContext.Komonsaki.FromJigyoNendo.Day
            headerDataRow.ToJigyoNendoGGG = jigyoNendoTo.Era
            headerDataRow.ToJigyoNendoYY = jigyoNendoTo.Year
            headerDataRow.ToJigyoNendoMM = userContext.Komonsaki.ToJigyoNendo.Month
            headerDataRow.ToJigyoNendoDD = userContext.Komonsaki.ToJigyoNendo.Day

            headerDataRow.TeishutsuGengo = teishutsuKikan.Era
            headerDataRow.TeishutsuNen = teishutsuKikan.Year
            headerDataRow.TeishutsuTsuki = teishutsuKikan.Month

            ' Any HasseiKbn or Tanni code other than the two listed leaves the corresponding
            ' header field unset.
            If hasseiKbn = HasseiKbnRuikei Then
                ' 発生区分:累計(0)
                headerDataRow.HasseiKbn = "累計"
            ElseIf hasseiKbn = HasseiKbnHassei Then
                ' 発生区分:発生(1)
                headerDataRow.HasseiKbn = "発生"
            End If

            If tanniKbn = TanniYen Then
                ' 単位区分:円(0)
                headerDataRow.Tanni = "円"
            ElseIf tanniKbn = TanniSenYen Then
                ' 単位区分:千円(1)
                headerDataRow.Tanni = "千円"
            End If

            ' Any ZenkiOutput value other than "0" or "1" leaves both title fields unset.
            If ZenkiOutputKimatsu.Equals(m_OutputStyleDs.M_ZaiOutputStyle(0).BumonSankiHikakuSonnekiZenkiOutput) Then
                headerDataRow.ZenZenkiTitle = "前   々   期   期   末"
                headerDataRow.ZenkiTitle = "前  期  期  末"
            ElseIf ZenkiOutputDogetsu.Equals(m_OutputStyleDs.M_ZaiOutputStyle(0).BumonSankiHikakuSonnekiZenkiOutput) Then
                headerDataRow.ZenZenkiTitle = "前   々   期   同   月"
                headerDataRow.ZenkiTitle = "前  期  同  月"
            End If

            headerData.C_ZaiBumonSankiHikakuSonnekiOutputHeader.AddC_ZaiBumonSankiHikakuSonnekiOutputHeaderRow(headerDataRow)
        Next

        Return headerData
    End Function


    ''' <summary>
    ''' [This method name:CalcKoseihiBunbo]<br/>
    '''  構成費分母を計算を行います。
    ''' </summary>
    ''' <remarks>
    ''' <para>Created:  2012/10/22</para>
    ''' </remarks>
    Private Sub CalcKoseihiBunbo(ByVal tsukisu As Integer, ByVal bumonNaibuID As Integer)
        ' Each denominator is the value of a total row's amount column times a sign multiplier.
        ' Example with HasseiKbn 0, KessanShiwake 1 and month 6: Toki reads "Zandaka6", and Zenki
        ' and ZenZenki read "Zandaka13" under ZenkiOutput "0" or "Zandaka6" under "1". A value of
        ' 10,000,000 with sign M gives -10,000,000.
        Dim zaiTotalSeifuKbn As Decimal
        Dim ZenkiZenFlg As Integer
        ' 構成費分母
        m_SonekiTokiKoseihiBunbo = Decimal.Zero
        m_SonekiZenkiKoseihiBunbo = Decimal.Zero
        m_SonekiZenZenkiKoseihiBunbo = Decimal.Zero
        m_SeizoGenkaTokiKoseihiBunbo = Decimal.Zero
        m_SeizoGenkaZenkiKoseihiBunbo = Decimal.Zero
        m_SeizoGenkaZenZenkiKoseihiBunbo = Decimal.Zero
        ' Loads this Bumon's denominator rows before they are read below. A row that is not found
        ' leaves its denominator at the zero set above.
        GetBumonGokeiZandakaKoseihiBunbo(bumonNaibuID)
        ' 正負
        zaiTotalSeifuKbn = Decimal.Zero

        ' If m_JunUriageSeifuKbn is neither P nor M, the multiplier stays zero and so do all three
        ' TitleKbn 1 denominators.
        If SeifuKbnP.Equals(m_JunUriageSeifuKbn) Then
            zaiTotalSeifuKbn = Decimal.One
        ElseIf SeifuKbnM.Equals(m_JunUriageSeifuKbn) Then
            zaiTotalSeifuKbn = Decimal.MinusOne
        End If

        With m_OutputStyleDs.M_ZaiOutputStyle(0)
            ' For any other ZenkiOutput value, ZenkiZenFlg stays 0, and that 0 is used in the
            ' column names.
            If .BumonSankiHikakuSonnekiZenkiOutput.Equals(ZenkiOutputKimatsu) Then
                ZenkiZenFlg = KessanTsuki
            ElseIf .BumonSankiHikakuSonnekiZenkiOutput.Equals(ZenkiOutputDogetsu) Then
                ZenkiZenFlg = tsukisu
            End If

            ' 前々期期末（同月）分
            If Not m_JunUriageZenZenkiRow Is Nothing Then
                m_SonekiZenZenkiKoseihiBunbo = Decimal.Multiply(NullReplace.NDec(m_JunUriageZenZenkiRow(String.Format("{0}{1}{2}", m_HasseiKbnName, ZenkiZenFlg, m_KessanShiwakeName))), zaiTotalSeifuKbn)
            End If
            ' 前期期末（同月）分
            If Not m_JunUriageZenkiRow Is Nothing Then
                m_SonekiZenkiKoseihiBunbo = Decimal.Multiply(NullReplace.NDec(m_JunUriageZenkiRow(String.Format("{0}{1}{2}", m_HasseiKbnName, ZenkiZenFlg, m_KessanShiwakeName))), zaiTotalSeifuKbn)
            End If
            ' 当期
            If Not m_JunUriageTokiRow Is Nothing Then
                m_SonekiTokiKoseihiBunbo = Decimal.Multiply(NullReplace.NDec(m_JunUriageTokiRow(String.Format("{0}{1}{2}", m_HasseiKbnName, tsukisu, m_KessanShiwakeName))), zaiTotalSeifuKbn)
            End If

            '製品売上原価分の場合
            If .BumonSankiHikakuSonnekiSeizoGenkaKoseihiBunbo.Equals(SeizoGenkaKoseihiBunboJunuriage) Then
                ' Under setting "0", TitleKbn 2 rows use exactly the same denominators as TitleKbn
                ' 1 rows.
                m_SeizoGenkaZenZenkiKoseihiBunbo = m_SonekiZenZenkiKoseihiBunbo
                m_SeizoGenkaZenkiKoseihiBunbo = m_SonekiZenkiKoseihiBunbo
                m_SeizoGenkaTokiKoseihiBunbo = m_SonekiTokiKoseihiBunbo
            ElseIf .BumonSankiHikakuSonnekiSeizoGenkaKoseihiBunbo.Equals(SeizoGenkaKoseihiBunboSeizoGenka) Then
                ' If m_SeizoGenkaSeifuKbn is neither P nor M, the JunUriage multiplier computed
                ' above is reused for the SeizoGenka values.
                If SeifuKbnP.Equals(m_SeizoGenkaSeifuKbn) Then
                    zaiTotalSeifuKbn = Decimal.One
                ElseIf SeifuKbnM.Equals(m_SeizoGenkaSeifuKbn) Then
                    zaiTotalSeifuKbn = Decimal.MinusOne
                End If

                ' 前々期期末（同月）分
                If Not m_SeizoGenkaZenZenkiRow Is Nothing Then
                    m_SeizoGenkaZenZenkiKoseihiBunbo = Decimal.Multiply(NullReplace.NDec(m_SeizoGenkaZenZenkiRow(String.Format("{0}{1}{2}", m_HasseiKbnName, ZenkiZenFlg, m_KessanShiwakeName))), zaiTotalSeifuKbn)
                End If
                ' 前期期末（同月）分
                If Not m_SeizoGenkaZenkiRow Is Nothing Then
                    m_SeizoGenkaZenkiKoseihiBunbo = Decimal.Multiply(NullReplace.NDec(m_SeizoGenkaZenkiRow(String.Format("{0}{1}{2}", m_HasseiKbnName, ZenkiZenFlg, m_KessanShiwakeName))), zaiTotalSeifuKbn)
                End If
                ' 当期
                If Not m_SeizoGenkaTokiRow Is Nothing Then
                    m_SeizoGenkaTokiKoseihiBunbo = Decimal.Multiply(NullReplace.NDec(m_SeizoGenkaTokiRow(String.Format("{0}{1}{2}", m_HasseiKbnName, tsukisu, m_KessanShiwakeName))), zaiTotalSeifuKbn)
                End If
            End If
        End With
    End Sub


    ''' <summary>
    ''' [This method name:CreateMeisaiData]<br/>
    '''  明細データを作成します。
    ''' </summary>
    ''' <returns>明細データ</returns>
    ''' <remarks>
    ''' <para>Created:  2012/10/22</para>
    ''' <para>History:  2016/07/01 自治体コード対応</para>
    ''' </remarks>
    Private Function CreateMeisaiData(ByVal tsukisu As Integer, ByVal bumonNaibuID As Integer, ByVal bumonCode As String, ByVal tanniKbn As Integer, ByVal haifuGakuSetteiKbn As Integer) As CZaiBumonSankiHikakuSonnekiOutputMeisaiData
        ' Walks the order view in groups of rows that share HyoKbn and GyoRenban. Each group
        ' yields at most one normal detail row and, for listed totals, one following Edaban 1 row.
        ' Rows whose three amounts are all zero are dropped.
        Dim meisaiData As New CZaiBumonSankiHikakuSonnekiOutputMeisaiData
        Dim meisaiDataRow As CZaiBumonSankiHikakuSonnekiOutputMeisaiData.C_ZaiBumonSankiHikakuSonnekiOutputMeisaiRow
        Dim drs As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow
        Dim index As Integer = 0
        Dim mFlg As Boolean
        Dim targetIndex As Integer
        Dim renbanCount As Integer
        Dim zenkiZenFlg As Integer

        Dim tokiDs As New CZaiBumonGokeiZandakaData
        Dim zenkiDs As New CZaiBumonGokeiZandakaData
        Dim zenZenkiDs As New CZaiBumonGokeiZandakaData

        mFlg = False
        ' Same rule as CalcKoseihiBunbo: KessanTsuki for "0", the report month for "1".
        If m_OutputStyleDs.M_ZaiOutputStyle(0).BumonSankiHikakuSonnekiZenkiOutput.Equals(ZenkiOutputKimatsu) Then
            zenkiZenFlg = KessanTsuki
        ElseIf m_OutputStyleDs.M_ZaiOutputStyle(0).BumonSankiHikakuSonnekiZenkiOutput.Equals(ZenkiOutputDogetsu) Then
            zenkiZenFlg = tsukisu
        End If

        ' Trace with a group of 3 starting at i = 10: work runs at i = 10, is skipped at i = 11
        ' and 12, index wraps to 0 after i = 12, and the next group starts at i = 13.
        For i As Integer = 0 To m_VChohyoOrderExDs.V_ZaiChohyoOrderEx.Count - 1
            If index = 0 Then
                drs = m_VChohyoOrderExDs.V_ZaiChohyoOrderEx(i)
                targetIndex = i
                ' Counts matching rows across the whole view. The grouping therefore relies on a
                ' group's rows sitting next to each other in the view.
                renbanCount = m_VChohyoOrderExDs.V_ZaiChohyoOrderEx.Select(String.Format("HyoKbn = {0} AND GyoRenban = {1}", drs.HyoKbn, drs.GyoRenban)).Length

                ' Cleared so the previous group's rows do not remain, because later code reads row
                ' (0) of each set.
                tokiDs.Clear()
                zenkiDs.Clear()
                zenZenkiDs.Clear()

                ' The returned index picks which order row in the group supplies names, brackets,
                ' signs and KasenKbn for the detail row.
                targetIndex = SelectBumonGokeiZandakaData(tokiDs, zenkiDs, zenZenkiDs, tsukisu, zenkiZenFlg, bumonNaibuID, drs.GyoKbn, i, renbanCount)

                ' Empty when no row in the group had a total, or a non-zero subject, for this
                ' Bumon. The group then adds nothing.
                If 0 < tokiDs.C_ZaiBumonGokeiZandaka.Count Then
                    drs = m_VChohyoOrderExDs.V_ZaiChohyoOrderEx(targetIndex)
                    Do
                        meisaiDataRow = meisaiData.C_ZaiBumonSankiHikakuSonnekiOutputMeisai.NewC_ZaiBumonSankiHikakuSonnekiOutputMeisaiRow

                        meisaiDataRow.Tsukisu = tsukisu
                        meisaiDataRow.BumonCode = bumonCode

                        ' Any other HyoKbn leaves TitleKbn unset, and CalcMeisaiKingaku then
                        ' computes no ratio for that row.
                        If drs.HyoKbn = 3 OrElse drs.HyoKbn = 4 Then
                            meisaiDataRow.TitleKbn = TitleKbnSoneki
                        ElseIf drs.HyoKbn = 5 Then
                            meisaiDataRow.TitleKbn = TitleKbnSeizoGenka
                        End If

                        meisaiDataRow.NGyoRenban() = drs.NGyoRenban
                        ' mFlg is False on the normal pass and True on the allocation pass that
                        ' follows a listed total.
                        If mFlg = False Then
                            meisaiDataRow.Edaban = EdabanTsujo
                        Else
                            meisaiDataRow.Edaban = EdabanEdaban
                        End If

                        meisaiDataRow.NGyoKbn() = drs.NGyoKbn
                        If mFlg = False Then
                            ' NameKakkoKbn codes "0" to "3" pick the bracket pair. Any other code
                            ' leaves both brackets unset.
                            Select Case drs.NameKakkoKbn
                                Case "0"
                                    meisaiDataRow.Kakko1 = String.Empty
                                    meisaiDataRow.Kakko2 = String.Empty
                                Case "1"
                                    meisaiDataRow.Kakko1 = "【"
                                    meisaiDataRow.Kakko2 = "】"
                                Case "2"
                                    meisaiDataRow.Kakko1 = "〔"
                                    meisaiDataRow.Kakko2 = "〕"
                                Case "3"
                                    meisaiDataRow.Kakko1 = "（"
                                    meisaiDataRow.Kakko2 = "）"
                            End Select
                        Else
                            meisaiDataRow.IsKakko1Null()
                            meisaiDataRow.IsKakko2Null()
                        End If

                        If mFlg = False Then
                            ' NameKbn 0:科目名, 1:指定名称
                            If "0".Equals(drs.NameKbn) Then
                                If GyoKbnKamoku.Equals(drs.GyoKbn) Then
                                    meisaiDataRow.NKamokuName = drs.NKamokuHyojiName
                                ElseIf GyoKbnGokei.Equals(drs.GyoKbn) Then
                                    meisaiDataRow.NKamokuName = drs.NGokeiHyojiName
                                End If
                            ElseIf "1".Equals(drs.NameKbn) Then
                                meisaiDataRow.NKamokuName = drs.NShiteiHyojiNameH
                            End If
                            meisaiDataRow.KamokuName = Strings.RemoveSpace(meisaiDataRow.KamokuName)
                        Else
                            ' The sub-row label depends on whether allocation amounts are
                            ' included, taken from the HaifuGakuSettei input.
                            If haifuGakuSetteiKbn = HaifuGakuSetteiFukumu Then
                                meisaiDataRow.KamokuName = "(内共通費配賦額)"
                            ElseIf haifuGakuSetteiKbn = HaifuGakuSetteiFukumanai Then
                                meisaiDataRow.KamokuName = "(共通費配賦額)"
                            End If
                        End If


                        ' Both passes read the same row (0) of each set. Only Edaban differs, and
                        ' it makes CalcMeisaiKingaku switch to the Haifu columns.
                        CalcMeisaiKingaku(meisaiDataRow, tokiDs.C_ZaiBumonGokeiZandaka(0), zenkiDs.C_ZaiBumonGokeiZandaka(0), zenZenkiDs.C_ZaiBumonGokeiZandaka(0), tsukisu, zenkiZenFlg, drs.SeifuKbn)
                        meisaiDataRow.NKasenKbn() = drs.NKasenKbn
                        meisaiDataRow.NAmikakeKbn() = drs.NKasenKbn

                        ' 前々期、前期、当期が0の場合、行を非表示にする。
                        If meisaiDataRow.ZenzenkiKingaku = 0 AndAlso meisaiDataRow.ZenkiKingaku = 0 AndAlso meisaiDataRow.TokiKingaku = 0 Then
                            mFlg = False
                            Continue Do
                        End If

                        ' Runs after the zero check and after the ratios, so ratios stay based on
                        ' yen amounts. A row of 400 yen is kept even though its amount becomes
                        ' Math.RoundDown(0.4, 0). The ratio fields are not divided.
                        If tanniKbn = TanniSenYen Then
                            ' 単位区分が「千円」の場合
                            meisaiDataRow.ZenzenkiKingaku = Math.RoundDown(meisaiDataRow.ZenzenkiKingaku / 1000, 0)
                            meisaiDataRow.ZenkiKingaku = Math.RoundDown(meisaiDataRow.ZenkiKingaku / 1000, 0)
                            meisaiDataRow.ZenkiZogenGaku = Math.RoundDown(meisaiDataRow.ZenkiZogenGaku / 1000, 0)
                            meisaiDataRow.TokiKingaku = Math.RoundDown(meisaiDataRow.TokiKingaku / 1000, 0)
                            meisaiDataRow.TokiZogenGaku = Math.RoundDown(meisaiDataRow.TokiZogenGaku / 1000, 0)
                        End If

                        meisaiData.C_ZaiBumonSankiHikakuSonnekiOutputMeisai.AddC_ZaiBumonSankiHikakuSonnekiOutputMeisaiRow(meisaiDataRow)

                        ' 合計科目の場合
                        If mFlg = False AndAlso GyoKbnGokei.Equals(drs.GyoKbn) Then
                            If m_KyotsuhiKamokuNaibuID.IndexOf(drs.InyoKamokuNaibuID) <> -1 Then
                                mFlg = True
                                Continue Do
                            End If
                        End If
                        mFlg = False

                    Loop While mFlg
                End If
            End If

            ' The wrap check uses the renbanCount of the group now being walked, because
            ' renbanCount is only recomputed at each group's first row.
            index = index + 1
            If renbanCount <= index Then
                index = 0
            End If
        Next i

        Return meisaiData
    End Function


    ''' <summary>
    ''' [This method name:SelectBumonGokeiZandakaData]<br/>
    '''  合計科目データを作成します。
    ''' </summary>
    ''' <returns>対象行のインデックス</returns>
    ''' <remarks>
    ''' <para>Created:  2012/10/22</para>
    ''' </remarks>
    Private Function SelectBumonGokeiZandakaData(ByVal tokiDs As CZaiBumonGokeiZandakaData, ByVal zenkiDs As CZaiBumonGokeiZandakaData, ByVal zenZenkiDs As CZaiBumonGokeiZandakaData, ByVal tsukisu As Integer, ByVal zenkiIzenTsukisu As Integer, ByVal bumonNaibuID As Integer, ByVal gyoKbn As String, ByVal currentIndex As Integer, ByVal renbanCount As Integer) As Integer
        ' Walks the renbanCount rows starting at currentIndex. The first total row found in the
        ' Toki set is imported unchanged and its index returned. Otherwise non-zero subject rows
        ' are summed with their signs into one new row per set, and the index of the smallest
        ' KamokuCodeChar is returned. The method returns 0 when nothing matched.
        Dim drs As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow
        Dim kamokuKbnChar As String
        Dim rowCount As Integer = 0
        Dim kamokuCodeChar As String = String.Empty
        Dim returnIndex As Integer
        Dim seifuKbn As Decimal
        Dim tokiNewRow As CZaiBumonGokeiZandakaData.C_ZaiBumonGokeiZandakaRow = Nothing
        Dim zenkiNewRow As CZaiBumonGokeiZandakaData.C_ZaiBumonGokeiZandakaRow = Nothing
        Dim zenZenkiNewRow As CZaiBumonGokeiZandakaData.C_ZaiBumonGokeiZandakaRow = Nothing

        ' Expects currentIndex + renbanCount − 1 to be inside the view, which holds when a group's
        ' rows sit next to each other.
        For i As Integer = currentIndex To (currentIndex + renbanCount - 1)
            drs = m_VChohyoOrderExDs.V_ZaiChohyoOrderEx(i)

            ' A GyoKbn other than "0" or "2" keeps the previous row's kamokuKbnChar.
            If GyoKbnKamoku.Equals(drs.GyoKbn) Then
                kamokuKbnChar = KamokuKbnKamoku
            ElseIf GyoKbnGokei.Equals(drs.GyoKbn) Then
                kamokuKbnChar = KamokuKbnGokei
            End If

            ' Looks up rows by BumonNaibuID, KamokuKbn and ID in all three sets, but only the Toki
            ' row is checked for Nothing before use.
            Dim tokiRow As CZaiBumonGokeiZandakaData.C_ZaiBumonGokeiZandakaRow = m_CBumonGokeiZandakaTokiDs.C_ZaiBumonGokeiZandaka.FindByBumonNaibuIDKamokuKbnGokeiNaibuID(bumonNaibuID, kamokuKbnChar, drs.InyoKamokuNaibuID)
            Dim zenkiRow As CZaiBumonGokeiZandakaData.C_ZaiBumonGokeiZandakaRow = m_CBumonGokeiZandakaZenkiDs.C_ZaiBumonGokeiZandaka.FindByBumonNaibuIDKamokuKbnGokeiNaibuID(bumonNaibuID, kamokuKbnChar, drs.InyoKamokuNaibuID)
            Dim zenZenkiRow As CZaiBumonGokeiZandakaData.C_ZaiBumonGokeiZandakaRow = m_CBumonGokeiZandakaZenZenkiDs.C_ZaiBumonGokeiZandaka.FindByBumonNaibuIDKamokuKbnGokeiNaibuID(bumonNaibuID, kamokuKbnChar, drs.InyoKamokuNaibuID)

            If Not tokiRow Is Nothing Then
                ' 科目の場合
                If KamokuKbnKamoku.Equals(kamokuKbnChar) Then
                    ' 金額が全期ｾﾞﾛ以外の場合
                    If Not CheckBumonGokeiZandakaKingakuZero(tokiRow, zenkiRow, zenZenkiRow, tsukisu, zenkiIzenTsukisu) Then
                        ' The new rows are created and keyed on the first contributing subject,
                        ' then added to their tables only after the loop.
                        If rowCount = 0 Then
                            tokiNewRow = tokiDs.C_ZaiBumonGokeiZandaka.NewC_ZaiBumonGokeiZandakaRow
                            zenkiNewRow = zenkiDs.C_ZaiBumonGokeiZandaka.NewC_ZaiBumonGokeiZandakaRow
                            zenZenkiNewRow = zenZenkiDs.C_ZaiBumonGokeiZandaka.NewC_ZaiBumonGokeiZandakaRow

                            For Each aRow As CZaiBumonGokeiZandakaData.C_ZaiBumonGokeiZandakaRow In New CZaiBumonGokeiZandakaData.C_ZaiBumonGokeiZandakaRow() {tokiNewRow, zenkiNewRow, zenZenkiNewRow}
                                aRow.BumonNaibuID = bumonNaibuID
                                aRow.KamokuKbn = kamokuKbnChar
                                aRow.GokeiNaibuID = drs.InyoKamokuNaibuID
                            Next
                        End If
                        rowCount = rowCount + 1

                        ' If KamokuTotalSeifuKbn is neither P nor M, the multiplier from the
                        ' previous contributing row in this group is kept, or zero if there was
                        ' none.
                        If SeifuKbnP.Equals(drs.KamokuTotalSeifuKbn) Then
                            seifuKbn = Decimal.One
                        ElseIf SeifuKbnM.Equals(drs.KamokuTotalSeifuKbn) Then
                            seifuKbn = Decimal.MinusOne
                        End If

                        ' Each set accumulates value × sign under its own column name; Zenki and
                        ' ZenZenki use zenkiIzenTsukisu. Example: subject P 100 and subject M 30
                        ' sum to 70. Only the m_HasseiKbnName columns are filled, not the Haifu
                        ' columns.
                        tokiNewRow(String.Format("{0}{1}{2}", m_HasseiKbnName, tsukisu, m_KessanShiwakeName)) = Decimal.Add(NullReplace.NDec(tokiNewRow(String.Format("{0}{1}{2}", m_HasseiKbnName, tsukisu, m_KessanShiwakeName))), Decimal.Multiply(NullReplace.NDec(tokiRow(String.Format("{0}{1}{2}", m_HasseiKbnName, tsukisu, m_KessanShiwakeName))), seifuKbn))
                        zenkiNewRow(String.Format("{0}{1}{2}", m_HasseiKbnName, zenkiIzenTsukisu, m_KessanShiwakeName)) = Decimal.Add(NullReplace.NDec(zenkiNewRow(String.Format("{0}{1}{2}", m_HasseiKbnName, zenkiIzenTsukisu, m_KessanShiwakeName))), Decimal.Multiply(NullReplace.NDec(zenkiRow(String.Format("{0}{1}{2}", m_HasseiKbnName, zenkiIzenTsukisu, m_KessanShiwakeName))), seifuKbn))
                        zenZenkiNewRow(String.Format("{0}{1}{2}", m_HasseiKbnName, zenkiIzenTsukisu, m_KessanShiwakeName)) = Decimal.Add(NullReplace.NDec(zenZenkiNewRow(String.Format("{0}{1}{2}", m_HasseiKbnName, zenkiIzenTsukisu, m_KessanShiwakeName))), Decimal.Multiply(NullReplace.NDec(zenZenkiRow(String.Format("{0}{1}{2}", m_HasseiKbnName, zenkiIzenTsukisu, m_KessanShiwakeName))), seifuKbn))

                        ' 科目コードの小さいもの
                        If String.Empty.Equals(kamokuCodeChar) OrElse String.Compare(drs.KamokuCodeChar, kamokuCodeChar) < 0 Then
                            kamokuCodeChar = drs.KamokuCodeChar
                            returnIndex = i
                        End If
                    End If

                ElseIf KamokuKbnGokei.Equals(kamokuKbnChar) Then
                    ' The total row is copied as it stands and returned at once. Subject sums
                    ' gathered earlier in the loop are never added to the sets.
                    tokiDs.C_ZaiBumonGokeiZandaka.ImportRow(tokiRow)
                    zenkiDs.C_ZaiBumonGokeiZandaka.ImportRow(zenkiRow)
                    zenZenkiDs.C_ZaiBumonGokeiZandaka.ImportRow(zenZenkiRow)

                    Return i
                End If
            End If
        Next i

        ' New rows are added only when at least one subject contributed, so tokiDs stays empty
        ' otherwise.
        If 0 < rowCount Then
            tokiDs.C_ZaiBumonGokeiZandaka.AddC_ZaiBumonGokeiZandakaRow(tokiNewRow)
            zenkiDs.C_ZaiBumonGokeiZandaka.AddC_ZaiBumonGokeiZandakaRow(zenkiNewRow)
            zenZenkiDs.C_ZaiBumonGokeiZandaka.AddC_ZaiBumonGokeiZandakaRow(zenZenkiNewRow)
        End If

        If Not kamokuCodeChar.Equals(String.Empty) Then
            Return returnIndex
        End If

        ' 0 is returned only when nothing was added to tokiDs, and the caller then skips the
        ' group.
        Return 0
    End Function


    ''' <summary>
    ''' [This method name:CheckBumonGokeiZandakaKingakuZero]<br/>
    '''  各期の金額が全て0の場合、trueを返す。
    ''' </summary>
    ''' <returns>成否</returns>
    ''' <remarks>
    ''' <para>Created:  2012/10/22</para>
    ''' </remarks>
    Private Function CheckBumonGokeiZandakaKingakuZero(ByVal tokiRow As CZaiBumonGokeiZandakaData.C_ZaiBumonGokeiZandakaRow, ByVal zenkiRow As CZaiBumonGokeiZandakaData.C_ZaiBumonGokeiZandakaRow, ByVal zenZenkiRow As CZaiBumonGokeiZandakaData.C_ZaiBumonGokeiZandakaRow, ByVal tsukisu As Integer, ByVal zenkiIzenTsukisu As Integer) As Boolean
        ' Checks ZenZenki, then Zenki, then Toki, returning False at the first non-zero value. It
        ' always uses the m_HasseiKbnName columns, never the Haifu columns.
        If 0 <> NullReplace.NDec(zenZenkiRow(String.Format("{0}{1}{2}", m_HasseiKbnName, zenkiIzenTsukisu, m_KessanShiwakeName))) Then
            Return False
        End If
        If 0 <> NullReplace.NDec(zenkiRow(String.Format("{0}{1}{2}", m_HasseiKbnName, zenkiIzenTsukisu, m_KessanShiwakeName))) Then
            Return False
        End If
        If 0 <> NullReplace.NDec(tokiRow(String.Format("{0}{1}{2}", m_HasseiKbnName, tsukisu, m_KessanShiwakeName))) Then
            Return False
        End If
        Return True
    End Function


    ''' <summary>
    ''' [This method name:CalcMeisaiKingaku]<br/>
    '''  明細金額を計算を行います。
    ''' </summary>
    ''' <remarks>
    ''' <para>Created:  2012/10/22</para>
    ''' </remarks>
    Private Sub CalcMeisaiKingaku(ByVal cMeisaiRow As CZaiBumonSankiHikakuSonnekiOutputMeisaiData.C_ZaiBumonSankiHikakuSonnekiOutputMeisaiRow, ByVal tokiRow As CZaiBumonGokeiZandakaData.C_ZaiBumonGokeiZandakaRow, ByVal zenkiRow As CZaiBumonGokeiZandakaData.C_ZaiBumonGokeiZandakaRow, ByVal zenZenkiRow As CZaiBumonGokeiZandakaData.C_ZaiBumonGokeiZandakaRow, ByVal tsukisu As Integer, ByVal zenkiIzenTsukisu As Integer, ByVal seifuKbn As String)
        ' Each amount is the column value times the order row's sign. Each ratio is amount /
        ' denominator × 100, passed to Math.RoundDown with 2 decimals and capped at 9999.99. Each
        ' difference is later figures minus earlier figures. Each year-on-year ratio is null when
        ' its base amount is zero.
        Dim hasseiKbnName As String
        ' Example: Edaban 1 with HasseiKbn 1, month 6 and KessanShiwake 0 reads
        ' "HaifuHasseiGaku6KessanNashi".
        If cMeisaiRow.Edaban = EdabanTsujo Then
            hasseiKbnName = m_HasseiKbnName
        ElseIf cMeisaiRow.Edaban = EdabanEdaban Then
            hasseiKbnName = m_HasseiKbnNameHaifu
        End If

        Dim zaiKamokuSeifuKbn As Decimal
        ' A sign code other than P or M leaves the multiplier at zero. All three amounts then
        ' become 0, and the caller drops the row.
        If SeifuKbnP.Equals(seifuKbn) Then
            zaiKamokuSeifuKbn = Decimal.One
        ElseIf SeifuKbnM.Equals(seifuKbn) Then
            zaiKamokuSeifuKbn = Decimal.MinusOne
        End If

        ' 前々期
        cMeisaiRow.ZenzenkiKingaku = Decimal.Multiply(NullReplace.NDec(zenZenkiRow(String.Format("{0}{1}{2}", hasseiKbnName, zenkiIzenTsukisu, m_KessanShiwakeName))), zaiKamokuSeifuKbn)
        ' 損益の場合
        If TitleKbnSoneki.Equals(cMeisaiRow.TitleKbn) Then
            ' 前々期期末（同月）構成費
            ' 前々期期末（同月）構成費分母が0の場合
            If 0 = m_SonekiZenZenkiKoseihiBunbo Then
                cMeisaiRow.ZenzenkiKoseihi = Decimal.Zero
            Else
                ' Worked example: amount 2,500,000 over denominator 10,000,000 gives 2,500,000 /
                ' 10,000,000 × 100 = 25, stored as 25.00.
                cMeisaiRow.ZenzenkiKoseihi = Math.RoundDown(cMeisaiRow.ZenzenkiKingaku / m_SonekiZenZenkiKoseihiBunbo * 100, 2)
            End If
        ElseIf TitleKbnSeizoGenka.Equals(cMeisaiRow.TitleKbn) Then
            ' 前々期期末（同月）製造原価（完成品製造原価）構成費
            ' 前々期期末（同月）完成品製造原価構成費分母が0の場合
            If 0 = m_SeizoGenkaZenZenkiKoseihiBunbo Then
                cMeisaiRow.ZenzenkiKoseihi = Decimal.Zero
            Else
                cMeisaiRow.ZenzenkiKoseihi = Math.RoundDown(cMeisaiRow.ZenzenkiKingaku / m_SeizoGenkaZenZenkiKoseihiBunbo * 100, 2)
            End If
        End If
        ' Only the upper end is limited, so any value of 10000 or more becomes 9999.99, while
        ' negative ratios keep their value.
        If cMeisaiRow.ZenzenkiKoseihi >= 10000 Then
            cMeisaiRow.ZenzenkiKoseihi = 9999.99D
        End If

        ' 前期
        cMeisaiRow.ZenkiKingaku = Decimal.Multiply(NullReplace.NDec(zenkiRow(String.Format("{0}{1}{2}", hasseiKbnName, zenkiIzenTsukisu, m_KessanShiwakeName))), zaiKamokuSeifuKbn)
        ' 損益の場合
        If TitleKbnSoneki.Equals(cMeisaiRow.TitleKbn) Then
            ' 前期期末（同月）構成費
            ' 前期期末（同月）構成費分母が0の場合
            If 0 = m_SonekiZenkiKoseihiBunbo Then
                cMeisaiRow.ZenkiKoseihi = Decimal.Zero
            Else
                cMeisaiRow.ZenkiKoseihi = Math.RoundDown(cMeisaiRow.ZenkiKingaku / m_SonekiZenkiKoseihiBunbo * 100, 2)
            End If
        ElseIf TitleKbnSeizoGenka.Equals(cMeisaiRow.TitleKbn) Then
            ' 前期期末（同月）製造原価（完成品製造原価）構成費
            ' 前期期末（同月）完成品製造原価構成費分母が0の場合
            If 0 = m_SeizoGenkaZenkiKoseihiBunbo Then
                cMeisaiRow.ZenkiKoseihi = Decimal.Zero
            Else
                cMeisaiRow.ZenkiKoseihi = Math.RoundDown(cMeisaiRow.ZenkiKingaku / m_SeizoGenkaZenkiKoseihiBunbo * 100, 2)
            End If
        End If
        If cMeisaiRow.ZenkiKoseihi >= 10000 Then
            cMeisaiRow.ZenkiKoseihi = 9999.99D
        End If

        ' 前期増減額
        cMeisaiRow.ZenkiZogenGaku = cMeisaiRow.ZenkiKingaku - cMeisaiRow.ZenzenkiKingaku

        ' 前期前年比
        If 0 = cMeisaiRow.ZenzenkiKingaku Then
            ' ZenkiZogenGaku, set just above, is Zenki minus ZenZenki, for example 1,200 − 1,000 =
            ' 200. A zero ZenZenki amount leaves the ratio null instead of dividing by zero.
            cMeisaiRow.SetZenkiZennenhiNull()
        Else
            ' Worked example: 1,200 / 1,000 × 100 = 120, stored as 120.00.
            cMeisaiRow.ZenkiZennenhi = Math.RoundDown(cMeisaiRow.ZenkiKingaku / cMeisaiRow.ZenzenkiKingaku * 100, 2)
            If cMeisaiRow.ZenkiZennenhi >= 10000 Then
                cMeisaiRow.ZenkiZennenhi = 9999.99D
            End If
        End If

        ' 当期
        cMeisaiRow.TokiKingaku = Decimal.Multiply(NullReplace.NDec(tokiRow(String.Format("{0}{1}{2}", hasseiKbnName, tsukisu, m_KessanShiwakeName))), zaiKamokuSeifuKbn)
        ' 損益の場合
        If TitleKbnSoneki.Equals(cMeisaiRow.TitleKbn) Then
            ' 当期構成費
            ' 当期構成費分母が0の場合
            If 0 = m_SonekiTokiKoseihiBunbo Then
                cMeisaiRow.TokiKoseihi = Decimal.Zero
            Else
                ' Same steps as the ZenZenki and Zenki ratios, but the Toki amount always comes
                ' from the report month's column, whatever the ZenkiOutput setting.
                cMeisaiRow.TokiKoseihi = Math.RoundDown(cMeisaiRow.TokiKingaku / m_SonekiTokiKoseihiBunbo * 100, 2)
            End If
        ElseIf TitleKbnSeizoGenka.Equals(cMeisaiRow.TitleKbn) Then
            ' 当期製造原価（完成品製造原価）構成費
            ' 当期完成品製造原価構成費分母が0の場合
            If 0 = m_SeizoGenkaTokiKoseihiBunbo Then
                cMeisaiRow.TokiKoseihi = Decimal.Zero
            Else
                cMeisaiRow.TokiKoseihi = Math.RoundDown(cMeisaiRow.TokiKingaku / m_SeizoGenkaTokiKoseihiBunbo * 100, 2)
            End If
        End If
        If cMeisaiRow.TokiKoseihi >= 10000 Then
            cMeisaiRow.TokiKoseihi = 9999.99D
        End If

        ' 当期増減額
        cMeisaiRow.TokiZogenGaku = cMeisaiRow.TokiKingaku - cMeisaiRow.ZenkiKingaku

        ' 当期前年比
        If 0 = cMeisaiRow.ZenkiKingaku Then
            ' TokiZogenGaku, set just above, is Toki minus Zenki. A zero Zenki amount leaves
            ' TokiZennenhi null.
            cMeisaiRow.SetTokiZennenhiNull()
        Else
            ' Worked example: Toki 900 against Zenki 1,200 gives 900 / 1,200 × 100 = 75, stored as
            ' 75.00.
            cMeisaiRow.TokiZennenhi = Math.RoundDown(cMeisaiRow.TokiKingaku / cMeisaiRow.ZenkiKingaku * 100, 2)
            If cMeisaiRow.TokiZennenhi >= 10000 Then
                cMeisaiRow.TokiZennenhi = 9999.99D
            End If
        End If
    End Sub
End Class
