' Builds the project profit-and-loss report data, as header and detail datasets for the unfinished
' (Misei) section, the completed (Kansei) section, or both, for every month from FromTsukisu to
' ToTsukisu. CreateReportData first calls GetOutputData, which loads basic info, fiscal-year info,
' project departments, project total balances and the report line order into instance fields.
' Every later step reads those fields, and they are released at the end, so that call must come
' first. For each section and month, DefineProjectList groups projects under aggregation
' departments, SelectProjectGokeiZandaka sums balances per report line into the ZandakaWork table,
' and ExcludeProjectList trims the groups. CreateHeaderData and CreateMeisaiData then lay the
' remaining projects out five columns per output row, adding department totals and grand totals.
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Pj.Data
Imports Jalnorex.Ixvorio.Zai.Pj.DataAccess
Imports System.Text
''' <summary>
''' All loaded data lives in instance fields that GetOutputData fills and CreateReportData releases,
''' so two overlapping CreateReportData calls on one instance would share and clear the same fields.
''' </summary>
<Jalnorex.Ixvorio.Framework.Library.Attribute.ClassVersionAttribute("1.7.7")> _
Public Class ZaiPjSonnekiOutputCreateLogic
    Inherits Jalnorex.Ixvorio.Framework.BusinessLogic.BusinessLogicBase

#Region " 定数定義 "
    ''' <summary>建設業コード</summary>
    Private Const Kensetsugyo As String = "2"

    ''' <summary>帳票番号</summary>
    Private Const ChohyoNumber As Integer = 1

    ''' <summary>データ取得時の使用／不使用区分のフィルタ条件</summary>
    Private Const FilterShiyoKbn As String = "((GyoKbn = '0' AND KamokuShiyoKbn = '1' AND KamokuProjectShiyoKbn = 1) " & _
                                             "OR (GyoKbn = '2' AND GokeiShiyoKbn = '1' AND GokeiProjectShiyoKbn = 1))"

    ''' <summary>帳票行順のソート条件</summary>
    Private Const ChohyoOrderSort As String = "HyoKbn, GyoRenban, KamokuCodeChar, GokeiCodeChar"

    ''' <summary>行区分（科目）</summary>
    Private Const GyoKbnKamoku As String = "0"
    ''' <summary>行区分（合計）</summary>
    Private Const GyoKbnGokei As String = "2"

    ''' <summary>現場名１～５の列数</summary>
    Private Const ColumnCount As Integer = 5

    ''' <summary>
    ''' HaifuGakuGyo values are written to the HaifuGakuGyo column of detail rows and also serve as
    ''' an inclusive range of sub-rows per report line. Exclude (0) carries allocation amounts,
    ''' Normal (1) carries direct amounts (or direct plus allocation when the range starts at 0),
    ''' and Include (2) carries allocation amounts shown as the portion contained in the line.
    ''' </summary>
    Private Enum HaifuGakuGyo
        Exclude = 0
        Normal = 1
        Include = 2
    End Enum

    ''' <summary>
    ''' Processing kinds parsed from inputData.Shutsuryoku. Misei and Kansei also select the
    ''' unfinished or completed filter in DefineProjectList and the grand-total columns in the
    ''' header and detail.
    ''' </summary>
    Private Const Misei As Integer = 0
    Private Const Kansei As Integer = 1
    ''' <summary>
    ''' MiseiKansei makes CreateReportData run the section loop twice, first Misei (0) and then
    ''' Kansei (1).
    ''' </summary>
    Private Const MiseiKansei As Integer = 2

    Private Const Mishitei As Integer = 0

    ''' <summary>千円単位</summary>
    Private Const TanniKbnSenYen As String = "1"
    ''' <summary>正負区分 M</summary>
    Private Const SeifuKbnM As String = "M"

    ''' <summary>
    ''' NameKbnAuto is compared against CodeOutputKbn. When a line's code output kind is "0" and
    ''' several accounts were merged, the code printed is "****".
    ''' </summary>
    Private Const NameKbnAuto As String = "0"
    Private Const CodeAsterisk As String = "0"
    ''' <summary>
    ''' BumonUmuKbnAri is written to BumonUmuKbn for groups with a real aggregation department, and
    ''' BumonUmuKbnMishitei is written for the catch-all group whose ID is 0.
    ''' </summary>
    Private Const BumonUmuKbnAri As String = "0"
    Private Const BumonUmuKbnMishitei As String = "1"
    ''' <summary>
    ''' Added to the month number whenever KiKbn is "0", so that month numbers compare on the same
    ''' scale as KanseiTsukisu in the filters and in IsTogetsuKansei; for example, month 3 becomes
    ''' 16.
    ''' </summary>
    Private Const KessanTsuki As Integer = 13

    ''' <summary>
    ''' Written into KasenKbn of a Normal sub-row that is directly followed by an Include sub-row in
    ''' the same output row.
    ''' </summary>
    Private Const KasenKbnNone As Integer = 3
#End Region

#Region " 属性定義 "
    ''' <summary>事業年度情報</summary>
    Private m_JigyoNendoInfo As ZaiFw2OutputJigyoNendoInfoData
    ''' <summary>基本情報</summary>
    Private m_BasicInfo As ZaiBasicInfoData
    ''' <summary>帳票行順設定情報</summary>
    Private m_ChohyoOrder As VZaiChohyoOrderExData
    ''' <summary>集計先部門情報</summary>
    Private m_ShukeisakiBumonInfo As CmmZaiKomonsakiBumonInfoData
    ''' <summary>部門_対象プロジェクト部門情報</summary>
    Private m_ProjectBumonInfo As CZaiProjectBumonInfoData
    ''' <summary>項目_プロジェクト合計残高情報</summary>
    Private m_ProjectGokeiZandaka As CZaiProjectGokeiZandakaData
    ''' <summary>項目_プロジェクト合計残高ワーク情報</summary>
    Private m_ZandakaWork As CZaiProjectGokeiZandakaWorkData

    ''' <summary>社外工事完成原価行の合計内部ID</summary>
    Private m_SonekiFkaGyo As Integer = -1

    ''' <summary>間接費出力対象の合計内部ID配列</summary>
    Private m_KansetsuhiOutput As Integer()

    ''' <summary>
    ''' Set by SelectChohyoOrderRow when a work row of the chosen line carries the "****" code,
    ''' meaning several accounts were merged. CreateMeisaiData reads it immediately afterwards, so
    ''' the two calls must stay in that order.
    ''' </summary>
    Private m_IsAsterisk As Boolean
#End Region

#Region " プロパティ "
    ''' <summary>事業年度情報を取得または設定します。</summary>
    Private Property JigyoNendoInfo() As ZaiFw2OutputJigyoNendoInfoData
        Get
            Return Me.m_JigyoNendoInfo
        End Get
        Set(ByVal value As ZaiFw2OutputJigyoNendoInfoData)
            Me.m_JigyoNendoInfo = value
        End Set
    End Property

    ''' <summary>基本情報</summary>
    Private Property BasicInfo() As ZaiBasicInfoData
        Get
            Return Me.m_BasicInfo
        End Get
        Set(ByVal value As ZaiBasicInfoData)
            Me.m_BasicInfo = value
        End Set
    End Property

    ''' <summary>帳票行順設定情報</summary>
    Private Property ChohyoOrder() As VZaiChohyoOrderExData
        Get
            Return Me.m_ChohyoOrder
        End Get
        Set(ByVal value As VZaiChohyoOrderExData)
            Me.m_ChohyoOrder = value
        End Set
    End Property

    ''' <summary>集計先部門情報</summary>
    Private Property ShukeisakiBumonInfo() As CmmZaiKomonsakiBumonInfoData
        Get
            Return Me.m_ShukeisakiBumonInfo
        End Get
        Set(ByVal value As CmmZaiKomonsakiBumonInfoData)
            Me.m_ShukeisakiBumonInfo = value
        End Set
    End Property

    ''' <summary>部門_対象プロジェクト部門情報</summary>
    Private Property ProjectBumonInfo() As CZaiProjectBumonInfoData
        Get
            Return Me.m_ProjectBumonInfo
        End Get
        Set(ByVal value As CZaiProjectBumonInfoData)
            Me.m_ProjectBumonInfo = value
        End Set
    End Property

    ''' <summary>項目_プロジェクト合計残高情報</summary>
    Private Property ProjectGokeiZandaka() As CZaiProjectGokeiZandakaData
        Get
            Return Me.m_ProjectGokeiZandaka
        End Get
        Set(ByVal value As CZaiProjectGokeiZandakaData)
            Me.m_ProjectGokeiZandaka = value
        End Set
    End Property

    ''' <summary>項目_プロジェクト合計残高ワーク情報</summary>
    Private Property ZandakaWork() As CZaiProjectGokeiZandakaWorkData
        Get
            Return Me.m_ZandakaWork
        End Get
        Set(ByVal value As CZaiProjectGokeiZandakaWorkData)
            Me.m_ZandakaWork = value
        End Set
    End Property

#End Region

