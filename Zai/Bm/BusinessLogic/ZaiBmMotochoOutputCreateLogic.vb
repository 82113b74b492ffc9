' Builds the department ledger report. It first loads the output style, client info and basic
' accounting info. It then gets the ledger rows from ZaiGtMotochoLogic and walks them once,
' splitting them into pages with one header row per page and one detail row per copied line.
' Headers take their tax category text from the account's tax master and the shared output logic,
' while detail rows are field copies. Missing basic info or ledger rows produce a header-only
' result with OutputDataFlg False.
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Bm.Data
Imports Jalnorex.Ixvorio.Zai.Gt.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Fw
Imports Jalnorex.Ixvorio.Zai.Fw2
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw2.Data

Public Class ZaiBmMotochoOutputCreateLogic
    Inherits BusinessLogicBase

    ''' <summary>
    ''' These are fixed arguments for GetMotochoList. The Page, Syubetsu and Tsukisuu values used in
    ''' the loop come back from that call.
    ''' </summary>
    Private Const BumonSyoriKbn As Integer = 3
    Private Const PrintOutputKbn As Integer = 2
    Private Const PageGyosu As Integer = 32

    Public Function CreateReportData(ByVal userContext As UserContextData, ByVal motochoData As ZaiGtMotochoData) As Data.ZaiBmMotochoOutputResultData
        ' firstInsert means the next ledger row opens a new page. It starts True so the first row
        ' always gets a header.
        Dim firstInsert = True
        Dim anMatchUmu As Boolean = False
        Dim resultData = New ZaiBmMotochoOutputResultData With {.AnMatchUmuFlg = False}
        Dim headerData = New CZaiMotochoHeaderData
        Dim meisaiData = New CZaiMotochoMeisaiData
        Dim outputStyleDac = New Fw.DataAccess.ZaiOutputStyleDac
        Dim tmpCZaiData As Fw.Data.ZaiBasicInfoData
        Dim tmpCZaiDataRow As Fw.Data.ZaiBasicInfoData.M_ZaiBasicInfoRow

        ' This is read before any early return, so error results still carry style data. Row 0 of
        ' M_ZaiOutputStyle is passed to every header, so at least one row is assumed.
        Dim outputStyle = outputStyleDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0)
        resultData.OutputStyleDs = outputStyle

        '校門先情報の取得
        Dim tmpKomonsakiInfoData = GetKomonsakiData(userContext)
        ' Row 0 is taken without a count check, so the client info lookup must return a row. Its
        ' KazeiKbn and ShirekojoAnbunKbn drive each header's tax text.
        Dim komonsakiInfoDataRow = tmpKomonsakiInfoData.M_CmmKomonsakiInfo(0)

        '財務基本情報の取得
        tmpCZaiData = GetZaiData(userContext)
        ' Without a basic info row, the result gets one placeholder header, an empty detail set
        ' and OutputDataFlg False.
        If (tmpCZaiData Is Nothing OrElse tmpCZaiData.M_ZaiBasicInfo.Count = 0) Then
            resultData = MakeErrorResultData(resultData, True, userContext)
            Return resultData
        End If
        tmpCZaiDataRow = tmpCZaiData.M_ZaiBasicInfo.Item(0)

        '元帳データの読取
        Dim zaiFw2MotochoLogic As New Jalnorex.Ixvorio.Zai.Gt.BusinessLogic.ZaiGtMotochoLogic
        ' 元帳対象データを取得
        Dim motochoResult = zaiFw2MotochoLogic.GetMotochoList(userContext, BumonSyoriKbn, PrintOutputKbn, PageGyosu, motochoData)
        ' An empty ledger result ends the same way, so the caller still receives a titled page.
        If (motochoResult Is Nothing OrElse motochoResult.C_ZaiMotochoResult.Count = 0) Then
            resultData = MakeErrorResultData(resultData, True, userContext)
            Return resultData
        End If

        '月数の変換処理
        Dim ZaiFwTsukisuCalcLogic As Jalnorex.Ixvorio.Zai.Fw.BusinessLogic.ZaiFwTsukisuCalcLogic = New Jalnorex.Ixvorio.Zai.Fw.BusinessLogic.ZaiFwTsukisuCalcLogic
        Dim tsukisuData As Fw.Data.CZaiTsukisuData = ZaiFwTsukisuCalcLogic.GetTsukiInfoDBLess(userContext, Fw.Const_Fw.KikanKbn.Month, tmpCZaiDataRow.ShiwakeInputKaishiTsuki)


        Dim tsukisuList As Dictionary(Of Integer, Integer) = New Dictionary(Of Integer, Integer)
        ' Maps each Tsukisu to its calendar month Tsuki for the requested KiKbn, skipping Tsuki 0.
        ' For example, rows (Tsukisu 1, Tsuki 4) and (2, 5) give {1→4, 2→5}, so a ledger row with
        ' Tsukisuu 2 gets header month 5. A repeated Tsukisu within the filter makes
        ' Dictionary.Add throw.
        For Each dr As Fw.Data.CZaiTsukisuData.C_ZaiTsukisuRow In tsukisuData.C_ZaiTsukisu.Select(String.Format("KiKbn={0} AND Tsuki<>0", motochoData.KiKbn), "Tsukisu ASC")
            tsukisuList.Add(dr.Tsukisu, dr.Tsuki)
        Next

        ' The flag carries over between pages. Together with kamoku and bumon, it is recomputed
        ' only when a page opens on a different account and department pair. Both IDs start at 0,
        ' so the first page recomputes unless its IDs are also 0.
        Dim tokuteiKazeiShiireUmu As Boolean = False
        Dim kamoku As Integer = 0
        Dim bumon As Integer = 0

        ' 複合仕訳対象を、1科目毎(部門をグループ)に取得
        Dim dv As DataView = motochoResult.C_ZaiMotochoResult.DefaultView
        ' Holds the distinct (account, department, tax category) triples of the whole ledger
        ' result. This lets the header step test a pair against the listed categories without
        ' scanning every row.
        Dim distinctTable As DataTable = dv.ToTable("DistinctTable", True, "JiKamokuNaibuID", "JiBumonNaibuID", "JiKazeiKbn")

        Dim meisaiRowNum As Integer
        Dim motochoResultRow As CZaiMotochoResultData.C_ZaiMotochoResultRow
        Dim motochoRowArr() As CZaiMotochoResultData.C_ZaiMotochoResultRow
        ' 元帳リストからの仕訳情報をテーブルに追加
        Dim totalPages As Integer = 0
        motochoRowArr = motochoResult.C_ZaiMotochoResult.Select

        ' Paging trace: with Syubetsu values [other, other, 80, other], row 1 opens page 1 as
        ' detail row 1. Rows 2 and 3 become detail rows 2 and 3, and the 80 row ends the page. Row
        ' 4 then opens page 2 as detail row 1. A 71 row also ends a page but is never copied, so a
        ' page opened by a 71 row has a header and no detail for that row.
        For Each motochoResultRow In motochoRowArr
            If firstInsert Then
                totalPages += 1
                meisaiRowNum = 1

                If kamoku <> motochoResultRow.JiKamokuNaibuID OrElse
                   bumon <> motochoResultRow.JiBumonNaibuID Then

                    kamoku = motochoResultRow.JiKamokuNaibuID
                    bumon = motochoResultRow.JiBumonNaibuID

                    ' If any triple of this pair has JiKazeiKbn in 42, 43, 52, 53, 62 or 63, the
                    ' flag is True for this page and for later pages of the same pair.
                    If distinctTable.Select(String.Format("JiKamokuNaibuID ={0} and JiBumonNaibuID={1} and JiKazeiKbn in(42,43,52,53,62,63)", motochoResultRow.JiKamokuNaibuID, motochoResultRow.JiBumonNaibuID)).Length <> 0 Then
                        tokuteiKazeiShiireUmu = True
                    Else
                        tokuteiKazeiShiireUmu = False
                    End If

                End If

                Dim newHeaderRow = headerData.C_ZaiMotochoHeader.NewC_ZaiMotochoHeaderRow
                ' The header is built from the row that opens the page, so its account,
                ' department, Page and month come from that row.
                newHeaderRow = GetHeaderRow(userContext, motochoResultRow, newHeaderRow, komonsakiInfoDataRow, tmpCZaiDataRow, resultData.OutputStyleDs.M_ZaiOutputStyle(0), totalPages, tokuteiKazeiShiireUmu, tsukisuList)
                headerData.C_ZaiMotochoHeader.AddC_ZaiMotochoHeaderRow(newHeaderRow)
                firstInsert = False
            End If

            ' This runs after the header step, so a 71, 80 or 81 row still belongs to the page it
            ' opened or continued. The row after it starts the next page.
            If (motochoResultRow.Syubetsu = 71 OrElse motochoResultRow.Syubetsu = 80 OrElse motochoResultRow.Syubetsu = 81) Then
                firstInsert = True
            End If

            '繰り越し行（71）,集計行（80,81）,科目集計用新内訳のデータを詰めない
            If Not motochoResultRow.Syubetsu = 71 Then
                Dim newMeisaiRow = meisaiData.C_ZaiMotochoMeisai.NewC_ZaiMotochoMeisaiRow
                newMeisaiRow = GetMeisaiRow(motochoResultRow, newMeisaiRow, totalPages, meisaiRowNum)
                meisaiData.C_ZaiMotochoMeisai.AddC_ZaiMotochoMeisaiRow(newMeisaiRow)

                If newMeisaiRow.AnMatchKbn.Equals("*") Then
                    anMatchUmu = True
                End If

                meisaiRowNum += 1
            End If
        Next

        resultData.BumonMotochoHeaderDs = headerData
        resultData.BumonMotochoMeisaiDs = meisaiData

        ' 帳票データの存在チェック
        If (meisaiData.C_ZaiMotochoMeisai.Count = 0) Then
            resultData.OutputDataFlg = False
        Else
            resultData.OutputDataFlg = True
        End If

        ' AnMatchUmuFlg starts False in the object initializer, so it ends True exactly when some
        ' copied row carried "*".
        If anMatchUmu AndAlso Not resultData.AnMatchUmuFlg Then
            resultData.AnMatchUmuFlg = True
        End If

        '電子帳簿保存対象フラグ
        resultData.DenshiChoboShiyoKbn = tmpCZaiData.M_ZaiBasicInfo(0).DenshiChoboShiyoKbn

        Return resultData
    End Function

    ''' <summary>
    ''' Fills one page header. The tax category name and footer depend on the account's tax master
    ''' row, the client's tax settings and MenzeiShohizeiCalcKbn.
    ''' </summary>
    Private Function GetHeaderRow(ByVal userContext As UserContextData,
                                  ByVal motochoResultRow As CZaiMotochoResultData.C_ZaiMotochoResultRow,
                                  ByVal headerRow As CZaiMotochoHeaderData.C_ZaiMotochoHeaderRow,
                                  ByVal komonsakiInfoDataRow As CmmKomonsakiInfoData.M_CmmKomonsakiInfoRow,
                                  ByVal basicDataRow As ZaiBasicInfoData.M_ZaiBasicInfoRow,
                                  ByVal outputStyleDataRow As ZaiOutputStyleData.M_ZaiOutputStyleRow,
                                  ByVal totalPages As Integer,
                                  ByVal isTokuteiKazeiShiireUmu As Boolean,
                                  ByVal tsukisuList As Dictionary(Of Integer, Integer)) _
                                  As CZaiMotochoHeaderData.C_ZaiMotochoHeaderRow

        ' TotalPage holds the running page counter when this page opened, for example 3 on the
        ' third page. The page's detail rows carry the same value, while Page is copied separately
        ' from the ledger row.
        headerRow.TotalPage = totalPages
        headerRow.Title = "部門別元帳"
        headerRow.KomonsakiCode = userContext.Komonsaki.KomonsakiID
        headerRow.KomonsakiName = userContext.Komonsaki.Name
        headerRow.KamokuCode = motochoResultRow.JiKamokuCode
        ' Removes both half-width and full-width spaces from the name.
        headerRow.KamokuHyojiName = Replace(Replace(motochoResultRow.JiHyojiName, " ", ""), "　", "")
        headerRow.Page = motochoResultRow.Page
        headerRow.Bunrui = "部門:"
        headerRow.BunruiCode = motochoResultRow.JiBumonCode
        headerRow.BunruiHyojiName = motochoResultRow.JiBumonName
        headerRow.Nen = motochoResultRow.MotoYY
        ' A Tsukisuu missing from the map, such as one from another KiKbn or one with Tsuki 0,
        ' gives month 0.
        headerRow.Tsuki = If(tsukisuList.ContainsKey(motochoResultRow.Tsukisuu), tsukisuList(motochoResultRow.Tsukisuu), 0)
        Dim kazeiKbnData As ZaiKazeiKbnData = GetKazeiKbnData(userContext, motochoResultRow.JiKamokuNaibuID)

        '課税区分マスタ.件数=0件の場合       ※不正データの場合
        If (kazeiKbnData.M_ZaiKazeiKbn.Count = 0) Then

            '非課税（その他）を表示し処理終了
            headerRow.KazeiKbnName = ""
            headerRow.Footer = ""
        Else

            Dim kazeiKbnDataRow As ZaiKazeiKbnData.M_ZaiKazeiKbnRow = kazeiKbnData.M_ZaiKazeiKbn.Item(0)

            ' The name is shown only when the client's KazeiKbn is not "0" or
            ' MenzeiShohizeiCalcKbn is True, and the category is not Hikazei. In that case it is
            ' HyojiName3 when ShirekojoAnbunKbn is set, otherwise HyojiName1. For example, client
            ' "1", a non-Hikazei category and ShirekojoAnbunKbn False give HyojiName1.
            If (komonsakiInfoDataRow.KazeiKbn.Equals("0") = False) _
                OrElse (basicDataRow.MenzeiShohizeiCalcKbn = True) Then

                '「課税区分種類マスタ.課税区分<>0」の場合    ※課税区分の場合
                If (kazeiKbnDataRow.KazeiKbn <> Fw.KazeiKbnShurui.Hikazei) Then

                    'デフォルト設定
                    '「校門先情報マスタ.仕入項目分諾区分="True"」の場合     ※仕入区分
                    If (komonsakiInfoDataRow.ShirekojoAnbunKbn = True) Then

                        '（仕入用）を表示する
                        headerRow.KazeiKbnName = kazeiKbnDataRow.HyojiName3

                    Else

                        '（通常用）を表示
                        headerRow.KazeiKbnName = kazeiKbnDataRow.HyojiName1

                    End If

                Else

                    '消費税率計算区分＝TRUE＋（課税区分種類'.課税区分=0）の場合、空欄
                    headerRow.KazeiKbnName = ""
                End If
            Else

                '非課税（その他）を表示し処理終了
                headerRow.KazeiKbnName = ""

            End If

            Dim instance = New Fw2.BusinessLogic.ZaiFw2OutputCommonLogic
            ' The footer is computed for every found tax row, independent of the name branch
            ' above. Its inputs are the style's ledger output flags, the tax row, the client
            ' settings and the carried flag.
            headerRow.Footer = instance.GetOutputKazeiKbnInfo(outputStyleDataRow.MotoShohizeiOutputKbn, outputStyleDataRow.MotoKazeiKbnOutputKbn, kazeiKbnDataRow.SeikyuYukoKbn, komonsakiInfoDataRow.ShirekojoAnbunKbn, komonsakiInfoDataRow.KazeiKbn, basicDataRow.MenzeiShohizeiCalcKbn, kazeiKbnDataRow.KazeiKbn, isTokuteiKazeiShiireUmu, False)

            ' True only for clients with ShirekojoAnbunKbn whose category is one of the codes
            ' listed in IsShireKazeiKbn.
            If komonsakiInfoDataRow.ShirekojoAnbunKbn AndAlso IsShireKazeiKbn(kazeiKbnDataRow.KazeiKbn) Then
                headerRow.KazeiKbnShosaiDispKbn = True
            Else
                headerRow.KazeiKbnShosaiDispKbn = False
            End If

        End If

        Return headerRow
    End Function

    ''' <summary>
    ''' Copies one ledger line into detail position meisaiRowNum of the page tagged totalPages.
    ''' Spaces are stripped from names the same way the header does.
    ''' </summary>
    Private Function GetMeisaiRow(ByVal motochoResultRow As CZaiMotochoResultData.C_ZaiMotochoResultRow,
                                  ByVal meisaiRow As CZaiMotochoMeisaiData.C_ZaiMotochoMeisaiRow,
                                  ByVal totalPages As Integer,
                                  ByVal meisaiRowNum As Integer) _
                                  As CZaiMotochoMeisaiData.C_ZaiMotochoMeisaiRow
        meisaiRow.TotalPage = totalPages
        meisaiRow.Row = meisaiRowNum
        meisaiRow.Tsukihi = motochoResultRow.MotoMMDD
        meisaiRow.SerialNumber = motochoResultRow.SerialNumber '証憑NO（業務番号）
        meisaiRow.DenpyoNumber = motochoResultRow.DenpyoNumber '伝票NO(議案)
        meisaiRow.KamokuCode = motochoResultRow.AiteKamokuCode
        meisaiRow.KamokuHyojiName = Replace(Replace(motochoResultRow.AiteHyojiName, " ", ""), "　", "")
        meisaiRow.JiBumonCode = motochoResultRow.JiBumonCode
        meisaiRow.AiteBumonCode = motochoResultRow.AiteBumonCode
        meisaiRow.HojoShiyoKbn = motochoResultRow.AiteHojoShiyoKbn
        meisaiRow.HojoCode = motochoResultRow.AiteHojoCode
        meisaiRow.HojoHyojiName = Replace(Replace(motochoResultRow.AiteHojoHyojiName, " ", ""), "　", "")
        meisaiRow.Tekiyo = motochoResultRow.Tekiyo
        meisaiRow.JiJodanInputKazeiKbnName = motochoResultRow.JiJodanInputKazeiKbnName
        meisaiRow.JiGedanZeiritsuKbnName = motochoResultRow.JiGedanZeiritsuKbnName
        meisaiRow.NKariKingaku = motochoResultRow.NMotoKariKingaku
        meisaiRow.NKashiKingaku = motochoResultRow.NMotoKashiKingaku
        '振替、かつ課税対象のとき、消費税額 の出力
        If motochoResultRow.JiInputKbn = "2" AndAlso
           Not motochoResultRow.IsMenzei Then
            '借方消費税額
            If Not meisaiRow.IsKariKingakuNull Then
                ' Tax amounts are copied only for JiInputKbn "2" rows not flagged IsMenzei, and on
                ' each side only when that side's KariKingaku or KashiKingaku column is non-null.
                meisaiRow.NKariShohizeiKingaku = motochoResultRow.NMotoKariShohizeiKingaku
            Else
                meisaiRow.IsKariShohizeiKingakuNull()
            End If
            '貸方消費税額
            If Not meisaiRow.IsKashiKingakuNull Then
                meisaiRow.NKashiShohizeiKingaku = motochoResultRow.NMotoKashiShohizeiKingaku
            Else
                meisaiRow.IsKashiShohizeiKingakuNull()
            End If
        End If
        meisaiRow.NZandaka = motochoResultRow.NZandaka
        meisaiRow.Syubetsu = motochoResultRow.Syubetsu
        meisaiRow.AnMatchKbn = motochoResultRow.AnMatchKbn
        meisaiRow.IsMenzei = motochoResultRow.IsMenzei
        meisaiRow.JiInvoceAddName = motochoResultRow.JiInvoceAddName

        Return meisaiRow
    End Function

    '元帳データ無し時、エラーデータ用ヘッダー作成
    Private Function MakeErrorResultData(ByVal resultData As ZaiBmMotochoOutputResultData, Optional ByVal flg As Boolean = False, Optional ByVal userContext As UserContextData = Nothing) As ZaiBmMotochoOutputResultData

        ' When flg is False, the header and detail sets are both empty. When flg is True, one
        ' header is added with TotalPage 1, the title and the client code and name, which requires
        ' a non-Nothing userContext. Both paths set OutputDataFlg False.
        If flg = False Then
            resultData.BumonMotochoHeaderDs = New CZaiMotochoHeaderData
            resultData.BumonMotochoMeisaiDs = New CZaiMotochoMeisaiData
        Else
            Dim CZaiMotochoHeaderDs As New CZaiMotochoHeaderData
            Dim ZaiMotochoHeaderRow As CZaiMotochoHeaderData.C_ZaiMotochoHeaderRow = CZaiMotochoHeaderDs.C_ZaiMotochoHeader.NewC_ZaiMotochoHeaderRow
            ZaiMotochoHeaderRow.TotalPage = 1
            ZaiMotochoHeaderRow.Title = "部門別元帳"
            ZaiMotochoHeaderRow.KomonsakiCode = userContext.Komonsaki.KomonsakiID
            ZaiMotochoHeaderRow.KomonsakiName = userContext.Komonsaki.Name
            CZaiMotochoHeaderDs.C_ZaiMotochoHeader.AddC_ZaiMotochoHeaderRow(ZaiMotochoHeaderRow)

            resultData.BumonMotochoHeaderDs = CZaiMotochoHeaderDs
            resultData.BumonMotochoMeisaiDs = New CZaiMotochoMeisaiData
        End If

        resultData.OutputDataFlg = False

        Return resultData
    End Function


    '-----------------------------------

    '校門先情報の取得
    Private Function GetKomonsakiData(ByVal userContext As UserContextData) As Fw.Data.CmmKomonsakiInfoData
        Dim dac As New CmmKomonsakiInfoDac
        Dim result As Fw.Data.CmmKomonsakiInfoData = dac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0)
        Return result
    End Function

    '財務基本情報の取得
    Private Function GetZaiData(ByVal userContext As UserContextData) As Fw.Data.ZaiBasicInfoData
        Dim dac As New ZaiBasicInfoDac
        Dim result As Fw.Data.ZaiBasicInfoData = dac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0)
        Return result
    End Function

    '課税区分種類マスタの条件付き取得()
    Private Function GetKazeiKbnData(ByVal userContext As UserContextData, _
                                     ByVal jiKamokuNaibuID As Integer) As Fw.Data.ZaiKazeiKbnData
        Dim dac As New Fw2.DataAccess.ZaiFw2KazeiKbnDac
        Dim result As Fw.Data.ZaiKazeiKbnData = dac.SelectInfoKazeiKbn(userContext.JimushoID, userContext.Komonsaki.NaibuID, jiKamokuNaibuID, Nothing, Nothing, 0)

        Return result
    End Function

    ''' <summary>
    ''' Returns True only for the 27 Fw.KazeiKbnShurui members listed in the Case. Every other code
    ''' returns False.
    ''' </summary>
    Private Function IsShireKazeiKbn(ByVal kazeiKbn As Integer) As Boolean
        Select Case kazeiKbn
            Case Fw.KazeiKbnShurui.TokuteiShire1Zei, _
                 Fw.KazeiKbnShurui.TokuteiShire1GenShiire, _
                 Fw.KazeiKbnShurui.TokuteiShire1Ippan, _
                 Fw.KazeiKbnShurui.TokuteiShire2Zei, _
                 Fw.KazeiKbnShurui.TokuteiShire2GenShiire, _
                 Fw.KazeiKbnShurui.TokuteiShire2Ippan, _
                 Fw.KazeiKbnShurui.FutSiwake1Zei, _
                 Fw.KazeiKbnShurui.FutSiwake1GenShiire, _
                 Fw.KazeiKbnShurui.FutSiwake1Ippan, _
                 Fw.KazeiKbnShurui.FutSiwake2Zei, _
                 Fw.KazeiKbnShurui.FutSiwake2GenShiire, _
                 Fw.KazeiKbnShurui.FutSiwake2Ippan, _
                 Fw.KazeiKbnShurui.ShouhizeiKeisanFutSiwake1Zei, _
                 Fw.KazeiKbnShurui.ShouhizeiKeisanFutSiwake1GenShiire, _
                 Fw.KazeiKbnShurui.ShouhizeiKeisanFutSiwake1Ippan, _
                 Fw.KazeiKbnShurui.ShouhizeiKeisanFutSiwake2Zei, _
                 Fw.KazeiKbnShurui.ShouhizeiKeisanFutSiwake2GenShiire, _
                 Fw.KazeiKbnShurui.ShouhizeiKeisanFutSiwake2Ippan, _
                 Fw.KazeiKbnShurui.MaeuketoriFutSiwake1Zei, _
                 Fw.KazeiKbnShurui.MaeuketoriFutSiwake1GenShiire, _
                 Fw.KazeiKbnShurui.MaeuketoriFutSiwake1Ippan, _
                 Fw.KazeiKbnShurui.MaeuketoriFutSiwake2Zei, _
                 Fw.KazeiKbnShurui.MaeuketoriFutSiwake2GenShiire, _
                 Fw.KazeiKbnShurui.MaeuketoriFutSiwake2Ippan, _
                 Fw.KazeiKbnShurui.KeihikinHenkanZei, _
                 Fw.KazeiKbnShurui.KeihikinHenkanGenShiire, _
                 Fw.KazeiKbnShurui.KeihikinHenkanIppan
                Return True
            Case Else
                Return False
        End Select
    End Function

End Class
