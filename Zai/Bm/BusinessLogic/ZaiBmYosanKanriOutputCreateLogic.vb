' Builds the per-department budget management report data. For each month in the requested range
' and each department it produces one header table and one detail table, and returns them as
' parallel arrays in a result set. CreateReportData loads the master data, balances, budgets,
' staff counts and the report row order, and stops with OutputDataFlg False when a required source
' is empty. MakeBumonYosanKanriOutputMeisai walks the row order, merges balance and budget rows
' through the Make, Set and Join helpers, and derives ratios, averages and per-person amounts. The
' chohyoOrderExDataY and chohyoOrderExDataZ fields carry state from the merge helpers to the name
' selection, so the order of those calls matters.
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Bm.Data

Imports Jalnorex.Ixvorio.Zai.Fw.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw.Data

Imports Jalnorex.Ixvorio.Zai.Fw2.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Ms.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Ms.Data

''' <summary>
''' 部門別予算管理帳票作成クラス
''' </summary>
''' <remarks></remarks>
<ClassVersion("1.5.0")> _
Public Class ZaiBmYosanKanriOutputCreateLogic
    Inherits BusinessLogicBase

#Region "【定数】"
    '報告書番号
    Private Const ChohyoNumber As Integer = 1

    '決算を含まない
    Private Const KessanFukumanai As String = "0"

    '決算を含む
    Private Const KessanFukumu As String = "1"
#End Region

#Region "【変数】"
    '配賦額とHaifuKbn <> "1"の時の0のためのダミー        <--*****「2009/01」追加
    Private chohyoOrderExDataY As VZaiChohyoOrderExData

    '配賦額とHaifuKbn <> "1"の時の0のためのダミー        <--*****「2009/01」追加
    Private chohyoOrderExDataZ As VZaiChohyoOrderExData
#End Region