#Region " Publicメソッド "

    ''' <summary>
    ''' プロジェクト損益の帳票データを作成します。
    ''' </summary>
    ''' <param name="userContext">ログインユーザー情報</param>
    ''' <param name="inputData">入力情報</param>
    ''' <param name="haifuGakuSettei">配賦額設定</param>
    ''' <returns>帳票データ</returns>
    Public Function CreateReportData(ByVal userContext As Jalnorex.Ixvorio.Framework.Data.UserContextData, _
                                     ByVal inputData As ZaiPjCommonInputData, _
                                     ByVal haifuGakuSettei As Boolean) As ZaiPjSonnekiOutputResultData

        ' 出力に必要なデータの取得
        Me.GetOutputData(userContext, inputData, haifuGakuSettei)

        ' Despite their names, these two datasets hold whichever section the current shoriKbn
        ' builds. A fresh pair is created per section, and every month of that section appends to
        ' it.
        Dim outputHeaderMisei As CZaiPjSonnekiOutputHeaderData
        Dim outputMeisaiMisei As CZaiPjSonnekiOutputMeisaiData
        Dim pjList As ArrayList
        Dim pjListUse As ArrayList

        Dim resultData As ZaiPjSonnekiOutputResultData
        resultData = New ZaiPjSonnekiOutputResultData()

        Dim tsukisu As Integer
        Dim targetTsukisu As Integer

        ' Number of additional months after FromTsukisu. For example, From 4 and To 6 give count
        ' 2, and the inner loop visits months 4, 5 and 6. If To is less than From, the month loop
        ' body never runs.
        Dim count As Integer = inputData.ToTsukisu - inputData.FromTsukisu
        Dim shoriKbn As Integer
        Dim fromShoriKbn As Integer
        Dim toShoriKbn As Integer

        ' 未成・完成などのループ設定
        fromShoriKbn = Integer.Parse(inputData.Shutsuryoku)
        ' Shutsuryoku must be numeric; Integer.Parse throws on any other text. For a single
        ' section, the from and to values are equal, so the loop runs once.
        toShoriKbn = Integer.Parse(inputData.Shutsuryoku)

        ' 出力区分が両方の場合は未成・完成をループ対象に
        If (Integer.Parse(inputData.Shutsuryoku) = MiseiKansei) Then
            ' For example, Shutsuryoku "2" loops over 0 and then 1 and fills both sections, while
            ' "0" or "1" fills only that section's result fields.
            fromShoriKbn = Misei
            toShoriKbn = Kansei
        End If

        For shoriKbn = fromShoriKbn To toShoriKbn
            outputHeaderMisei = New CZaiPjSonnekiOutputHeaderData()
            outputMeisaiMisei = New CZaiPjSonnekiOutputMeisaiData()
            ' CaseSensitive makes string comparisons in Select filters on the detail table
            ' case-sensitive.
            outputMeisaiMisei.C_ZaiPjSonnekiOutputMeisai.CaseSensitive = True

            ' 開始月～終了月までを出力するためのループ
            For tsukisu = 0 To count
                ' Absolute month number for this pass, counted from the requested start month.
                targetTsukisu = inputData.FromTsukisu + tsukisu

                ' PJListの取得
                pjList = Me.DefineProjectList(inputData, shoriKbn, targetTsukisu)

                'プロジェクトの合計残高を取得
                pjListUse = Me.SelectProjectGokeiZandaka(inputData, shoriKbn, targetTsukisu, pjList)

                ' The groups are rebuilt for every month because ExcludeProjectList shrinks pjList
                ' in place. It runs after SelectProjectGokeiZandaka, which needs the full groups
                ' to fill ZandakaWork. After the trim, the header and the detail see the same
                ' trimmed groups, so their five-column layouts match.
                Me.ExcludeProjectList(targetTsukisu, pjList, pjListUse)

                '未成原価／完成原価の出力ヘッダーを作成
                Me.CreateHeaderData(inputData, _
                                    outputHeaderMisei, _
                                    shoriKbn, _
                                    targetTsukisu, _
                                    pjList)

                '未成原価／完成原価の出力明細を作成
                Me.CreateMeisaiData(inputData, _
                                    haifuGakuSettei, _
                                    outputMeisaiMisei, _
                                    shoriKbn, _
                                    targetTsukisu, _
                                    pjList)
            Next
            ' OutputDataFlg becomes True if any section produced at least one detail row; it is
            ' never set back to False.
            If 0 < outputMeisaiMisei.C_ZaiPjSonnekiOutputMeisai.Count Then
                resultData.OutputDataFlg = True
            End If
            ' 未成原価／完成原価の出力データをセット
            If (shoriKbn = Misei) Then
                ' When only one section is requested, the other section's header and detail fields
                ' of the result are left untouched.
                resultData.MiseiSonnekiOutputHeaderDs = outputHeaderMisei
                resultData.MiseiSonnekiOutputMeisaiDs = outputMeisaiMisei
            Else
                resultData.KanseiSonnekiOutputHeaderDs = outputHeaderMisei
                resultData.KanseiSonnekiOutputMeisaiDs = outputMeisaiMisei
            End If
        Next

        'タイトルの情報をセット
        resultData.Title = Trim(CType(New ZaiProjectChohyoNameDac().SelectInfo(userContext.JimushoID, _
                                                                               userContext.Komonsaki.NaibuID, _
                                                                               Nothing, _
                                                                               Nothing, _
                                                                               0), _
                                      ZaiProjectChohyoNameData).M_ZaiProjectChohyoName(0).ChohyoNameSonneki)
        ' The returned result echoes the requested month range and output kind so the consumer can
        ' lay out the report.
        resultData.FromTsukisu = inputData.FromTsukisu
        resultData.ToTsukisu = inputData.ToTsukisu
        resultData.OutputTargetKbn = Integer.Parse(inputData.Shutsuryoku)

        ' Disposeされていないフィールドを Dispose
        Me.JigyoNendoInfo = Nothing

        ' Releases the loaded data so the instance holds nothing after returning. JigyoNendoInfo
        ' is only dropped, not disposed. ZandakaWork is the table from the last month processed.
        Me.BasicInfo.Dispose()
        Me.BasicInfo = Nothing

        Me.ChohyoOrder.Dispose()
        Me.ChohyoOrder = Nothing

        Me.ShukeisakiBumonInfo.Dispose()
        Me.ShukeisakiBumonInfo = Nothing

        Me.ProjectBumonInfo.Dispose()
        Me.ProjectBumonInfo = Nothing

        Me.ProjectGokeiZandaka.Dispose()
        Me.ProjectGokeiZandaka = Nothing

        Me.ZandakaWork.Dispose()
        Me.ZandakaWork = Nothing

        Me.m_KansetsuhiOutput = Nothing

        '帳票データを返す
        Return resultData
    End Function

#End Region

#Region " Privateメソッド "

    ''' <summary>
    ''' 出力に必要なデータを取得します。
    ''' </summary>
    ''' <param name="userContext">ログインユーザー情報</param>
    ''' <param name="inputData">入力情報</param>
    ''' <param name="haifuGakuSettei">配賦額設定</param>
    Private Sub GetOutputData(ByVal userContext As Jalnorex.Ixvorio.Framework.Data.UserContextData, _
                              ByVal inputData As ZaiPjCommonInputData, _
                              ByVal haifuGakuSettei As Boolean)

        '基本情報を取得
        Me.BasicInfo = New ZaiFwBasicInfoLogic().GetBasicInfoData(userContext)

        '事業年度情報を取得
        Me.JigyoNendoInfo = New ZaiFw2OutputCommonLogic().GetOutputJigyoNendo(userContext, Integer.Parse(inputData.KiKbn))

        '部門_対象プロジェクト部門情報を取得
        Me.ProjectBumonInfo = New ZaiPjBasicInfoResultDac().SelectProjectBumonInfo(userContext, _
                                                                                  "1", _
                                                                                  "0", _
                                                                                  inputData.FromProjectCode, _
                                                                                  inputData.ToProjectCode, _
                                                                                  inputData.FromBumonCode, _
                                                                                  inputData.ToBumonCode, _
                                                                                  False, _
                                                                                  Nothing, _
                                                                                  Nothing, _
                                                                                  0)

        '項目_プロジェクト合計残高情報を取得
        Me.ProjectGokeiZandaka = New ZaiPjZandakaCalcLogic().SelectData(userContext, _
                                                                        inputData.KiKbn, _
                                                                        True, _
                                                                        inputData.KessanShiwake, _
                                                                        haifuGakuSettei, _
                                                                        False, _
                                                                        inputData.FromProjectCode, _
                                                                        inputData.ToProjectCode)
        ' Orders the default view of the total balances by department and total ID; the Select
        ' calls below pass their own filters.
        Me.ProjectGokeiZandaka.C_ZaiProjectGokeiZandaka.DefaultView.Sort = "BumonNaibuID, GokeiNaibuID"

        Dim chohyoOrderAll As VZaiChohyoOrderExData
        Dim chohyoRows() As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow
        Dim gokeiKamoku As ZaiGokeiKamokuData
        Dim gokeiKamokuLogic As ZaiFwGokeiKamokuLogic
        Dim shukeisakiRow As CmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfoRow
        Dim jyogaiGyo As Integer
        Dim uriageGyo As Integer
        Dim uriageRenban As Integer
        Dim yosoShikibetsuID As String
        ' Rows of one department, used while subtracting opening balances for projects completed
        ' before the fiscal year.
        Dim zandakaRows() As CZaiProjectGokeiZandakaData.C_ZaiProjectGokeiZandakaRow
        ' Distinct parent department IDs already turned into aggregation rows.
        Dim parentList As ArrayList

        ' 事業年度開始前に完成したプロジェクトは期首残高を除く
        If Not inputData.SakuhyotsukiKanPj AndAlso Not inputData.ZenkiKanPjHiyo Then
            For Each bumonRow As CZaiProjectBumonInfoData.C_ZaiProjectBumonInfoRow In Me.ProjectBumonInfo.C_ZaiProjectBumonInfo.Rows
                ' Projects with no completion date are skipped. The comparison is against the
                ' fiscal-year start date held in JigyoNendoInfo.
                If Not bumonRow.IsKanseiDateNull() AndAlso bumonRow.KanseiDate < Me.JigyoNendoInfo.FromJigyoNendo Then
                    zandakaRows = CType(Me.ProjectGokeiZandaka.C_ZaiProjectGokeiZandaka.Select( _
                                        String.Format("BumonNaibuID = {0}", bumonRow.BumonNaibuID)), _
                                        CZaiProjectGokeiZandakaData.C_ZaiProjectGokeiZandakaRow())
                    For Each zandakaRow As CZaiProjectGokeiZandakaData.C_ZaiProjectGokeiZandakaRow In zandakaRows
                        ' Only the columns of the requested months are adjusted, because no later
                        ' step reads other months. Column names are built from the month number;
                        ' for example, month 3 uses Zandaka3 and HaifuRuikeiGaku3.
                        For tsukisu As Integer = inputData.FromTsukisu To inputData.ToTsukisu
                            zandakaRow.Item(String.Format("Zandaka{0}", tsukisu)) = _
                                NullReplace.NDec(zandakaRow.Item(String.Format("Zandaka{0}", tsukisu))) - zandakaRow.KishuZandaka
                            zandakaRow.Item(String.Format("HaifuRuikeiGaku{0}", tsukisu)) = _
                                NullReplace.NDec(zandakaRow.Item(String.Format("HaifuRuikeiGaku{0}", tsukisu))) - zandakaRow.HaifuKishuZandaka
                        Next
                    Next
                End If
            Next
        End If

        '集計先部門情報の作成
        Me.ShukeisakiBumonInfo = New CmmZaiKomonsakiBumonInfoData()
        ' With department management on, one aggregation row is added per distinct nonzero parent
        ' department of the loaded projects, in first-seen order. For example, parents 10, 10 and
        ' 20 produce rows 10 and 20.
        If Me.BasicInfo.M_ZaiBasicInfo(0).BumonKanriShiyoKbn Then
            parentList = New ArrayList()
            For Each bumonRow As CZaiProjectBumonInfoData.C_ZaiProjectBumonInfoRow In Me.ProjectBumonInfo.C_ZaiProjectBumonInfo.Rows
                ' A parent ID of 0 means no parent; such projects fall into the catch-all group
                ' added below.
                If bumonRow.ParentBumonNaibuID <> 0 AndAlso parentList.IndexOf(bumonRow.ParentBumonNaibuID) = -1 Then
                    parentList.Add(bumonRow.ParentBumonNaibuID)
                    shukeisakiRow = Me.ShukeisakiBumonInfo.M_CmmZaiKomonsakiBumonInfo.NewM_CmmZaiKomonsakiBumonInfoRow()
                    shukeisakiRow.NJimushoID = userContext.JimushoID
                    shukeisakiRow.NNaibuID = userContext.Komonsaki.NaibuID
                    shukeisakiRow.NBumonNaibuID = bumonRow.ParentBumonNaibuID
                    shukeisakiRow.NBumonCode = bumonRow.NParentBumonCode
                    shukeisakiRow.NBumonName = bumonRow.NParentBumonName
                    Me.ShukeisakiBumonInfo.M_CmmZaiKomonsakiBumonInfo.AddM_CmmZaiKomonsakiBumonInfoRow(shukeisakiRow)
                End If
            Next
            parentList = Nothing
        End If

        '集計先のない部門（その他部門）
        shukeisakiRow = Me.ShukeisakiBumonInfo.M_CmmZaiKomonsakiBumonInfo.NewM_CmmZaiKomonsakiBumonInfoRow()
        shukeisakiRow.NJimushoID = userContext.JimushoID
        shukeisakiRow.NNaibuID = userContext.Komonsaki.NaibuID
        shukeisakiRow.NBumonNaibuID = 0
        Me.ShukeisakiBumonInfo.M_CmmZaiKomonsakiBumonInfo.AddM_CmmZaiKomonsakiBumonInfoRow(shukeisakiRow)

        '業種により社外工事完成原価行を切り替える
        yosoShikibetsuID = "PjSonekiFkaGyoIppan"
        If Me.BasicInfo.M_ZaiBasicInfo(0).GyoshuKbn.Equals(Kensetsugyo) Then
            yosoShikibetsuID = "PjSonekiFkaGyoKensetsu"
        End If

        gokeiKamokuLogic = New ZaiFwGokeiKamokuLogic()
        ' The sentinel -1 remains when a lookup returns Nothing, and it then flows as is into the
        ' report-line filters below.
        uriageGyo = -1
        jyogaiGyo = -1

        gokeiKamoku = gokeiKamokuLogic.GetGokeiKamokuDataByYosoShikibetsuID(userContext, "PjSonekiUriageGyo")
        If gokeiKamoku IsNot Nothing Then
            ' For single-line identifiers, only the first returned row's total ID is used.
            uriageGyo = gokeiKamoku.M_ZaiGokeiKamoku(0).GokeiNaibuID
        End If

        gokeiKamoku = gokeiKamokuLogic.GetGokeiKamokuDataByYosoShikibetsuID(userContext, "PjSonekiJyogaiGyo")
        If gokeiKamoku IsNot Nothing Then
            jyogaiGyo = gokeiKamoku.M_ZaiGokeiKamoku(0).GokeiNaibuID
        End If

        gokeiKamoku = gokeiKamokuLogic.GetGokeiKamokuDataByYosoShikibetsuID(userContext, yosoShikibetsuID)
        If gokeiKamoku IsNot Nothing Then
            ' m_SonekiFkaGyo is kept for the whole run: CreateMeisaiData compares each line
            ' against it to strip a word from the name.
            Me.m_SonekiFkaGyo = gokeiKamoku.M_ZaiGokeiKamoku(0).GokeiNaibuID
        End If

        '間接費出力対象の合計内部ID
        Me.m_KansetsuhiOutput = New Integer() {}
        gokeiKamoku = gokeiKamokuLogic.GetGokeiKamokuDataByYosoShikibetsuID(userContext, "RangePjKansetsuhiOutput")
        If gokeiKamoku IsNot Nothing Then
            ' Copies every total ID returned for the range identifier. Total lines with these IDs
            ' get an allocation sub-row in the detail.
            Me.m_KansetsuhiOutput = New Integer(gokeiKamoku.M_ZaiGokeiKamoku.Count - 1) {}
            For index As Integer = 0 To gokeiKamoku.M_ZaiGokeiKamoku.Count - 1
                Me.m_KansetsuhiOutput(index) = gokeiKamoku.M_ZaiGokeiKamoku(index).GokeiNaibuID
            Next
        End If

        gokeiKamokuLogic = Nothing
        If gokeiKamoku IsNot Nothing Then
            gokeiKamoku.Dispose()
            gokeiKamoku = Nothing
        End If

        '帳票行順設定情報の取得
        Me.ChohyoOrder = New VZaiChohyoOrderExData()
        ' Reads all report line settings for report number ChohyoNumber of this office and client;
        ' the three filters below pick from this set.
        chohyoOrderAll = CType(New VZaiChohyoOrderExDac().SelectInfo(userContext.JimushoID, _
                                                                     userContext.Komonsaki.NaibuID, _
                                                                     ChohyoNumber, _
                                                                     Nothing, _
                                                                     Nothing, _
                                                                     0), _
                               VZaiChohyoOrderExData)

        '売上行の行連番を取得
        chohyoRows = CType(chohyoOrderAll.V_ZaiChohyoOrderEx.Select( _
                           String.Format("HyoKbn = '3' AND InyoKamokuNaibuID = {0}", uriageGyo)), _
                           VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow())
        ' GyoRenban of the sales line. It stays -1 when no table-3 row refers to uriageGyo.
        uriageRenban = -1
        If 0 < chohyoRows.Length Then
            uriageRenban = chohyoRows(0).GyoRenban
        End If

        '売上行までの行
        chohyoRows = CType(chohyoOrderAll.V_ZaiChohyoOrderEx.Select( _
                           String.Format(FilterShiyoKbn & " AND HyoKbn = '3' AND GyoRenban <= {0}", uriageRenban), _
                           ChohyoOrderSort), _
                           VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow())
        ' Each Select here applies FilterShiyoKbn, which keeps account lines whose account and
        ' project-use flags are on and total lines whose total and project-use flags are on. Rows
        ' come sorted by ChohyoOrderSort and are copied into ChohyoOrder with ImportRow.
        For Each chohyoRow As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow In chohyoRows
            Me.ChohyoOrder.V_ZaiChohyoOrderEx.ImportRow(chohyoRow)
        Next

        '除外行以外の行
        chohyoRows = CType(chohyoOrderAll.V_ZaiChohyoOrderEx.Select( _
                           String.Format(FilterShiyoKbn & " AND HyoKbn = '5' AND InyoKamokuNaibuID <> {0}", jyogaiGyo), _
                           ChohyoOrderSort), _
                           VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow())
        ' Table-5 lines, leaving out the line that refers to the exclusion total.
        For Each chohyoRow As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow In chohyoRows
            Me.ChohyoOrder.V_ZaiChohyoOrderEx.ImportRow(chohyoRow)
        Next

        '社外工事完成原価行
        chohyoRows = CType(chohyoOrderAll.V_ZaiChohyoOrderEx.Select( _
                           String.Format(FilterShiyoKbn & " AND HyoKbn = '3' AND InyoKamokuNaibuID = {0}", Me.m_SonekiFkaGyo), _
                           ChohyoOrderSort), _
                           VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow())
        ' The outside-construction completed-cost line(s) are appended after everything else, so
        ' they print last.
        For Each chohyoRow As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow In chohyoRows
            Me.ChohyoOrder.V_ZaiChohyoOrderEx.ImportRow(chohyoRow)
        Next

        chohyoRows = Nothing
        ' The full line set is no longer needed once the three subsets have been copied.
        chohyoOrderAll.Dispose()
        chohyoOrderAll = Nothing
    End Sub

    ''' <summary>
    ''' ＰＪListの取得
    ''' </summary>
    ''' <param name="inputData">入力情報</param>
    ''' <param name="shoriKbn">処理区分</param>
    ''' <param name="tsukisu">月数</param>
    ''' <returns>ＰＪListの戻り値</returns>
    Private Function DefineProjectList(ByVal inputData As ZaiPjCommonInputData, _
                                       ByVal shoriKbn As Integer, _
                                       ByVal tsukisu As Integer _
                                       ) As ArrayList

        '戻り値の定義
        Dim pjList As New ArrayList()
        ' Each inner list holds the aggregation department ID at index 0, followed by project
        ' department IDs sorted by BumonCode. Later methods rely on index 0 being the group ID.
        Dim list As ArrayList
        ' Format template: {0} receives the aggregation department ID, and {1} receives the month
        ' on the KanseiTsukisu scale.
        Dim filterString As String = "ISNULL(ParentBumonNaibuID, 0) = {0} AND "

        Dim pjInfo As CZaiProjectBumonInfoData.C_ZaiProjectBumonInfoRow()
        ' For example, month 3 with KiKbn "0" becomes 16, while with any other KiKbn it stays 3.
        Dim nenchuHyoji As Integer = tsukisu
        If inputData.KiKbn.Equals(CStr(0)) Then nenchuHyoji += KessanTsuki

        ' 処理区分による完成月の条件
        If shoriKbn = Misei Then
            ' The unfinished section takes projects whose KanseiTsukisu is 99 or later than the
            ' target month. The completed section takes KanseiTsukisu up to and including the
            ' month, whatever SakuhyotsukiKanPj holds.
            filterString &= "(KanseiTsukisu = 99 OR {1} < KanseiTsukisu)"
        Else
            If inputData.SakuhyotsukiKanPj = False Then
                filterString &= "KanseiTsukisu <= {1}"
            Else
                filterString &= "KanseiTsukisu <= {1}"
            End If
        End If

        '集計先部門ごとにプロジェクト部門を取得
        For Each row As CmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfoRow In Me.ShukeisakiBumonInfo.M_CmmZaiKomonsakiBumonInfo.Rows
            ' Aggregation rows are visited in the order GetOutputData added them, so the catch-all
            ' group, if it has projects, comes last. The header and detail treat the last group as
            ' the one that carries grand totals.
            pjInfo = CType(Me.ProjectBumonInfo.C_ZaiProjectBumonInfo.Select(String.Format(filterString, row.BumonNaibuID, nenchuHyoji), "BumonCode"), _
                           CZaiProjectBumonInfoData.C_ZaiProjectBumonInfoRow())
            ' Groups with no matching project are left out, so pjList can be empty.
            If 0 < pjInfo.Length Then
                list = New ArrayList()
                list.Add(row.BumonNaibuID)
                For Each row2 As CZaiProjectBumonInfoData.C_ZaiProjectBumonInfoRow In pjInfo
                    list.Add(row2.BumonNaibuID)
                Next
                pjList.Add(list)
            End If
        Next

        Return pjList
    End Function

    ''' <summary>
    ''' Rebuilds ZandakaWork for one section and month. For every report line (rows sharing HyoKbn
    ''' and GyoRenban) and every project of every group, it sums the signed amounts of all accounts
    ''' on the line into one work row. That row is keyed by project, group and the line counter
    ''' gyoCount. It returns the distinct projects whose summed occurrence or cumulative balance is
    ''' nonzero, which ExcludeProjectList uses to trim the groups.
    ''' </summary>
    Private Function SelectProjectGokeiZandaka(ByVal inputData As ZaiPjCommonInputData, _
                                               ByVal shoriKbn As Integer, _
                                               ByVal tsukisu As Integer, _
                                               ByVal pjList As ArrayList _
                                               ) As ArrayList

        ' Distinct project department IDs that have amounts to print for this month.
        Dim searchList As New ArrayList
        Dim gyoCount As Integer = 0
        Dim sign As Decimal

        ' The previous month's work table is disposed and replaced, so work rows never mix months.
        If Me.ZandakaWork IsNot Nothing Then
            Me.ZandakaWork.Dispose()
            Me.ZandakaWork = Nothing
        End If

        Me.ZandakaWork = New CZaiProjectGokeiZandakaWorkData()

        ' Target month on the KanseiTsukisu scale, like nenchuHyoji in DefineProjectList.
        Dim wTsukisu As Integer = tsukisu

        ' 期首残高を加算する完成月の上限
        Dim includeNenchuTsukisu As Integer = 0

        If inputData.KiKbn.Equals(CStr(0)) Then
            wTsukisu += KessanTsuki
            includeNenchuTsukisu = KessanTsuki
        End If

        Dim rowCount As Integer
        ' 帳票行順分ループ
        For delta As Integer = 0 To Me.ChohyoOrder.V_ZaiChohyoOrderEx.Count - 1

            gyoCount += 1

            '同じ帳票行順の行を取得
            Dim chohyoRows() As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow
            ' The rows of the current line are selected by HyoKbn and GyoRenban; their number
            ' decides how far delta jumps afterwards.
            chohyoRows = CType(Me.ChohyoOrder.V_ZaiChohyoOrderEx.Select( _
                                String.Format("HyoKbn = {0} AND GyoRenban = {1}", _
                                Me.ChohyoOrder.V_ZaiChohyoOrderEx(delta).HyoKbn, _
                                    Me.ChohyoOrder.V_ZaiChohyoOrderEx(delta).GyoRenban)), _
                                    VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow())

            ' 1帳票行順から重複している科目名を集約して指定する
            rowCount = chohyoRows.Length

            ' pjList still holds the full groups here; ExcludeProjectList trims them only after
            ' this method returns.
            For Each list As ArrayList In pjList

                ' Representative row for the whole group on this line: among rows that had data
                ' for any project, the one with the smallest KamokuCodeChar.
                Dim pjGokeiRow As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow = Nothing
                ' PJListでループ
                For index As Integer = 1 To list.Count - 1
                    Dim pjZandakaWork As CZaiProjectGokeiZandakaWorkData.C_ZaiProjectGokeiZandakaWorkRow = Nothing
                    Dim getCount As Integer = 0
                    ' By default, the project is checked against the target month.
                    Dim checkTsukisu2 As Integer = wTsukisu

                    '完成分で作表月完成PJを含む場合は、プロジェクトの完成月で判定する
                    If index <> 0 AndAlso shoriKbn = Kansei AndAlso inputData.SakuhyotsukiKanPj Then
                        ' In the completed section with SakuhyotsukiKanPj, the project's smallest
                        ' KanseiTsukisu is used instead. This affects the opening-balance bound,
                        ' and a project enters searchList only when this value equals wTsukisu,
                        ' that is, when it completed in the target month.
                        checkTsukisu2 = NullReplace.NInt(Me.ProjectBumonInfo.C_ZaiProjectBumonInfo.Compute( _
                                                        "min(KanseiTsukisu)", _
                                                        String.Format("BumonNaibuID = {0} ", list(index))))
                    End If

                    '項目_プロジェクト合計残高情報の取得
                    For Each row As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow In chohyoRows
                        Dim pjGokeiZandaka() As CZaiProjectGokeiZandakaData.C_ZaiProjectGokeiZandakaRow = Nothing
                        pjGokeiZandaka = CType(Me.ProjectGokeiZandaka.C_ZaiProjectGokeiZandaka.Select( _
                            String.Format("BumonNaibuID = {0} AND GokeiNaibuID = {1}", list(index), row.InyoKamokuNaibuID)), _
                            CZaiProjectGokeiZandakaData.C_ZaiProjectGokeiZandakaRow())

                        ' 該当データが存在しない場合は、スキップ
                        If 0 < pjGokeiZandaka.Length AndAlso _
                            (Not (NullReplace.NDec(pjGokeiZandaka(0).Item(String.Format("HasseiGaku{0}", tsukisu))) = 0 AndAlso _
                                NullReplace.NDec(pjGokeiZandaka(0).Item(String.Format("Zandaka{0}", tsukisu))) = 0 AndAlso _
                                NullReplace.NDec(pjGokeiZandaka(0).Item(String.Format("HaifuHasseiGaku{0}", tsukisu))) = 0 AndAlso _
                                NullReplace.NDec(pjGokeiZandaka(0).Item(String.Format("HaifuRuikeiGaku{0}", tsukisu))) = 0)) Then

                            ' An account contributes only when at least one of its four month
                            ' amounts is nonzero. getCount counts contributing accounts, and more
                            ' than one produces the "****" code.
                            getCount += 1

                            '合計残高情報
                            If pjZandakaWork Is Nothing Then
                                ' One work row per project and line, created on the first
                                ' contributing account.
                                pjZandakaWork = Me.ZandakaWork.C_ZaiProjectGokeiZandakaWork.NewC_ZaiProjectGokeiZandakaWorkRow()
                            End If

                            ' Account lines whose KamokuTotalSeifuKbn is "M" are subtracted, while
                            ' total lines always add. For example, account A with 300 and an "M"
                            ' account B with 100 sum to 200.
                            If row.GyoKbn.Equals(GyoKbnKamoku) AndAlso row.KamokuTotalSeifuKbn.Equals(SeifuKbnM) Then
                                sign = -1
                            Else
                                sign = 1
                            End If

                            ' Opening balances go only into the KishuZandaka columns of the work
                            ' row; the month columns below do not include them.
                            If checkTsukisu2 <= includeNenchuTsukisu Then
                                pjZandakaWork.KishuZandaka += pjGokeiZandaka(0).KishuZandaka * sign
                                pjZandakaWork.HaifuKishuZandaka += pjGokeiZandaka(0).HaifuKishuZandaka * sign
                            End If

                            ' Only the current month's four columns are filled, accumulating
                            ' across the line's accounts.
                            pjZandakaWork.Item(String.Format("HasseiGaku{0}", tsukisu)) = _
                                NullReplace.NDec(pjZandakaWork.Item(String.Format("HasseiGaku{0}", tsukisu))) + NullReplace.NDec(pjGokeiZandaka(0).Item(String.Format("HasseiGaku{0}", tsukisu))) * sign
                            pjZandakaWork.Item(String.Format("Zandaka{0}", tsukisu)) = _
                                NullReplace.NDec(pjZandakaWork.Item(String.Format("Zandaka{0}", tsukisu))) + NullReplace.NDec(pjGokeiZandaka(0).Item(String.Format("Zandaka{0}", tsukisu))) * sign
                            pjZandakaWork.Item(String.Format("HaifuHasseiGaku{0}", tsukisu)) = _
                                NullReplace.NDec(pjZandakaWork.Item(String.Format("HaifuHasseiGaku{0}", tsukisu))) + NullReplace.NDec(pjGokeiZandaka(0).Item(String.Format("HaifuHasseiGaku{0}", tsukisu))) * sign
                            pjZandakaWork.Item(String.Format("HaifuRuikeiGaku{0}", tsukisu)) = _
                                NullReplace.NDec(pjZandakaWork.Item(String.Format("HaifuRuikeiGaku{0}", tsukisu))) + NullReplace.NDec(pjGokeiZandaka(0).Item(String.Format("HaifuRuikeiGaku{0}", tsukisu))) * sign

                            '科目コードの最も小さい行を代表とする
                            If pjGokeiRow Is Nothing OrElse (String.Compare(row.KamokuCodeChar, pjGokeiRow.KamokuCodeChar) < 0) Then pjGokeiRow = row
                        End If
                    Next

                    ' The work row's GyoRenban is the line counter, not the GyoRenban setting;
                    ' CreateMeisaiData looks rows up by the same counter.
                    Dim afterRenban As Integer = gyoCount

                    If Not pjZandakaWork Is Nothing Then
                        ' BumonNaibuID holds the project, and ShukeisakiNaibuID holds the group
                        ' ID, so the representative update below can find all rows of the group.
                        pjZandakaWork.NBumonNaibuID = list(index)
                        '集計先IDを指定
                        pjZandakaWork.NShukeisakiNaibuID = list(0)

                        '複数科目を集約した場合は[****]
                        If 1 < getCount Then pjZandakaWork.NGokeiCodeChar = "****"
                        ' The row is added only when at least one account contributed, so projects
                        ' with no data on a line have no work row.
                        pjZandakaWork.NGyoRenban = afterRenban
                        Me.ZandakaWork.C_ZaiProjectGokeiZandakaWork.AddC_ZaiProjectGokeiZandakaWorkRow(pjZandakaWork)

                        ' 出力対象のプロジェクトを重複なく登録する
                        If (searchList.IndexOf(list(index)) = -1) AndAlso checkTsukisu2 = wTsukisu Then
                            ' Only signed occurrence or cumulative balance counts here; allocation
                            ' amounts alone do not put a project on the report.
                            If NullReplace.NDec(pjZandakaWork.Item(String.Format("HasseiGaku{0}", tsukisu))) <> 0 OrElse _
                               NullReplace.NDec(pjZandakaWork.Item(String.Format("Zandaka{0}", tsukisu))) <> 0 Then

                                searchList.Add(list(index))
                            End If
                        End If

                    End If
                Next

                ' Once all projects of the group are summed, every work row of this group and line
                ' receives the representative account's total ID. Work rows are created without
                ' GokeiNaibuID, and CreateMeisaiData and SelectChohyoOrderRow look them up by this
                ' value, so this step must run before they do.
                If pjGokeiRow IsNot Nothing Then
                    '集計先・行連番の該当ワーク行に代表の合計内部IDを設定
                    Dim workZandaka() As CZaiProjectGokeiZandakaWorkData.C_ZaiProjectGokeiZandakaWorkRow
                    workZandaka = CType(Me.ZandakaWork.C_ZaiProjectGokeiZandakaWork.Select( _
                                        String.Format("ShukeisakiNaibuID = {0} AND GyoRenban = {1}", list(0), gyoCount)), _
                                        CZaiProjectGokeiZandakaWorkData.C_ZaiProjectGokeiZandakaWorkRow())
                    For Each row As CZaiProjectGokeiZandakaWorkData.C_ZaiProjectGokeiZandakaWorkRow In workZandaka
                        row.NGokeiNaibuID = pjGokeiRow.NInyoKamokuNaibuID
                    Next
                End If

            Next

            ' Skips the remaining rows of the same line, which were already handled through
            ' chohyoRows.
            If 1 < rowCount Then
                delta += (rowCount - 1)
            End If
        Next

        ' Orders the default view of the work table by project, total ID and line counter.
        Me.ZandakaWork.C_ZaiProjectGokeiZandakaWork.DefaultView.Sort = "BumonNaibuID, GokeiNaibuID, GyoRenban"
        ' Projects appear in the order they were first found with amounts.
        Return searchList
    End Function

    ''' <summary>
    ''' Trims pjList in place to the projects in outputPjList. It walks groups and members backwards
    ''' so that RemoveAt never shifts an unvisited index. A group left holding only its own ID is
    ''' removed; for example, [10, 101, 102] with output {102} becomes [10, 102], while [20, 201]
    ''' with output {} is dropped.
    ''' </summary>
    Private Sub ExcludeProjectList(ByVal tsukisu As Integer, _
                                   ByVal pjList As ArrayList, _
                                   ByVal outputPjList As ArrayList)

        For index As Integer = pjList.Count - 1 To 0 Step -1
            Dim list As ArrayList = CType(pjList(index), ArrayList)
            For count As Integer = list.Count - 1 To 0 Step -1
                If count = 0 AndAlso list.Count = 1 Then
                    pjList.RemoveAt(index)
                Else
                    If 0 < count AndAlso outputPjList.IndexOf(list(count)) = -1 Then
                        list.RemoveAt(count)
                    End If
                End If
            Next
        Next
    End Sub

    ''' <summary>
    ''' Appends the header rows for one month. For each group, project codes and names fill PjCode1
    ''' to 5 and PjName1 to 5, five per row, with Renban numbering rows within the group. The
    ''' department total and, for the last group, the grand-total captions are then placed in the
    ''' remaining columns. CreateMeisaiData repeats the same placement arithmetic, so header columns
    ''' line up with amounts.
    ''' </summary>
    Private Sub CreateHeaderData(ByVal inputData As ZaiPjCommonInputData, _
                                 ByVal headerData As CZaiPjSonnekiOutputHeaderData, _
                                 ByVal shoriKbn As Integer, _
                                 ByVal tsukisu As Integer, _
                                 ByVal pjList As ArrayList _
                                 )

        ' 部門管理使用区分
        ' (0:使用しない, 1:使用する)

        Dim bumonKanriShiyoKbn As Integer = 0
        ' Kept as 0 or 1 rather than Boolean so that it counts as one column in the layout
        ' arithmetic below.
        If BasicInfo.M_ZaiBasicInfo(0).BumonKanriShiyoKbn Then
            bumonKanriShiyoKbn = 1
        End If

        ' Header row currently being filled; columns are written into it by position pjCounter.
        Dim pjPrevHeader As CZaiPjSonnekiOutputHeaderData.C_ZaiPjSonnekiOutputHeaderRow = Nothing
        Dim pjCounter As Integer = 0
        Dim haveBumon As Boolean
        Dim haveProject As Boolean
        Dim modeOfPjList As Integer
        Dim pjInfo As CZaiProjectBumonInfoData.C_ZaiProjectBumonInfoRow()
        Dim renban As Integer
        Dim multiBumonRows As CmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfoRow() = Nothing
        Dim workHeader As CZaiPjSonnekiOutputHeaderData.C_ZaiPjSonnekiOutputHeaderRow
        ' Template row from a separate dataset. Its ItemArray is copied into every new row,
        ' carrying the month, fiscal-year dates, submission date, unit and group ID.
        workHeader = New CZaiPjSonnekiOutputHeaderData().C_ZaiPjSonnekiOutputHeader.NewC_ZaiPjSonnekiOutputHeaderRow()
        workHeader.NTsukisu = tsukisu

        workHeader.NFromJigyoNendoGGG = Me.JigyoNendoInfo.FromJigyoNendoEra
        workHeader.NFromJigyoNendoYY = Me.JigyoNendoInfo.FromJigyoNendoYear
        workHeader.NFromJigyoNendoMM = Me.JigyoNendoInfo.FromJigyoNendoMonth
        workHeader.NFromJigyoNendoDD = Me.JigyoNendoInfo.FromJigyoNendoDay

        workHeader.NToJigyoNendoGGG = Me.JigyoNendoInfo.ToJigyoNendoEra
        workHeader.NToJigyoNendoYY = Me.JigyoNendoInfo.ToJigyoNendoYear
        workHeader.NToJigyoNendoMM = Me.JigyoNendoInfo.ToJigyoNendoMonth
        workHeader.NToJigyoNendoDD = Me.JigyoNendoInfo.ToJigyoNendoDay

        ' 総計出力区分 (0:出力しない, 1:未成原価, 2:完成原価)
        Dim isOutputSokei As Integer

        '【出力ヘッダー】
        Dim tsukisuData As CZaiOutputTsukisuData.C_ZaiOutputTsukisuRow
        ' Lookup by KiKbn and month; when no row matches, the submission era, year and month stay
        ' unset.
        tsukisuData = Me.JigyoNendoInfo.OutputTsukisuData.C_ZaiOutputTsukisu.FindByKiKbnTsukisu(Integer.Parse(inputData.KiKbn), tsukisu)

        If Not tsukisuData Is Nothing Then
            workHeader.NTeishutsuGengo = tsukisuData.NKikanToEra
            workHeader.NTeishutsuNen = tsukisuData.NKikanToYear
            workHeader.NTeishutsuTsuki = tsukisuData.NKikanToMonth
        End If

        ' Unit caption that matches the thousand-yen rounding done in CreateMeisaiData.
        If inputData.KingakuTanni.Equals(TanniKbnSenYen) Then
            workHeader.NTanni = "千円"
        Else
            workHeader.NTanni = "円"
        End If

        For Each list As ArrayList In pjList

            ' Renban restarts for each group, so every group's header rows are numbered from 1.
            renban = 0
            '集計先部門
            workHeader.NBumonNaibuID = list(0)

            '集計先部門の部門コードを取得する
            If (0 < bumonKanriShiyoKbn) AndAlso (workHeader.BumonNaibuID <> 0) Then
                ' The aggregation row is refreshed only for real departments with management on;
                ' the catch-all group uses a fixed caption instead.
                multiBumonRows = CType(Me.ShukeisakiBumonInfo.M_CmmZaiKomonsakiBumonInfo.Select( _
                             String.Format("BumonNaibuID = {0}", workHeader.BumonNaibuID)), _
                             CmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfoRow())
            End If

            For i As Integer = 1 To list.Count - 1

                ' 行番号の採番
                If (i Mod 5) = 1 Then
                    ' A new row starts at projects 1, 6, 11 and so on, with pjCounter back at
                    ' column 1. For example, seven projects give two rows, the second holding two
                    ' projects.
                    pjCounter = 1
                    renban += 1

                    ' 現場名１～５の指定はないため、ループの度に初期化する
                    pjPrevHeader = headerData.C_ZaiPjSonnekiOutputHeader.NewC_ZaiPjSonnekiOutputHeaderRow()

                    ' The new row inherits the template values before its own row number is set.
                    pjPrevHeader.ItemArray = workHeader.ItemArray
                    pjPrevHeader.NRenban = renban
                    headerData.C_ZaiPjSonnekiOutputHeader.AddC_ZaiPjSonnekiOutputHeaderRow(pjPrevHeader)
                End If

                pjInfo = CType( _
                    Me.ProjectBumonInfo.C_ZaiProjectBumonInfo.Select( _
                    String.Format("BumonNaibuID = {0}", list(i))), CZaiProjectBumonInfoData.C_ZaiProjectBumonInfoRow())

                ' pjInfo(0) always exists because every ID in the groups came from
                ' ProjectBumonInfo.
                pjPrevHeader.Item(String.Format("PjCode{0}", pjCounter)) = pjInfo(0).NBumonCode
                pjPrevHeader.Item(String.Format("PjName{0}", pjCounter)) = pjInfo(0).NBumonName
                pjCounter += 1
            Next

            ' Number of projects on the group's last row, where 0 means that row is full with
            ' five.
            modeOfPjList = (list.Count - 1) Mod 5

            ' Reference comparison: only the last group gets the grand-total columns, 1 for
            ' unfinished and 2 for completed, which is also their column count.
            If list Is pjList(pjList.Count - 1) Then
                '最後の集計先の後に総計を出力する
                If shoriKbn = Misei Then
                    isOutputSokei = 1
                Else
                    isOutputSokei = 2
                End If
            Else
                isOutputSokei = 0
            End If

            haveBumon = False
            haveProject = True

            ' Decides whether the department total and grand totals fit beside the last projects.
            ' For example, 2 projects, management on, unfinished: 2+1+1=4 fits, giving the
            ' department total in column 4 and the unfinished total in 5. With 3 projects,
            ' management on, completed: 3+1+2=6 does not fit, but 3+1=4 with 2 puts the department
            ' total in column 5 and the totals on a new row. A full last row always needs a new
            ' row.
            If modeOfPjList <> 0 Then
                If (modeOfPjList + bumonKanriShiyoKbn + isOutputSokei) <= ColumnCount Then
                    haveProject = False
                Else
                    If (modeOfPjList + bumonKanriShiyoKbn = ColumnCount) OrElse _
                       (modeOfPjList + bumonKanriShiyoKbn = 4 AndAlso isOutputSokei = 2) Then
                        haveBumon = True
                    End If
                End If
            End If

            ' 部門計を同じ行に出力する場合

            If 0 < bumonKanriShiyoKbn Then
                ' The department total goes in column 5 of the current project row when it exactly
                ' fills that row or precedes two grand-total columns on a new row.
                If haveBumon = True Then
                    ' The catch-all group has no department code, so its total gets a fixed
                    ' caption.
                    If workHeader.BumonNaibuID = 0 Then
                        pjPrevHeader.NPjCode5 = String.Empty
                        pjPrevHeader.NPjName5 = "その他部門計"
                    Else
                        pjPrevHeader.NPjCode5 = multiBumonRows(0).NBumonCode
                        pjPrevHeader.NPjName5 = multiBumonRows(0).NBumonName
                    End If
                End If
            End If

            ' 行番号の採番
            If haveProject = True Then
                ' A further row is opened when the totals do not fit beside the projects; it
                ' continues the group's row numbering.
                renban += 1

                ' 現場名１～５の指定はないため、ループの度に初期化する
                pjPrevHeader = headerData.C_ZaiPjSonnekiOutputHeader.NewC_ZaiPjSonnekiOutputHeaderRow()

                pjPrevHeader.ItemArray = workHeader.ItemArray
                pjPrevHeader.NRenban = renban
                headerData.C_ZaiPjSonnekiOutputHeader.AddC_ZaiPjSonnekiOutputHeaderRow(pjPrevHeader)
            End If

            ' 部門計を総計の前の列に出力する場合
            If 0 < bumonKanriShiyoKbn AndAlso haveBumon = False Then
                ' Otherwise the department total goes just before the grand totals: column 5 for
                ' other groups, 4 for the unfinished last group and 3 for the completed last
                ' group. It lands on the new row if one was opened, else beside the projects.
                If workHeader.BumonNaibuID = 0 Then
                    pjPrevHeader.Item(String.Format("PjCode{0}", ColumnCount - isOutputSokei)) = String.Empty
                    pjPrevHeader.Item(String.Format("PjName{0}", ColumnCount - isOutputSokei)) = "その他部門計"
                Else
                    pjPrevHeader.Item(String.Format("PjCode{0}", ColumnCount - isOutputSokei)) = multiBumonRows(0).NBumonCode
                    pjPrevHeader.Item(String.Format("PjName{0}", ColumnCount - isOutputSokei)) = multiBumonRows(0).NBumonName
                End If
            End If

            ' 未成原価, 完成原価を出力する場合
            If isOutputSokei = 1 Then
                ' The unfinished section shows one grand total in column 5, and the completed
                ' section shows month-completed cost in column 4 and period-completed cost in
                ' column 5.
                pjPrevHeader.NPjCode5 = String.Empty
                pjPrevHeader.NPjName5 = "未成原価"
            ElseIf isOutputSokei = 2 Then
                pjPrevHeader.NPjCode4 = String.Empty
                pjPrevHeader.NPjName4 = "当月完成原価"

                pjPrevHeader.NPjCode5 = String.Empty
                pjPrevHeader.NPjName5 = "当期完成原価"
            End If

        Next
    End Sub


    ''' <summary>
    ''' Appends the detail rows for one month. For each group and report line, it writes one or two
    ''' sub-rows of five amounts that follow the header layout, then the department total and, for
    ''' the last group, the grand totals. Grand totals are accumulated across groups in hashtables
    ''' keyed by line and sub-row, so the last group's row carries the sum of all groups. Afterwards
    ''' it rounds to thousands when requested and adjusts KasenKbn between neighbouring rows.
    ''' </summary>
    Private Sub CreateMeisaiData(ByVal inputData As ZaiPjCommonInputData, _
                                 ByVal haifuGakuSettei As Boolean, _
                                 ByVal meisaiData As CZaiPjSonnekiOutputMeisaiData, _
                                 ByVal shoriKbn As Integer, _
                                 ByVal tsukisu As Integer, _
                                 ByVal pjList As ArrayList _
                                 )

        ' Restarts per group and counts lines exactly as SelectProjectGokeiZandaka did, so it
        ' matches the GyoRenban stored in work rows.
        Dim gyoCount As Integer
        Dim beforeGyoKbnGokei As Integer

        ' Index 0 holds all-project totals, and index 1 holds totals of projects completed in this
        ' month. The loop creates index 1 only for the completed section; for the unfinished
        ' section it stays Nothing, which SelectChohyoOrderRow checks. Both live for this one call
        ' and accumulate over all groups.
        Dim totalHassei(1) As Hashtable
        Dim totalRuikei(1) As Hashtable

        For i As Integer = 0 To shoriKbn
            totalHassei(i) = New Hashtable()
            totalRuikei(i) = New Hashtable()
        Next

        ' 部門管理使用区分 (0:使用しない, 1:使用する)
        Dim bumonKanriShiyoKbn As Integer = 0
        If BasicInfo.M_ZaiBasicInfo(0).BumonKanriShiyoKbn Then
            bumonKanriShiyoKbn = 1
        End If

        Dim renban As Integer
        '帳票行順row
        Dim chohyokamoku As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow
        Dim chohyoRows() As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow

        Dim rowCount As Integer
        Dim positionFrom As Integer
        Dim positionTo As Integer
        Dim haifuKey As String
        ' Column position 1 to 5 on the current detail row.
        Dim multiColumn As Integer = 0 '列カウンター
        Dim haveProject As Boolean
        Dim isOutputSokei As Boolean
        Dim putHeader As Boolean

        Dim workZandaka() As CZaiProjectGokeiZandakaWorkData.C_ZaiProjectGokeiZandakaWorkRow

        Dim meisaiRow As CZaiPjSonnekiOutputMeisaiData.C_ZaiPjSonnekiOutputMeisaiRow = Nothing

        Dim meisaiWork As CZaiPjSonnekiOutputMeisaiData.C_ZaiPjSonnekiOutputMeisaiRow()
        ' Line counter of the previous line in this group that produced rows; -1 means none yet.
        ' It is also reused as a scratch row number inside the KasenKbn adjustment.
        Dim prevRenban As Integer

        Dim workHeader As CZaiPjSonnekiOutputMeisaiData.C_ZaiPjSonnekiOutputMeisaiRow
        ' Template detail row whose values are copied into every new row; its name, code and
        ' bracket fields are overwritten per line and sub-row.
        workHeader = New CZaiPjSonnekiOutputMeisaiData().C_ZaiPjSonnekiOutputMeisai.NewC_ZaiPjSonnekiOutputMeisaiRow()
        workHeader.NTsukisu = tsukisu
        '当月までに完成したプロジェクトの部門内部ID
        Dim noSeikyu As StringBuilder
        Dim pjInfo As CZaiProjectBumonInfoData.C_ZaiProjectBumonInfoRow
        ' Comma-separated project IDs used in an IN filter when grand totals are replaced.
        noSeikyu = New StringBuilder()

        Dim checkTsukisu As Integer
        ' In the completed section with SakuhyotsukiKanPj, every loaded project with KanseiTsukisu
        ' up to the month (on the same scale) is collected, for example "101,102". This takes all
        ' of ProjectBumonInfo, not only the projects left in pjList.
        If shoriKbn = Kansei AndAlso inputData.SakuhyotsukiKanPj Then
            checkTsukisu = tsukisu
            If inputData.KiKbn.Equals(CStr(0)) Then checkTsukisu += KessanTsuki

            For Each pjInfo In Me.ProjectBumonInfo.C_ZaiProjectBumonInfo.Select(String.Format("KanseiTsukisu <= {0}", checkTsukisu))
                If 0 < noSeikyu.Length Then
                    noSeikyu.AppendFormat(",{0}", pjInfo.BumonNaibuID)
                Else
                    noSeikyu.Append(pjInfo.BumonNaibuID)
                End If
            Next
        End If

        For Each list As ArrayList In pjList

            gyoCount = 0
            prevRenban = -1
            ' Only the last group prints grand totals, by reference comparison, as in
            ' CreateHeaderData.
            isOutputSokei = (list Is pjList(pjList.Count - 1))
            ' 集計先部門の出力
            workHeader.NBumonNaibuID = list(0)

            ' 部門コードの出力
            If workHeader.BumonNaibuID <> 0 Then
                Dim multiBumonRows As CmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfoRow()
                multiBumonRows = CType(Me.ShukeisakiBumonInfo.M_CmmZaiKomonsakiBumonInfo.Select( _
                                       String.Format("BumonNaibuID = {0}", workHeader.BumonNaibuID)), _
                                       CmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfoRow())
                workHeader.NBumonCode = multiBumonRows(0).NBumonCode
                workHeader.NBumonUmuKbn = BumonUmuKbnAri
            Else
                workHeader.NBumonUmuKbn = BumonUmuKbnMishitei
            End If

            ' Same line grouping as in SelectProjectGokeiZandaka. Here chohyoRows is sorted by
            ' ChohyoOrderSort, so chohyoRows(0) is the first row of the line in that order.
            For delta As Integer = 0 To Me.ChohyoOrder.V_ZaiChohyoOrderEx.Count - 1

                gyoCount += 1
                '同じ帳票行順の行を取得

                chohyoRows = CType(Me.ChohyoOrder.V_ZaiChohyoOrderEx.Select( _
                                            String.Format("HyoKbn = {0} AND GyoRenban = {1}", _
                                            Me.ChohyoOrder.V_ZaiChohyoOrderEx(delta).HyoKbn, _
                                                Me.ChohyoOrder.V_ZaiChohyoOrderEx(delta).GyoRenban), _
                                                ChohyoOrderSort), _
                                                VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow())

                ' 1帳票行順から重複している科目名を集約して指定する

                rowCount = chohyoRows.Length

                ' 間接費配賦額を出力するか、それぞれ判定する

                If chohyoRows(0).GyoKbn.Equals(GyoKbnGokei) AndAlso _
                   (Array.IndexOf(Me.m_KansetsuhiOutput, chohyoRows(0).InyoKamokuNaibuID) <> -1) Then

                    ' A total line listed in m_KansetsuhiOutput gets two sub-rows. Without
                    ' haifuGakuSettei, these are 0 (allocation) and 1 (direct plus allocation);
                    ' with it, they are 1 (direct only) and 2 (allocation within it). Every other
                    ' line gets only sub-row 1.
                    If Not haifuGakuSettei Then
                        positionFrom = HaifuGakuGyo.Exclude
                        positionTo = HaifuGakuGyo.Normal
                    Else
                        positionFrom = HaifuGakuGyo.Normal
                        positionTo = HaifuGakuGyo.Include
                    End If
                Else
                    positionFrom = HaifuGakuGyo.Normal
                    positionTo = HaifuGakuGyo.Normal
                End If

                ' Picks the account row that represents the line, or returns Nothing so that the
                ' line is skipped for this group. It also sets m_IsAsterisk, which the code block
                ' below reads.
                chohyokamoku = Me.SelectChohyoOrderRow(tsukisu, _
                                                       list, _
                                                       chohyoRows, _
                                                       isOutputSokei, _
                                                       gyoCount, _
                                                       positionFrom, _
                                                       positionTo, _
                                                       totalHassei, _
                                                       totalRuikei)

                If Not chohyokamoku Is Nothing Then
                    ' The row number written to detail rows is the line counter, the same value
                    ' used for work-row lookups and for the KasenKbn adjustment.
                    workHeader.NGyoRenban = gyoCount
                    workHeader.NKasenKbn = chohyokamoku.NKasenKbn
                    workHeader.NAmikakeKbn = chohyokamoku.NKasenKbn
                    For haifuRow As Integer = positionFrom To positionTo
                        Dim sokeiHassei As Decimal = 0
                        Dim sokeiRuikei As Decimal = 0

                        ' Renban restarts for each sub-row, so the sub-rows of one line share
                        ' Renban 1, 2 and so on, and are told apart by HaifuGakuGyo.
                        renban = 0
                        ' For example, line counter 7 and sub-row 1 give key "7-1". The same line
                        ' has the same key in every group, so totals add up across groups.
                        haifuKey = String.Format("{0}-{1}", gyoCount, haifuRow)
                        '配賦行区分の出力
                        workHeader.NHaifuGakuGyo = haifuRow

                        ' 行頭の出力
                        If haifuRow = 1 Then
                            ' Bracket kinds "0" to "3" choose the bracket pair; any other value
                            ' keeps the brackets left in the template from an earlier line.
                            If chohyokamoku.NameKakkoKbn.Equals("0") Then
                                workHeader.NKakko1 = String.Empty
                                workHeader.NKakko2 = String.Empty
                            ElseIf chohyokamoku.NameKakkoKbn.Equals("1") Then
                                workHeader.NKakko1 = "【"
                                workHeader.NKakko2 = "】"
                            ElseIf chohyokamoku.NameKakkoKbn.Equals("2") Then
                                workHeader.NKakko1 = "〔"
                                workHeader.NKakko2 = "〕"
                            ElseIf chohyokamoku.NameKakkoKbn.Equals("3") Then
                                workHeader.NKakko1 = "（"
                                workHeader.NKakko2 = "）"
                            End If

                            ' NameKbn "0" takes the account or total display name according to
                            ' GyoKbn, and any other value takes the specified name.
                            If chohyokamoku.NameKbn.Equals("0") Then
                                If chohyokamoku.GyoKbn.Equals("0") Then
                                    workHeader.NKamokuName = chohyokamoku.NKamokuHyojiName
                                Else
                                    workHeader.NKamokuName = chohyokamoku.NGokeiHyojiName
                                End If
                            Else
                                workHeader.NKamokuName = chohyokamoku.NShiteiHyojiNameH
                            End If

                            If chohyokamoku.GyoKbn.Equals(GyoKbnKamoku) Then

                                ' Account lines with automatic code output show "****" when
                                ' SelectChohyoOrderRow found merged accounts; total lines show no
                                ' code.
                                If chohyokamoku.CodeOutputKbn.Equals(NameKbnAuto) AndAlso m_IsAsterisk Then
                                    workHeader.NKamokuCode = "****"
                                Else
                                    workHeader.NKamokuCode = chohyokamoku.NKamokuCodeChar
                                End If
                            Else
                                workHeader.NKamokuCode = String.Empty
                            End If
                        Else
                            ' Sub-rows 0 and 2 carry fixed allocation captions with no brackets
                            ' and no code.
                            workHeader.NKakko1 = String.Empty
                            workHeader.NKakko2 = String.Empty
                            If haifuRow = 0 Then
                                workHeader.NKamokuName = "間接費配賦額"
                            Else
                                workHeader.NKamokuName = "(内間接費配賦額)"
                            End If
                            workHeader.NKamokuCode = String.Empty
                        End If

                        workHeader.NKamokuName = Jalnorex.Ixvorio.Framework.Library.Strings.RemoveSpace(workHeader.KamokuName)

                        ' 社外工事完成原価の場合は科目名から『完成』を消す
                        If chohyokamoku.InyoKamokuNaibuID = Me.m_SonekiFkaGyo Then
                            ' For the outside-construction completed-cost line, the word 完成 is
                            ' removed from the name.
                            workHeader.NKamokuName = workHeader.KamokuName.Replace("完成", String.Empty)
                        End If

                        ' 金額の出力
                        For index As Integer = 1 To list.Count - 1

                            '5列ごとに新しい行
                            If index Mod 5 = 1 Then
                                ' New row at projects 1, 6, 11 and so on, exactly as in
                                ' CreateHeaderData, so amounts sit under their project captions.
                                multiColumn = 1
                                renban += 1
                                meisaiRow = meisaiData.C_ZaiPjSonnekiOutputMeisai.NewC_ZaiPjSonnekiOutputMeisaiRow()
                                meisaiRow.ItemArray = workHeader.ItemArray
                                meisaiRow.NRenban = renban
                            End If

                            '該当のワーク行を取得
                            workZandaka = CType(Me.ZandakaWork.C_ZaiProjectGokeiZandakaWork.Select( _
                                String.Format("BumonNaibuID = {0} AND GokeiNaibuID = {1} AND GyoRenban = {2}", _
                                    list(index), chohyokamoku.InyoKamokuNaibuID, gyoCount)), _
                                    CZaiProjectGokeiZandakaWorkData.C_ZaiProjectGokeiZandakaWorkRow())

                            ' The work row is found by project, representative total ID and line
                            ' counter. When none exists, that column keeps the template value.
                            If 0 < workZandaka.Length Then

                                ' Sub-rows 0 and 2 show allocation amounts, sub-row 1 starting at
                                ' 0 shows direct plus allocation, and sub-row 1 otherwise shows
                                ' direct amounts. For example, HasseiGaku 800 and HaifuHasseiGaku
                                ' 200 give row 0 = 200 and row 1 = 1000, or, with the setting, row
                                ' 1 = 800 and row 2 = 200.
                                If haifuRow <> 1 Then
                                    ' 配賦額の出力
                                    meisaiRow.Item(String.Format("HasseiKin{0}", multiColumn)) = _
                                        workZandaka(0).Item(String.Format("HaifuHasseiGaku{0}", tsukisu))

                                    ' 累計金額の出力
                                    meisaiRow.Item(String.Format("RuikeiKin{0}", multiColumn)) = _
                                        workZandaka(0).Item(String.Format("HaifuRuikeiGaku{0}", tsukisu))

                                ElseIf (positionFrom = 0) AndAlso (haifuRow = 1) Then
                                    ' 発生額の出力
                                    meisaiRow.Item(String.Format("HasseiKin{0}", multiColumn)) = _
                                        NullReplace.NDec(workZandaka(0).Item(String.Format("HasseiGaku{0}", tsukisu))) + _
                                        NullReplace.NDec(workZandaka(0).Item(String.Format("HaifuHasseiGaku{0}", tsukisu)))

                                    ' 累計金額の出力
                                    meisaiRow.Item(String.Format("RuikeiKin{0}", multiColumn)) = _
                                        NullReplace.NDec(workZandaka(0).Item(String.Format("Zandaka{0}", tsukisu))) + _
                                        NullReplace.NDec(workZandaka(0).Item(String.Format("HaifuRuikeiGaku{0}", tsukisu)))

                                Else
                                    ' 発生額の出力
                                    meisaiRow.Item(String.Format("HasseiKin{0}", multiColumn)) = _
                                        workZandaka(0).Item(String.Format("HasseiGaku{0}", tsukisu))

                                    ' 累計金額の出力
                                    meisaiRow.Item(String.Format("RuikeiKin{0}", multiColumn)) = _
                                        workZandaka(0).Item(String.Format("Zandaka{0}", tsukisu))
                                End If

                                ' The line-level sign flips the printed amounts, separately from
                                ' the per-account sign already applied in the work rows.
                                If chohyokamoku.SeifuKbn.Equals(SeifuKbnM) Then
                                    meisaiRow.Item(String.Format("HasseiKin{0}", multiColumn)) = _
                                        NullReplace.NDec(meisaiRow.Item(String.Format("HasseiKin{0}", multiColumn))) * -1
                                    meisaiRow.Item(String.Format("RuikeiKin{0}", multiColumn)) = _
                                        NullReplace.NDec(meisaiRow.Item(String.Format("RuikeiKin{0}", multiColumn))) * -1
                                End If
                                ' Sum of this group's printed amounts for the sub-row, used as the
                                ' department total and added to the grand total.
                                sokeiHassei += NullReplace.NDec(meisaiRow.Item(String.Format("HasseiKin{0}", multiColumn)))
                                sokeiRuikei += NullReplace.NDec(meisaiRow.Item(String.Format("RuikeiKin{0}", multiColumn)))

                                ' In the completed section, projects that completed exactly in
                                ' this month also feed the month-completed total in column 4.
                                If shoriKbn = Kansei AndAlso Me.IsTogetsuKansei(inputData.KiKbn, _
                                                                                tsukisu, _
                                                                                workZandaka(0).BumonNaibuID) Then
                                    SummaryKingaku(totalHassei(1), haifuKey, NullReplace.NDec(meisaiRow.Item(String.Format("HasseiKin{0}", multiColumn))))
                                    SummaryKingaku(totalRuikei(1), haifuKey, NullReplace.NDec(meisaiRow.Item(String.Format("RuikeiKin{0}", multiColumn))))
                                End If
                            End If

                            ' A row that just received its fifth project is stored here if any
                            ' amount is nonzero; a partial last row is stored further below.
                            If (index Mod 5 = 0) AndAlso IsAddMeisaiRow(meisaiRow) Then
                                meisaiData.C_ZaiPjSonnekiOutputMeisai.AddC_ZaiPjSonnekiOutputMeisaiRow(meisaiRow)
                            End If
                            multiColumn += 1
                        Next

                        ' Adds the group total into the all-project grand total under the line and
                        ' sub-row key.
                        SummaryKingaku(totalHassei(0), haifuKey, sokeiHassei)
                        SummaryKingaku(totalRuikei(0), haifuKey, sokeiRuikei)

                        ' The same placement arithmetic as in CreateHeaderData; beforeGyoKbnGokei
                        ' plays the role of isOutputSokei there.
                        Dim modeOfPjList As Integer = (list.Count - 1) Mod 5

                        If Not isOutputSokei Then
                            beforeGyoKbnGokei = 0
                        Else
                            If shoriKbn = Misei Then
                                beforeGyoKbnGokei = 1
                            Else
                                beforeGyoKbnGokei = 2
                            End If
                        End If

                        putHeader = False
                        haveProject = True
                        If modeOfPjList <> 0 Then
                            If (modeOfPjList + bumonKanriShiyoKbn + beforeGyoKbnGokei) <= ColumnCount Then
                                haveProject = False
                            Else
                                If modeOfPjList + bumonKanriShiyoKbn = ColumnCount OrElse _
                                   (modeOfPjList + bumonKanriShiyoKbn = 4 AndAlso beforeGyoKbnGokei = 2) Then
                                    putHeader = True
                                End If
                            End If
                        End If

                        '部門計を同じ行に出力
                        If 0 < bumonKanriShiyoKbn AndAlso putHeader Then
                            ' The department total takes column 5 of the current row, matching the
                            ' header's column 5 caption.
                            meisaiRow.NHasseiKin5 = sokeiHassei
                            meisaiRow.NRuikeiKin5 = sokeiRuikei
                        End If
                        '新しい行の作成
                        If haveProject = True Then
                            ' A partial last row is stored before a new row replaces it. A full
                            ' row was already stored in the loop, which is why modeOfPjList must
                            ' be positive here.
                            If 0 < modeOfPjList AndAlso IsAddMeisaiRow(meisaiRow) Then
                                meisaiData.C_ZaiPjSonnekiOutputMeisai.AddC_ZaiPjSonnekiOutputMeisaiRow(meisaiRow)
                            End If
                            renban += 1

                            meisaiRow = meisaiData.C_ZaiPjSonnekiOutputMeisai.NewC_ZaiPjSonnekiOutputMeisaiRow()
                            meisaiRow.ItemArray = workHeader.ItemArray
                            meisaiRow.NRenban = renban
                        End If

                        ' Otherwise the department total goes in column 5, 4 or 3, as in the
                        ' header.
                        If bumonKanriShiyoKbn > 0 AndAlso Not putHeader Then
                            meisaiRow.Item(String.Format("HasseiKin{0}", ColumnCount - beforeGyoKbnGokei)) = CType(sokeiHassei, Object)
                            meisaiRow.Item(String.Format("RuikeiKin{0}", ColumnCount - beforeGyoKbnGokei)) = CType(sokeiRuikei, Object)
                        End If

                        ' 未成原価, 完成原価を出力する場合
                        If 0 < beforeGyoKbnGokei Then
                            ' The month-completed total in column 4 appears only in the completed
                            ' section.
                            If shoriKbn = Kansei Then
                                meisaiRow.NHasseiKin4 = NullReplace.NDec(totalHassei(1).Item(haifuKey))
                                meisaiRow.NRuikeiKin4 = NullReplace.NDec(totalRuikei(1).Item(haifuKey))
                            End If

                            ' 完成済みプロジェクトの金額で総計を置き換える
                            If 0 < noSeikyu.Length Then
                                ' With SakuhyotsukiKanPj in the completed section, the grand total
                                ' is replaced by the sum over completed projects of the month
                                ' amounts and of cumulative amounts minus opening balances. For
                                ' example, Zandaka 1500 with KishuZandaka 500 contributes 1000.
                                Dim seikyugaku As Decimal = 0
                                Dim seikyuKeigaku As Decimal = 0

                                For Each wRow As CZaiProjectGokeiZandakaWorkData.C_ZaiProjectGokeiZandakaWorkRow In _
                                Me.ZandakaWork.C_ZaiProjectGokeiZandakaWork.Select( _
                                    String.Format("BumonNaibuID in ({0}) AND GokeiNaibuID = {1} AND GyoRenban = {2}", _
                                                    noSeikyu.ToString(), _
                                                    chohyokamoku.InyoKamokuNaibuID, _
                                                    gyoCount))

                                    Dim hasseiGaku2 As Decimal = 0
                                    Dim ruikei2 As Decimal = 0

                                    If haifuRow <> 1 Then
                                        hasseiGaku2 = NullReplace.NDec(wRow.Item(String.Format("HaifuHasseiGaku{0}", tsukisu)))
                                        ruikei2 = NullReplace.NDec(wRow.Item(String.Format("HaifuRuikeiGaku{0}", tsukisu))) - _
                                            wRow.HaifuKishuZandaka
                                    ElseIf (positionFrom = 0) AndAlso (haifuRow = 1) Then
                                        hasseiGaku2 = NullReplace.NDec(wRow.Item(String.Format("HasseiGaku{0}", tsukisu))) + _
                                                      NullReplace.NDec(wRow.Item(String.Format("HaifuHasseiGaku{0}", tsukisu)))
                                        ruikei2 = (NullReplace.NDec(wRow.Item(String.Format("Zandaka{0}", tsukisu))) + _
                                                    NullReplace.NDec(wRow.Item(String.Format("HaifuRuikeiGaku{0}", tsukisu)))) - _
                                            (wRow.KishuZandaka + _
                                             wRow.HaifuKishuZandaka)
                                    Else
                                        hasseiGaku2 = NullReplace.NDec(wRow.Item(String.Format("HasseiGaku{0}", tsukisu)))
                                        ruikei2 = (NullReplace.NDec(wRow.Item(String.Format("Zandaka{0}", tsukisu))) - _
                                            wRow.KishuZandaka)
                                    End If

                                    If chohyokamoku.SeifuKbn.Equals(SeifuKbnM) Then
                                        hasseiGaku2 *= -1
                                        ruikei2 *= -1
                                    End If

                                    seikyugaku += hasseiGaku2
                                    seikyuKeigaku += ruikei2
                                Next

                                ' Overwrite mode replaces the value accumulated from earlier
                                ' groups instead of adding to it.
                                SummaryKingaku(totalHassei(0), haifuKey, _
                                               seikyugaku, True)
                                SummaryKingaku(totalRuikei(0), haifuKey, _
                                               seikyuKeigaku, True)
                            End If

                            ' Grand total in column 5, read from the hashtable after all groups up
                            ' to this one have been added.
                            meisaiRow.NHasseiKin5 = NullReplace.NDec(totalHassei(0).Item(haifuKey))
                            meisaiRow.NRuikeiKin5 = NullReplace.NDec(totalRuikei(0).Item(haifuKey))
                        End If

                        ' All-zero rows are dropped.
                        If IsAddMeisaiRow(meisaiRow) Then
                            meisaiData.C_ZaiPjSonnekiOutputMeisai.AddC_ZaiPjSonnekiOutputMeisaiRow(meisaiRow)
                        End If
                    Next
                    ' All rows just written for this line in this group, ordered by row number and
                    ' then sub-row.
                    meisaiWork = CType(meisaiData.C_ZaiPjSonnekiOutputMeisai.Select(String.Format( _
                        "Tsukisu = {0} AND BumonNaibuID = {1} AND GyoRenban = {2}", _
                            tsukisu, list(0), gyoCount), "Renban, HaifuGakuGyo"), _
                            CZaiPjSonnekiOutputMeisaiData.C_ZaiPjSonnekiOutputMeisaiRow())

                    If 0 < meisaiWork.Length Then

                        ' For thousand-yen output, each of the five amount pairs is divided by
                        ' 1000 and passed to the library RoundDown with 0 digits. For example,
                        ' 12,345 becomes 12.345 before RoundDown. Totals were computed in yen
                        ' first, so each total is rounded on its own and not summed from rounded
                        ' parts.
                        If inputData.KingakuTanni.Equals(TanniKbnSenYen) Then
                            For Each roundRow As CZaiPjSonnekiOutputMeisaiData.C_ZaiPjSonnekiOutputMeisaiRow In meisaiWork
                                Dim index As Integer = 1
                                Do
                                    roundRow.Item(String.Format("HasseiKin{0}", index)) = _
                                        Jalnorex.Ixvorio.Framework.Library.Math.RoundDown(NullReplace.NDec(roundRow.Item(String.Format("HasseiKin{0}", index))) / 1000, 0)
                                    roundRow.Item(String.Format("RuikeiKin{0}", index)) = _
                                        Jalnorex.Ixvorio.Framework.Library.Math.RoundDown(NullReplace.NDec(roundRow.Item(String.Format("RuikeiKin{0}", index))) / 1000, 0)
                                    index += 1
                                Loop While index <= ColumnCount
                            Next
                        End If

                        ' When allocation sub-rows follow normal ones, a Normal row directly
                        ' followed by an Include row with the same Renban gets KasenKbn 3.
                        If positionTo = HaifuGakuGyo.Include Then
                            For workRow2 As Integer = 0 To meisaiWork.Length - 2
                                If meisaiWork(workRow2).Renban = meisaiWork(workRow2 + 1).Renban AndAlso _
                                    meisaiWork(workRow2).HaifuGakuGyo = HaifuGakuGyo.Normal AndAlso _
                                    meisaiWork(workRow2 + 1).HaifuGakuGyo = HaifuGakuGyo.Include Then

                                    meisaiWork(workRow2).KasenKbn = KasenKbnNone
                                End If
                            Next
                        End If

                        ' The previous output line of this group is compared with the current one.
                        ' If its KasenKbn is lower, the current value is copied to one row per
                        ' Renban, the one with the highest HaifuGakuGyo because of the DESC sort.
                        ' That previous line must have rows, because prevRenban is set only when
                        ' rows existed.
                        If prevRenban <> -1 Then
                            meisaiWork = CType(meisaiData.C_ZaiPjSonnekiOutputMeisai.Select(String.Format( _
                                        "Tsukisu = {0} AND BumonNaibuID = {1} AND GyoRenban = {2}", _
                                            tsukisu, list(0), prevRenban), "Renban, HaifuGakuGyo DESC"), _
                                            CZaiPjSonnekiOutputMeisaiData.C_ZaiPjSonnekiOutputMeisaiRow())
                            If meisaiWork(0).KasenKbn < workHeader.KasenKbn Then
                                prevRenban = -1
                                For Each workMeisai2 As CZaiPjSonnekiOutputMeisaiData.C_ZaiPjSonnekiOutputMeisaiRow In meisaiWork
                                    If workMeisai2.Renban <> prevRenban Then
                                        workMeisai2.NKasenKbn = workHeader.NKasenKbn
                                        prevRenban = workMeisai2.Renban
                                    End If
                                Next
                            End If
                        End If

                        ' Remembers this line for the comparison made by the next line with
                        ' output.
                        prevRenban = gyoCount
                    End If
                End If

                ' Skips the remaining rows of the same line, as in SelectProjectGokeiZandaka.
                If 1 < rowCount Then
                    delta += (rowCount - 1)
                End If
            Next
        Next

        totalHassei = Nothing
        totalRuikei = Nothing

    End Sub


    ''' <summary>
    ''' Chooses the account row that represents a line for one group. It returns the first row in
    ''' chohyoRows order that has a work row for any project of the group. Work rows carry the
    ''' representative total ID, so in practice this is the row with that InyoKamokuNaibuID. If none
    ''' matches and this is the last group, it still returns chohyoRows(0) when any grand total for
    ''' the line's sub-rows is nonzero, so the grand-total row prints even though the last group has
    ''' no data.
    ''' </summary>
    Private Function SelectChohyoOrderRow(ByVal tsukisu As Integer, _
                                           ByVal list As ArrayList, _
                                           ByVal chohyoRows() As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow, _
                                           ByVal isLast As Boolean, _
                                           ByVal gyoRenban As Integer, _
                                           ByVal haifuFrom As Integer, _
                                           ByVal haifuTo As Integer, _
                                           ByVal totalHassei() As Hashtable, _
                                           ByVal totalRuikei() As Hashtable _
                                           ) As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow
        Dim returnrow As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow = Nothing
        ' Reset on each call so the "****" flag never carries over from an earlier line.
        Me.m_IsAsterisk = False

        For Each chohyoRow As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow In chohyoRows
            Dim workZandaka() As CZaiProjectGokeiZandakaWorkData.C_ZaiProjectGokeiZandakaWorkRow

            ' PJListでループ
            For index As Integer = 1 To list.Count - 1

                '該当のワーク行を取得
                workZandaka = CType(Me.ZandakaWork.C_ZaiProjectGokeiZandakaWork.Select( _
                                    String.Format("BumonNaibuID = {0} AND GokeiNaibuID = {1} AND GyoRenban = {2}", _
                                                    list(index), chohyoRow.InyoKamokuNaibuID, gyoRenban)), _
                                    CZaiProjectGokeiZandakaWorkData.C_ZaiProjectGokeiZandakaWorkRow())
                If 0 < workZandaka.Length Then
                    ' The first matching row is kept; later matches only serve the "****" search.
                    If returnrow Is Nothing Then returnrow = chohyoRow

                    If workZandaka(0).GokeiCodeChar.Equals("****") Then m_IsAsterisk = True

                    ' 科目コードを自動出力し複数科目がある場合は、
                    ' 「****」の行が見つかるまで他のプロジェクトを確認する
                    If Not chohyoRow.CodeOutputKbn.Equals(NameKbnAuto) OrElse chohyoRows.Length = 1 Then
                        Exit For
                    End If

                    If m_IsAsterisk Then
                        Exit For
                    End If
                End If
            Next

            If returnrow IsNot Nothing Then
                Exit For
            End If
        Next

        ' Only the last group can fall back to a line without its own data, because only it prints
        ' grand totals.
        If returnrow Is Nothing AndAlso isLast Then

            For haifuRow As Integer = haifuFrom To haifuTo
                Dim haifuKey As String = String.Format("{0}-{1}", gyoRenban, haifuRow)

                ' A sub-row is skipped when both its all-project totals are zero and either no
                ' month-completed totals exist (unfinished section) or those are zero too.
                If NullReplace.NDec(totalHassei(0).Item(haifuKey)) = 0 AndAlso _
                   NullReplace.NDec(totalRuikei(0).Item(haifuKey)) = 0 AndAlso _
                   (totalHassei(1) Is Nothing OrElse _
                   (NullReplace.NDec(totalHassei(1).Item(haifuKey)) = 0 AndAlso _
                    NullReplace.NDec(totalRuikei(1).Item(haifuKey)) = 0)) Then
                    Continue For
                End If

                returnrow = chohyoRows(0)
                Exit For
            Next
        End If

        Return returnrow
    End Function

    ''' <summary>
    ''' Adds kingaku to the value under key, inserting it on first use; in overwrite mode the value
    ''' is replaced. For example, adding 100 and then 50 under "7-1" gives 150, and overwriting with
    ''' 30 then gives 30.
    ''' </summary>
    Private Sub SummaryKingaku(ByVal ht As Hashtable, _
                               ByVal key As String, _
                               ByVal kingaku As Decimal, _
                               Optional ByVal isOverWrite As Boolean = False)

        If ht.ContainsKey(key) Then
            If isOverWrite Then
                ht(key) = kingaku
            Else
                ht(key) = CType(NullReplace.NDec(ht(key)) + kingaku, Object)
            End If
        Else
            ht.Add(key, CType(kingaku, Object))
        End If
    End Sub

    ''' <summary>
    ''' Detail rows are kept only when at least one of the ten amount columns is nonzero.
    ''' </summary>
    Private Function IsAddMeisaiRow(ByVal row As CZaiPjSonnekiOutputMeisaiData.C_ZaiPjSonnekiOutputMeisaiRow) As Boolean
        Dim res As Boolean = False

        If row.HasseiKin1 <> 0 OrElse _
            row.HasseiKin2 <> 0 OrElse _
            row.HasseiKin3 <> 0 OrElse _
            row.HasseiKin4 <> 0 OrElse _
            row.HasseiKin5 <> 0 OrElse _
            row.RuikeiKin1 <> 0 OrElse _
            row.RuikeiKin2 <> 0 OrElse _
            row.RuikeiKin3 <> 0 OrElse _
            row.RuikeiKin4 <> 0 OrElse _
            row.RuikeiKin5 <> 0 Then

            res = True

        End If

        Return res
    End Function

    ''' <summary>
    ''' True when the project's KanseiTsukisu equals the month on the same scale. For example, KiKbn
    ''' "0", month 2 and KanseiTsukisu 15 give True.
    ''' </summary>
    Private Function IsTogetsuKansei(ByVal kiKbn As String, _
                                     ByVal tsukisu As Integer, _
                                     ByVal naibuID As Integer) As Boolean
        Dim res As Boolean = False
        Dim nencyuhyouji As Integer = tsukisu

        If kiKbn.Equals(CStr(0)) Then nencyuhyouji += KessanTsuki

        If NullReplace.NInt(Me.ProjectBumonInfo.C_ZaiProjectBumonInfo.Compute("COUNT(BumonNaibuID)", _
                                                                     String.Format("BumonNaibuID = {0} AND KanseiTsukisu = {1}", _
                                                                                        naibuID, nencyuhyouji))) > 0 Then
            res = True
        End If
        Return res
    End Function

#End Region

End Class
