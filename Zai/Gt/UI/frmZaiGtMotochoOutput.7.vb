' Builds two kinds of CSV export for this ledger output form and shows a message for the outcome
' of each. KamokuIndexCSVOutput loads the output style, month, identifier and account masters, and
' resolves a few special account IDs and a colour code per account group. It then walks the
' account balance table, and optionally its sub-account table, writing a row only where the filter
' chain finds movement or a balance. CSVOutput fills lazily cached master fields, takes the header
' table from SetCSVHedder, passes it to SetCSVMeisaiInfo for the detail rows and saves it. Both
' write through CsvUtility.SaveCsvEx and check its Result.
Imports Jalnorex.Ixvorio.Zai.Fw.Data.ZaiFwConst
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwUIUtil
Imports Jalnorex.Ixvorio.Zai.Gt.Data
Imports Jalnorex.Ixvorio.Zai.Gt.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library.StringUtil
Imports Jalnorex.Ixvorio.Framework.Library.DateUtil
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Gt.UI.ZaiGtUIUtil

Partial Public Class frmZaiGtMotochoOutput
    Inherits Jalnorex.Ixvorio.Zai.Fw.Report.frmZaiFwPrintShijiBase

    ''' <summary>
    ''' 勘定科目インデックスデータCSV出力
    ''' </summary>
    ''' <param name="filename">出力先</param>
    ''' <param name="kiKbn">期間</param>
    Private Sub KamokuIndexCSVOutput(ByVal filename As String, ByVal kiKbn As KiKbn, ByVal fromMonth As Integer, ByVal toMonth As Integer, ByVal fromTsukisu As Integer, ByVal toTsukisu As Integer _
                                     , ByVal kessanKbn As Boolean, ByVal hojoMeisaiFlg As Boolean)
        '出力スタイルを取得
        m_OutputStyle = Nothing
        ' The style row 0 read here drives the project-detail check and every Moto* option used
        ' below, so it is reloaded on each export instead of reused from an earlier run.
        m_OutputStyle = New ZaiFw2OutputStyleLogicGW().GetData(Me.UserContext)

        Dim ProjectData As DataSet
        Dim TsukiNum As String = Nothing

        '月数情報を取得する
        Dim TsukiInfo As CZaiTsukisuData = New ZaiFwTsukisuCalcLogicGW().GetTsukiInfo(Me.UserContext, 1)

        '予想識別データを取得する
        Dim YosoShikibetsuData As ZaiYosoShikibetsuData = New ZaiFwYosoShikibetsuLogicGW().SelectInfoYosoShikibetsuData(Me.UserContext)

        '勘定科目データを取得する
        Dim KanjoKamokuData As ZaiKanjoKamokuData = New ZaiFwKanjoKamokuLogicGW().GetKanjoKamoku(Me.UserContext)

        ' ProjectData is only filled when project management is in use and the style asks for
        ' project detail; otherwise it stays Nothing and the project check further down is
        ' skipped.
        If m_BasicInfoData.M_ZaiBasicInfo(0).ProjectKanriShiyoKbn AndAlso m_OutputStyle.M_ZaiOutputStyle(0).MotoMiseiProjectMeisaiKbn Then
            '月数データを作成
            TsukiNum = "'0'"
            ' TsukiNum becomes a quoted list such as "'0'", then "'0','1'" when closing entries
            ' are included, then "'0','1','2'" when the range also ends on KessanTsuki.
            If kessanKbn Then
                TsukiNum = TsukiNum & ",'1'"
            End If
            If toTsukisu = KessanTsuki Then
                TsukiNum = TsukiNum & ",'2'"
            End If
            ' The period runs from KikanFrom of the starting month to KikanTo of the ending month,
            ' each found by period kind, month count and calendar month.
            ProjectData = New ZaiGtMotochoLogicGW().GetKamokuIndexGenkaHassei(Me.UserContext, TsukiInfo.C_ZaiTsukisu.FindByKiKbnTsukisuTsuki(kiKbn, fromTsukisu, fromMonth).KikanFrom, TsukiInfo.C_ZaiTsukisu.FindByKiKbnTsukisuTsuki(kiKbn, toTsukisu, toMonth).KikanTo, TsukiNum)
        End If

        '勘定科目内部ＩＤを取得する
        Dim FukugoNaibuID As Integer = 0
        Dim ShokuchiNaibuID As Integer = 0
        Dim KurikoshiNaibuID As Integer = 0
        Dim MiseiNaibuID As Integer = 0
        Dim KamokuData As ZaiKanjoKamokuData
        ' Each special account is looked up by its identifier wrapped in single quotes; the first
        ' returned row's internal ID is kept, and the ID stays 0 when nothing is found.
        KamokuData = GetKamokuDataByYosoShikibetsuID("'FukugoKanjo'", YosoShikibetsuData, KanjoKamokuData)
        If KamokuData.M_ZaiKanjoKamoku.Rows.Count <> 0 Then FukugoNaibuID = CType(KamokuData.M_ZaiKanjoKamoku.Rows(0), ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow).KamokuNaibuID
        KamokuData = GetKamokuDataByYosoShikibetsuID("'ShokuchiKanjo'", YosoShikibetsuData, KanjoKamokuData)
        If KamokuData.M_ZaiKanjoKamoku.Rows.Count <> 0 Then ShokuchiNaibuID = CType(KamokuData.M_ZaiKanjoKamoku.Rows(0), ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow).KamokuNaibuID
        ' The carried-forward account depends on the client kind: KurikoshiRiekiJoyokin for the
        ' KomonsakiZaidan kind, Motoirekin for every other kind.
        KamokuData = GetKamokuDataByYosoShikibetsuID(If(UserContext.Komonsaki.Kubun = KomonsakiKubun.KomonsakiZaidan, "'KurikoshiRiekiJoyokin'", "'Motoirekin'"), YosoShikibetsuData, KanjoKamokuData)
        If KamokuData.M_ZaiKanjoKamoku.Rows.Count <> 0 Then KurikoshiNaibuID = CType(KamokuData.M_ZaiKanjoKamoku.Rows(0), ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow).KamokuNaibuID
        KamokuData = GetKamokuDataByYosoShikibetsuID("'MiseiKojiShisyutsukin'", YosoShikibetsuData, KanjoKamokuData)
        If KamokuData.M_ZaiKanjoKamoku.Rows.Count <> 0 Then MiseiNaibuID = CType(KamokuData.M_ZaiKanjoKamoku.Rows(0), ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow).KamokuNaibuID
        KamokuData = Nothing

        '勘定科目インデックスデータ部用データセットを準備し
        Dim ZaiFwKanjoKamokuLogicGW As New ZaiFwKanjoKamokuLogicGW
        Dim kamokukbn As Integer = 0
        Dim kamokukbnColorDic As New Dictionary(Of Integer, String)
        Dim code As String
        ' The loop index kamokukbn pairs each range with a colour: 0 gives "10", 1 gives "12", 2
        ' gives "14", 3 gives "15" and 4 gives "16", so an account in RangeFusai is coloured "15".
        For Each rangeName As String In {"RangeJunShisan", "RangeSeizogenka", "RangeHiyo2", "RangeFusai", "RangeShueki"}
            '色コードを検索
            Select Case kamokukbn
                Case 0
                    code = "10"
                Case 1
                    code = "12"
                Case 2
                    code = "14"
                Case 3
                    code = "15"
                Case 4
                    code = "16"
            End Select

            For Each rw As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow In GetKamokuDataByYosoShikibetsuID(String.Format("'{0}'", rangeName), YosoShikibetsuData, KanjoKamokuData).M_ZaiKanjoKamoku.Rows
                ' Dictionary.Add throws ArgumentException if one internal ID is returned by two
                ' ranges, so the ranges must not overlap.
                kamokukbnColorDic.Add(rw.KamokuNaibuID, code)
            Next

            kamokukbn = kamokukbn + 1
        Next

        'オプションをデータの値で設定
        Dim fukukanjoMeisaiKbn As Boolean = m_OutputStyle.M_ZaiOutputStyle(0).MotoFukugoKanjoKbn
        Dim furikaeMeisaiKbn As Boolean = m_OutputStyle.M_ZaiOutputStyle(0).MotoFurikaeMeisaiKbn
        Dim torihikinashiFlg As Boolean = m_OutputStyle.M_ZaiOutputStyle(0).MotoTorihikiNashiKamokuKbn
        Dim torihikinashiHojoFlg As Boolean = m_OutputStyle.M_ZaiOutputStyle(0).MotoTorihikiNashiHojoKbn
        ' The suffix picks the column set: with closing entries excluded, month 3 debits are read
        ' from "KarikataHasseiGaku3KessanNashi"; with them included, from "KarikataHasseiGaku3".
        Dim kessanString As String = If(kessanKbn, "", "KessanNashi")

        Dim ZaiFw2ZandakaLogicGW As New ZaiFw2ZandakaLogicGW
        Dim kanjoZandakaData As CZaiKamokuZandakaData = ZaiFw2ZandakaLogicGW.CreateKanjoAndHojoZandakaTable(Me.UserContext, kiKbn)
        Dim hojoZandakaData As CZaiKamokuZandakaData = ZaiFw2ZandakaLogicGW.GetHojoZandakaInfo(Me.UserContext, kiKbn, Nothing, Nothing, 0)
        ZaiFw2ZandakaLogicGW = Nothing

        ' Row 0 repeats the column names as a header line, so real data starts at row 1; the
        ' empty-data check near the end relies on this.
        Dim dt As New DataTable
        dt.Columns.Add("勘定科目名称", GetType(String))
        dt.Columns.Add("補助科目名称", GetType(String))
        dt.Columns.Add("勘定科目コード", GetType(String))
        dt.Columns.Add("色コード", GetType(String))
        Dim drCSV As DataRow = dt.NewRow()
        For A As Integer = 0 To dt.Columns.Count - 1
            drCSV.Item(dt.Columns(A).ColumnName) = dt.Columns(A).ColumnName
        Next
        dt.Rows.Add(drCSV)

        Dim HassekiFlg As Boolean = False
        ' HassekiFlg is true when the range ends on KessanTsuki, transfer detail is on and some
        ' main account has a non-zero balance in that month. It forces the carried-forward account
        ' into the output and adds the closing 損益勘定 row.
        If furikaeMeisaiKbn AndAlso toTsukisu = KessanTsuki Then
            '[2015/07/17 変更　総勘定振替出力で当月の発生データがあったら出力　←　期末残が０でないデータを対象]
            '期末残高が０でない勘定科目があるか
            For Each rw As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow In kanjoZandakaData.C_ZaiKamokuZandaka.Select("HojoNaibuID IS NULL")
                If NullReplace.NDec(rw(String.Format("Zandaka{0}{1}", KessanTsuki, kessanString))) <> 0 Then
                    HassekiFlg = True
                    Exit For
                End If
            Next
        End If

        '総勘定データ出力
        For Each rwKanjo As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow In kanjoZandakaData.C_ZaiKamokuZandaka.Select("HojoNaibuID IS NULL", "KamokuCodeChar")
            ' Compound and shokuchi accounts are left out of the main list unless the style
            ' enables compound account detail.
            If Not fukukanjoMeisaiKbn AndAlso (rwKanjo.KamokuNaibuID = FukugoNaibuID OrElse rwKanjo.KamokuNaibuID = ShokuchiNaibuID) Then Continue For

            Dim HassekiAriFlg As Boolean = False
            ' Each following check runs only while HassekiAriFlg is still false, so the first one
            ' that matches decides the row is written.
            If rwKanjo.KamokuNaibuID = KurikoshiNaibuID Then
                If HassekiFlg Then
                    HassekiAriFlg = True
                End If
            End If

            '出力条件（発生あり）の場合
            If Not HassekiAriFlg Then
                ' A main account qualifies when the project query returned any row with its
                ' internal ID.
                If Not ProjectData Is Nothing AndAlso ProjectData.Tables(0).Select(String.Format("KamokuNaibuID={0}", rwKanjo.KamokuNaibuID)).Length <> 0 Then
                    '借方発生,貸方発生,期首残高<>0
                    HassekiAriFlg = True
                End If
            End If

            ' The unfinished-work account qualifies under project management when any month's
            ' balance in the selected range is non-zero.
            If Not HassekiAriFlg AndAlso rwKanjo.KamokuNaibuID = MiseiNaibuID AndAlso m_BasicInfoData.M_ZaiBasicInfo(0).ProjectKanriShiyoKbn Then
                '勘定科目項目（工事仮払金）の工事ID毎に残高がないか検索
                For i As Integer = fromTsukisu To toTsukisu
                    If NullReplace.NDec(rwKanjo(String.Format("Zandaka{0}{1}", i, kessanString))) <> 0 Then
                        HassekiAriFlg = True
                        Exit For
                    End If
                Next
            End If

            If Not HassekiAriFlg Then
                '借方発生,貸方発生<>0のものがあるか
                For i As Integer = fromTsukisu To toTsukisu
                    ' Any non-zero debit or credit movement in any month of the range qualifies
                    ' the account.
                    If NullReplace.NDec(rwKanjo(String.Format("KarikataHasseiGaku{0}{1}", i, kessanString))) <> 0 _
                        OrElse NullReplace.NDec(rwKanjo(String.Format("KashikataHasseiGaku{0}{1}", i, kessanString))) <> 0 Then
                        HassekiAriFlg = True
                        Exit For
                    End If
                Next
            End If

            ' The opening balance only counts when the range starts at month 1, because later
            ' ranges begin from a month-end balance instead.
            If Not HassekiAriFlg AndAlso fromTsukisu = 1 AndAlso rwKanjo.KishuZandaka <> 0 Then
                HassekiAriFlg = True
            End If

            '出力条件（取引なし科目は出力しない）の場合
            If Not HassekiAriFlg AndAlso torihikinashiFlg Then
                '前月迄残高あるかどうか
                If fromTsukisu > 1 Then
                    ' With the no-transaction option on, the previous month's closing balance
                    ' decides; for example, a range starting at month 4 reads Zandaka3.
                    HassekiAriFlg = Not NullReplace.NDec(rwKanjo(String.Format("Zandaka{0}{1}", fromTsukisu - 1, kessanString))) = 0
                Else
                    'A.期首残高(A)=0 の場合（B計算を要しません。）
                    HassekiAriFlg = Not rwKanjo.KishuZandaka = 0
                End If
            End If

            '出力条件（振替明細出力時は前月残高があれば出力する）の場合
            If Not HassekiAriFlg Then
                If furikaeMeisaiKbn AndAlso toTsukisu = KessanTsuki Then
                    ' When transfer detail is on and the range ends on KessanTsuki, the balance of
                    ' the month before that one also qualifies the account.
                    HassekiAriFlg = Not (NullReplace.NDec(rwKanjo(String.Format("Zandaka{0}{1}", toTsukisu - 1, kessanString))) = 0)
                End If
            End If

            If HassekiAriFlg Then
                drCSV = dt.NewRow()
                ' Half-width and full-width spaces are removed from the display name before it is
                ' widened, so the name has no padding in the CSV.
                drCSV("勘定科目名称") = StrConv(Replace(Replace(rwKanjo.KamokuHyojiName, " ", ""), "　", ""), VbStrConv.Wide)
                drCSV("補助科目名称") = String.Empty
                drCSV("勘定科目コード") = rwKanjo.KamokuCode.ToString
                ' Accounts outside every colour range fall back to colour code "11".
                drCSV("色コード") = If(kamokukbnColorDic.ContainsKey(rwKanjo.KamokuNaibuID), kamokukbnColorDic.Item(rwKanjo.KamokuNaibuID), "11")
                dt.Rows.Add(drCSV)

            End If
        Next

        ' The 損益勘定 row has no account code, uses colour "10" and always comes after the last main
        ' account row.
        If furikaeMeisaiKbn Then
            If HassekiFlg Then
                drCSV = dt.NewRow()
                drCSV("勘定科目名称") = "損益勘定"
                drCSV("補助科目名称") = String.Empty
                drCSV("勘定科目コード") = String.Empty
                drCSV("色コード") = "10"
                dt.Rows.Add(drCSV)
            End If
        End If

        ' Sub-account rows are written in a second pass after every main account row, sorted by
        ' account code and then sub-account code.
        If hojoMeisaiFlg Then
            '補助科目データを出力
            For Each rwKanjo As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow In kanjoZandakaData.C_ZaiKamokuZandaka.Select("HojoNaibuID IS NULL", "KamokuCodeChar")
                If Not fukukanjoMeisaiKbn AndAlso (rwKanjo.KamokuNaibuID = FukugoNaibuID OrElse rwKanjo.KamokuNaibuID = ShokuchiNaibuID) Then Continue For

                '補助残高データ行出力判断
                If rwKanjo.HojoShiyoKbn Then
                    '該当勘定科目毎に補助科目ごとに出力する
                    For Each rwHojokamoku As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow In hojoZandakaData.C_ZaiKamokuZandaka.Select(String.Format("KamokuNaibuID={0}", rwKanjo.KamokuNaibuID), "KamokuCodeChar,HojoCode")
                        Dim HassekiAriFlg As Boolean = False

                        ''■１）借方発生,貸方発生<>0のものがあるか
                        For i As Integer = fromTsukisu To toTsukisu
                            ' Movement in any month of the range qualifies a sub-account, whether
                            ' or not it passes the condition below.
                            If NullReplace.NDec(rwHojokamoku(String.Format("KarikataHasseiGaku{0}{1}", i, kessanString))) <> 0 _
                                OrElse NullReplace.NDec(rwHojokamoku(String.Format("KashikataHasseiGaku{0}{1}", i, kessanString))) <> 0 Then
                                HassekiAriFlg = True
                                Exit For
                            End If
                        Next

                        '■２）スペース補助科目は必ず出力
                        '2022-06-22 補助科目で残がなく発生がある場合は、金額0のレコードに空白が入るため削除する　実害は余分な行が出力されない
                        If (rwKanjo.SpaceHojoShiyoKbn OrElse rwHojokamoku.HojoNaibuID <> 0) Then
                            '■３）期首残高がある場合 'A.期首残高(A)=0 の場合（B計算を要しません。）
                            If Not HassekiAriFlg AndAlso fromTsukisu = 1 AndAlso rwHojokamoku.KishuZandaka <> 0 Then HassekiAriFlg = True

                            '■４）出力条件（取引なし科目は出力しない）の場合
                            If Not HassekiAriFlg AndAlso torihikinashiFlg Then
                                '前月迄残高あるかどうか
                                If fromTsukisu > 1 Then
                                    ' The previous month's closing balance of the sub-account
                                    ' decides here, using the same offset as the main account
                                    ' rule.
                                    HassekiAriFlg = Not NullReplace.NDec(rwHojokamoku(String.Format("Zandaka{0}{1}", fromTsukisu - 1, kessanString))) = 0
                                Else
                                    'A.期首残高(A)=0 の場合（B計算を要しません。）
                                    HassekiAriFlg = Not rwHojokamoku.KishuZandaka = 0
                                End If
                            End If

                            '■５）出力条件（取引あり科目は当月残高にかかわらず出力する）の場合 
                            If Not HassekiAriFlg AndAlso torihikinashiHojoFlg Then
                                '前月迄残高あるかどうか
                                If fromTsukisu > 1 Then
                                    HassekiAriFlg = NullReplace.NDec(rwHojokamoku(String.Format("Zandaka{0}{1}", fromTsukisu - 1, kessanString))) = 0
                                Else
                                    'A.期首残高(A)=0 の場合（B計算を要しません。）
                                    HassekiAriFlg = rwHojokamoku.KishuZandaka = 0
                                End If
                            End If
                        End If

                        If HassekiAriFlg Then
                            drCSV = dt.NewRow()
                            ' Sub-account rows widen the names without removing spaces, and carry
                            ' the parent account's code and colour.
                            drCSV("勘定科目名称") = StrConv(rwKanjo.KamokuHyojiName, VbStrConv.Wide)
                            drCSV("補助科目名称") = StrConv(rwHojokamoku.HojoHyojiName, VbStrConv.Wide)
                            drCSV("勘定科目コード") = rwKanjo.KamokuCode.ToString
                            drCSV("色コード") = If(kamokukbnColorDic.ContainsKey(rwKanjo.KamokuNaibuID), kamokukbnColorDic.Item(rwKanjo.KamokuNaibuID), "11")
                            dt.Rows.Add(drCSV)
                        End If
                    Next
                End If
            Next
        End If

        'データの中身がない場合

        If dt.Rows.Count < 2 Then
            ' With only the header row present, the user is asked whether to go on; any answer
            ' other than Yes returns without writing a file. Yes writes a file with the header
            ' line only.
            If UIUtil.ShowMessage(Me.UserContext, "Zai_Con_OutputNoData", "", "", "", "", "", "") <> System.Windows.Forms.DialogResult.Yes Then
                Exit Sub
            End If
        End If

        '出力作業開始
        Dim csvUtility As New Global.Framework.Library.CSV.CsvUtility
        Dim csvFormat As New Global.Framework.Library.CSV.CsvFormat
        Dim resultData As Global.Framework.Library.CSV.CsvSaveResultData

        ' A false Result shows the file-exclusion error and returns before the completion message.
        resultData = csvUtility.SaveCsvEx(filename, csvFormat, dt)
        If resultData.Result = False Then
            UIUtil.ShowMessage(Me.UserContext, "Zai_Err_ExportCsvFileExclusion", "", "", "", "", "", "")
            Exit Sub
        End If

        '出力終了メッセージを表示して終了
        UIUtil.ShowMessage(Me.UserContext, "ID_Output_End", "", "", "", "", "", "")

    End Sub

    ''' <summary>
    ''' CSV出力処理
    ''' </summary>
    ''' <param name="motochoResultData">検索結果</param>
    ''' <param name="filename">出力先</param>
    ''' <param name="shoriKbn">処理区分</param>
    ''' <remarks></remarks>
    Private Sub CSVOutput(motochoResultData As CZaiMotochoResultData, filename As String, shoriKbn As Integer)
        ' The four master datasets are kept in form fields once loaded, so later exports from the
        ' same form skip these gateway calls.
        If m_komonsakiInfoData Is Nothing Then
            '顧問先情報を取得
            m_komonsakiInfoData = New ZaiFwKomonsakiInfoLogicGW().GetKomonsakiInfoData(UserContext)
        End If
        If m_InputKbnNameData Is Nothing Then
            '入力区分情報を取得
            m_InputKbnNameData = New ZaiFwInputKbnLogicGW().GetInputKbn(UserContext)
        End If
        If m_KazeiKbnData Is Nothing Then
            '課税区分情報を取得
            m_KazeiKbnData = New ZaiFwKazeiKbnLogicGW().GetKazeiKbn(UserContext)
        End If
        If m_ZeiritsuData Is Nothing Then
            '税率情報を取得
            m_ZeiritsuData = New ZaiFwZeiritsuLogicGW().GetZeiritsuData(UserContext)
        End If

        'CSV出力テーブルの作成
        Dim csvDt As DataTable = SetCSVHedder()
        '明細情報を作成
        csvDt = SetCSVMeisaiInfo(motochoResultData, csvDt, shoriKbn)
        Dim csv As New Global.Framework.Library.CSV.CsvUtility

        Dim format As New Global.Framework.Library.CSV.CsvFormat
        Dim csvresult As Global.Framework.Library.CSV.CsvSaveResultData = csv.SaveCsvEx(filename, format, csvDt)

        ' The progress display is closed before either result message, so the dialog is not shown
        ' behind it.
        Me.CloseProgress()
        ' A failed save and a successful one each end with their own message; neither path throws
        ' here.
        If csvresult.Result = False Then
            UIUtil.ShowMessage(Me.UserContext, "Zai_Err_ExportCsvFileExclusion", "", "", "", "", "", "")
        Else
            UIUtil.ShowMessage(Me.UserContext, "Zai_Inf_ShoriEnd", "", "", "", "", "", "")
        End If
    End Sub

    ''' <summary>
    ''' CSV出力用テーブル作成
    ''' </summary>
    ''' <returns>CSV出力用テーブル</returns>
    ''' <remarks></remarks>
    Private Function SetCSVHedder() As DataTable
        ' A single empty row is added before any column exists; each column added later also
        ' appears in that row, which then holds the header text.
        Dim dt As New DataTable
        dt.Rows.Add(dt.NewRow)

        ' The 30 column names set the order of every CSV line, so detail rows must fill these same
        ' names.
        For Each cn As String In New String() {"自勘定科目コード", "自勘定科目名称", "自補助科目コード", "自補助科目名称", "自部門コード", "自部門名称", _
                                  "年月日", "西暦年月日", "決算", "一連番号", "伝票番号", "相手勘定科目コード", "相手勘定科目名称", "相手補助科目コード", "相手補助科目名称", _
                                  "相手部門コード", "相手部門名称", "摘要", "摘要２", "自入力区分", "自入力区分名称", "自税率区分", "自税率", "自課税区分", "自課税区分名称", _
                                  "自請求区分", "自請求区分名称", "借方金額", "貸方金額", "残高"}
            dt.Columns.Add(cn, GetType(String))
            dt.Rows(0)(cn) = cn
        Next

        ' The returned table has exactly one row, the header line, which writes out as the first
        ' line of the file.
        SetCSVHedder = dt
    End Function

End Class