#Region "【帳票データ作成メソッド】"
    ''' <summary>
    ''' 帳票データを作成する
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト </param>
    ''' <param name="shijiData">指示画面入力情報 </param>
    ''' <returns>部門別予算管理帳票データ </returns>
    ''' <remarks></remarks>
    Public Function CreateReportData(ByVal userContext As UserContextData, ByVal shijiData As ZaiBmYosanKanriShijiData) As ZaiBmYosanKanriOutputResultData
        ' count is shared by the loop that copies department IDs and by the outer loop of the
        ' underline pass near the end; neither loop depends on the value the other leaves behind.
        Dim count As Integer

        '返却用データセット
        Dim resultDS As New ZaiBmYosanKanriOutputResultData

        '入力依頼書出力ｽﾀｲﾙマスタデータ取得
        resultDS.OutputStyleDs = (New Fw.DataAccess.ZaiOutputStyleDac).SelectInfo _
                        (userContext.JimushoID, _
                        userContext.Komonsaki.NaibuID)
        ' Only the first output-style row is used. It supplies the sub-title text for every header
        ' and is passed to each detail build for the whole report.
        Dim outputStyleRow As ZaiOutputStyleData.M_ZaiOutputStyleRow = resultDS.OutputStyleDs.M_ZaiOutputStyle(0)

        '■小門先部門マスタ情報取得
        Dim bumonDs As CmmZaiKomonsakiBumonInfoData = _
            Me.GetBumonData(userContext, shijiData)

        '2007/06 小門先部門マスタ情報が０件の場合ワーニング       <--*****「2007/06」追加
        If bumonDs Is Nothing OrElse bumonDs.M_CmmZaiKomonsakiBumonInfo.Count = 0 Then
            'レポート出力に必要なデータが存在しない場合、エラーを返却する。
            resultDS = MakeErrorResultData(resultDS)
            ' Each early exit returns the same result object with OutputDataFlg False.
            ' OutputStyleDs has already been filled, so the caller still receives the style data
            ' even when the report itself cannot be built.
            Return resultDS
        End If

        'ワークテーブルに部門内部ID格納
        Dim bumonNaibuID(bumonDs.M_CmmZaiKomonsakiBumonInfo.Count - 1) As Integer

        ' Copies the department IDs into a plain array in the order the department query returned
        ' them. This order fixes the order of sheets within each month, and the same array is the
        ' ID list passed to the staff, balance and budget queries.
        For count = 0 To bumonDs.M_CmmZaiKomonsakiBumonInfo.Count - 1
            bumonNaibuID(count) = bumonDs.M_CmmZaiKomonsakiBumonInfo(count).BumonNaibuID
        Next

        '■ｵｰﾀﾞｰ情報  (帳票順序エクステンド情報)データ取得
        Dim chohyoOrderExDs As VZaiChohyoOrderExData = _
            Me.GetChohyoOrderExData(userContext, shijiData, ChohyoNumber)

        '2007/06 帳票順序エクステンド情報が０件の場合ワーニング         <--*****「2007/06」追加
        If chohyoOrderExDs Is Nothing OrElse chohyoOrderExDs.V_ZaiChohyoOrderEx.Count = 0 Then
            'レポート出力に必要なデータが存在しない場合、エラーを返却する。
            resultDS = MakeErrorResultData(resultDS)
            Return resultDS
        End If

        '■事業年度マスタ情報取得
        Dim jigyoNendoData As ZaiFw6JigyoNendoData = _
            Me.GetJigyoNendoData(userContext, shijiData)

        ' The fiscal-year record is matched by KiKbn in GetJigyoNendoData. Without it the header's
        ' fiscal-year dates cannot be filled, so a missing record ends the report with the error
        ' result.
        If IsNothing(jigyoNendoData) Then
            'レポート出力に必要なデータが存在しない場合、エラーを返却する。
            resultDS = MakeErrorResultData(resultDS)
            Return resultDS
        End If

        '■部門収容人員面積データ取得
        Dim bumonNinzuMensekiDs As ZaiBumonNinzuMensekiData = _
            (New ZaiFw2BumonLogic).GetBumonNinzuInfo(userContext, bumonNaibuID)

        '■月数データ取得
        Dim tsukiSuLogic As New ZaiFwTsukisuCalcLogic
        ' These are the month master rows for the chosen KiKbn. Each loop month later picks its
        ' own row by YukoKbn, KiKbn and Tsukisu, and that row's KikanTo becomes the header's
        ' closing date.
        Dim tsukiSuData As CZaiTsukisuData = tsukiSuLogic.GetTsukiInfo(userContext, shijiData.KiKbn)

        '2007/06 月数マスタ情報が０件の場合ワーニング         <--*****「2007/06」追加
        If tsukiSuData.C_ZaiTsukisu.Count = 0 Then
            'レポート出力に必要なデータが存在しない場合、エラーを返却する。
            resultDS = MakeErrorResultData(resultDS)
            Return resultDS
        End If

        Dim kessanKbn As String
        ' The instruction flag becomes the string code the balance query expects: False gives
        ' KessanFukumanai "0" and True gives KessanFukumu "1". GetGokeiZandakaKingaku reads the
        ' same flag to choose between the plain and the KessanNashi columns, so the query and the
        ' column choice always follow one setting.
        If shijiData.KessanShiwakeKbn = False Then
            kessanKbn = KessanFukumanai
        Else
            kessanKbn = KessanFukumu
        End If
        '■部門別合計残高実績情報取得
        Dim bumonGokeiZandakaDs As CZaiBumonGokeiZandakaData = _
            (New ZaiFw2ZandakaLogic).GetGokeiBumonZandakaInfo(userContext, shijiData.KiKbn, bumonNaibuID, kessanKbn, shijiData.HaifuKbn)


        '■部門別合計科目予算情報取得
        Dim bumonGokeiKamokuYosanDs As CZaiBumonGokeiKamokuYosanData = _
            (New ZaiMsYosanLogic).GetGokeiBumonYosanInfo(userContext, bumonNaibuID, shijiData.KiKbn)

        '2007/06 部門別合計残高実績情報が０件の場合ワーニング ◆追加
        '**************************************************************************************
        '「2007/06」追加
        If bumonGokeiZandakaDs Is Nothing OrElse bumonGokeiZandakaDs.C_ZaiBumonGokeiZandaka.Count = 0 Then
            ' Because the checks are nested, the report stops only when both the actual balances
            ' and the budgets are empty. Either source alone is enough to go on and build lines,
            ' and the detail builder handles lines that have only one kind of data.
            If bumonGokeiKamokuYosanDs Is Nothing OrElse bumonGokeiKamokuYosanDs.C_ZaiBumonGokeiKamokuYosan.Count = 0 Then
                'レポート出力に必要なデータが存在しない場合、エラーを返却する。
                resultDS = MakeErrorResultData(resultDS)
                Return resultDS
            End If
        End If
        '**************************************************************************************

        '■合計科目ロジック取得
        Dim gokeiKamokuLogic As ZaiFwGokeiKamokuLogic = New ZaiFwGokeiKamokuLogic

        '2008/06/17 DB参照をSP呼出から通常SELECTに変更
        Dim basicInfoData As ZaiBasicInfoData = New ZaiFwBasicInfoLogic().GetBasicInfoData(userContext)
        Dim junUriageGokeiKamokuData As ZaiGokeiKamokuData
        ' GyoshuKbn "2" (the construction case per the inline note) totals the JunUriageKei
        ' summary element, and every other value totals JunUriage. Either result becomes the
        ' denominator of UriageWariai for detail rows whose YosanKanriKbn is 0.
        If basicInfoData.M_ZaiBasicInfo(0).GyoshuKbn.Equals("2") Then
            '準売上合計(建設業)
            junUriageGokeiKamokuData = New ZaiFwGokeiKamokuLogic().GetGokeiKamokuDataByYosoShikibetsuID(userContext, "JunUriageKei")
        Else
            '準売上
            junUriageGokeiKamokuData = New ZaiFwGokeiKamokuLogic().GetGokeiKamokuDataByYosoShikibetsuID(userContext, "JunUriage")
        End If
        ' Select() with no filter returns every summary-account row.
        ' GetGokeiKingakuByYosoShikibetsuID adds up the month-end balances of all of them for each
        ' department and month.
        Dim junUriageGokeiKamokuRow() As ZaiGokeiKamokuData.M_ZaiGokeiKamokuRow = _
                junUriageGokeiKamokuData.M_ZaiGokeiKamoku.Select

        '当期製造原価
        Dim tokiSeizoGenkaGokeiKamokuData As ZaiGokeiKamokuData = _
                                    gokeiKamokuLogic.GetGokeiKamokuDataByYosoShikibetsuID _
                                    (userContext, "TokiSeizoGenka")

        Dim tokiSeizoGenkaGokeiKamokuRow() As ZaiGokeiKamokuData.M_ZaiGokeiKamokuRow
        ' When no TokiSeizoGenka data comes back, the row array stays Nothing. The department loop
        ' tests the same Nothing condition before touching the array and uses 0 instead.
        If Not tokiSeizoGenkaGokeiKamokuData Is Nothing Then
            tokiSeizoGenkaGokeiKamokuRow = _
                    tokiSeizoGenkaGokeiKamokuData.M_ZaiGokeiKamoku.Select
        End If


        '■第1範囲合計科目内部IDリスト取得
        Dim gokeiKamokuNaibuIDList As Array = GetGokeiKamokuNaibuIDArray(userContext)

        'シートブレイク単位数算出
        Dim tsukiOfSheet As Integer = shijiData.TsukisuTo - shijiData.TsukisuFrom + 1
        ' sheetCnt is the number of departments, not the number of sheets; total capacity is
        ' tsukiOfSheet times the department count. Example: TsukisuFrom 4, TsukisuTo 6 and 3
        ' departments give tsukiOfSheet 3, sheetCntMax 8 and arrays with 9 slots.
        Dim sheetCnt As Integer = bumonNaibuID.Length

        'シートカウント終端インデックス
        Dim sheetCntMax As Integer = tsukiOfSheet * bumonNaibuID.Length - 1

        '■予算管理帳票用データ
        Dim yosanKanriHeaderData(sheetCntMax) As CZaiBumonYosanKanriOutputHeaderData
        ' Both arrays are sized for the largest case of one sheet per month and department. A
        ' sheet with no detail rows does not advance sheetIndex, and its header slot is
        ' overwritten by the next sheet's header. After the loops, only slots 0 to sheetIndex - 1
        ' are sure to hold a matching header and detail pair.
        Dim yosanKanriMeisaiData(sheetCntMax) As CZaiBumonYosanKanriOutputMeisaiData

        ' sheetIndex counts the sheets that actually produced rows. It is also the next free slot
        ' in both arrays, so the header and the detail for one sheet always share an index.
        Dim sheetIndex As Integer = 0
        ' The outer loop is the month and the inner loop is the department, so sheets are ordered
        ' by month first. Example: months 4 to 5 with departments A and B give A-4, B-4, A-5, B-5.
        ' The month filter builds text such as YukoKbn = True AND KiKbn = 1 AND Tsukisu = 5.
        For tsukisu As Integer = shijiData.TsukisuFrom To shijiData.TsukisuTo
            '該当月数月次実績ビューを取得
            Dim tsukisuRow() As CZaiTsukisuData.C_ZaiTsukisuRow = _
                CType(tsukiSuData.C_ZaiTsukisu.Select(String.Format("YukoKbn = True AND KiKbn = {0} AND Tsukisu = {1}", shijiData.KiKbn, tsukisu)), CZaiTsukisuData.C_ZaiTsukisuRow())

            ' For each department, both lookups use the same BumonNaibuID filter string. The
            ' department row always exists because the ID came from the same data set, and its
            ' first row goes to the header builder. The staff rows may be an empty array, which
            ' the header builder turns into null staff fields.
            For bCount As Integer = 0 To sheetCnt - 1
                '各部門の部門別収容人員面積データを取得
                Dim bumonNinzuMensekiBumonRow() As ZaiBumonNinzuMensekiData.M_ZaiBumonNinzuMensekiRow = _
                    CType(bumonNinzuMensekiDs.M_ZaiBumonNinzuMenseki.Select _
                    (String.Format("BumonNaibuID = {0}", bumonNaibuID(bCount))), ZaiBumonNinzuMensekiData.M_ZaiBumonNinzuMensekiRow())

                '各部門の部門データを取得
                Dim bumonDataRow() As CmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfoRow = _
                    CType(bumonDs.M_CmmZaiKomonsakiBumonInfo.Select _
                    (String.Format("BumonNaibuID = {0}", bumonNaibuID(bCount))), CmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfoRow())

                '■部門予算管理帳票用ヘッダーデータ
                yosanKanriHeaderData(sheetIndex) = _
                            MekeBumonYosanKanriOutputHeader(tsukisu, tsukisuRow(0), _
                            bumonDataRow(0), outputStyleRow, jigyoNendoData, _
                            bumonNinzuMensekiBumonRow, shijiData)

                '■(準売上・売上高)科目・内部ID
                '純売上額取得
                Dim junUriageKingaku As Decimal = _
                        GetGokeiKingakuByYosoShikibetsuID(bumonNaibuID(bCount), _
                                junUriageGokeiKamokuRow, tsukisu, bumonGokeiZandakaDs, _
                                chohyoOrderExDs, shijiData)


                '■(当期製造原価)科目・内部ID

                Dim tokiSeizoGenkaKingaku As Decimal
                ' The same helper serves both denominators. It sums, for this department and
                ' month, the balance of every listed summary account, reversing the sign where the
                ' row order marks the account "M".
                If Not tokiSeizoGenkaGokeiKamokuData Is Nothing Then
                    '当期製造原価額取得
                    tokiSeizoGenkaKingaku = GetGokeiKingakuByYosoShikibetsuID(bumonNaibuID(bCount), _
                                    tokiSeizoGenkaGokeiKamokuRow, tsukisu, bumonGokeiZandakaDs, _
                                    chohyoOrderExDs, shijiData)


                Else
                    ' Assigning Nothing to a Decimal stores 0. MakeBumonYosanKanriOutputMeisai
                    ' then writes UriageWariai 0 for every row whose YosanKanriKbn is 1 instead of
                    ' dividing.
                    tokiSeizoGenkaKingaku = Nothing
                End If

                '■部門予算管理帳票用明細データ
                Dim bumonYosanKanriMeisaiData As CZaiBumonYosanKanriOutputMeisaiData = _
                        Me.MakeBumonYosanKanriOutputMeisai(tsukisu, bumonNaibuID(bCount), _
                         shijiData, junUriageKingaku, tokiSeizoGenkaKingaku, yosanKanriHeaderData(sheetIndex), _
                         chohyoOrderExDs, bumonGokeiZandakaDs, bumonGokeiKamokuYosanDs, _
                         outputStyleRow, gokeiKamokuNaibuIDList)

                '2007/11/11 0行データ(データすべて0の場合データを作らない)        <--*****「2007/11/11」追加
                If bumonYosanKanriMeisaiData.C_ZaiBumonYosanKanriOutputMeisai.Count > 0 Then
                    '予算管理帳票用明細データにデータ設定
                    yosanKanriMeisaiData(sheetIndex) = bumonYosanKanriMeisaiData

                    ' Only sheets with at least one detail row advance the index. A department and
                    ' month whose lines were all dropped as zero therefore leaves no gap in the
                    ' arrays.
                    sheetIndex += 1
                End If
            Next
        Next

        '有効データ(行データ)が存在する時だくセット
        If sheetIndex > 0 Then
            'レター幅処理
            Dim edaban As Integer = 0
            Dim kasenKbn As String
            Dim count2 As Integer


            ' Underline pass: every detail row of each kept sheet is compared with the row after
            ' it. The upper bound is Count - 2 so that count2 + 1 stays in range, and a sheet with
            ' only one row is left as it is.
            For count = 0 To sheetIndex - 1
                For count2 = 0 To yosanKanriMeisaiData(count).C_ZaiBumonYosanKanriOutputMeisai.Count - 2

                    ' The current row's Edaban and KasenKbn are read before either branch changes
                    ' that row, so the comparison uses the values the detail builder wrote.
                    edaban = yosanKanriMeisaiData(count).C_ZaiBumonYosanKanriOutputMeisai(count2).Edaban
                    kasenKbn = yosanKanriMeisaiData(count).C_ZaiBumonYosanKanriOutputMeisai(count2).KasenKbn
                    ' A main row (Edaban 0) followed by its common-cost branch row (Edaban 1)
                    ' loses its own KasenKbn. AddEdabanDataRow gave the branch row the same code,
                    ' so the underline is drawn once under the pair instead of between the two
                    ' rows.
                    If edaban < yosanKanriMeisaiData(count).C_ZaiBumonYosanKanriOutputMeisai(count2 + 1).Edaban Then
                        yosanKanriMeisaiData(count).C_ZaiBumonYosanKanriOutputMeisai(count2).SetKasenKbnNull()
                    ElseIf kasenKbn < yosanKanriMeisaiData(count).C_ZaiBumonYosanKanriOutputMeisai(count2 + 1).KasenKbn Then
                        ' Otherwise, when the next row's KasenKbn compares greater as a string,
                        ' the current row takes that value. Example: codes "1" then "2" become "2"
                        ' then "2". Rows are handled from top to bottom, so a value copied here
                        ' never flows back to rows already passed.
                        yosanKanriMeisaiData(count).C_ZaiBumonYosanKanriOutputMeisai(count2).KasenKbn = _
                            yosanKanriMeisaiData(count).C_ZaiBumonYosanKanriOutputMeisai(count2 + 1).KasenKbn
                    End If

                Next
            Next

            ' The arrays are stored whole, including any unused slots beyond sheetIndex.
            ' ChohyoNumber is the same constant that was used to read the row order for this
            ' report.
            resultDS.YosanKanriHeaderDs = yosanKanriHeaderData
            resultDS.YosanKanriMeisaiDs = yosanKanriMeisaiData
            resultDS.ChohyoNumber = ChohyoNumber

            ' OutputDataFlg is set to True only here. When no sheet produced rows, the flag keeps
            ' whatever value the result object already holds, and no header or detail arrays are
            ' attached.
            resultDS.OutputDataFlg = True
        End If

        Return resultDS

    End Function

#End Region

#Region "【部門別製造費等製産高明細表を作成するためのサブメソッド】"
    ''' <summary>
    ''' 部門マスタ情報を取得する
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <param name="shijiData">指示画面入力情報 </param>
    ''' <returns>部門別予算管理帳票データ </returns>
    ''' <remarks></remarks>
    Private Function GetBumonData(ByVal userContext As UserContextData, ByVal shijiData As ZaiBmYosanKanriShijiData) As CmmZaiKomonsakiBumonInfoData
        ' Departments are selected by office, client, the instruction's range kind and the from/to
        ' codes. The rows returned decide which departments appear in the report and in what
        ' order.
        Dim bumonDs As CmmZaiKomonsakiBumonInfoData = _
                           New Fw2.DataAccess.CmmFw2ZaiKomonsakiBumonInfoDac().SelectInfoFw2BumonForYosanKanri _
                                       (userContext.JimushoID, _
                                       userContext.Komonsaki.NaibuID, _
                                       shijiData.BumonHanniKbn, _
                                       shijiData.BumonCodeFrom, _
                                       shijiData.BumonCodeTo)
        Return bumonDs
    End Function

    ''' <summary>
    ''' 帳票順序エクステンド情報(ﾋﾞｭｰ)を取得する
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト </param>
    ''' <param name="shijiData">指示画面入力情報 </param>
    ''' <param name="chohyoNo">帳票番号 </param>
    ''' <returns>部門別予算管理帳票データ </returns>
    ''' <remarks></remarks>
    Private Function GetChohyoOrderExData(ByVal userContext As UserContextData, _
                                            ByVal shijiData As ZaiBmYosanKanriShijiData, _
                                            ByVal chohyoNo As Integer) As VZaiChohyoOrderExData

        ' The row-order view is selected by the profit-and-loss and manufacturing output kinds
        ' from the instruction screen, together with the report number. Its rows decide which
        ' lines are printed, in which order, under which names and with which sign handling.
        Dim chohyoOrderExDs As VZaiChohyoOrderExData = _
                                           New Fw2.DataAccess.ZaiFw2VChohyoOrderExDac().SelectInfoFw2VChohyoOrderExYosanKanri _
                                                (userContext.JimushoID, _
                                                userContext.Komonsaki.NaibuID, _
                                                shijiData.SonnekiOutputKbn, _
                                                shijiData.SeizoOutputKbn, _
                                                chohyoNo)

        Return chohyoOrderExDs
    End Function

    ''' <summary>
    ''' エラーデータセットを作成するメソッド
    ''' </summary>
    ''' <param name="resultDS">部門別予算管理帳票データ</param>
    ''' <returns>部門別予算管理帳票データ </returns>
    ''' <remarks></remarks>
    Private Function MakeErrorResultData(ByVal resultDS As ZaiBmYosanKanriOutputResultData) As ZaiBmYosanKanriOutputResultData
        ' Only the flag is changed. Everything already placed in resultDS, such as OutputStyleDs,
        ' is kept, and the same object is returned to the caller.
        resultDS.OutputDataFlg = False

        Return resultDS
    End Function

    ''' <summary>
    ''' 事業年度マスタ情報を取得するメソッド
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <param name="shijiData">指示画面入力情報 </param>
    ''' <returns>部門別予算管理帳票データ </returns>
    ''' <remarks></remarks>
    Private Function GetJigyoNendoData(ByVal userContext As UserContextData, ByVal shijiData As ZaiBmYosanKanriShijiData) As ZaiFw6JigyoNendoData
        Dim jigyoNendoDataRowArray As ZaiFw6JigyoNendoData() = Nothing
        Dim tsukiSuLogic As New ZaiFwTsukisuCalcLogic

        '事業年度を取得する
        jigyoNendoDataRowArray = tsukiSuLogic.GetJigyoNendo(userContext)

        ' This is a linear search: the first fiscal-year entry whose KiKbn equals the
        ' instruction's KiKbn is returned. If none matches, the function returns Nothing, which
        ' CreateReportData treats as missing data.
        For count As Integer = 0 To jigyoNendoDataRowArray.Length - 1
            If jigyoNendoDataRowArray(count).KiKbn = shijiData.KiKbn Then
                Return jigyoNendoDataRowArray(count)
            End If
        Next

        Return Nothing
    End Function

    ''' <summary>
    ''' 第1範囲合計科目内部IDを取得するメソッド
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト </param>
    ''' <returns>部門別予算管理帳票データ </returns>
    ''' <remarks></remarks>
    Private Function GetGokeiKamokuNaibuIDArray(ByVal userContext As UserContextData) As Array
        Dim gokeiKamokuDs As ZaiGokeiKamokuData
        Dim gokeiKamokuLogic As ZaiFwGokeiKamokuLogic

        ' The list starts empty, so a Nothing result from the summary-account logic yields an
        ' empty array rather than Nothing. The membership test in MakeBumonYosanKanriOutputMeisai
        ' then simply finds no match and no branch rows are produced.
        Dim kamokuNaibuIDList As New ArrayList

        gokeiKamokuLogic = New ZaiFwGokeiKamokuLogic

        '「第1範囲合計(共通費出力)」科目コード
        gokeiKamokuDs = gokeiKamokuLogic.GetGokeiKamokuDataByYosoShikibetsuID _
                        (userContext, "RangeKyotsuhiOutput")

        If Not gokeiKamokuDs Is Nothing Then
            For gokeiKamokuCount As Integer = 0 To gokeiKamokuDs.M_ZaiGokeiKamoku.Count - 1
                ' Each element is a boxed GokeiNaibuID. The detail builder unboxes them with
                ' DirectCast to Integer, so the stored type must stay Integer.
                kamokuNaibuIDList.Add(gokeiKamokuDs.M_ZaiGokeiKamoku(gokeiKamokuCount).GokeiNaibuID)
            Next
            ' The data set is disposed right after its IDs are copied, since only the ID list
            ' leaves this method.
            gokeiKamokuDs.Dispose()
            gokeiKamokuDs = Nothing
        End If

        ' ArrayList.ToArray returns an Object array. The caller reads it through Array.GetValue
        ' rather than through a typed index.
        Return kamokuNaibuIDList.ToArray
    End Function

    ''' <summary>
    ''' 部門収容人員・面積データを取得するメソッド
    ''' </summary>
    ''' <param name="tsukisu">月数 </param>
    ''' <param name="itemName">項目名 </param>
    ''' <param name="bumonNinzuMensekiRow">部門収容人員・面積データ </param>
    ''' <returns>部門別予算管理帳票データ </returns>
    ''' <remarks></remarks>
    Private Function GetBumonNinzuMensekiKingaku(ByVal tsukisu As Integer, ByVal itemName As String, ByVal bumonNinzuMensekiRow As ZaiBumonNinzuMensekiData.M_ZaiBumonNinzuMensekiRow) As Decimal
        'レコードから額を取得する。
        Return NullReplace.NDec(bumonNinzuMensekiRow.Item(itemName & tsukisu.ToString))
    End Function

    ''' <summary>
    ''' 部門別予算管理帳票用ヘッダーデータを作成するメソッド
    ''' </summary>
    ''' <param name="tsukiSu">月数</param>
    ''' <param name="tsukiSuData">月数データレコード</param>
    ''' <param name="komonsakiBumonInfoDataRow">部門マスタデータレコード</param>
    ''' <param name="outputStyleRow">見出しタイトルレコード</param>
    ''' <param name="jigyoNendoData">事業年度マスタレコード</param>
    ''' <param name="bumonNinzuMensekiRow">各部門の部門収容人員面積データレコード</param>
    ''' <returns>部門別予算管理帳票用ヘッダーデータ </returns>
    ''' <remarks></remarks>
    Private Function MekeBumonYosanKanriOutputHeader(ByVal tsukiSu As Integer, _
                                                     ByVal tsukiSuData As CZaiTsukisuData.C_ZaiTsukisuRow, _
                                                     ByVal komonsakiBumonInfoDataRow As CmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfoRow, _
                                                     ByVal outputStyleRow As ZaiOutputStyleData.M_ZaiOutputStyleRow, _
                                                     ByVal jigyoNendoData As ZaiFw6JigyoNendoData, _
                                                     ByVal bumonNinzuMensekiRow() As ZaiBumonNinzuMensekiData.M_ZaiBumonNinzuMensekiRow, _
                                                     ByVal shijiData As ZaiBmYosanKanriShijiData) As CZaiBumonYosanKanriOutputHeaderData
        'ヘッダーデータ作成
        Dim bumonYosanKanriHDs As New CZaiBumonYosanKanriOutputHeaderData
        Dim bumonYosanKanriHRow As CZaiBumonYosanKanriOutputHeaderData.C_ZaiBumonYosanKanriOutputHeaderRow
        ' The header table holds exactly one row, which is built here and added at the end.
        ' MakeBumonYosanKanriOutputMeisai reads it back with Select() and always uses index 0.
        bumonYosanKanriHRow = bumonYosanKanriHDs.C_ZaiBumonYosanKanriOutputHeader.NewC_ZaiBumonYosanKanriOutputHeaderRow()
        Dim dateUtility As DateUtil
        Dim eraData As JapaneseEra

        Dim togetsuINinzuMensekiRow As ZaiBumonNinzuMensekiData.M_ZaiBumonNinzuMensekiRow
        ' These stay Nothing unless the department has a staff row with SetteiKbn "1" (sales
        ' expenses) or "2" (manufacturing expenses). The branches below treat Nothing as a missing
        ' staff group and write null staff fields.
        Dim togetsuSeizoNinzuMensekiRow As ZaiBumonNinzuMensekiData.M_ZaiBumonNinzuMensekiRow

        If bumonNinzuMensekiRow.Length > 0 Then
            For count As Integer = 0 To bumonNinzuMensekiRow.Length - 1
                ' When a department has several rows with the same SetteiKbn, the later one in the
                ' array wins. Rows with any other SetteiKbn value are ignored.
                If bumonNinzuMensekiRow(count).SetteiKbn.Equals("1") Then
                    '切替区分が１の場合（営業経費）
                    togetsuINinzuMensekiRow = bumonNinzuMensekiRow(count)
                ElseIf bumonNinzuMensekiRow(count).SetteiKbn.Equals("2") Then
                    '切替区分が２の場合（製造経費)
                    togetsuSeizoNinzuMensekiRow = bumonNinzuMensekiRow(count)
                End If
            Next
        End If

        dateUtility = New DateUtil
        eraData = dateUtility.ToJapaneseEra(tsukiSuData.KikanTo)

        bumonYosanKanriHRow.Tsukisu = tsukiSu

        bumonYosanKanriHRow.BumonNaibuID = komonsakiBumonInfoDataRow.BumonNaibuID
        bumonYosanKanriHRow.BumonCode = komonsakiBumonInfoDataRow.BumonCode
        bumonYosanKanriHRow.BumonName = komonsakiBumonInfoDataRow.BumonName

        '2010/01/上下ヘッダーの先頭の全角スペースを除去          <--*****「2010/01」追加 
        'Wordへ出力後も全角スペース追加される現象が分かる．   <--*****「2010/01」追加    
        bumonYosanKanriHRow.ShoTitle = Replace(Replace(outputStyleRow.ShosaiSeizogenkaHyodai, " ", ""), "　", "")

        ' Each date is converted into Japanese era fields. The single eraData variable is reused,
        ' so each group of assignments must stay directly after its own ToJapaneseEra call.
        eraData = dateUtility.ToJapaneseEra(jigyoNendoData.FromJigyoNendo)
        bumonYosanKanriHRow.FromJigyoNendoGGG = eraData.Era
        bumonYosanKanriHRow.FromJigyoNendoYY = eraData.Year
        bumonYosanKanriHRow.FromJigyoNendoMM = eraData.Month
        bumonYosanKanriHRow.FromJigyoNendoDD = eraData.Day

        eraData = dateUtility.ToJapaneseEra(jigyoNendoData.ToJigyoNendo)
        bumonYosanKanriHRow.ToJigyoNendoGGG = eraData.Era
        bumonYosanKanriHRow.ToJigyoNendoYY = eraData.Year
        bumonYosanKanriHRow.ToJigyoNendoMM = eraData.Month
        bumonYosanKanriHRow.ToJigyoNendoDD = eraData.Day

        ' The closing date is the month's KikanTo and keeps only the era, year and month; no day
        ' field is set for it.
        eraData = dateUtility.ToJapaneseEra(tsukiSuData.KikanTo)
        bumonYosanKanriHRow.KessanDateGGG = eraData.Era
        bumonYosanKanriHRow.KessanDateYY = eraData.Year
        bumonYosanKanriHRow.KessanDateMM = eraData.Month

        'Excel用に内容を設定する
        If shijiData.TanniKbn.Equals("0") Then
            '金額単位が「0：円」の時「金額単位」に「円」を設定する
            bumonYosanKanriHRow.Tanni = "円"
        ElseIf shijiData.TanniKbn.Equals("1") Then
            '金額単位が「1：千円」の時、「金額単位」に「千円」を設定する
            bumonYosanKanriHRow.Tanni = "千円"
        End If
        ' For KiKbn 1 (quarterly), the current figure reads column Tsuki<tsukiSu>, and the
        ' cumulative figure is the average of Tsuki1 to Tsuki<tsukiSu>. When both staff groups
        ' exist, the Eigyo figures are the sum of both groups, while the Seizo figures cover group
        ' 2 only. For KiKbn values other than 0 and 1, none of the four staff fields is assigned.
        If shijiData.KiKbn = 1 Then '四半期
            '四半期の切替区分
            If Not IsNothing(togetsuINinzuMensekiRow) Then
                If Not IsNothing(togetsuSeizoNinzuMensekiRow) Then
                    '営業経費も製造経費も存在する時
                    bumonYosanKanriHRow.TogetsuEigyoNinzu = GetBumonNinzuMensekiKingaku(tsukiSu, "Tsuki", togetsuINinzuMensekiRow) + GetBumonNinzuMensekiKingaku(tsukiSu, "Tsuki", togetsuSeizoNinzuMensekiRow)
                Else
                    '営業経費のみの時
                    bumonYosanKanriHRow.TogetsuEigyoNinzu = GetBumonNinzuMensekiKingaku(tsukiSu, "Tsuki", togetsuINinzuMensekiRow)
                End If

                '累計営業人員算出ループカウンタ
                Dim togetsuEigyoKei As Decimal
                ' Example: tsukiSu 3 with group 1 values 10, 12 and 14 and no group 2 gives
                ' togetsuEigyoKei 36. The value 36 / 3 = 12 then goes through Math.RoundDown to 2
                ' places. With group 2 at 2, 2 and 2, the sum would be 42 and the average 14.
                For ruikeiCount As Integer = 1 To tsukiSu
                    '累計営業人員算出開始
                    If Not IsNothing(togetsuSeizoNinzuMensekiRow) Then
                        '営業経費も製造経費も存在する時
                        togetsuEigyoKei = togetsuEigyoKei + GetBumonNinzuMensekiKingaku(ruikeiCount, "Tsuki", togetsuINinzuMensekiRow) + GetBumonNinzuMensekiKingaku(ruikeiCount, "Tsuki", togetsuSeizoNinzuMensekiRow)
                    Else
                        '営業経費のみの時
                        togetsuEigyoKei = togetsuEigyoKei + GetBumonNinzuMensekiKingaku(ruikeiCount, "Tsuki", togetsuINinzuMensekiRow)
                    End If
                Next
                '累計営業人員算出完了
                bumonYosanKanriHRow.RuikeiEigyoNinzu = Math.RoundDown(togetsuEigyoKei / tsukiSu, 2)
            Else
                ' Without a group 1 row, both sales staff fields are null, even when a group 2 row
                ' exists.
                bumonYosanKanriHRow.SetTogetsuEigyoNinzuNull()
                bumonYosanKanriHRow.SetRuikeiEigyoNinzuNull()
            End If

            If Not IsNothing(togetsuSeizoNinzuMensekiRow) Then
                ' Manufacturing staff follow the same pattern but use only the group 2 row: the
                ' current figure from Tsuki<tsukiSu>, and the cumulative figure as the average
                ' over months 1 to tsukiSu.
                bumonYosanKanriHRow.TogetsuSeizoNinzu = GetBumonNinzuMensekiKingaku(tsukiSu, "Tsuki", togetsuSeizoNinzuMensekiRow)

                '累計製造人員算出ループカウンタ
                Dim togetsuSeizoKei As Decimal
                For ruikeiCount As Integer = 1 To tsukiSu
                    '累計製造人員算出開始
                    togetsuSeizoKei = togetsuSeizoKei + GetBumonNinzuMensekiKingaku(ruikeiCount, "Tsuki", togetsuSeizoNinzuMensekiRow)
                Next
                '累計製造人員算出完了
                bumonYosanKanriHRow.RuikeiSeizoNinzu = Math.RoundDown(togetsuSeizoKei / tsukiSu, 2)
            Else
                bumonYosanKanriHRow.SetTogetsuSeizoNinzuNull()
                bumonYosanKanriHRow.SetRuikeiSeizoNinzuNull()
            End If
        ElseIf shijiData.KiKbn = 0 Then '期間データ
            ' For KiKbn 0 (period data) the month is ignored: both the current and the cumulative
            ' figures read column Tsuki13, so each pair carries the same value. Example: group 1
            ' Tsuki13 20 and group 2 Tsuki13 5 give TogetsuEigyoNinzu and RuikeiEigyoNinzu of 25,
            ' and Seizo fields of 5.
            If Not IsNothing(togetsuINinzuMensekiRow) Then
                If Not IsNothing(togetsuSeizoNinzuMensekiRow) Then
                    '営業経費も製造経費も存在する時
                    bumonYosanKanriHRow.TogetsuEigyoNinzu = GetBumonNinzuMensekiKingaku(13, "Tsuki", togetsuINinzuMensekiRow) + GetBumonNinzuMensekiKingaku(13, "Tsuki", togetsuSeizoNinzuMensekiRow)
                Else
                    '営業経費のみの時
                    bumonYosanKanriHRow.TogetsuEigyoNinzu = GetBumonNinzuMensekiKingaku(13, "Tsuki", togetsuINinzuMensekiRow)
                End If

                If Not IsNothing(togetsuSeizoNinzuMensekiRow) Then
                    '営業経費も製造経費も存在する時
                    bumonYosanKanriHRow.RuikeiEigyoNinzu = GetBumonNinzuMensekiKingaku(13, "Tsuki", togetsuINinzuMensekiRow) + GetBumonNinzuMensekiKingaku(13, "Tsuki", togetsuSeizoNinzuMensekiRow)
                Else
                    '営業経費のみの時
                    bumonYosanKanriHRow.RuikeiEigyoNinzu = GetBumonNinzuMensekiKingaku(13, "Tsuki", togetsuINinzuMensekiRow)
                End If
            Else
                bumonYosanKanriHRow.SetTogetsuEigyoNinzuNull()
                bumonYosanKanriHRow.SetRuikeiEigyoNinzuNull()
            End If

            If Not IsNothing(togetsuSeizoNinzuMensekiRow) Then
                bumonYosanKanriHRow.TogetsuSeizoNinzu = GetBumonNinzuMensekiKingaku(13, "Tsuki", togetsuSeizoNinzuMensekiRow)
                bumonYosanKanriHRow.RuikeiSeizoNinzu = GetBumonNinzuMensekiKingaku(13, "Tsuki", togetsuSeizoNinzuMensekiRow)
            Else
                bumonYosanKanriHRow.SetTogetsuSeizoNinzuNull()
                bumonYosanKanriHRow.SetRuikeiSeizoNinzuNull()
            End If
        End If


        'レコード設定
        bumonYosanKanriHDs.C_ZaiBumonYosanKanriOutputHeader.AddC_ZaiBumonYosanKanriOutputHeaderRow(bumonYosanKanriHRow)

        Return bumonYosanKanriHDs
    End Function

    ''' <summary>
    ''' 各(ガード)行の金額を、科目内部ID毎に取得するメソッド
    ''' </summary>
    ''' <param name="bumonNaibuID">部門内部ID</param>
    ''' <param name="gokeiKamokuRow">準売上科目レコード</param>
    ''' <param name="tsukisu">月数</param>
    ''' <param name="bumonGokeiZandakaData">部門別合計残高実績データ</param>
    ''' <param name="chohyoOrderExData">帳票順序データ</param>
    ''' <param name="shijiData">指示画面情報</param>
    ''' <returns>部門別予算管理帳票データ</returns>
    ''' <remarks>科目内部IDによって金額を１つづつ加算していく</remarks>
    Private Function GetGokeiKingakuByYosoShikibetsuID(ByVal bumonNaibuID As Integer, _
                                                    ByVal gokeiKamokuRow() As ZaiGokeiKamokuData.M_ZaiGokeiKamokuRow, _
                                                    ByVal tsukisu As Integer, _
                                                    ByVal bumonGokeiZandakaData As CZaiBumonGokeiZandakaData, _
                                                    ByVal chohyoOrderExData As VZaiChohyoOrderExData, _
                                                    ByVal shijiData As ZaiBmYosanKanriShijiData) As Decimal
        '変数定義
        Dim gokeiKamokuNaibuID As Integer
        Dim kingaku As Decimal

        '初期化
        kingaku = 0
        '各科目内部IDに対応する各額を加算する為にカウンタ初期化
        If gokeiKamokuRow.Length > 0 Then
            gokeiKamokuNaibuID = 0
            '各科目内部IDを順次取得しする為にカウンタ初期化
        Else
            ' With no summary-account rows, the function returns Nothing, which for a Decimal is
            ' 0. Callers therefore see 0 whether the account list is empty or its balances are
            ' zero.
            kingaku = Nothing
            Return kingaku
        End If

        ' Each summary account's signed balance for the month is added in turn. Example: two
        ' accounts with Zandaka5 of 6,000,000 and 4,000,000, neither marked "M", give 10,000,000
        ' for month 5.
        For count As Integer = 0 To gokeiKamokuRow.Length - 1
            '順次、科目内部IDを取得する
            gokeiKamokuNaibuID = gokeiKamokuRow(count).GokeiNaibuID

            '各科目内部IDの各額を加算する
            kingaku = kingaku + Me.GetGokeiKamokuKingaku(bumonNaibuID, tsukisu, gokeiKamokuNaibuID, bumonGokeiZandakaData, chohyoOrderExData, shijiData)
        Next

        Return kingaku
    End Function

    ''' <summary>
    ''' 各科目の各額を、部門・月数別に取得するメソッド
    ''' </summary>
    ''' <param name="bumonNaibuID">部門内部ID</param>
    ''' <param name="tsukisu">月数</param>
    ''' <param name="kamokuNaibuID">科目内部ID</param>
    ''' <param name="bumonGokeiZandakaData">部門別合計残高実績データ</param>
    ''' <param name="chohyoOrderExData">帳票順序データ</param>
    ''' <param name="shijiData">指示画面情報</param>
    ''' <returns>部門別予算管理帳票データ</returns>
    ''' <remarks>額が取得できない場合は「Nothing」を返す</remarks>
    Private Function GetGokeiKamokuKingaku(ByVal bumonNaibuID As Integer, _
                                           ByVal tsukisu As Integer, _
                                           ByVal kamokuNaibuID As Integer, _
                                           ByVal bumonGokeiZandakaData As CZaiBumonGokeiZandakaData, _
                                           ByVal chohyoOrderExData As VZaiChohyoOrderExData, _
                                           ByVal shijiData As ZaiBmYosanKanriShijiData) As Decimal
        '変数定義
        Dim gokeiZandakaRow() As CZaiBumonGokeiZandakaData.C_ZaiBumonGokeiZandakaRow
        Dim gokeiKamokuRow() As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow
        Dim kingaku As Decimal

        '条件をつけて取得
        gokeiZandakaRow = CType(bumonGokeiZandakaData.C_ZaiBumonGokeiZandaka.Select _
            (String.Format("GokeiNaibuID = {0} AND BumonNaibuID = {1} AND KamokuKbn = 1", kamokuNaibuID, bumonNaibuID)), _
            CZaiBumonGokeiZandakaData.C_ZaiBumonGokeiZandakaRow())
        ' Only balance rows with KamokuKbn 1 count here, and only the first match is used. When
        ' none exists, kingaku keeps its default of 0.
        If gokeiZandakaRow.Length <> 0 Then
            '科目内部IDに取得できた場合
            '対応する金額を取得する。
            kingaku = Me.GetGokeiZandakaKingaku(tsukisu, "Zandaka", shijiData, gokeiZandakaRow(0))

            ' The sign comes from the row-order entry with GyoKbn 2 that refers to this summary
            ' account; GokeiSeifuKbn "M" negates the amount. Example: Zandaka5 of 1,200,000 marked
            ' "M" returns -1,200,000. Without such an entry, the amount is returned unchanged.
            gokeiKamokuRow = CType(chohyoOrderExData.V_ZaiChohyoOrderEx.Select _
                (String.Format("GyoKbn = 2 AND InyoKamokuNaibuID = {0}", kamokuNaibuID)), _
                VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow())

            If gokeiKamokuRow.Length <> 0 Then
                '該当行の合計金額の出力正負区分が「M」の場合
                If gokeiKamokuRow(0).GokeiSeifuKbn.Equals("M") Then
                    '取得した金額にマイナス１をかけ、正負を逆転する。
                    kingaku = kingaku * -1
                End If
            End If
        Else

            '科目内部IDに取得できなかった場合は何もしない。
            Return kingaku
        End If

        Return kingaku
    End Function

    ''' <summary>
    ''' 部門別予算管理明細データを作成するメソッド
    ''' </summary>
    ''' <param name="tsukisu">月数</param>
    ''' <param name="bumonNaibuID">部門内部ID</param>
    ''' <param name="shijiData">指示データ</param>
    ''' <param name="junUriageKingaku">準売上(建設業は売上高)科目金額</param>
    ''' <param name="tokiSeizoGenkaKingaku">当期製造原価科目金額</param>
    ''' <param name="bumonYosanKanriOutputHeaderData">部門別予算管理ヘッダーデータ</param>
    ''' <param name="chohyoOrderExData">帳票順序データ</param>
    ''' <param name="bumonGokeiZandakaData">部門別合計残高データ</param>
    ''' <param name="kamokuYosanData">部門別合計科目予算データ</param>
    ''' <param name="outputStyleRow">見出しタイトルレコード</param>
    ''' <param name="yosoKamokuNaibuID">ヘッダー面に出力される第１範囲合計科目用の共通費科目（内部ID）</param>
    ''' <remarks></remarks>
    Private Function MakeBumonYosanKanriOutputMeisai(ByVal tsukisu As Integer, _
                                                     ByVal bumonNaibuID As Integer, _
                                                     ByVal shijiData As ZaiBmYosanKanriShijiData, _
                                                     ByVal junUriageKingaku As Decimal, _
                                                     ByVal tokiSeizoGenkaKingaku As Decimal, _
                                                     ByVal bumonYosanKanriOutputHeaderData As CZaiBumonYosanKanriOutputHeaderData, _
                                                     ByVal chohyoOrderExData As VZaiChohyoOrderExData, _
                                                     ByVal bumonGokeiZandakaData As CZaiBumonGokeiZandakaData, _
                                                     ByVal kamokuYosanData As CZaiBumonGokeiKamokuYosanData, _
                                                     ByVal outputStyleRow As ZaiOutputStyleData.M_ZaiOutputStyleRow, _
                                                     ByVal yosoKamokuNaibuID As Array) As CZaiBumonYosanKanriOutputMeisaiData
        '変数定義
        Dim readRowCountGcZandaka As Integer
        ' One detail table is built per department and month. Rows are appended in row-order
        ' sequence, and an optional branch row (Edaban 1) is placed directly after its main row.
        Dim bumonYosanKanriOutputMeisaiData As CZaiBumonYosanKanriOutputMeisaiData = New CZaiBumonYosanKanriOutputMeisaiData
        Dim gokeiZandaka() As CZaiBumonGokeiZandakaData.C_ZaiBumonGokeiZandakaRow
        Dim gokeiKamoku() As CZaiBumonGokeiKamokuYosanData.C_ZaiBumonGokeiKamokuYosanRow
        Dim bumonYosanKanriOutputMeisaiRow As CZaiBumonYosanKanriOutputMeisaiData.C_ZaiBumonYosanKanriOutputMeisaiRow
        Dim chohyoOrderExRow() As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow
        Dim bumonYosanKanriHeaderRow() As CZaiBumonYosanKanriOutputHeaderData.C_ZaiBumonYosanKanriOutputHeaderRow
        Dim indexNo As Integer
        ' gyoSeifuKbn is 1 or -1, taken from the line's SeifuKbn. It multiplies every actual and
        ' budget amount placed in the line's rows.
        Dim gyoSeifuKbn As Decimal
        ' yosoFlg marks a GyoKbn "2" line whose summary account is in the common-cost list. It
        ' triggers the extra branch row that carries allocated amounts.
        Dim yosoFlg As Boolean
        Dim gokeiNiabuID As Integer
        ' addRowFlg is True only when a branch row was built and has a non-zero value. It keeps an
        ' otherwise all-zero main row in the report and decides whether the branch row is scaled
        ' and added.
        Dim addRowFlg As Boolean
        Dim bumonYosanKanriOutputMeisaiEdabanRow As CZaiBumonYosanKanriOutputMeisaiData.C_ZaiBumonYosanKanriOutputMeisaiRow
        Dim whereString As String


        '各明細データのワーク
        Dim syoriGokeiZandakaData As CZaiBumonGokeiZandakaData.C_ZaiBumonGokeiZandakaRow
        ' These are the merged balance and budget rows for the current line. They are reset to
        ' Nothing for every line, so a line lacking one kind of data never reuses the previous
        ' line's row.
        Dim syoriGokeiKamokuYosanData As CZaiBumonGokeiKamokuYosanData.C_ZaiBumonGokeiKamokuYosanRow


        ' The loop body runs twice, not three times. On the first pass i is 3, the body raises it
        ' to 4 and Next makes it 5, so the second pass takes HyoKbn 5. Lines of HyoKbn 3 and 4 are
        ' therefore output before HyoKbn 5 lines.
        For i As Integer = 3 To 5
            '2回ループさせる。
            '1回目は通常科目データ、２回目のループは年間管理科目データを取得

            '年度開始日をもとに動的に動く項目データの出力順序を設定する
            If i = 3 Then
                whereString = "(HyoKbn = 3 OR HyoKbn = 4)"
                i = i + 1
            ElseIf i = 5 Then
                whereString = "(HyoKbn = 5)"
            End If

            ' Sorting by GyoRenban first keeps rows that share a line number next to each other,
            ' which the group skip further down depends on. Within a line, rows are ordered by
            ' account code and then by summary code.
            chohyoOrderExRow = CType(chohyoOrderExData.V_ZaiChohyoOrderEx.Select _
                                (whereString, "GyoRenban ASC, KamokuCodeChar ASC, GokeiCodeChar ASC"), _
                                    VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow())

            ' rowCount is advanced inside the loop when a line holds several accounts, so each
            ' printed line is processed only once.
            For rowCount As Integer = 0 To chohyoOrderExRow.Length - 1

                '2010/02　子会社（同一科目行ある）の対応（設定画面を通る）
                Dim chohyoOrderRow() As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow
                '同一科目行あるかチェック
                chohyoOrderRow = CType(chohyoOrderExData.V_ZaiChohyoOrderEx.Select _
                                                        (String.Format("{0} AND GyoRenban = {1}", whereString, chohyoOrderExRow(rowCount).GyoRenban), _
                                                         "GyoRenban ASC, KamokuCodeChar ASC, GokeiCodeChar ASC"), _
                                            VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow())
                ' chohyoOrderRow holds every order row of the current section with the same
                ' GyoRenban. One row means a plain line; more than one means several accounts
                ' printed as a single line.
                Dim isYosanData As Boolean = False
                ' For a single-account line, KamokuKbn in the balance and budget filters is 0 for
                ' GyoKbn "0" and 1 for GyoKbn "2". readRowCountGcZandaka carries that value into
                ' both filter strings.
                If chohyoOrderRow.Length = 1 Then        '同一科目行ない場合
                    If chohyoOrderRow(0).GyoKbn.Equals("0") Then
                        readRowCountGcZandaka = 0
                    ElseIf chohyoOrderRow(0).GyoKbn.Equals("2") Then
                        readRowCountGcZandaka = 1
                    End If

                    ' 【臨時】　データ構造が詳細にわかるまで（或いは仕様が改善されるまで一時的の対応）
                    ' データが取れない場合、無視し、次のレコードを続ける
                    ' 理由：部門別合計残高(貸借対照表)にデータがなくても部門別合計科目予算にはデータがある場合、
                    ' BMからエラークラスが出力できない事によって帳票出力そのものができない。
                    ' 一部データが出力できない事があるが、エラーになって出力できないよりはまし。
                    ' 【その他：2010/03/02時点】
                    ' (1)部門別合計科目予算：部門別合計科目予算を作成する時に科目行データとキーとした
                    ' レコード（予算データ）が作成される（詳細はMsYosan.spを参照の事）
                    ' (2)その為、部門別合計科目予算に部門別合計科目内部ID単位の予算データが存在しない場合、
                    ' BMからエラーデータが出力されてしまう為、部門別合計科目予算にデータが存在しない事は異常では無い

                    '該当行の科目内部IDをもとに科目データを取得する
                    gokeiZandaka = CType(bumonGokeiZandakaData.C_ZaiBumonGokeiZandaka.Select _
                        (String.Format("GokeiNaibuID = {0} AND BumonNaibuID = {1} AND KamokuKbn = {2}", chohyoOrderRow(0).InyoKamokuNaibuID, bumonNaibuID, readRowCountGcZandaka)), _
                        CZaiBumonGokeiZandakaData.C_ZaiBumonGokeiZandakaRow())
                    ' Example filter: InyoKamokuNaibuID 101, department 7 and GyoKbn "2" give
                    ' GokeiNaibuID = 101 AND BumonNaibuID = 7 AND KamokuKbn = 1. The same filter
                    ' is applied to the balance table and to the budget table.
                    gokeiKamoku = CType(kamokuYosanData.C_ZaiBumonGokeiKamokuYosan.Select _
                        (String.Format("GokeiNaibuID = {0} AND BumonNaibuID = {1} AND KamokuKbn = {2}", chohyoOrderRow(0).InyoKamokuNaibuID, bumonNaibuID, readRowCountGcZandaka)), _
                        CZaiBumonGokeiKamokuYosanData.C_ZaiBumonGokeiKamokuYosanRow())

                    ' A line counts as having data when either table matched, so a line with only
                    ' a budget, or only actual figures, is still printed.
                    If Not gokeiZandaka.Length = 0 OrElse Not gokeiKamoku.Length = 0 Then
                        isYosanData = True
                    End If


                ElseIf chohyoOrderRow.Length > 1 Then   '同一科目行ある場合

                    ' Builds one OR filter over all account IDs of the line, with KamokuKbn fixed
                    ' at 0. Example: IDs 101 and 102 with department 7 give (GokeiNaibuID = 101 OR
                    ' GokeiNaibuID = 102)  AND BumonNaibuID = 7 AND KamokuKbn = 0.
                    Dim sb As New System.Text.StringBuilder()
                    sb.Append("(")
                    For count As Integer = 0 To chohyoOrderRow.Length - 1

                        sb.AppendFormat("GokeiNaibuID = {0}", chohyoOrderRow(count).InyoKamokuNaibuID)

                        ' The closing parenthesis follows the last ID, and " OR " separates the
                        ' others. The parentheses keep the OR from binding to the department and
                        ' KamokuKbn terms.
                        If count = chohyoOrderRow.Length - 1 Then
                            sb.Append(") ")
                        Else
                            sb.Append(" OR ")
                        End If
                    Next
                    '該当行の科目内部IDをもとに科目データを取得する
                    sb.AppendFormat(" AND BumonNaibuID = {0} AND KamokuKbn = 0", bumonNaibuID)

                    gokeiZandaka = CType(bumonGokeiZandakaData.C_ZaiBumonGokeiZandaka.Select(sb.ToString), _
                        CZaiBumonGokeiZandakaData.C_ZaiBumonGokeiZandakaRow())

                    gokeiKamoku = CType(kamokuYosanData.C_ZaiBumonGokeiKamokuYosan.Select(sb.ToString), _
                        CZaiBumonGokeiKamokuYosanData.C_ZaiBumonGokeiKamokuYosanRow())

                    ' After the data test, rowCount jumps over the remaining rows of this line.
                    ' Example: a three-account line found at rowCount 4 sets rowCount to 6, and
                    ' Next moves on to 7, the first row of the next line.
                    If Not gokeiZandaka.Length = 0 OrElse Not gokeiKamoku.Length = 0 Then
                        isYosanData = True
                    End If

                    '次の行へ
                    rowCount = rowCount + (chohyoOrderRow.Length - 1)
                    '2010/02　子会社（同一科目行ある）の対応

                Else
                    isYosanData = False
                End If


                If isYosanData Then

                    ' For multi-account lines, Y and Z collect copies of the order rows whose
                    ' balance rows (Y) or budget rows (Z) held data. They are renewed for each
                    ' line before the merge helpers fill them, and read afterwards when the line's
                    ' name is chosen. Because they are instance fields, two reports built at the
                    ' same time on one instance would share them.
                    chohyoOrderExDataY = New VZaiChohyoOrderExData
                    chohyoOrderExDataZ = New VZaiChohyoOrderExData
                    syoriGokeiZandakaData = Nothing
                    syoriGokeiKamokuYosanData = Nothing
                    ' Each merge helper returns a new detached row, even when all its source data
                    ' was zero. In that case the row simply carries no copied values, and later
                    ' amount reads see empty columns rather than Nothing.
                    If Not gokeiZandaka.Length = 0 Then
                        '合計残高ロジック呼び出し
                        syoriGokeiZandakaData = Me.MakeGokeiZandakaData(tsukisu, shijiData, chohyoOrderRow, gokeiZandaka)
                    End If
                    If Not gokeiKamoku.Length = 0 Then
                        '合計科目予算データ処理
                        syoriGokeiKamokuYosanData = Me.MakeGokeiKamokuYosanData(tsukisu, shijiData, chohyoOrderRow, gokeiKamoku)
                    End If
                    ' indexNo picks the order row within the line that matches the merged row's
                    ' GokeiNaibuID, preferring the balance row when both exist. If nothing
                    ' matches, it stays 0, and the first order row of the line supplies the sign,
                    ' names and flags.
                    If Not IsNothing(syoriGokeiZandakaData) OrElse Not IsNothing(syoriGokeiKamokuYosanData) Then
                        indexNo = 0
                        If IsNothing(syoriGokeiZandakaData) Then
                            For count As Integer = 0 To chohyoOrderRow.Length - 1
                                If syoriGokeiKamokuYosanData.GokeiNaibuID = chohyoOrderRow(count).InyoKamokuNaibuID Then
                                    indexNo = count
                                    Exit For
                                End If
                            Next
                        Else
                            For count As Integer = 0 To chohyoOrderRow.Length - 1
                                If syoriGokeiZandakaData.GokeiNaibuID = chohyoOrderRow(count).InyoKamokuNaibuID Then
                                    indexNo = count
                                    Exit For
                                End If
                            Next
                        End If

                        '新規レコードオブジェクト作成
                        bumonYosanKanriHeaderRow = _
                            CType(bumonYosanKanriOutputHeaderData.C_ZaiBumonYosanKanriOutputHeader.Select(), _
                                    CZaiBumonYosanKanriOutputHeaderData.C_ZaiBumonYosanKanriOutputHeaderRow())
                        ' The department's single header row is fetched for each line. Its staff
                        ' counts are the divisors for the per-person amounts below.
                        bumonYosanKanriOutputMeisaiRow = bumonYosanKanriOutputMeisaiData.C_ZaiBumonYosanKanriOutputMeisai.NewC_ZaiBumonYosanKanriOutputMeisaiRow

                        gyoSeifuKbn = 1
                        If chohyoOrderRow(indexNo).SeifuKbn.Equals("M") Then
                            gyoSeifuKbn = -1
                        End If

                        yosoFlg = False
                        gokeiNiabuID = chohyoOrderRow(indexNo).InyoKamokuNaibuID

                        ' Only GyoKbn "2" lines are tested against the common-cost account list. A
                        ' match sets yosoFlg, which asks for an Edaban 1 row with allocated
                        ' amounts.
                        If chohyoOrderRow(indexNo).GyoKbn.Equals("2") Then

                            'ヘッダー面に出力される第１範囲合計科目の科目内部ID及び行区分が「２」の時
                            For count As Integer = 0 To yosoKamokuNaibuID.Length - 1
                                If gokeiNiabuID = DirectCast(yosoKamokuNaibuID.GetValue(count), Integer) Then
                                    yosoFlg = True
                                    Exit For
                                End If
                            Next
                        End If

                        '部門予算管理用明細データにデータ設定
                        bumonYosanKanriOutputMeisaiRow.Tsukisu = tsukisu
                        bumonYosanKanriOutputMeisaiRow.BumonNaibuID = bumonNaibuID
                        ' HyoKbn 3 and 4 become YosanKanriKbn 0, and HyoKbn 5 becomes 1. This
                        ' value later selects the ratio denominator (pure sales or current
                        ' manufacturing cost) and the staff group used for per-person amounts.
                        If chohyoOrderRow(indexNo).HyoKbn = 3 OrElse chohyoOrderRow(indexNo).HyoKbn = 4 Then
                            bumonYosanKanriOutputMeisaiRow.YosanKanriKbn = 0
                        ElseIf chohyoOrderRow(indexNo).HyoKbn = 5 Then
                            bumonYosanKanriOutputMeisaiRow.YosanKanriKbn = 1
                        End If
                        bumonYosanKanriOutputMeisaiRow.Renban = chohyoOrderRow(indexNo).GyoRenban
                        ' Renban keeps the order line number, and Edaban 0 marks the main row. The
                        ' underline pass in CreateReportData compares the Edaban values of
                        ' neighbouring rows.
                        bumonYosanKanriOutputMeisaiRow.Edaban = 0

                        ' ◆追加 ###################################################################################
                        ' 名称カッコ区分によって科目名先頭、末尾のカッコ設定をセットする
                        ' (カッコ区分　0：なし　1：【】　2：〔〕　3：（）)
                        If chohyoOrderRow(indexNo).NameKakkoKbn.Equals("0") Then
                            ' NameKakkoKbn "0" leaves both bracket fields null, and values "1" to
                            ' "3" set the opening and closing brackets listed in the inline note.
                            ' Any other value leaves the bracket fields unassigned.
                            bumonYosanKanriOutputMeisaiRow.SetKakko1Null()
                            bumonYosanKanriOutputMeisaiRow.SetKakko2Null()
                        ElseIf chohyoOrderRow(indexNo).NameKakkoKbn.Equals("1") Then
                            bumonYosanKanriOutputMeisaiRow.Kakko1 = "【"
                            bumonYosanKanriOutputMeisaiRow.Kakko2 = "】"
                        ElseIf chohyoOrderRow(indexNo).NameKakkoKbn.Equals("2") Then
                            bumonYosanKanriOutputMeisaiRow.Kakko1 = "〔"
                            bumonYosanKanriOutputMeisaiRow.Kakko2 = "〕"
                        ElseIf chohyoOrderRow(indexNo).NameKakkoKbn.Equals("3") Then
                            bumonYosanKanriOutputMeisaiRow.Kakko1 = "（"
                            bumonYosanKanriOutputMeisaiRow.Kakko2 = "）"
                        End If
                        ' ########################################################################################

                        ' ◆追加 ############################################################################
                        ' 科目行の内容の場合でも予算データのみの行の場合及び
                        ' 設定画面で選択した科目行に対し予算データのみの行の区分が
                        ' どちらかになっている時の科目名称設定を行う 
                        ' (予算データのみの行　→ 部門別予算管理帳票上には「　」と表示されます)

                        ' 同一科目行が１つの時
                        If chohyoOrderRow.Length = 1 Then
                            ' For a single-account line, NameKbn "0" takes the account display
                            ' name for GyoKbn "0" or the summary display name for GyoKbn "2".
                            ' NameKbn "1" takes ShiteiHyojiNameH. Half-width and full-width spaces
                            ' are stripped in every case.
                            If chohyoOrderRow(indexNo).NameKbn.Equals("0") Then
                                If chohyoOrderRow(indexNo).GyoKbn.Equals("0") Then
                                    bumonYosanKanriOutputMeisaiRow.KamokuName = Replace(Replace(chohyoOrderRow(indexNo).KamokuHyojiName, " ", ""), "　", "")
                                ElseIf chohyoOrderRow(indexNo).GyoKbn.Equals("2") Then
                                    bumonYosanKanriOutputMeisaiRow.KamokuName = Replace(Replace(chohyoOrderRow(indexNo).GokeiHyojiName, " ", ""), "　", "")
                                End If
                            ElseIf chohyoOrderRow(indexNo).NameKbn.Equals("1") Then
                                bumonYosanKanriOutputMeisaiRow.KamokuName = Replace(Replace(chohyoOrderRow(indexNo).ShiteiHyojiNameH, " ", ""), "　", "")
                            End If

                        Else

                            '同一科目行が２つ以上有る場合 
                            Dim kamokuCodeChar As String = String.Empty
                            Dim chohyoOrderExRestoreRow As New VZaiChohyoOrderExData
                            Dim KataSeifuKbnRow As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow = Nothing

                            ' For a multi-account line, the name comes from the recorded row with
                            ' the smallest KamokuCodeChar. Y is scanned first and then Z, against
                            ' the same running minimum; every new minimum is copied, so
                            ' KataSeifuKbnRow ends as the last copy. Example: Y codes 5120 and
                            ' 5110 and Z code 5100 select 5100's row.
                            For countX As Integer = 0 To chohyoOrderExDataY.V_ZaiChohyoOrderEx.Count - 1
                                If String.Empty.Equals(kamokuCodeChar) OrElse chohyoOrderExDataY.V_ZaiChohyoOrderEx(countX).KamokuCodeChar < kamokuCodeChar Then
                                    ' Ｙは貸方+の順番である。貸方の時すでに作成済みの科目コード（A)より
                                    ' 今処理中の科目コードは小さい場合
                                    ' Ａを記憶する
                                    kamokuCodeChar = chohyoOrderExDataY.V_ZaiChohyoOrderEx(countX).KamokuCodeChar
                                    KataSeifuKbnRow = chohyoOrderExRestoreRow.V_ZaiChohyoOrderEx.NewV_ZaiChohyoOrderExRow
                                    KataSeifuKbnRow.ItemArray = chohyoOrderExDataY.V_ZaiChohyoOrderEx(countX).ItemArray
                                    chohyoOrderExRestoreRow.V_ZaiChohyoOrderEx.AddV_ZaiChohyoOrderExRow(KataSeifuKbnRow)
                                End If
                            Next
                            For countX As Integer = 0 To chohyoOrderExDataZ.V_ZaiChohyoOrderEx.Count - 1
                                If String.Empty.Equals(kamokuCodeChar) OrElse chohyoOrderExDataZ.V_ZaiChohyoOrderEx(countX).KamokuCodeChar < kamokuCodeChar Then
                                    ' Ｙは貸方+の順番である。貸方+はすでに作成済みの(A)より今処理中の科目コードは小さい場合
                                    ' Ａを記憶する
                                    kamokuCodeChar = chohyoOrderExDataZ.V_ZaiChohyoOrderEx(countX).KamokuCodeChar
                                    KataSeifuKbnRow = chohyoOrderExRestoreRow.V_ZaiChohyoOrderEx.NewV_ZaiChohyoOrderExRow
                                    KataSeifuKbnRow.ItemArray = chohyoOrderExDataZ.V_ZaiChohyoOrderEx(countX).ItemArray
                                    chohyoOrderExRestoreRow.V_ZaiChohyoOrderEx.AddV_ZaiChohyoOrderExRow(KataSeifuKbnRow)
                                End If
                            Next
                            ' If neither Y nor Z recorded a row, because every account of the line
                            ' was all zero, the name is left null.
                            If String.Empty.Equals(kamokuCodeChar) Then
                                bumonYosanKanriOutputMeisaiRow.SetKamokuNameNull()
                            ElseIf KataSeifuKbnRow.NameKbn.Equals("0") Then
                                bumonYosanKanriOutputMeisaiRow.KamokuName = Replace(Replace(KataSeifuKbnRow.KamokuHyojiName, " ", ""), "　", "")
                            ElseIf KataSeifuKbnRow.NameKbn.Equals("1") Then
                                bumonYosanKanriOutputMeisaiRow.KamokuName = Replace(Replace(KataSeifuKbnRow.ShiteiHyojiNameH, " ", ""), "　", "")
                            End If

                        End If
                        ' #################################################################################

                        '前月累計
                        '前月時点の合計残高データが存在しない場合
                        If tsukisu = 1 Then
                            bumonYosanKanriOutputMeisaiRow.SetZengetsuRuikeiNull()
                        ElseIf Not IsNothing(syoriGokeiZandakaData) Then
                            ' Month 1 has no previous month, so ZengetsuRuikei is null. Otherwise
                            ' it is the previous month's balance times gyoSeifuKbn. Example: month
                            ' 5 with Zandaka4 of 800,000 and SeifuKbn "M" gives -800,000.
                            bumonYosanKanriOutputMeisaiRow.ZengetsuRuikei = Me.GetGokeiZandakaKingaku(tsukisu - 1, "Zandaka", shijiData, syoriGokeiZandakaData) * gyoSeifuKbn
                        Else
                            bumonYosanKanriOutputMeisaiRow.SetZengetsuRuikeiNull()
                        End If

                        '当月発生
                        If Not IsNothing(syoriGokeiZandakaData) Then
                            ' The current-month occurrence reads HasseiGaku<month>, and the
                            ' current cumulative amount reads Zandaka<month>. Without merged
                            ' balance data, both are null.
                            bumonYosanKanriOutputMeisaiRow.TogetsuHassei = Me.GetGokeiZandakaKingaku(tsukisu, "HasseiGaku", shijiData, syoriGokeiZandakaData) * gyoSeifuKbn
                        Else
                            bumonYosanKanriOutputMeisaiRow.SetTogetsuHasseiNull()
                        End If

                        '当月累計
                        If Not IsNothing(syoriGokeiZandakaData) Then
                            bumonYosanKanriOutputMeisaiRow.TogetsuRuikei = Me.GetGokeiZandakaKingaku(tsukisu, "Zandaka", shijiData, syoriGokeiZandakaData) * gyoSeifuKbn
                        Else
                            bumonYosanKanriOutputMeisaiRow.SetTogetsuRuikeiNull()
                        End If


                        '売上割合(年間管理の場合他の算式が使われる)
                        '(累計/売上高または当期製造原価)×100
                        If bumonYosanKanriOutputMeisaiRow.YosanKanriKbn = 0 Then
                            ' The ratio is the cumulative amount divided by the denominator, times
                            ' 100, through Math.RoundDown to 2 places. Example: TogetsuRuikei
                            ' 2,500,000 and junUriageKingaku 10,000,000 give 25. A zero
                            ' denominator, including the 0 used when no data was found, gives 0
                            ' instead of a division.
                            If Not junUriageKingaku = 0 Then
                                bumonYosanKanriOutputMeisaiRow.UriageWariai = Math.RoundDown((bumonYosanKanriOutputMeisaiRow.TogetsuRuikei / junUriageKingaku) * 100, 2)
                            Else
                                bumonYosanKanriOutputMeisaiRow.UriageWariai = 0
                            End If
                        Else

                            ' YosanKanriKbn 1 rows divide by the current manufacturing cost. When
                            ' that total was unavailable it is 0, and the ratio becomes 0.
                            If Not tokiSeizoGenkaKingaku = 0 Then
                                bumonYosanKanriOutputMeisaiRow.UriageWariai = Math.RoundDown((bumonYosanKanriOutputMeisaiRow.TogetsuRuikei / tokiSeizoGenkaKingaku) * 100, 2)
                            Else
                                bumonYosanKanriOutputMeisaiRow.UriageWariai = 0
                            End If
                        End If

                        '当月予算
                        If tsukisu = 13 Then
                            ' The budget table has monthly columns 1 to 12 only, so month 13 reads
                            ' YosanGaku12.
                            If Not IsNothing(syoriGokeiKamokuYosanData) Then
                                bumonYosanKanriOutputMeisaiRow.TogetsuYosan = Me.GetBumonGokeiKamokuYosanKingaku(12, "YosanGaku", syoriGokeiKamokuYosanData) * gyoSeifuKbn
                            Else
                                bumonYosanKanriOutputMeisaiRow.SetTogetsuYosanNull()
                            End If
                        Else
                            If Not IsNothing(syoriGokeiKamokuYosanData) Then
                                ' Budget amounts are multiplied by gyoSeifuKbn on top of any
                                ' reversal the merge helpers already applied from
                                ' KamokuTotalSeifuKbn. The two flags act independently.
                                bumonYosanKanriOutputMeisaiRow.TogetsuYosan = Me.GetBumonGokeiKamokuYosanKingaku(tsukisu, "YosanGaku", syoriGokeiKamokuYosanData) * gyoSeifuKbn
                            Else
                                bumonYosanKanriOutputMeisaiRow.SetTogetsuYosanNull()
                            End If
                        End If

                        '当月消化率(発生額/予算額)×100
                        If Not bumonYosanKanriOutputMeisaiRow.TogetsuYosan = 0 Then
                            ' The consumption rate is the current occurrence divided by the
                            ' current budget, times 100. Example: 300,000 against a budget of
                            ' 400,000 gives 75. Both values already carry gyoSeifuKbn, so the sign
                            ' cancels out.
                            bumonYosanKanriOutputMeisaiRow.TogetsuShokaritsu = Math.RoundDown((bumonYosanKanriOutputMeisaiRow.TogetsuHassei / bumonYosanKanriOutputMeisaiRow.TogetsuYosan) * 100, 2)
                        Else
                            bumonYosanKanriOutputMeisaiRow.TogetsuShokaritsu = 0
                        End If

                        '累計予算
                        If Not IsNothing(syoriGokeiKamokuYosanData) Then
                            ' Below month 12, the cumulative budget is the sum of months 1 to
                            ' tsukisu. From month 12 on, including 13, it is the annual budget.
                            ' Example: tsukisu 3 with budgets 100,000, 100,000 and 120,000 gives
                            ' 320,000 before the sign is applied.
                            If tsukisu < 12 Then
                                Dim ruikeiYosanKei As Decimal = 0
                                For tsukisuCount As Integer = 1 To tsukisu
                                    '各月累計予算算出開始
                                    ruikeiYosanKei = ruikeiYosanKei + Me.GetBumonGokeiKamokuYosanKingaku(tsukisuCount, "YosanGaku", syoriGokeiKamokuYosanData)
                                Next
                                '各月累計予算算出完了
                                bumonYosanKanriOutputMeisaiRow.RuikeiYosan = ruikeiYosanKei * gyoSeifuKbn
                            Else
                                bumonYosanKanriOutputMeisaiRow.RuikeiYosan = syoriGokeiKamokuYosanData.NenYosanGaku * gyoSeifuKbn
                            End If
                        Else
                            bumonYosanKanriOutputMeisaiRow.SetRuikeiYosanNull()
                        End If

                        '累計消化率
                        If Not bumonYosanKanriOutputMeisaiRow.RuikeiYosan = 0 Then
                            ' The cumulative consumption rate is the current cumulative amount
                            ' divided by the cumulative budget, times 100. It is 0 when that
                            ' budget is 0.
                            bumonYosanKanriOutputMeisaiRow.RuikeiShokaritsu = Math.RoundDown((bumonYosanKanriOutputMeisaiRow.TogetsuRuikei / bumonYosanKanriOutputMeisaiRow.RuikeiYosan) * 100, 2)
                        Else
                            bumonYosanKanriOutputMeisaiRow.RuikeiShokaritsu = 0
                        End If

                        '年間予算
                        If Not IsNothing(syoriGokeiKamokuYosanData) Then
                            bumonYosanKanriOutputMeisaiRow.NenkanYosan = syoriGokeiKamokuYosanData.NenYosanGaku * gyoSeifuKbn
                        Else
                            bumonYosanKanriOutputMeisaiRow.SetNenkanYosanNull()
                        End If

                        '年間消化率
                        If Not bumonYosanKanriOutputMeisaiRow.NenkanYosan = 0 Then
                            ' The annual rate compares the cumulative actual with NenkanYosan,
                            ' which is NenYosanGaku times gyoSeifuKbn. Example: 2,500,000 against
                            ' 10,000,000 gives 25.
                            bumonYosanKanriOutputMeisaiRow.NenkanShokaritsu = Math.RoundDown((bumonYosanKanriOutputMeisaiRow.TogetsuRuikei / bumonYosanKanriOutputMeisaiRow.NenkanYosan) * 100, 2)
                        Else
                            bumonYosanKanriOutputMeisaiRow.NenkanShokaritsu = 0
                        End If

                        '平均発生額
                        '平均発生額＝月累計額／月数
                        '但し、月数は指定期間の末月までの月数とする
                        If tsukisu = 13 Then
                            '2007/08 四半期帳票に決算が追加された際、四半期末が決算月の為修正      <--*****「2007/08」追加
                            bumonYosanKanriOutputMeisaiRow.HeikinHasseiGaku = Math.RoundDown(bumonYosanKanriOutputMeisaiRow.TogetsuRuikei / 12, 0)
                        Else
                            '2007/08 四半期帳票に決算が追加された際、四半期末が決算月の為修正     <--*****「2007/08」追加
                            bumonYosanKanriOutputMeisaiRow.HeikinHasseiGaku = Math.RoundDown(bumonYosanKanriOutputMeisaiRow.TogetsuRuikei / tsukisu, 0)
                        End If

                        '1人平均額
                        If bumonYosanKanriOutputMeisaiRow.YosanKanriKbn = 0 Then
                            '損益計算書データ

                            'A.1人平均 (当月発生) = 当月発生額 ÷ 営業人員（部門収容人員・面積データ参照  切替区分が　１の　合計の通月の値）

                            'B.1人平均 (累計)    = 累計額 ÷ 営業人員（部門収容人員・面積データ参照  切替区分が　１の　合計の累計月の値）
                            '2007/03/26 ゼロ除算対応の為に以下を追加
                            If Not bumonYosanKanriHeaderRow(0).TogetsuEigyoNinzu = 0 Then
                                ' Like the monthly average above (cumulative divided by tsukisu,
                                ' or by 12 when tsukisu is 13), per-person amounts are truncated
                                ' to whole units. YosanKanriKbn 0 rows divide by the sales staff
                                ' counts, which already include manufacturing staff when both
                                ' groups exist. A zero count gives 0. Example: 600,000 over 12
                                ' staff gives 50,000.
                                bumonYosanKanriOutputMeisaiRow.HitoriHeikinTogetsu = Math.RoundDown(bumonYosanKanriOutputMeisaiRow.TogetsuHassei / bumonYosanKanriHeaderRow(0).TogetsuEigyoNinzu, 0)
                            Else
                                bumonYosanKanriOutputMeisaiRow.HitoriHeikinTogetsu = 0
                            End If
                            '2007/03/26 ゼロ除算対応の為に以下を追加
                            If Not bumonYosanKanriHeaderRow(0).RuikeiEigyoNinzu = 0 Then
                                bumonYosanKanriOutputMeisaiRow.HitoriHeikinRuikei = Math.RoundDown(bumonYosanKanriOutputMeisaiRow.TogetsuRuikei / bumonYosanKanriHeaderRow(0).RuikeiEigyoNinzu, 0)
                            Else
                                bumonYosanKanriOutputMeisaiRow.HitoriHeikinRuikei = 0
                            End If
                        Else
                            '製造原価データ

                            'A.1人平均 (当月発生) = 当月発生額 ÷ 製造人員（部門収容人員・面積データ参照  切替区分が　２の　合計の通月の値）

                            'B.1人平均 (累計)    = 累計額 ÷ 製造人員（部門収容人員・面積データ参照  切替区分が　２の　合計の累計月の値）
                            '2007/03/26 ゼロ除算対応の為に以下を追加
                            If Not bumonYosanKanriHeaderRow(0).TogetsuSeizoNinzu = 0 Then
                                ' YosanKanriKbn 1 rows divide by the manufacturing staff counts
                                ' only, with the same zero guard.
                                bumonYosanKanriOutputMeisaiRow.HitoriHeikinTogetsu = Math.RoundDown(bumonYosanKanriOutputMeisaiRow.TogetsuHassei / bumonYosanKanriHeaderRow(0).TogetsuSeizoNinzu, 0)
                            Else
                                bumonYosanKanriOutputMeisaiRow.HitoriHeikinTogetsu = 0
                            End If
                            '2007/03/26 ゼロ除算対応の為に以下を追加
                            If Not bumonYosanKanriHeaderRow(0).RuikeiSeizoNinzu = 0 Then
                                bumonYosanKanriOutputMeisaiRow.HitoriHeikinRuikei = Math.RoundDown(bumonYosanKanriOutputMeisaiRow.TogetsuRuikei / bumonYosanKanriHeaderRow(0).RuikeiSeizoNinzu, 0)
                            Else
                                bumonYosanKanriOutputMeisaiRow.HitoriHeikinRuikei = 0
                            End If
                        End If

                        ' The main row's KasenKbn is also handed to the branch row. This lets the
                        ' underline pass move the underline below the pair.
                        bumonYosanKanriOutputMeisaiRow.KasenKbn = chohyoOrderRow(indexNo).KasenKbn
                        bumonYosanKanriOutputMeisaiRow.AmikakeKbn = chohyoOrderRow(indexNo).KasenKbn


                        '2008/1/16 データがすべて0の場合データを作らない  <--*****「2008/1/16」追加

                        'レコード存在フラグ初期化
                        addRowFlg = False
                        '行区分２かチェック
                        If yosoFlg Then

                            '予算データのみ作成
                            bumonYosanKanriOutputMeisaiEdabanRow = bumonYosanKanriOutputMeisaiData.C_ZaiBumonYosanKanriOutputMeisai.NewC_ZaiBumonYosanKanriOutputMeisaiRow()
                            ' The branch row is created from the same detail table, so it can be
                            ' added after the main row. It uses the merged balance row's
                            ' allocation columns, together with the main line's sign, department,
                            ' section, line number and underline code.
                            bumonYosanKanriOutputMeisaiEdabanRow = Me.AddEdabanDataRow(tsukisu, bumonYosanKanriOutputMeisaiEdabanRow, shijiData, syoriGokeiZandakaData, bumonYosanKanriHeaderRow, bumonNaibuID, _
                                                                    bumonYosanKanriOutputMeisaiRow.YosanKanriKbn, bumonYosanKanriOutputMeisaiRow.Renban, bumonYosanKanriOutputMeisaiRow.KasenKbn, gyoSeifuKbn)
                            ' The branch row counts only when one of its six actual-based values
                            ' is non-zero. Its budget columns are always null and are not part of
                            ' this test.
                            If bumonYosanKanriOutputMeisaiEdabanRow.ZengetsuRuikei = 0 AndAlso _
                                bumonYosanKanriOutputMeisaiEdabanRow.TogetsuHassei = 0 AndAlso _
                                bumonYosanKanriOutputMeisaiEdabanRow.TogetsuRuikei = 0 AndAlso _
                                bumonYosanKanriOutputMeisaiEdabanRow.HeikinHasseiGaku = 0 AndAlso _
                                bumonYosanKanriOutputMeisaiEdabanRow.HitoriHeikinTogetsu = 0 AndAlso _
                                bumonYosanKanriOutputMeisaiEdabanRow.HitoriHeikinRuikei = 0 Then

                                addRowFlg = False
                            Else
                                addRowFlg = True
                            End If
                        End If

                        ' A main row whose nine values are all zero is skipped with Continue For,
                        ' which moves on to the next order line. If its branch row has a non-zero
                        ' value, both rows are kept instead.
                        If bumonYosanKanriOutputMeisaiRow.ZengetsuRuikei = 0 AndAlso _
                            bumonYosanKanriOutputMeisaiRow.TogetsuHassei = 0 AndAlso _
                            bumonYosanKanriOutputMeisaiRow.TogetsuRuikei = 0 AndAlso _
                            bumonYosanKanriOutputMeisaiRow.HeikinHasseiGaku = 0 AndAlso _
                            bumonYosanKanriOutputMeisaiRow.HitoriHeikinTogetsu = 0 AndAlso _
                            bumonYosanKanriOutputMeisaiRow.HitoriHeikinRuikei = 0 AndAlso _
                            bumonYosanKanriOutputMeisaiRow.TogetsuYosan = 0 AndAlso _
                            bumonYosanKanriOutputMeisaiRow.RuikeiYosan = 0 AndAlso _
                            bumonYosanKanriOutputMeisaiRow.NenkanYosan = 0 Then

                            If addRowFlg = True Then

                            Else

                                Continue For
                            End If
                        End If


                        '単位により金額を変更
                        If shijiData.TanniKbn.Equals("1") Then
                            ' TanniKbn "1" (thousand yen) divides every amount of the main row by
                            ' 1000 through Math.RoundDown to 0 places. Example: 1,234,567 becomes
                            ' 1,234.567 before rounding. The ratios were computed from the
                            ' unscaled values, so they do not change.
                            bumonYosanKanriOutputMeisaiRow.ZengetsuRuikei = Math.RoundDown(bumonYosanKanriOutputMeisaiRow.ZengetsuRuikei / 1000, 0)
                            bumonYosanKanriOutputMeisaiRow.TogetsuHassei = Math.RoundDown(bumonYosanKanriOutputMeisaiRow.TogetsuHassei / 1000, 0)
                            bumonYosanKanriOutputMeisaiRow.TogetsuRuikei = Math.RoundDown(bumonYosanKanriOutputMeisaiRow.TogetsuRuikei / 1000, 0)
                            bumonYosanKanriOutputMeisaiRow.HeikinHasseiGaku = Math.RoundDown(bumonYosanKanriOutputMeisaiRow.HeikinHasseiGaku / 1000, 0)
                            bumonYosanKanriOutputMeisaiRow.HitoriHeikinTogetsu = Math.RoundDown(bumonYosanKanriOutputMeisaiRow.HitoriHeikinTogetsu / 1000, 0)
                            bumonYosanKanriOutputMeisaiRow.HitoriHeikinRuikei = Math.RoundDown(bumonYosanKanriOutputMeisaiRow.HitoriHeikinRuikei / 1000, 0)
                            bumonYosanKanriOutputMeisaiRow.TogetsuYosan = Math.RoundDown(bumonYosanKanriOutputMeisaiRow.TogetsuYosan / 1000, 0)
                            bumonYosanKanriOutputMeisaiRow.RuikeiYosan = Math.RoundDown(bumonYosanKanriOutputMeisaiRow.RuikeiYosan / 1000, 0)
                            bumonYosanKanriOutputMeisaiRow.NenkanYosan = Math.RoundDown(bumonYosanKanriOutputMeisaiRow.NenkanYosan / 1000, 0)
                            ' The branch row is scaled only when it will be added. A branch row
                            ' that is dropped is left unscaled.
                            If addRowFlg = True Then
                                bumonYosanKanriOutputMeisaiEdabanRow.ZengetsuRuikei = Math.RoundDown(bumonYosanKanriOutputMeisaiEdabanRow.ZengetsuRuikei / 1000, 0)
                                bumonYosanKanriOutputMeisaiEdabanRow.TogetsuHassei = Math.RoundDown(bumonYosanKanriOutputMeisaiEdabanRow.TogetsuHassei / 1000, 0)
                                bumonYosanKanriOutputMeisaiEdabanRow.TogetsuRuikei = Math.RoundDown(bumonYosanKanriOutputMeisaiEdabanRow.TogetsuRuikei / 1000, 0)
                                bumonYosanKanriOutputMeisaiEdabanRow.HeikinHasseiGaku = Math.RoundDown(bumonYosanKanriOutputMeisaiEdabanRow.HeikinHasseiGaku / 1000, 0)
                                bumonYosanKanriOutputMeisaiEdabanRow.HitoriHeikinTogetsu = Math.RoundDown(bumonYosanKanriOutputMeisaiEdabanRow.HitoriHeikinTogetsu / 1000, 0)
                                bumonYosanKanriOutputMeisaiEdabanRow.HitoriHeikinRuikei = Math.RoundDown(bumonYosanKanriOutputMeisaiEdabanRow.HitoriHeikinRuikei / 1000, 0)
                            End If
                        ElseIf shijiData.TanniKbn.Equals("0") Then
                            ' For TanniKbn "0", only the three budget columns are divided by 1000;
                            ' the actual amounts stay as they are.
                            bumonYosanKanriOutputMeisaiRow.TogetsuYosan = Math.RoundDown(bumonYosanKanriOutputMeisaiRow.TogetsuYosan / 1000, 0)
                            bumonYosanKanriOutputMeisaiRow.RuikeiYosan = Math.RoundDown(bumonYosanKanriOutputMeisaiRow.RuikeiYosan / 1000, 0)
                            bumonYosanKanriOutputMeisaiRow.NenkanYosan = Math.RoundDown(bumonYosanKanriOutputMeisaiRow.NenkanYosan / 1000, 0)
                        End If

                        ' The branch row is added directly after its main row. This gives the
                        ' Edaban 0 then Edaban 1 order that the underline pass in CreateReportData
                        ' expects.
                        bumonYosanKanriOutputMeisaiData.C_ZaiBumonYosanKanriOutputMeisai.AddC_ZaiBumonYosanKanriOutputMeisaiRow(bumonYosanKanriOutputMeisaiRow)

                        If addRowFlg = True Then
                            bumonYosanKanriOutputMeisaiData.C_ZaiBumonYosanKanriOutputMeisai.AddC_ZaiBumonYosanKanriOutputMeisaiRow(bumonYosanKanriOutputMeisaiEdabanRow)
                        End If

                    End If
                End If

            Next
        Next

        Return bumonYosanKanriOutputMeisaiData
    End Function

    ''' <summary>
    ''' 科目に対応する各額の合計残高データを作成するメソッド
    ''' </summary>
    ''' <param name="tsukisu">月数</param>
    ''' <param name="shijiData">指示画面入力情報</param>
    ''' <param name="chohyoOrderExRow">帳票順データ</param>
    ''' <param name="bumonGokeiZandakaDataRow">部門別合計残高実績情報レコード</param>
    ''' <returns>部門別予算管理帳票データ </returns>
    ''' <remarks></remarks>
    Private Function MakeGokeiZandakaData(ByVal tsukisu As Integer, _
                                          ByVal shijiData As ZaiBmYosanKanriShijiData, _
                                          ByVal chohyoOrderExRow() As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow, _
                                          ByVal bumonGokeiZandakaDataRow() As CZaiBumonGokeiZandakaData.C_ZaiBumonGokeiZandakaRow) As CZaiBumonGokeiZandakaData.C_ZaiBumonGokeiZandakaRow
        Dim bumonGokeiZandakaData As CZaiBumonGokeiZandakaData
        Dim gokeiZandakaData As CZaiBumonGokeiZandakaData.C_ZaiBumonGokeiZandakaRow
        bumonGokeiZandakaData = New CZaiBumonGokeiZandakaData
        ' The result is a new row of a fresh table and is never added to that table. It serves
        ' only as a container for merged values, so this method never returns Nothing.
        gokeiZandakaData = bumonGokeiZandakaData.C_ZaiBumonGokeiZandaka.NewC_ZaiBumonGokeiZandakaRow()
        ' Despite its name, isDataZeroFlg True means the data is kept. It turns False when the
        ' amounts are all zero.
        Dim isDataZeroFlg As Boolean = True

        If bumonGokeiZandakaDataRow.Length = 1 Then
            'データが１件の場合

            '排除データ確認
            If tsukisu = 1 Then
                '初月の場合
                If Me.GetGokeiZandakaKingaku(tsukisu, "HasseiGaku", shijiData, bumonGokeiZandakaDataRow(0)) = 0 AndAlso _
                    Me.GetGokeiZandakaKingaku(tsukisu, "Zandaka", shijiData, bumonGokeiZandakaDataRow(0)) = 0 Then
                    ' For month 1, a row is dropped when its occurrence and balance for the month
                    ' are both 0. GyoKbn "2" rows also need zero allocated occurrence and
                    ' allocated cumulative before they are dropped. Rows with any other GyoKbn are
                    ' kept.
                    If chohyoOrderExRow(0).GyoKbn.Equals("0") OrElse _
                        (chohyoOrderExRow(0).GyoKbn.Equals("2") AndAlso _
                        Me.GetGokeiZandakaKingaku(tsukisu, "HaifuHasseiGaku", shijiData, bumonGokeiZandakaDataRow(0)) = 0 AndAlso _
                        Me.GetGokeiZandakaKingaku(tsukisu, "HaifuRuikeiGaku", shijiData, bumonGokeiZandakaDataRow(0)) = 0) Then

                        isDataZeroFlg = False
                    End If
                End If
            Else
                ' From month 2 on, the previous month's balance must also be 0. Example: Zandaka4,
                ' HasseiGaku5 and Zandaka5 all 0 on a GyoKbn "0" line drop the row for month 5.
                If Me.GetGokeiZandakaKingaku(tsukisu - 1, "Zandaka", shijiData, bumonGokeiZandakaDataRow(0)) = 0 AndAlso _
                    Me.GetGokeiZandakaKingaku(tsukisu, "HasseiGaku", shijiData, bumonGokeiZandakaDataRow(0)) = 0 AndAlso _
                    Me.GetGokeiZandakaKingaku(tsukisu, "Zandaka", shijiData, bumonGokeiZandakaDataRow(0)) = 0 Then
                    If chohyoOrderExRow(0).GyoKbn.Equals("0") OrElse _
                        (chohyoOrderExRow(0).GyoKbn.Equals("2") AndAlso _
                        Me.GetGokeiZandakaKingaku(tsukisu, "HaifuHasseiGaku", shijiData, bumonGokeiZandakaDataRow(0)) = 0 AndAlso _
                        Me.GetGokeiZandakaKingaku(tsukisu, "HaifuRuikeiGaku", shijiData, bumonGokeiZandakaDataRow(0)) = 0) Then

                        isDataZeroFlg = False
                    End If
                End If
            End If

            ' A kept row has its N fields copied and all its amount columns copied under the sign
            ' rule of SetBumonGokeiZandakaDataSeifuKbn. A dropped row leaves the returned row
            ' empty.
            If isDataZeroFlg = True Then
                gokeiZandakaData.NBumonNaibuID = bumonGokeiZandakaDataRow(0).NBumonNaibuID
                gokeiZandakaData.NBumonCode = bumonGokeiZandakaDataRow(0).NBumonCode
                gokeiZandakaData.NKamokuKbn = bumonGokeiZandakaDataRow(0).NKamokuKbn
                gokeiZandakaData.NGokeiNaibuID = bumonGokeiZandakaDataRow(0).NGokeiNaibuID
                gokeiZandakaData.NGokeiCode = bumonGokeiZandakaDataRow(0).NGokeiCode
                gokeiZandakaData.NGokeiHyojiName = bumonGokeiZandakaDataRow(0).NGokeiHyojiName
                gokeiZandakaData.NHyoKbn = bumonGokeiZandakaDataRow(0).NHyoKbn
                gokeiZandakaData.NLevelKbn = bumonGokeiZandakaDataRow(0).NLevelKbn
                gokeiZandakaData.NSeifuKbn = bumonGokeiZandakaDataRow(0).NSeifuKbn
                gokeiZandakaData.NShukeisakiNaibuID = bumonGokeiZandakaDataRow(0).NShukeisakiNaibuID
                gokeiZandakaData = Me.SetBumonGokeiZandakaDataSeifuKbn(gokeiZandakaData, bumonGokeiZandakaDataRow(0), chohyoOrderExRow(0))
            End If

        ElseIf bumonGokeiZandakaDataRow.Length > 1 Then
            'データが複数の場合

            Dim kataKamokuCodeChar As String = String.Empty
            Dim kataSeifuKbnRowNum As Integer
            ' With several balance rows, the order row with the smallest KamokuCodeChar (string
            ' comparison) is found first. Example: codes 5120, 5100 and 5110 leave
            ' kataSeifuKbnRowNum at the index of 5100.
            For countX As Integer = 0 To chohyoOrderExRow.Length - 1 '貸方＋の時
                If String.Empty.Equals(kataKamokuCodeChar) OrElse chohyoOrderExRow(countX).KamokuCodeChar < kataKamokuCodeChar Then
                    ' Ｙは貸方+の順番である。貸方+はすでに作成済みの(A)より今処理中の科目コードは小さい場合
                    ' Ａを記憶する
                    kataKamokuCodeChar = chohyoOrderExRow(countX).KamokuCodeChar
                    kataSeifuKbnRowNum = countX

                End If
            Next
            For count As Integer = 0 To bumonGokeiZandakaDataRow.Length - 1
                ' The N fields are copied from the balance row whose account is that smallest-code
                ' order row's account. If several balance rows share that account, the last one
                ' wins.
                If bumonGokeiZandakaDataRow(count).GokeiNaibuID = chohyoOrderExRow(kataSeifuKbnRowNum).InyoKamokuNaibuID Then
                    gokeiZandakaData.NBumonNaibuID = bumonGokeiZandakaDataRow(count).NBumonNaibuID
                    gokeiZandakaData.NBumonCode = bumonGokeiZandakaDataRow(count).NBumonCode
                    gokeiZandakaData.NKamokuKbn = bumonGokeiZandakaDataRow(count).NKamokuKbn
                    gokeiZandakaData.NGokeiNaibuID = bumonGokeiZandakaDataRow(count).NGokeiNaibuID
                    gokeiZandakaData.NGokeiCode = bumonGokeiZandakaDataRow(count).NGokeiCode
                    gokeiZandakaData.NGokeiHyojiName = bumonGokeiZandakaDataRow(count).NGokeiHyojiName
                    gokeiZandakaData.NHyoKbn = bumonGokeiZandakaDataRow(count).NHyoKbn
                    gokeiZandakaData.NLevelKbn = bumonGokeiZandakaDataRow(count).NLevelKbn
                    gokeiZandakaData.NSeifuKbn = bumonGokeiZandakaDataRow(count).NSeifuKbn
                    gokeiZandakaData.NShukeisakiNaibuID = bumonGokeiZandakaDataRow(count).NShukeisakiNaibuID
                End If

                ' Multi-row lines skip the GyoKbn and allocation checks used for a single row.
                ' Only the occurrence and balance amounts decide whether each row is kept.
                isDataZeroFlg = True
                If tsukisu = 1 Then
                    If Me.GetGokeiZandakaKingaku(tsukisu, "HasseiGaku", shijiData, bumonGokeiZandakaDataRow(count)) = 0 AndAlso _
                        Me.GetGokeiZandakaKingaku(tsukisu, "Zandaka", shijiData, bumonGokeiZandakaDataRow(count)) = 0 Then

                        isDataZeroFlg = False
                    End If
                Else
                    If Me.GetGokeiZandakaKingaku(tsukisu - 1, "Zandaka", shijiData, bumonGokeiZandakaDataRow(count)) = 0 AndAlso _
                        Me.GetGokeiZandakaKingaku(tsukisu, "HasseiGaku", shijiData, bumonGokeiZandakaDataRow(count)) = 0 AndAlso _
                        Me.GetGokeiZandakaKingaku(tsukisu, "Zandaka", shijiData, bumonGokeiZandakaDataRow(count)) = 0 Then

                        isDataZeroFlg = False
                    End If
                End If

                If isDataZeroFlg = True Then
                    ' Each kept row is added into the result with its own sign. A copy of the
                    ' order row at the same array index is recorded in chohyoOrderExDataY for the
                    ' line-name choice. The two arrays are matched by position, not by account ID.
                    gokeiZandakaData = Me.JoinBumonGokeiZandakaData(gokeiZandakaData, bumonGokeiZandakaDataRow(count), chohyoOrderExRow)
                    Dim yosanRow As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow = chohyoOrderExDataY.V_ZaiChohyoOrderEx.NewV_ZaiChohyoOrderExRow
                    yosanRow.ItemArray = chohyoOrderExRow(count).ItemArray
                    chohyoOrderExDataY.V_ZaiChohyoOrderEx.AddV_ZaiChohyoOrderExRow(yosanRow)

                End If
            Next

        End If

        Return gokeiZandakaData
    End Function

    ''' <summary>
    ''' 科目に対応する各額の合計科目予算データを作成するメソッド
    ''' </summary>
    ''' <param name="tsukisu">月数</param>
    ''' <param name="shijiData">指示画面入力情報</param>
    ''' <param name="chohyoOrderExRow">帳票順データ</param>
    ''' <param name="bumonGokeiKamokuYosanDataRow">部門別合計科目予算レコード</param>
    ''' <returns>部門別予算管理帳票データ </returns>
    ''' <remarks></remarks>
    Private Function MakeGokeiKamokuYosanData(ByVal tsukisu As Integer, _
                                              ByVal shijiData As ZaiBmYosanKanriShijiData, _
                                              ByVal chohyoOrderExRow() As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow, _
                                              ByVal bumonGokeiKamokuYosanDataRow() As CZaiBumonGokeiKamokuYosanData.C_ZaiBumonGokeiKamokuYosanRow) As CZaiBumonGokeiKamokuYosanData.C_ZaiBumonGokeiKamokuYosanRow
        Dim bumonGokeiKamokuYosanData As CZaiBumonGokeiKamokuYosanData
        Dim gokeiKamokuYosanData As CZaiBumonGokeiKamokuYosanData.C_ZaiBumonGokeiKamokuYosanRow
        bumonGokeiKamokuYosanData = New CZaiBumonGokeiKamokuYosanData
        gokeiKamokuYosanData = bumonGokeiKamokuYosanData.C_ZaiBumonGokeiKamokuYosan.NewC_ZaiBumonGokeiKamokuYosanRow()

        ' A single budget row is kept when CheckGokeiKamokuYosanKingaku finds a non-zero annual
        ' budget or a non-zero monthly budget up to the current month. Otherwise the returned row
        ' stays empty.
        If bumonGokeiKamokuYosanDataRow.Length = 1 Then
            'データが１件の場合
            If Me.CheckGokeiKamokuYosanKingaku(tsukisu, bumonGokeiKamokuYosanDataRow(0)) Then

                gokeiKamokuYosanData.NBumonNaibuID = bumonGokeiKamokuYosanDataRow(0).NBumonNaibuID
                gokeiKamokuYosanData.NBumonCode = bumonGokeiKamokuYosanDataRow(0).NBumonCode
                gokeiKamokuYosanData.NKamokuKbn = bumonGokeiKamokuYosanDataRow(0).NKamokuKbn
                gokeiKamokuYosanData.NGokeiNaibuID = bumonGokeiKamokuYosanDataRow(0).NGokeiNaibuID
                gokeiKamokuYosanData.NGokeiCode = bumonGokeiKamokuYosanDataRow(0).NGokeiCode
                gokeiKamokuYosanData.NHyojiName = bumonGokeiKamokuYosanDataRow(0).NHyojiName
                gokeiKamokuYosanData.NHyoKbn = bumonGokeiKamokuYosanDataRow(0).NHyoKbn
                gokeiKamokuYosanData.NLevelKbn = bumonGokeiKamokuYosanDataRow(0).NLevelKbn
                gokeiKamokuYosanData.NSeifuKbn = bumonGokeiKamokuYosanDataRow(0).NSeifuKbn
                gokeiKamokuYosanData.NShukeisakiNaibuID = bumonGokeiKamokuYosanDataRow(0).NShukeisakiNaibuID
                gokeiKamokuYosanData = Me.SetBumonGokeiKamokuYosanDataSeifuKbn(gokeiKamokuYosanData, bumonGokeiKamokuYosanDataRow(0), chohyoOrderExRow(0))
            End If

        ElseIf bumonGokeiKamokuYosanDataRow.Length > 1 Then
            'データが複数の場合

            Dim kataKamokuCodeChar As String = String.Empty
            Dim kataSeifuKbnRowNum As Integer
            ' The same smallest-code choice as in MakeGokeiZandakaData decides which budget row
            ' supplies the N fields.
            For countX As Integer = 0 To chohyoOrderExRow.Length - 1 '貸方＋の時
                If String.Empty.Equals(kataKamokuCodeChar) OrElse chohyoOrderExRow(countX).KamokuCodeChar < kataKamokuCodeChar Then
                    ' Ｙは貸方+の順番である。貸方+はすでに作成済みの(A)より今処理中の科目コードは小さい場合
                    ' Ａを記憶する
                    kataKamokuCodeChar = chohyoOrderExRow(countX).KamokuCodeChar
                    kataSeifuKbnRowNum = countX

                End If
            Next

            For count As Integer = 0 To bumonGokeiKamokuYosanDataRow.Length - 1
                If bumonGokeiKamokuYosanDataRow(count).GokeiNaibuID = chohyoOrderExRow(kataSeifuKbnRowNum).InyoKamokuNaibuID Then
                    gokeiKamokuYosanData.NBumonNaibuID = bumonGokeiKamokuYosanDataRow(count).NBumonNaibuID
                    gokeiKamokuYosanData.NBumonCode = bumonGokeiKamokuYosanDataRow(count).NBumonCode
                    gokeiKamokuYosanData.NKamokuKbn = bumonGokeiKamokuYosanDataRow(count).NKamokuKbn
                    gokeiKamokuYosanData.NGokeiNaibuID = bumonGokeiKamokuYosanDataRow(count).NGokeiNaibuID
                    gokeiKamokuYosanData.NGokeiCode = bumonGokeiKamokuYosanDataRow(count).NGokeiCode
                    gokeiKamokuYosanData.NHyojiName = bumonGokeiKamokuYosanDataRow(count).NHyojiName
                    gokeiKamokuYosanData.NHyoKbn = bumonGokeiKamokuYosanDataRow(count).NHyoKbn
                    gokeiKamokuYosanData.NLevelKbn = bumonGokeiKamokuYosanDataRow(count).NLevelKbn
                    gokeiKamokuYosanData.NSeifuKbn = bumonGokeiKamokuYosanDataRow(count).NSeifuKbn
                    gokeiKamokuYosanData.NShukeisakiNaibuID = bumonGokeiKamokuYosanDataRow(count).NShukeisakiNaibuID
                End If

                ' Non-zero budget rows are summed with their own sign. The order row at the same
                ' index is recorded in chohyoOrderExDataZ.
                If Me.CheckGokeiKamokuYosanKingaku(tsukisu, bumonGokeiKamokuYosanDataRow(count)) Then

                    gokeiKamokuYosanData = Me.JoinBumonGokeiKamokuYosanData(gokeiKamokuYosanData, bumonGokeiKamokuYosanDataRow(count), chohyoOrderExRow)

                    Dim yosanRow As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow = chohyoOrderExDataZ.V_ZaiChohyoOrderEx.NewV_ZaiChohyoOrderExRow
                    yosanRow.ItemArray = chohyoOrderExRow(count).ItemArray
                    chohyoOrderExDataZ.V_ZaiChohyoOrderEx.AddV_ZaiChohyoOrderExRow(yosanRow)
                End If

            Next

        End If

        Return gokeiKamokuYosanData
    End Function

    ''' <summary>
    ''' 各額を、部門・科目・月数別に取得するメソッド
    ''' </summary>
    ''' <param name="tsukisu">月数</param>
    ''' <param name="itemName">項目名</param>
    ''' <param name="shijiData">指示画面入力情報</param>
    ''' <param name="bumonGokeiZandakaDataRow">部門別合計残高データレコード</param>
    ''' <returns>部門別予算管理帳票データ </returns>
    ''' <remarks></remarks>
    Private Function GetGokeiZandakaKingaku(ByVal tsukisu As Integer, _
                                    ByVal itemName As String, _
                                    ByVal shijiData As ZaiBmYosanKanriShijiData, _
                                    ByVal bumonGokeiZandakaDataRow As CZaiBumonGokeiZandakaData.C_ZaiBumonGokeiZandakaRow) As Decimal
        '変数定義
        Dim shimebiKessanKbn As String = "KessanNashi"
        Dim gokeiZandakaKingaku As Decimal

        ' The column name is built from the item name, the month and, when closing entries are
        ' excluded, the suffix KessanNashi. Example: Zandaka for month 5 with KessanShiwakeKbn
        ' False reads Zandaka5KessanNashi, and with True reads Zandaka5. Previous-month reads in
        ' this file are made only when tsukisu is not 1.
        If shijiData.KessanShiwakeKbn = True Then
            gokeiZandakaKingaku = NullReplace.NDec(bumonGokeiZandakaDataRow.Item(itemName & tsukisu.ToString))
        Else
            gokeiZandakaKingaku = NullReplace.NDec(bumonGokeiZandakaDataRow.Item(itemName & tsukisu.ToString & shimebiKessanKbn))
        End If

        Return gokeiZandakaKingaku

    End Function

    ''' <summary>
    ''' 額を、部門・科目・月数別に取得するメソッド
    ''' </summary>
    ''' <param name="tsukisu">月数</param>
    ''' <param name="itemName">項目名</param>
    ''' <param name="bumonGokeiKamokuYosanRow">部門別合計科目予算データレコード</param>
    ''' <returns>部門別予算管理帳票データ </returns>
    ''' <remarks></remarks>
    Private Function GetBumonGokeiKamokuYosanKingaku(ByVal tsukisu As Integer, _
                                    ByVal itemName As String, _
                                    ByVal bumonGokeiKamokuYosanRow As CZaiBumonGokeiKamokuYosanData.C_ZaiBumonGokeiKamokuYosanRow) As Decimal
        '変数定義
        Dim bumonGokeiKamokuYosanKingaku As Decimal
        ' The column read is YosanGaku<month>. The Set and Join helpers fill months 1 to 12 plus
        ' NenYosanGaku, and callers in this file map month 13 to 12 before calling.
        bumonGokeiKamokuYosanKingaku = NullReplace.NDec(bumonGokeiKamokuYosanRow.Item(itemName & tsukisu.ToString))

        Return bumonGokeiKamokuYosanKingaku

    End Function

    ''' <summary>
    ''' 金額が0ならばFalseを返す
    ''' </summary>
    ''' <param name="tsukisu">月数</param>
    ''' <param name="bumonGokeiKamokuYosanRow">部門別合計科目予算レコード</param>
    ''' <returns>部門別予算管理帳票データ </returns>
    ''' <remarks></remarks>
    Private Function CheckGokeiKamokuYosanKingaku(ByVal tsukisu As Integer, _
                                    ByVal bumonGokeiKamokuYosanRow As CZaiBumonGokeiKamokuYosanData.C_ZaiBumonGokeiKamokuYosanRow) As Boolean
        Dim isDataNotZero As Boolean = False
        Dim m As Integer = tsukisu
        ' Month 13 is capped to 12 because the budget columns stop at 12.
        If tsukisu = 13 Then
            m = 12
        End If
        ' A non-zero annual budget is enough on its own; otherwise months 1 to m are scanned until
        ' one is non-zero. Example: tsukisu 4, annual 0 and months 0, 0 and 500 return True at
        ' month 3. Budgets only in months after tsukisu return False.
        isDataNotZero = Not bumonGokeiKamokuYosanRow.NenYosanGaku = 0

        If Not isDataNotZero Then
            For count As Integer = 1 To m
                Dim nn As Integer
                ' nn turns the zero test into 0 or 1, so CBool gives False or True. The loop exits
                ' on the first True.
                If isDataNotZero = False AndAlso _
                    Me.GetBumonGokeiKamokuYosanKingaku(count, "YosanGaku", bumonGokeiKamokuYosanRow) = 0 Then
                    nn = 0
                Else
                    nn = 1
                End If
                isDataNotZero = CBool(nn)
                If isDataNotZero Then
                    Exit For
                End If
            Next
        End If

        Return isDataNotZero

    End Function

    ''' <summary>
    ''' 部門別発生残高用SW結果データの正負区分を設定する 科目・月数別  合計残高データ
    ''' </summary>
    ''' <param name="sakiRow">(代入先)部門別発生残高用SW結果データ</param>
    ''' <param name="motoRow">(代入元)部門別合計残高実績情報データレコード</param>
    ''' <param name="chohyoOrderExRow">帳票順序エクステンド情報(ﾋﾞｭｰ)データレコード</param>
    ''' <returns>部門別予算管理帳票データ </returns>
    ''' <remarks></remarks>
    Private Function SetBumonGokeiZandakaDataSeifuKbn(ByVal sakiRow As CZaiBumonGokeiZandakaData.C_ZaiBumonGokeiZandakaRow, _
                             ByVal motoRow As CZaiBumonGokeiZandakaData.C_ZaiBumonGokeiZandakaRow, _
                             ByVal chohyoOrderExRow As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow) As CZaiBumonGokeiZandakaData.C_ZaiBumonGokeiZandakaRow

        ' Reversal applies only when the order row has GyoKbn "0" and KamokuTotalSeifuKbn "M".
        ' Every line is also multiplied by gyoSeifuKbn later in the detail builder.
        Dim seifuKbn As Decimal = 1

        '正負逆転の必要があれば、セットする。「5」は対象外
        '行区分０で科目合計正負区分「Ｍ」の時   <--*****「2008/02」追加
        If chohyoOrderExRow.GyoKbn.Equals("0") AndAlso _
            chohyoOrderExRow.KamokuTotalSeifuKbn.Equals("M") Then
            seifuKbn = -1
        End If

        ' Copies 156 columns: Karikata, Kashikata, Hassei, Zandaka, HaifuHassei and HaifuRuikei
        ' amounts for months 1 to 13, each in a KessanNashi version and a plain version, all times
        ' seifuKbn. A column added to the balance table must be added here and in
        ' JoinBumonGokeiZandakaData, or merged rows will not carry it.
        sakiRow.KarikataHasseiGaku1KessanNashi = motoRow.KarikataHasseiGaku1KessanNashi * seifuKbn
        sakiRow.KarikataHasseiGaku2KessanNashi = motoRow.KarikataHasseiGaku2KessanNashi * seifuKbn
        sakiRow.KarikataHasseiGaku3KessanNashi = motoRow.KarikataHasseiGaku3KessanNashi * seifuKbn
        sakiRow.KarikataHasseiGaku4KessanNashi = motoRow.KarikataHasseiGaku4KessanNashi * seifuKbn
        sakiRow.KarikataHasseiGaku5KessanNashi = motoRow.KarikataHasseiGaku5KessanNashi * seifuKbn
        sakiRow.KarikataHasseiGaku6KessanNashi = motoRow.KarikataHasseiGaku6KessanNashi * seifuKbn
        sakiRow.KarikataHasseiGaku7KessanNashi = motoRow.KarikataHasseiGaku7KessanNashi * seifuKbn
        sakiRow.KarikataHasseiGaku8KessanNashi = motoRow.KarikataHasseiGaku8KessanNashi * seifuKbn
        sakiRow.KarikataHasseiGaku9KessanNashi = motoRow.KarikataHasseiGaku9KessanNashi * seifuKbn
        sakiRow.KarikataHasseiGaku10KessanNashi = motoRow.KarikataHasseiGaku10KessanNashi * seifuKbn
        sakiRow.KarikataHasseiGaku11KessanNashi = motoRow.KarikataHasseiGaku11KessanNashi * seifuKbn
        sakiRow.KarikataHasseiGaku12KessanNashi = motoRow.KarikataHasseiGaku12KessanNashi * seifuKbn
        sakiRow.KarikataHasseiGaku13KessanNashi = motoRow.KarikataHasseiGaku13KessanNashi * seifuKbn

        sakiRow.KashikataHasseiGaku1KessanNashi = motoRow.KashikataHasseiGaku1KessanNashi * seifuKbn
        sakiRow.KashikataHasseiGaku2KessanNashi = motoRow.KashikataHasseiGaku2KessanNashi * seifuKbn
        sakiRow.KashikataHasseiGaku3KessanNashi = motoRow.KashikataHasseiGaku3KessanNashi * seifuKbn
        sakiRow.KashikataHasseiGaku4KessanNashi = motoRow.KashikataHasseiGaku4KessanNashi * seifuKbn
        sakiRow.KashikataHasseiGaku5KessanNashi = motoRow.KashikataHasseiGaku5KessanNashi * seifuKbn
        sakiRow.KashikataHasseiGaku6KessanNashi = motoRow.KashikataHasseiGaku6KessanNashi * seifuKbn
        sakiRow.KashikataHasseiGaku7KessanNashi = motoRow.KashikataHasseiGaku7KessanNashi * seifuKbn
        sakiRow.KashikataHasseiGaku8KessanNashi = motoRow.KashikataHasseiGaku8KessanNashi * seifuKbn
        sakiRow.KashikataHasseiGaku9KessanNashi = motoRow.KashikataHasseiGaku9KessanNashi * seifuKbn
        sakiRow.KashikataHasseiGaku10KessanNashi = motoRow.KashikataHasseiGaku10KessanNashi * seifuKbn
        sakiRow.KashikataHasseiGaku11KessanNashi = motoRow.KashikataHasseiGaku11KessanNashi * seifuKbn
        sakiRow.KashikataHasseiGaku12KessanNashi = motoRow.KashikataHasseiGaku12KessanNashi * seifuKbn
        sakiRow.KashikataHasseiGaku13KessanNashi = motoRow.KashikataHasseiGaku13KessanNashi * seifuKbn

        sakiRow.HasseiGaku1KessanNashi = motoRow.HasseiGaku1KessanNashi * seifuKbn
        sakiRow.HasseiGaku2KessanNashi = motoRow.HasseiGaku2KessanNashi * seifuKbn
        sakiRow.HasseiGaku3KessanNashi = motoRow.HasseiGaku3KessanNashi * seifuKbn
        sakiRow.HasseiGaku4KessanNashi = motoRow.HasseiGaku4KessanNashi * seifuKbn
        sakiRow.HasseiGaku5KessanNashi = motoRow.HasseiGaku5KessanNashi * seifuKbn
        sakiRow.HasseiGaku6KessanNashi = motoRow.HasseiGaku6KessanNashi * seifuKbn
        sakiRow.HasseiGaku7KessanNashi = motoRow.HasseiGaku7KessanNashi * seifuKbn
        sakiRow.HasseiGaku8KessanNashi = motoRow.HasseiGaku8KessanNashi * seifuKbn
        sakiRow.HasseiGaku9KessanNashi = motoRow.HasseiGaku9KessanNashi * seifuKbn
        sakiRow.HasseiGaku10KessanNashi = motoRow.HasseiGaku10KessanNashi * seifuKbn
        sakiRow.HasseiGaku11KessanNashi = motoRow.HasseiGaku11KessanNashi * seifuKbn
        sakiRow.HasseiGaku12KessanNashi = motoRow.HasseiGaku12KessanNashi * seifuKbn
        sakiRow.HasseiGaku13KessanNashi = motoRow.HasseiGaku13KessanNashi * seifuKbn

        sakiRow.Zandaka1KessanNashi = motoRow.Zandaka1KessanNashi * seifuKbn
        sakiRow.Zandaka2KessanNashi = motoRow.Zandaka2KessanNashi * seifuKbn
        sakiRow.Zandaka3KessanNashi = motoRow.Zandaka3KessanNashi * seifuKbn
        sakiRow.Zandaka4KessanNashi = motoRow.Zandaka4KessanNashi * seifuKbn
        sakiRow.Zandaka5KessanNashi = motoRow.Zandaka5KessanNashi * seifuKbn
        sakiRow.Zandaka6KessanNashi = motoRow.Zandaka6KessanNashi * seifuKbn
        sakiRow.Zandaka7KessanNashi = motoRow.Zandaka7KessanNashi * seifuKbn
        sakiRow.Zandaka8KessanNashi = motoRow.Zandaka8KessanNashi * seifuKbn
        sakiRow.Zandaka9KessanNashi = motoRow.Zandaka9KessanNashi * seifuKbn
        sakiRow.Zandaka10KessanNashi = motoRow.Zandaka10KessanNashi * seifuKbn
        sakiRow.Zandaka11KessanNashi = motoRow.Zandaka11KessanNashi * seifuKbn
        sakiRow.Zandaka12KessanNashi = motoRow.Zandaka12KessanNashi * seifuKbn
        sakiRow.Zandaka13KessanNashi = motoRow.Zandaka13KessanNashi * seifuKbn

        sakiRow.HaifuHasseiGaku1KessanNashi = motoRow.HaifuHasseiGaku1KessanNashi * seifuKbn
        sakiRow.HaifuHasseiGaku2KessanNashi = motoRow.HaifuHasseiGaku2KessanNashi * seifuKbn
        sakiRow.HaifuHasseiGaku3KessanNashi = motoRow.HaifuHasseiGaku3KessanNashi * seifuKbn
        sakiRow.HaifuHasseiGaku4KessanNashi = motoRow.HaifuHasseiGaku4KessanNashi * seifuKbn
        sakiRow.HaifuHasseiGaku5KessanNashi = motoRow.HaifuHasseiGaku5KessanNashi * seifuKbn
        sakiRow.HaifuHasseiGaku6KessanNashi = motoRow.HaifuHasseiGaku6KessanNashi * seifuKbn
        sakiRow.HaifuHasseiGaku7KessanNashi = motoRow.HaifuHasseiGaku7KessanNashi * seifuKbn
        sakiRow.HaifuHasseiGaku8KessanNashi = motoRow.HaifuHasseiGaku8KessanNashi * seifuKbn
        sakiRow.HaifuHasseiGaku9KessanNashi = motoRow.HaifuHasseiGaku9KessanNashi * seifuKbn
        sakiRow.HaifuHasseiGaku10KessanNashi = motoRow.HaifuHasseiGaku10KessanNashi * seifuKbn
        sakiRow.HaifuHasseiGaku11KessanNashi = motoRow.HaifuHasseiGaku11KessanNashi * seifuKbn
        sakiRow.HaifuHasseiGaku12KessanNashi = motoRow.HaifuHasseiGaku12KessanNashi * seifuKbn
        sakiRow.HaifuHasseiGaku13KessanNashi = motoRow.HaifuHasseiGaku13KessanNashi * seifuKbn

        sakiRow.HaifuRuikeiGaku1KessanNashi = motoRow.HaifuRuikeiGaku1KessanNashi * seifuKbn
        sakiRow.HaifuRuikeiGaku2KessanNashi = motoRow.HaifuRuikeiGaku2KessanNashi * seifuKbn
        sakiRow.HaifuRuikeiGaku3KessanNashi = motoRow.HaifuRuikeiGaku3KessanNashi * seifuKbn
        sakiRow.HaifuRuikeiGaku4KessanNashi = motoRow.HaifuRuikeiGaku4KessanNashi * seifuKbn
        sakiRow.HaifuRuikeiGaku5KessanNashi = motoRow.HaifuRuikeiGaku5KessanNashi * seifuKbn
        sakiRow.HaifuRuikeiGaku6KessanNashi = motoRow.HaifuRuikeiGaku6KessanNashi * seifuKbn
        sakiRow.HaifuRuikeiGaku7KessanNashi = motoRow.HaifuRuikeiGaku7KessanNashi * seifuKbn
        sakiRow.HaifuRuikeiGaku8KessanNashi = motoRow.HaifuRuikeiGaku8KessanNashi * seifuKbn
        sakiRow.HaifuRuikeiGaku9KessanNashi = motoRow.HaifuRuikeiGaku9KessanNashi * seifuKbn
        sakiRow.HaifuRuikeiGaku10KessanNashi = motoRow.HaifuRuikeiGaku10KessanNashi * seifuKbn
        sakiRow.HaifuRuikeiGaku11KessanNashi = motoRow.HaifuRuikeiGaku11KessanNashi * seifuKbn
        sakiRow.HaifuRuikeiGaku12KessanNashi = motoRow.HaifuRuikeiGaku12KessanNashi * seifuKbn
        sakiRow.HaifuRuikeiGaku13KessanNashi = motoRow.HaifuRuikeiGaku13KessanNashi * seifuKbn

        ' The plain columns, read when KessanShiwakeKbn is True, follow the same pattern as the
        ' KessanNashi columns above.
        sakiRow.KarikataHasseiGaku1 = motoRow.KarikataHasseiGaku1 * seifuKbn
        sakiRow.KarikataHasseiGaku2 = motoRow.KarikataHasseiGaku2 * seifuKbn
        sakiRow.KarikataHasseiGaku3 = motoRow.KarikataHasseiGaku3 * seifuKbn
        sakiRow.KarikataHasseiGaku4 = motoRow.KarikataHasseiGaku4 * seifuKbn
        sakiRow.KarikataHasseiGaku5 = motoRow.KarikataHasseiGaku5 * seifuKbn
        sakiRow.KarikataHasseiGaku6 = motoRow.KarikataHasseiGaku6 * seifuKbn
        sakiRow.KarikataHasseiGaku7 = motoRow.KarikataHasseiGaku7 * seifuKbn
        sakiRow.KarikataHasseiGaku8 = motoRow.KarikataHasseiGaku8 * seifuKbn
        sakiRow.KarikataHasseiGaku9 = motoRow.KarikataHasseiGaku9 * seifuKbn
        sakiRow.KarikataHasseiGaku10 = motoRow.KarikataHasseiGaku10 * seifuKbn
        sakiRow.KarikataHasseiGaku11 = motoRow.KarikataHasseiGaku11 * seifuKbn
        sakiRow.KarikataHasseiGaku12 = motoRow.KarikataHasseiGaku12 * seifuKbn
        sakiRow.KarikataHasseiGaku13 = motoRow.KarikataHasseiGaku13 * seifuKbn

        sakiRow.KashikataHasseiGaku1 = motoRow.KashikataHasseiGaku1 * seifuKbn
        sakiRow.KashikataHasseiGaku2 = motoRow.KashikataHasseiGaku2 * seifuKbn
        sakiRow.KashikataHasseiGaku3 = motoRow.KashikataHasseiGaku3 * seifuKbn
        sakiRow.KashikataHasseiGaku4 = motoRow.KashikataHasseiGaku4 * seifuKbn
        sakiRow.KashikataHasseiGaku5 = motoRow.KashikataHasseiGaku5 * seifuKbn
        sakiRow.KashikataHasseiGaku6 = motoRow.KashikataHasseiGaku6 * seifuKbn
        sakiRow.KashikataHasseiGaku7 = motoRow.KashikataHasseiGaku7 * seifuKbn
        sakiRow.KashikataHasseiGaku8 = motoRow.KashikataHasseiGaku8 * seifuKbn
        sakiRow.KashikataHasseiGaku9 = motoRow.KashikataHasseiGaku9 * seifuKbn
        sakiRow.KashikataHasseiGaku10 = motoRow.KashikataHasseiGaku10 * seifuKbn
        sakiRow.KashikataHasseiGaku11 = motoRow.KashikataHasseiGaku11 * seifuKbn
        sakiRow.KashikataHasseiGaku12 = motoRow.KashikataHasseiGaku12 * seifuKbn
        sakiRow.KashikataHasseiGaku13 = motoRow.KashikataHasseiGaku13 * seifuKbn

        sakiRow.HasseiGaku1 = motoRow.HasseiGaku1 * seifuKbn
        sakiRow.HasseiGaku2 = motoRow.HasseiGaku2 * seifuKbn
        sakiRow.HasseiGaku3 = motoRow.HasseiGaku3 * seifuKbn
        sakiRow.HasseiGaku4 = motoRow.HasseiGaku4 * seifuKbn
        sakiRow.HasseiGaku5 = motoRow.HasseiGaku5 * seifuKbn
        sakiRow.HasseiGaku6 = motoRow.HasseiGaku6 * seifuKbn
        sakiRow.HasseiGaku7 = motoRow.HasseiGaku7 * seifuKbn
        sakiRow.HasseiGaku8 = motoRow.HasseiGaku8 * seifuKbn
        sakiRow.HasseiGaku9 = motoRow.HasseiGaku9 * seifuKbn
        sakiRow.HasseiGaku10 = motoRow.HasseiGaku10 * seifuKbn
        sakiRow.HasseiGaku11 = motoRow.HasseiGaku11 * seifuKbn
        sakiRow.HasseiGaku12 = motoRow.HasseiGaku12 * seifuKbn
        sakiRow.HasseiGaku13 = motoRow.HasseiGaku13 * seifuKbn

        sakiRow.Zandaka1 = motoRow.Zandaka1 * seifuKbn
        sakiRow.Zandaka2 = motoRow.Zandaka2 * seifuKbn
        sakiRow.Zandaka3 = motoRow.Zandaka3 * seifuKbn
        sakiRow.Zandaka4 = motoRow.Zandaka4 * seifuKbn
        sakiRow.Zandaka5 = motoRow.Zandaka5 * seifuKbn
        sakiRow.Zandaka6 = motoRow.Zandaka6 * seifuKbn
        sakiRow.Zandaka7 = motoRow.Zandaka7 * seifuKbn
        sakiRow.Zandaka8 = motoRow.Zandaka8 * seifuKbn
        sakiRow.Zandaka9 = motoRow.Zandaka9 * seifuKbn
        sakiRow.Zandaka10 = motoRow.Zandaka10 * seifuKbn
        sakiRow.Zandaka11 = motoRow.Zandaka11 * seifuKbn
        sakiRow.Zandaka12 = motoRow.Zandaka12 * seifuKbn
        sakiRow.Zandaka13 = motoRow.Zandaka13 * seifuKbn

        sakiRow.HaifuHasseiGaku1 = motoRow.HaifuHasseiGaku1 * seifuKbn
        sakiRow.HaifuHasseiGaku2 = motoRow.HaifuHasseiGaku2 * seifuKbn
        sakiRow.HaifuHasseiGaku3 = motoRow.HaifuHasseiGaku3 * seifuKbn
        sakiRow.HaifuHasseiGaku4 = motoRow.HaifuHasseiGaku4 * seifuKbn
        sakiRow.HaifuHasseiGaku5 = motoRow.HaifuHasseiGaku5 * seifuKbn
        sakiRow.HaifuHasseiGaku6 = motoRow.HaifuHasseiGaku6 * seifuKbn
        sakiRow.HaifuHasseiGaku7 = motoRow.HaifuHasseiGaku7 * seifuKbn
        sakiRow.HaifuHasseiGaku8 = motoRow.HaifuHasseiGaku8 * seifuKbn
        sakiRow.HaifuHasseiGaku9 = motoRow.HaifuHasseiGaku9 * seifuKbn
        sakiRow.HaifuHasseiGaku10 = motoRow.HaifuHasseiGaku10 * seifuKbn
        sakiRow.HaifuHasseiGaku11 = motoRow.HaifuHasseiGaku11 * seifuKbn
        sakiRow.HaifuHasseiGaku12 = motoRow.HaifuHasseiGaku12 * seifuKbn
        sakiRow.HaifuHasseiGaku13 = motoRow.HaifuHasseiGaku13 * seifuKbn

        sakiRow.HaifuRuikeiGaku1 = motoRow.HaifuRuikeiGaku1 * seifuKbn
        sakiRow.HaifuRuikeiGaku2 = motoRow.HaifuRuikeiGaku2 * seifuKbn
        sakiRow.HaifuRuikeiGaku3 = motoRow.HaifuRuikeiGaku3 * seifuKbn
        sakiRow.HaifuRuikeiGaku4 = motoRow.HaifuRuikeiGaku4 * seifuKbn
        sakiRow.HaifuRuikeiGaku5 = motoRow.HaifuRuikeiGaku5 * seifuKbn
        sakiRow.HaifuRuikeiGaku6 = motoRow.HaifuRuikeiGaku6 * seifuKbn
        sakiRow.HaifuRuikeiGaku7 = motoRow.HaifuRuikeiGaku7 * seifuKbn
        sakiRow.HaifuRuikeiGaku8 = motoRow.HaifuRuikeiGaku8 * seifuKbn
        sakiRow.HaifuRuikeiGaku9 = motoRow.HaifuRuikeiGaku9 * seifuKbn
        sakiRow.HaifuRuikeiGaku10 = motoRow.HaifuRuikeiGaku10 * seifuKbn
        sakiRow.HaifuRuikeiGaku11 = motoRow.HaifuRuikeiGaku11 * seifuKbn
        sakiRow.HaifuRuikeiGaku12 = motoRow.HaifuRuikeiGaku12 * seifuKbn
        sakiRow.HaifuRuikeiGaku13 = motoRow.HaifuRuikeiGaku13 * seifuKbn

        Return sakiRow

    End Function

    ''' <summary>
    ''' 科目に対応する各額の合計残高データを作成するメソッド
    ''' </summary>
    ''' <param name="sakiRow">(代入先)部門別発生残高用SW結果データレコード</param>
    ''' <param name="motoRow">(代入元)部門別合計残高実績データ</param>
    ''' <param name="chohyoOrderExRow">帳票順序エクステンド情報(ﾋﾞｭｰ)データレコード</param>
    ''' <returns>部門別予算管理帳票データ </returns>
    ''' <remarks></remarks>
    Private Function JoinBumonGokeiZandakaData(ByVal sakiRow As CZaiBumonGokeiZandakaData.C_ZaiBumonGokeiZandakaRow, _
                     ByVal motoRow As CZaiBumonGokeiZandakaData.C_ZaiBumonGokeiZandakaRow, _
                     ByVal chohyoOrderExRow() As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow) As CZaiBumonGokeiZandakaData.C_ZaiBumonGokeiZandakaRow

        Dim seifuKbn As Decimal = 1

        ' The sign comes from the first order row that refers to this balance row's account and
        ' has GyoKbn "0" with KamokuTotalSeifuKbn "M". Otherwise the row is added unchanged.
        ' Example: accounts with Zandaka5 of 600,000 and 200,000, the second one marked, give
        ' 400,000.
        For count As Integer = 0 To chohyoOrderExRow.Length - 1
            '2008/02　対応あるデータの場合かつ　行区分０かつ出力合計正負区分がMの場合
            If motoRow.GokeiNaibuID = chohyoOrderExRow(count).InyoKamokuNaibuID AndAlso _
                chohyoOrderExRow(count).GyoKbn.Equals("0") AndAlso _
                chohyoOrderExRow(count).KamokuTotalSeifuKbn.Equals("M") Then
                seifuKbn = -1
                Exit For
            End If
        Next


        ' Accumulates into the same 156 columns that SetBumonGokeiZandakaDataSeifuKbn copies. The
        ' two lists must stay identical for merged lines to match single-account lines.
        sakiRow.KarikataHasseiGaku1KessanNashi += motoRow.KarikataHasseiGaku1KessanNashi * seifuKbn
        sakiRow.KarikataHasseiGaku2KessanNashi += motoRow.KarikataHasseiGaku2KessanNashi * seifuKbn
        sakiRow.KarikataHasseiGaku3KessanNashi += motoRow.KarikataHasseiGaku3KessanNashi * seifuKbn
        sakiRow.KarikataHasseiGaku4KessanNashi += motoRow.KarikataHasseiGaku4KessanNashi * seifuKbn
        sakiRow.KarikataHasseiGaku5KessanNashi += motoRow.KarikataHasseiGaku5KessanNashi * seifuKbn
        sakiRow.KarikataHasseiGaku6KessanNashi += motoRow.KarikataHasseiGaku6KessanNashi * seifuKbn
        sakiRow.KarikataHasseiGaku7KessanNashi += motoRow.KarikataHasseiGaku7KessanNashi * seifuKbn
        sakiRow.KarikataHasseiGaku8KessanNashi += motoRow.KarikataHasseiGaku8KessanNashi * seifuKbn
        sakiRow.KarikataHasseiGaku9KessanNashi += motoRow.KarikataHasseiGaku9KessanNashi * seifuKbn
        sakiRow.KarikataHasseiGaku10KessanNashi += motoRow.KarikataHasseiGaku10KessanNashi * seifuKbn
        sakiRow.KarikataHasseiGaku11KessanNashi += motoRow.KarikataHasseiGaku11KessanNashi * seifuKbn
        sakiRow.KarikataHasseiGaku12KessanNashi += motoRow.KarikataHasseiGaku12KessanNashi * seifuKbn
        sakiRow.KarikataHasseiGaku13KessanNashi += motoRow.KarikataHasseiGaku13KessanNashi * seifuKbn

        sakiRow.KashikataHasseiGaku1KessanNashi += motoRow.KashikataHasseiGaku1KessanNashi * seifuKbn
        sakiRow.KashikataHasseiGaku2KessanNashi += motoRow.KashikataHasseiGaku2KessanNashi * seifuKbn
        sakiRow.KashikataHasseiGaku3KessanNashi += motoRow.KashikataHasseiGaku3KessanNashi * seifuKbn
        sakiRow.KashikataHasseiGaku4KessanNashi += motoRow.KashikataHasseiGaku4KessanNashi * seifuKbn
        sakiRow.KashikataHasseiGaku5KessanNashi += motoRow.KashikataHasseiGaku5KessanNashi * seifuKbn
        sakiRow.KashikataHasseiGaku6KessanNashi += motoRow.KashikataHasseiGaku6KessanNashi * seifuKbn
        sakiRow.KashikataHasseiGaku7KessanNashi += motoRow.KashikataHasseiGaku7KessanNashi * seifuKbn
        sakiRow.KashikataHasseiGaku8KessanNashi += motoRow.KashikataHasseiGaku8KessanNashi * seifuKbn
        sakiRow.KashikataHasseiGaku9KessanNashi += motoRow.KashikataHasseiGaku9KessanNashi * seifuKbn
        sakiRow.KashikataHasseiGaku10KessanNashi += motoRow.KashikataHasseiGaku10KessanNashi * seifuKbn
        sakiRow.KashikataHasseiGaku11KessanNashi += motoRow.KashikataHasseiGaku11KessanNashi * seifuKbn
        sakiRow.KashikataHasseiGaku12KessanNashi += motoRow.KashikataHasseiGaku12KessanNashi * seifuKbn
        sakiRow.KashikataHasseiGaku13KessanNashi += motoRow.KashikataHasseiGaku13KessanNashi * seifuKbn

        sakiRow.HasseiGaku1KessanNashi += motoRow.HasseiGaku1KessanNashi * seifuKbn
        sakiRow.HasseiGaku2KessanNashi += motoRow.HasseiGaku2KessanNashi * seifuKbn
        sakiRow.HasseiGaku3KessanNashi += motoRow.HasseiGaku3KessanNashi * seifuKbn
        sakiRow.HasseiGaku4KessanNashi += motoRow.HasseiGaku4KessanNashi * seifuKbn
        sakiRow.HasseiGaku5KessanNashi += motoRow.HasseiGaku5KessanNashi * seifuKbn
        sakiRow.HasseiGaku6KessanNashi += motoRow.HasseiGaku6KessanNashi * seifuKbn
        sakiRow.HasseiGaku7KessanNashi += motoRow.HasseiGaku7KessanNashi * seifuKbn
        sakiRow.HasseiGaku8KessanNashi += motoRow.HasseiGaku8KessanNashi * seifuKbn
        sakiRow.HasseiGaku9KessanNashi += motoRow.HasseiGaku9KessanNashi * seifuKbn
        sakiRow.HasseiGaku10KessanNashi += motoRow.HasseiGaku10KessanNashi * seifuKbn
        sakiRow.HasseiGaku11KessanNashi += motoRow.HasseiGaku11KessanNashi * seifuKbn
        sakiRow.HasseiGaku12KessanNashi += motoRow.HasseiGaku12KessanNashi * seifuKbn
        sakiRow.HasseiGaku13KessanNashi += motoRow.HasseiGaku13KessanNashi * seifuKbn

        sakiRow.Zandaka1KessanNashi += motoRow.Zandaka1KessanNashi * seifuKbn
        sakiRow.Zandaka2KessanNashi += motoRow.Zandaka2KessanNashi * seifuKbn
        sakiRow.Zandaka3KessanNashi += motoRow.Zandaka3KessanNashi * seifuKbn
        sakiRow.Zandaka4KessanNashi += motoRow.Zandaka4KessanNashi * seifuKbn
        sakiRow.Zandaka5KessanNashi += motoRow.Zandaka5KessanNashi * seifuKbn
        sakiRow.Zandaka6KessanNashi += motoRow.Zandaka6KessanNashi * seifuKbn
        sakiRow.Zandaka7KessanNashi += motoRow.Zandaka7KessanNashi * seifuKbn
        sakiRow.Zandaka8KessanNashi += motoRow.Zandaka8KessanNashi * seifuKbn
        sakiRow.Zandaka9KessanNashi += motoRow.Zandaka9KessanNashi * seifuKbn
        sakiRow.Zandaka10KessanNashi += motoRow.Zandaka10KessanNashi * seifuKbn
        sakiRow.Zandaka11KessanNashi += motoRow.Zandaka11KessanNashi * seifuKbn
        sakiRow.Zandaka12KessanNashi += motoRow.Zandaka12KessanNashi * seifuKbn
        sakiRow.Zandaka13KessanNashi += motoRow.Zandaka13KessanNashi * seifuKbn

        sakiRow.HaifuHasseiGaku1KessanNashi += motoRow.HaifuHasseiGaku1KessanNashi * seifuKbn
        sakiRow.HaifuHasseiGaku2KessanNashi += motoRow.HaifuHasseiGaku2KessanNashi * seifuKbn
        sakiRow.HaifuHasseiGaku3KessanNashi += motoRow.HaifuHasseiGaku3KessanNashi * seifuKbn
        sakiRow.HaifuHasseiGaku4KessanNashi += motoRow.HaifuHasseiGaku4KessanNashi * seifuKbn
        sakiRow.HaifuHasseiGaku5KessanNashi += motoRow.HaifuHasseiGaku5KessanNashi * seifuKbn
        sakiRow.HaifuHasseiGaku6KessanNashi += motoRow.HaifuHasseiGaku6KessanNashi * seifuKbn
        sakiRow.HaifuHasseiGaku7KessanNashi += motoRow.HaifuHasseiGaku7KessanNashi * seifuKbn
        sakiRow.HaifuHasseiGaku8KessanNashi += motoRow.HaifuHasseiGaku8KessanNashi * seifuKbn
        sakiRow.HaifuHasseiGaku9KessanNashi += motoRow.HaifuHasseiGaku9KessanNashi * seifuKbn
        sakiRow.HaifuHasseiGaku10KessanNashi += motoRow.HaifuHasseiGaku10KessanNashi * seifuKbn
        sakiRow.HaifuHasseiGaku11KessanNashi += motoRow.HaifuHasseiGaku11KessanNashi * seifuKbn
        sakiRow.HaifuHasseiGaku12KessanNashi += motoRow.HaifuHasseiGaku12KessanNashi * seifuKbn
        sakiRow.HaifuHasseiGaku13KessanNashi += motoRow.HaifuHasseiGaku13KessanNashi * seifuKbn

        sakiRow.HaifuRuikeiGaku1KessanNashi += motoRow.HaifuRuikeiGaku1KessanNashi * seifuKbn
        sakiRow.HaifuRuikeiGaku2KessanNashi += motoRow.HaifuRuikeiGaku2KessanNashi * seifuKbn
        sakiRow.HaifuRuikeiGaku3KessanNashi += motoRow.HaifuRuikeiGaku3KessanNashi * seifuKbn
        sakiRow.HaifuRuikeiGaku4KessanNashi += motoRow.HaifuRuikeiGaku4KessanNashi * seifuKbn
        sakiRow.HaifuRuikeiGaku5KessanNashi += motoRow.HaifuRuikeiGaku5KessanNashi * seifuKbn
        sakiRow.HaifuRuikeiGaku6KessanNashi += motoRow.HaifuRuikeiGaku6KessanNashi * seifuKbn
        sakiRow.HaifuRuikeiGaku7KessanNashi += motoRow.HaifuRuikeiGaku7KessanNashi * seifuKbn
        sakiRow.HaifuRuikeiGaku8KessanNashi += motoRow.HaifuRuikeiGaku8KessanNashi * seifuKbn
        sakiRow.HaifuRuikeiGaku9KessanNashi += motoRow.HaifuRuikeiGaku9KessanNashi * seifuKbn
        sakiRow.HaifuRuikeiGaku10KessanNashi += motoRow.HaifuRuikeiGaku10KessanNashi * seifuKbn
        sakiRow.HaifuRuikeiGaku11KessanNashi += motoRow.HaifuRuikeiGaku11KessanNashi * seifuKbn
        sakiRow.HaifuRuikeiGaku12KessanNashi += motoRow.HaifuRuikeiGaku12KessanNashi * seifuKbn
        sakiRow.HaifuRuikeiGaku13KessanNashi += motoRow.HaifuRuikeiGaku13KessanNashi * seifuKbn

        ' The plain columns accumulate in the same way as the KessanNashi columns above.
        sakiRow.KarikataHasseiGaku1 += motoRow.KarikataHasseiGaku1 * seifuKbn
        sakiRow.KarikataHasseiGaku2 += motoRow.KarikataHasseiGaku2 * seifuKbn
        sakiRow.KarikataHasseiGaku3 += motoRow.KarikataHasseiGaku3 * seifuKbn
        sakiRow.KarikataHasseiGaku4 += motoRow.KarikataHasseiGaku4 * seifuKbn
        sakiRow.KarikataHasseiGaku5 += motoRow.KarikataHasseiGaku5 * seifuKbn
        sakiRow.KarikataHasseiGaku6 += motoRow.KarikataHasseiGaku6 * seifuKbn
        sakiRow.KarikataHasseiGaku7 += motoRow.KarikataHasseiGaku7 * seifuKbn
        sakiRow.KarikataHasseiGaku8 += motoRow.KarikataHasseiGaku8 * seifuKbn
        sakiRow.KarikataHasseiGaku9 += motoRow.KarikataHasseiGaku9 * seifuKbn
        sakiRow.KarikataHasseiGaku10 += motoRow.KarikataHasseiGaku10 * seifuKbn
        sakiRow.KarikataHasseiGaku11 += motoRow.KarikataHasseiGaku11 * seifuKbn
        sakiRow.KarikataHasseiGaku12 += motoRow.KarikataHasseiGaku12 * seifuKbn
        sakiRow.KarikataHasseiGaku13 += motoRow.KarikataHasseiGaku13 * seifuKbn

        sakiRow.KashikataHasseiGaku1 += motoRow.KashikataHasseiGaku1 * seifuKbn
        sakiRow.KashikataHasseiGaku2 += motoRow.KashikataHasseiGaku2 * seifuKbn
        sakiRow.KashikataHasseiGaku3 += motoRow.KashikataHasseiGaku3 * seifuKbn
        sakiRow.KashikataHasseiGaku4 += motoRow.KashikataHasseiGaku4 * seifuKbn
        sakiRow.KashikataHasseiGaku5 += motoRow.KashikataHasseiGaku5 * seifuKbn
        sakiRow.KashikataHasseiGaku6 += motoRow.KashikataHasseiGaku6 * seifuKbn
        sakiRow.KashikataHasseiGaku7 += motoRow.KashikataHasseiGaku7 * seifuKbn
        sakiRow.KashikataHasseiGaku8 += motoRow.KashikataHasseiGaku8 * seifuKbn
        sakiRow.KashikataHasseiGaku9 += motoRow.KashikataHasseiGaku9 * seifuKbn
        sakiRow.KashikataHasseiGaku10 += motoRow.KashikataHasseiGaku10 * seifuKbn
        sakiRow.KashikataHasseiGaku11 += motoRow.KashikataHasseiGaku11 * seifuKbn
        sakiRow.KashikataHasseiGaku12 += motoRow.KashikataHasseiGaku12 * seifuKbn
        sakiRow.KashikataHasseiGaku13 += motoRow.KashikataHasseiGaku13 * seifuKbn

        sakiRow.HasseiGaku1 += motoRow.HasseiGaku1 * seifuKbn
        sakiRow.HasseiGaku2 += motoRow.HasseiGaku2 * seifuKbn
        sakiRow.HasseiGaku3 += motoRow.HasseiGaku3 * seifuKbn
        sakiRow.HasseiGaku4 += motoRow.HasseiGaku4 * seifuKbn
        sakiRow.HasseiGaku5 += motoRow.HasseiGaku5 * seifuKbn
        sakiRow.HasseiGaku6 += motoRow.HasseiGaku6 * seifuKbn
        sakiRow.HasseiGaku7 += motoRow.HasseiGaku7 * seifuKbn
        sakiRow.HasseiGaku8 += motoRow.HasseiGaku8 * seifuKbn
        sakiRow.HasseiGaku9 += motoRow.HasseiGaku9 * seifuKbn
        sakiRow.HasseiGaku10 += motoRow.HasseiGaku10 * seifuKbn
        sakiRow.HasseiGaku11 += motoRow.HasseiGaku11 * seifuKbn
        sakiRow.HasseiGaku12 += motoRow.HasseiGaku12 * seifuKbn
        sakiRow.HasseiGaku13 += motoRow.HasseiGaku13 * seifuKbn

        sakiRow.Zandaka1 += motoRow.Zandaka1 * seifuKbn
        sakiRow.Zandaka2 += motoRow.Zandaka2 * seifuKbn
        sakiRow.Zandaka3 += motoRow.Zandaka3 * seifuKbn
        sakiRow.Zandaka4 += motoRow.Zandaka4 * seifuKbn
        sakiRow.Zandaka5 += motoRow.Zandaka5 * seifuKbn
        sakiRow.Zandaka6 += motoRow.Zandaka6 * seifuKbn
        sakiRow.Zandaka7 += motoRow.Zandaka7 * seifuKbn
        sakiRow.Zandaka8 += motoRow.Zandaka8 * seifuKbn
        sakiRow.Zandaka9 += motoRow.Zandaka9 * seifuKbn
        sakiRow.Zandaka10 += motoRow.Zandaka10 * seifuKbn
        sakiRow.Zandaka11 += motoRow.Zandaka11 * seifuKbn
        sakiRow.Zandaka12 += motoRow.Zandaka12 * seifuKbn
        sakiRow.Zandaka13 += motoRow.Zandaka13 * seifuKbn

        sakiRow.HaifuHasseiGaku1 += motoRow.HaifuHasseiGaku1 * seifuKbn
        sakiRow.HaifuHasseiGaku2 += motoRow.HaifuHasseiGaku2 * seifuKbn
        sakiRow.HaifuHasseiGaku3 += motoRow.HaifuHasseiGaku3 * seifuKbn
        sakiRow.HaifuHasseiGaku4 += motoRow.HaifuHasseiGaku4 * seifuKbn
        sakiRow.HaifuHasseiGaku5 += motoRow.HaifuHasseiGaku5 * seifuKbn
        sakiRow.HaifuHasseiGaku6 += motoRow.HaifuHasseiGaku6 * seifuKbn
        sakiRow.HaifuHasseiGaku7 += motoRow.HaifuHasseiGaku7 * seifuKbn
        sakiRow.HaifuHasseiGaku8 += motoRow.HaifuHasseiGaku8 * seifuKbn
        sakiRow.HaifuHasseiGaku9 += motoRow.HaifuHasseiGaku9 * seifuKbn
        sakiRow.HaifuHasseiGaku10 += motoRow.HaifuHasseiGaku10 * seifuKbn
        sakiRow.HaifuHasseiGaku11 += motoRow.HaifuHasseiGaku11 * seifuKbn
        sakiRow.HaifuHasseiGaku12 += motoRow.HaifuHasseiGaku12 * seifuKbn
        sakiRow.HaifuHasseiGaku13 += motoRow.HaifuHasseiGaku13 * seifuKbn

        sakiRow.HaifuRuikeiGaku1 += motoRow.HaifuRuikeiGaku1 * seifuKbn
        sakiRow.HaifuRuikeiGaku2 += motoRow.HaifuRuikeiGaku2 * seifuKbn
        sakiRow.HaifuRuikeiGaku3 += motoRow.HaifuRuikeiGaku3 * seifuKbn
        sakiRow.HaifuRuikeiGaku4 += motoRow.HaifuRuikeiGaku4 * seifuKbn
        sakiRow.HaifuRuikeiGaku5 += motoRow.HaifuRuikeiGaku5 * seifuKbn
        sakiRow.HaifuRuikeiGaku6 += motoRow.HaifuRuikeiGaku6 * seifuKbn
        sakiRow.HaifuRuikeiGaku7 += motoRow.HaifuRuikeiGaku7 * seifuKbn
        sakiRow.HaifuRuikeiGaku8 += motoRow.HaifuRuikeiGaku8 * seifuKbn
        sakiRow.HaifuRuikeiGaku9 += motoRow.HaifuRuikeiGaku9 * seifuKbn
        sakiRow.HaifuRuikeiGaku10 += motoRow.HaifuRuikeiGaku10 * seifuKbn
        sakiRow.HaifuRuikeiGaku11 += motoRow.HaifuRuikeiGaku11 * seifuKbn
        sakiRow.HaifuRuikeiGaku12 += motoRow.HaifuRuikeiGaku12 * seifuKbn
        sakiRow.HaifuRuikeiGaku13 += motoRow.HaifuRuikeiGaku13 * seifuKbn

        Return sakiRow

    End Function

    ''' <summary>
    ''' 正負区分に対応した部門別合計科目予算データを作成するメソッド
    ''' </summary>
    ''' <param name="targetRow">代入先部門別合計科目予算行</param>
    ''' <param name="sourceRow">代入元部門別合計科目予算行</param>
    ''' <param name="chohyoOrderExRow">帳票順序データ</param>
    ''' <returns>部門別予算管理帳票データ </returns>
    ''' <remarks></remarks>
    Private Function SetBumonGokeiKamokuYosanDataSeifuKbn(ByVal targetRow As CZaiBumonGokeiKamokuYosanData.C_ZaiBumonGokeiKamokuYosanRow, _
                             ByVal sourceRow As CZaiBumonGokeiKamokuYosanData.C_ZaiBumonGokeiKamokuYosanRow, _
                             ByVal chohyoOrderExRow As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow) As CZaiBumonGokeiKamokuYosanData.C_ZaiBumonGokeiKamokuYosanRow
        Dim seifuKbn As Decimal = 1

        ' '正負逆転の必要があれば、セットする。「5」は対象外    
        '【行区分が０かつ科目合計出力正負区分がＭの時】　　       <--*****「2008/02」追加                
        If chohyoOrderExRow.GyoKbn.Equals("0") AndAlso _
            chohyoOrderExRow.KamokuTotalSeifuKbn.Equals("M") Then
            seifuKbn = -1
        End If
        ' Copies the annual budget and the twelve monthly budgets, reversed under the same GyoKbn
        ' "0" and "M" rule as the balance helper.
        targetRow.NenYosanGaku = sourceRow.NenYosanGaku * seifuKbn
        targetRow.YosanGaku1 = sourceRow.YosanGaku1 * seifuKbn
        targetRow.YosanGaku2 = sourceRow.YosanGaku2 * seifuKbn
        targetRow.YosanGaku3 = sourceRow.YosanGaku3 * seifuKbn
        targetRow.YosanGaku4 = sourceRow.YosanGaku4 * seifuKbn
        targetRow.YosanGaku5 = sourceRow.YosanGaku5 * seifuKbn
        targetRow.YosanGaku6 = sourceRow.YosanGaku6 * seifuKbn
        targetRow.YosanGaku7 = sourceRow.YosanGaku7 * seifuKbn
        targetRow.YosanGaku8 = sourceRow.YosanGaku8 * seifuKbn
        targetRow.YosanGaku9 = sourceRow.YosanGaku9 * seifuKbn
        targetRow.YosanGaku10 = sourceRow.YosanGaku10 * seifuKbn
        targetRow.YosanGaku11 = sourceRow.YosanGaku11 * seifuKbn
        targetRow.YosanGaku12 = sourceRow.YosanGaku12 * seifuKbn

        Return targetRow

    End Function

    ''' <summary>
    ''' 正負区分に対応した部門別合計科目予算データを作成するメソッド
    ''' </summary>
    ''' <param name="targetRow">代入先部門別合計科目予算行</param>
    ''' <param name="sourceRow">代入元部門別合計科目予算行</param>
    ''' <param name="chohyoOrderExRow">帳票順序データ</param>
    ''' <returns>部門別予算管理帳票データ </returns>
    ''' <remarks></remarks>
    Private Function JoinBumonGokeiKamokuYosanData(ByVal targetRow As CZaiBumonGokeiKamokuYosanData.C_ZaiBumonGokeiKamokuYosanRow, _
                     ByVal sourceRow As CZaiBumonGokeiKamokuYosanData.C_ZaiBumonGokeiKamokuYosanRow, _
                     ByVal chohyoOrderExRow() As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow) As CZaiBumonGokeiKamokuYosanData.C_ZaiBumonGokeiKamokuYosanRow
        Dim seifuKbn As Decimal = 1

        ' Uses the same per-account sign lookup as JoinBumonGokeiZandakaData, and the 13 budget
        ' columns accumulate. Example: annual budgets of 1,000,000 and 300,000, the second one
        ' reversed, give 700,000.
        For count As Integer = 0 To chohyoOrderExRow.Length - 1
            '2008/02　対応あるデータで科目合計正負区分がＭの場合　**********************************************                                                           
            If sourceRow.GokeiNaibuID = chohyoOrderExRow(count).InyoKamokuNaibuID AndAlso _
                chohyoOrderExRow(count).GyoKbn.Equals("0") AndAlso _
                chohyoOrderExRow(count).KamokuTotalSeifuKbn.Equals("M") Then
                seifuKbn = -1
                Exit For
            End If
        Next


        targetRow.NenYosanGaku += sourceRow.NenYosanGaku * seifuKbn
        targetRow.YosanGaku1 += sourceRow.YosanGaku1 * seifuKbn
        targetRow.YosanGaku2 += sourceRow.YosanGaku2 * seifuKbn
        targetRow.YosanGaku3 += sourceRow.YosanGaku3 * seifuKbn
        targetRow.YosanGaku4 += sourceRow.YosanGaku4 * seifuKbn
        targetRow.YosanGaku5 += sourceRow.YosanGaku5 * seifuKbn
        targetRow.YosanGaku6 += sourceRow.YosanGaku6 * seifuKbn
        targetRow.YosanGaku7 += sourceRow.YosanGaku7 * seifuKbn
        targetRow.YosanGaku8 += sourceRow.YosanGaku8 * seifuKbn
        targetRow.YosanGaku9 += sourceRow.YosanGaku9 * seifuKbn
        targetRow.YosanGaku10 += sourceRow.YosanGaku10 * seifuKbn
        targetRow.YosanGaku11 += sourceRow.YosanGaku11 * seifuKbn
        targetRow.YosanGaku12 += sourceRow.YosanGaku12 * seifuKbn

        Return targetRow

    End Function

    ''' <summary>
    ''' 部門別予算管理帳票用明細データを作成するメソッド
    ''' </summary>
    ''' <param name="tsukisu">月数</param>
    ''' <param name="bumonYosanKanriOutputMeisaiRow">部門別予算管理用明細データレコード</param>
    ''' <param name="shijiData">指示画面入力情報</param>
    ''' <param name="syoriGokeiZandakaData">部門別合計残高実績データレコード</param>
    ''' <param name="yosanKanriOutputHeaderRow">部門別予算管理帳票用ヘッダーデータレコード</param>
    ''' <param name="bumonNaibuID">該当部門内部ID</param>
    ''' <param name="yosanKanriKbn">予算管理区分</param>
    ''' <param name="gyoRenban">行連番</param>
    ''' <param name="kasenKbn">下線区分</param>
    ''' <param name="seifuKbn">正負区分</param>
    ''' <returns>部門別予算管理帳票データ </returns>
    ''' <remarks></remarks>
    Private Function AddEdabanDataRow(ByVal tsukisu As Integer, _
                                    ByVal bumonYosanKanriOutputMeisaiRow As CZaiBumonYosanKanriOutputMeisaiData.C_ZaiBumonYosanKanriOutputMeisaiRow, _
                                    ByVal shijiData As ZaiBmYosanKanriShijiData, _
                                    ByVal syoriGokeiZandakaData As CZaiBumonGokeiZandakaData.C_ZaiBumonGokeiZandakaRow, _
                                    ByVal yosanKanriOutputHeaderRow() As CZaiBumonYosanKanriOutputHeaderData.C_ZaiBumonYosanKanriOutputHeaderRow, _
                                    ByVal bumonNaibuID As Integer, _
                                    ByVal yosanKanriKbn As Integer, _
                                    ByVal gyoRenban As Integer, _
                                    ByVal kasenKbn As String, _
                                    ByVal seifuKbn As Decimal) As CZaiBumonYosanKanriOutputMeisaiData.C_ZaiBumonYosanKanriOutputMeisaiRow
        ' Fills the branch row handed in by the caller, which was already created on the detail
        ' table. It gets Edaban 1 under the same section, line number and department, with no
        ' brackets.
        bumonYosanKanriOutputMeisaiRow.Tsukisu = tsukisu
        bumonYosanKanriOutputMeisaiRow.BumonNaibuID = bumonNaibuID
        bumonYosanKanriOutputMeisaiRow.YosanKanriKbn = yosanKanriKbn
        bumonYosanKanriOutputMeisaiRow.Renban = gyoRenban
        bumonYosanKanriOutputMeisaiRow.Edaban = 1

        bumonYosanKanriOutputMeisaiRow.SetKakko1Null()
        bumonYosanKanriOutputMeisaiRow.SetKakko2Null()
        '科目名称
        If shijiData.HaifuKbn = False Then  '内共通費を表示しない
            bumonYosanKanriOutputMeisaiRow.KamokuName = "(共通費配賦額)"
        Else
            bumonYosanKanriOutputMeisaiRow.KamokuName = "(内共通費配賦額)"
        End If
        '前月累計
        '前月時点の合計残高データが存在しない場合      
        If tsukisu = 1 Then
            '初月の場合
            bumonYosanKanriOutputMeisaiRow.SetZengetsuRuikeiNull()
        ElseIf Not IsNothing(syoriGokeiZandakaData) Then
            ' Amounts come from the allocation columns: the previous month's HaifuRuikeiGaku, and
            ' this month's HaifuHasseiGaku and HaifuRuikeiGaku, each times the main line's sign.
            ' Month 1 and lines without merged balance data get nulls.
            bumonYosanKanriOutputMeisaiRow.ZengetsuRuikei = Me.GetGokeiZandakaKingaku(tsukisu - 1, _
                                                            "HaifuRuikeiGaku", _
                                                            shijiData, _
                                                            syoriGokeiZandakaData) * seifuKbn
        Else
            bumonYosanKanriOutputMeisaiRow.SetZengetsuRuikeiNull()
        End If

        '当月発生
        If Not IsNothing(syoriGokeiZandakaData) Then
            bumonYosanKanriOutputMeisaiRow.TogetsuHassei = Me.GetGokeiZandakaKingaku(tsukisu, _
                                                            "HaifuHasseiGaku", _
                                                            shijiData, _
                                                            syoriGokeiZandakaData) * seifuKbn
        Else
            bumonYosanKanriOutputMeisaiRow.SetTogetsuHasseiNull()
        End If

        '当月累計
        If Not IsNothing(syoriGokeiZandakaData) Then
            bumonYosanKanriOutputMeisaiRow.TogetsuRuikei = Me.GetGokeiZandakaKingaku(tsukisu, _
                                                            "HaifuRuikeiGaku", _
                                                            shijiData, _
                                                            syoriGokeiZandakaData) * seifuKbn
        Else
            bumonYosanKanriOutputMeisaiRow.SetTogetsuRuikeiNull()
        End If

        ' 共通費データの場合空白にする為にNullにする
        bumonYosanKanriOutputMeisaiRow.SetUriageWariaiNull()
        ' All budget and rate fields are null, so those cells stay blank. The caller's zero test
        ' therefore covers only the six actual-based values.
        bumonYosanKanriOutputMeisaiRow.SetTogetsuYosanNull()
        bumonYosanKanriOutputMeisaiRow.SetTogetsuShokaritsuNull()
        bumonYosanKanriOutputMeisaiRow.SetRuikeiYosanNull()
        bumonYosanKanriOutputMeisaiRow.SetRuikeiShokaritsuNull()
        bumonYosanKanriOutputMeisaiRow.SetNenkanYosanNull()
        bumonYosanKanriOutputMeisaiRow.SetNenkanShokaritsuNull()


        '平均発生額
        '平均発生額＝月累計額／月数
        '但し、月数は指定期間の末月までの月数とする
        If tsukisu = 13 Then
            '2007/08 四半期帳票に決算が追加された際、四半期末が決算月の為修正      <--*****「2007/08」追加
            bumonYosanKanriOutputMeisaiRow.HeikinHasseiGaku = Math.RoundDown(bumonYosanKanriOutputMeisaiRow.TogetsuRuikei / 12, 0)
        Else
            '2007/08 四半期帳票に決算が追加された際、四半期末が決算月の為修正      <--*****「2007/08」追加
            bumonYosanKanriOutputMeisaiRow.HeikinHasseiGaku = Math.RoundDown(bumonYosanKanriOutputMeisaiRow.TogetsuRuikei / tsukisu, 0)
        End If

        '1人平均額
        If bumonYosanKanriOutputMeisaiRow.YosanKanriKbn = 0 Then
            '損益計算書データ

            'A.1人平均 (当月発生) = 当月発生額 ÷ 営業人員（部門収容人員・面積データ参照  切替区分が　１の　合計の通月の値）

            'B.1人平均 (累計)    = 累計額 ÷ 営業人員（部門収容人員・面積データ参照  切替区分が　１の　合計の累計月の値）

            '2007/03/26 ゼロ除算対応の為に以下を追加
            If Not yosanKanriOutputHeaderRow(0).TogetsuEigyoNinzu = 0 Then
                ' The average and per-person amounts use the same formulas, staff divisors and
                ' zero guards as the main row. The staff group is chosen by the section value
                ' passed in.
                bumonYosanKanriOutputMeisaiRow.HitoriHeikinTogetsu = Math.RoundDown(bumonYosanKanriOutputMeisaiRow.TogetsuHassei / yosanKanriOutputHeaderRow(0).TogetsuEigyoNinzu, 0)
            Else
                bumonYosanKanriOutputMeisaiRow.HitoriHeikinTogetsu = 0
            End If
            '2007/03/26 ゼロ除算対応の為に以下を追加
            If Not yosanKanriOutputHeaderRow(0).RuikeiEigyoNinzu = 0 Then
                bumonYosanKanriOutputMeisaiRow.HitoriHeikinRuikei = Math.RoundDown(bumonYosanKanriOutputMeisaiRow.TogetsuRuikei / yosanKanriOutputHeaderRow(0).RuikeiEigyoNinzu, 0)
            Else
                bumonYosanKanriOutputMeisaiRow.HitoriHeikinRuikei = 0
            End If
        Else
            '製造原価データ
            'A.1人平均 (当月発生) = 当月発生額 ÷ 製造人員（部門収容人員・面積データ参照  切替区分が　２の　合計の通月の値）

            'B.1人平均 (累計)    = 累計額 ÷ 製造人員（部門収容人員・面積データ参照  切替区分が　２の　合計の累計月の値）

            '2007/03/26 ゼロ除算対応の為に以下を追加
            If Not yosanKanriOutputHeaderRow(0).TogetsuSeizoNinzu = 0 Then
                bumonYosanKanriOutputMeisaiRow.HitoriHeikinTogetsu = Math.RoundDown(bumonYosanKanriOutputMeisaiRow.TogetsuHassei / yosanKanriOutputHeaderRow(0).TogetsuSeizoNinzu, 0)
            Else
                bumonYosanKanriOutputMeisaiRow.HitoriHeikinTogetsu = 0
            End If
            '2007/03/26 ゼロ除算対応の為に以下を追加
            If Not yosanKanriOutputHeaderRow(0).RuikeiSeizoNinzu = 0 Then
                bumonYosanKanriOutputMeisaiRow.HitoriHeikinRuikei = Math.RoundDown(bumonYosanKanriOutputMeisaiRow.TogetsuRuikei / yosanKanriOutputHeaderRow(0).RuikeiSeizoNinzu, 0)
            Else
                bumonYosanKanriOutputMeisaiRow.HitoriHeikinRuikei = 0
            End If
        End If

        ' The branch row carries the main row's underline code, which the underline pass in
        ' CreateReportData relies on.
        bumonYosanKanriOutputMeisaiRow.KasenKbn = kasenKbn
        bumonYosanKanriOutputMeisaiRow.AmikakeKbn = kasenKbn

        Return bumonYosanKanriOutputMeisaiRow

    End Function


#End Region

End Class
