' Splits tax amounts out of imported journal rows and rewrites each row's amounts, and also holds
' lookup and message helpers for the import form. SetZeigakuShiwakeBunri reuses one single-row
' input dataset for every import row. For each row it fills that dataset, looks up the claim
' category master, decides whether a tax amount overrides the calculated one, calls the split
' gateway and writes the split amounts back into the row. In convert mode it also changes claim
' categories, adds sticky-note rows to m_Fusen and puts the CSV tax amounts back. The remaining
' helpers escape quotes, choose an error message code, redirect to the error list on open, and
' filter the cached sub-account and department masters.
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Sp.Data
Imports Jalnorex.Ixvorio.Framework.Library

Partial Public Class frmZaiSpShiwakeDataImport
    Inherits frmZaiFwFormBase

    ''' <summary>
    ''' 税額仕訳分離を行い、CSVデータ取込税額伝票部分を設定します
    ''' </summary>
    ''' <param name="data">取込データ</param>
    ''' <returns>税額仕訳分離を行った取込データ</returns>
    Private Function SetZeigakuShiwakeBunri(data As CZaiImportShiwakeDenpyoData) As CZaiImportShiwakeDenpyoData

        '税額仕訳分離クラス
        Dim bunriInData As New ZaiFw2ZeigakuShiwakeBunriInputData

        '集計対象伝票
        Dim cShiwakeDenpyo As ZaiShiwakeDenpyoData.M_ZaiShiwakeDenpyoRow
        ' A single input row is created and added once, then overwritten on each pass of the loop,
        ' so the gateway always receives exactly one input row.
        cShiwakeDenpyo = bunriInData.CShiwakeDs.M_ZaiShiwakeDenpyo.NewM_ZaiShiwakeDenpyoRow
        cShiwakeDenpyo.JimushoID = UserContext.JimushoID
        cShiwakeDenpyo.NaibuID = UserContext.Komonsaki.NaibuID
        cShiwakeDenpyo.SerialNumber = 0 '採番が必要なので 0
        cShiwakeDenpyo.DeleteKbn = False
        cShiwakeDenpyo.NInputSortNumber = 0
        bunriInData.CShiwakeDs.M_ZaiShiwakeDenpyo.AddM_ZaiShiwakeDenpyoRow(cShiwakeDenpyo)

        '消費税区分データ
        bunriInData.KazeiKbnDs = m_ShiwakeDataImportResultData.ZaiKazeiKbn
        '顧問先データ
        bunriInData.CmmKomonsakiDs = m_ShiwakeDataImportResultData.CmmKomonsakiInfo
        '財務基本情報
        bunriInData.ZaiBasicInfoDs = m_ShiwakeDataImportResultData.ZaiBasicInfo
        '財務消費税率データ
        bunriInData.ZaiZeiritsuDs = m_ShiwakeDataImportResultData.ZaiZeiritsu
        '処理区分 0:消費税区分を伴う伝票データのみマスタ上の消費税区分と異なる場合、仕訳分離を行う
        bunriInData.ShoriKbn = 0
        '税額仕訳分離ロジックGW
        Dim logicGW As New ZaiFw2ZeigakuShiwakeBunriLogicGW
        '借方仮受消費税額一時保存用
        Dim kariukeShohizei As String = ""
        '貸方仮受消費税額一時保存用
        Dim karibaraiShohizei As String = ""

        ' The loop edits each row of data in place; the same object is returned at the end.
        For Each row In data.C_ZaiImportShiwakeDenpyo

            '伝票情報の設定
            cShiwakeDenpyo.NKessanKbn = row.NKessanKbn
            cShiwakeDenpyo.NNaibuTorihikiKbn = row.NNaibuTorihikiKbn
            ' DenpyoDate is read as an 8-character YYYYMMDD string by byte position and rebuilt as
            ' YYYY/MM/DD; CDate throws if the result is not a valid date.
            cShiwakeDenpyo.NDenpyoDate = CDate($"{MidB(row.DenpyoDate, 1, 4)}/{MidB(row.DenpyoDate, 5, 2)}/{MidB(row.DenpyoDate, 7, 2)}")

            '借方項目の設定
            cShiwakeDenpyo.NKariKamokuNaibuID = row.NKariKamokuNaibuID
            cShiwakeDenpyo.NKariHojoNaibuID = row.NKariHojoNaibuID
            cShiwakeDenpyo.NKariBumonNaibuID = row.NKariBumonNaibuID
            cShiwakeDenpyo.NKariInputKbn = row.NKariInputKbn
            cShiwakeDenpyo.NKariZeiritsuKbn = row.NKariZeiritsuKbn
            cShiwakeDenpyo.NKariKazeiKbn = row.NKariKazeiKbn
            ' This is set on every pass, which also undoes any claim category change that convert
            ' mode made to the shared row on the previous pass.
            cShiwakeDenpyo.NKariSeikyuKbn = row.NKariSeikyuKbn

            '貸方項目の設定
            cShiwakeDenpyo.NKashiKamokuNaibuID = row.NKashiKamokuNaibuID
            cShiwakeDenpyo.NKashiHojoNaibuID = row.NKashiHojoNaibuID
            cShiwakeDenpyo.NKashiBumonNaibuID = row.NKashiBumonNaibuID
            cShiwakeDenpyo.NKashiInputKbn = row.NKashiInputKbn
            cShiwakeDenpyo.NKashiZeiritsuKbn = row.NKashiZeiritsuKbn
            cShiwakeDenpyo.NKashiKazeiKbn = row.NKashiKazeiKbn
            cShiwakeDenpyo.NKashiSeikyuKbn = row.NKashiSeikyuKbn

            ' 課税対象経費を請求区分から判断する
            ' Bug:31286 請求区分マスタツール対応

            '請求区分マスタから「課税対象経費」を取得する
            Dim seikyuKbnData = seikyuKbnLogicGW.GetSeikyuKbn(Me.UserContext, cShiwakeDenpyo.DenpyoDate, m_ShiwakeDataImportResultData.ZaiBasicInfo.M_ZaiBasicInfo(0).UseKeikasochiOutSide, m_ShiwakeDataImportResultData.ZaiBasicInfo.M_ZaiBasicInfo(0).UseKeikasochiKimatsu)
            ' FirstOrDefault gives Nothing when no master entry has this claim category, so an
            ' empty ZaiFwSeikyuKbnData stands in and the ControlKbn check below is simply false.
            Dim karikaribaraiSeikyukbn = If(seikyuKbnData.FirstOrDefault(Function(x) x.SeikyuKbn = row.KariSeikyuKbn), New ZaiFwSeikyuKbnData)   ' 請求区分マスタ(借方側)
            Dim kashikaribaraiSeikyukbn = If(seikyuKbnData.FirstOrDefault(Function(x) x.SeikyuKbn = row.KashiSeikyuKbn), New ZaiFwSeikyuKbnData)   ' 請求区分マスタ(貸方側)

            '課税対象とする請求区分を整理
            Dim KaribaraiShohizeigakuFlg As Boolean = False
            ' A flag is True only when that side's master entry has ControlKbn "2". These flags
            ' then decide the amount added to Kingaku, the convert-mode category change and the
            ' override amount.
            Dim KashibaraiShohizeigakuFlg As Boolean = False
            If karikaribaraiSeikyukbn.ControlKbn = "2" Then KaribaraiShohizeigakuFlg = True
            If kashikaribaraiSeikyukbn.ControlKbn = "2" Then KashibaraiShohizeigakuFlg = True


            '発生額を設定
            cShiwakeDenpyo.NKingaku = row.NKingaku

            '消費税を課税する際は課税対象として請求区分は消費税を必ず作成する
            If KaribaraiShohizeigakuFlg AndAlso row.KariInputKbn = "1" Then
                '課税対象の「発生額」には当該諸掛情報の税込みの金額を記載する
                cShiwakeDenpyo.Kingaku += NullReplace.NDec(row.KariKariUkeShohizei) + NullReplace.NDec(row.KariKariBaraiShohizei)
            ElseIf KashibaraiShohizeigakuFlg AndAlso row.KashiInputKbn = "1" Then
                '課税対象の「発生額」には当該諸掛情報の税込みの金額を記載する
                cShiwakeDenpyo.Kingaku += NullReplace.NDec(row.KashiKariUkeShohizei) + NullReplace.NDec(row.KashiKariBaraiShohizei)
            End If

            'CSVの仮受消費税額オリジナルの一時保存
            If IsShiwakeDataConvertMode Then
                ' The CSV debit and credit KariUkeShohizei values are saved before the gateway
                ' results overwrite the row fields, because the restore step after the split needs
                ' the originals.
                kariukeShohizei = row.KariKariUkeShohizei
                karibaraiShohizei = row.KashiKariUkeShohizei

                ' Each side is rewritten to claim category "1" in both the import row and the
                ' gateway input row, but only when its flag is set and its InputKbn is "1".
                Dim isKariChangeSeikyuKbn = False
                Dim isKashiChangeSeikyuKbn = False
                If KaribaraiShohizeigakuFlg AndAlso row.KariInputKbn = "1" Then
                    row.KariSeikyuKbn = "1"
                    cShiwakeDenpyo.KariSeikyuKbn = "1"
                    isKariChangeSeikyuKbn = True
                End If
                If KashibaraiShohizeigakuFlg AndAlso row.KashiInputKbn = "1" Then
                    row.KashiSeikyuKbn = "1"
                    cShiwakeDenpyo.KashiSeikyuKbn = "1"
                    isKashiChangeSeikyuKbn = True
                End If

                ' Only one note row is added per import row, even when both sides changed, and it
                ' is keyed to the row by KanriID as SerialNumber.
                If (isKariChangeSeikyuKbn OrElse isKashiChangeSeikyuKbn) Then
                    '付箋処理
                    If m_Fusen Is Nothing Then
                        ' m_Fusen is created on first need and keeps collecting note rows across
                        ' rows and calls.
                        m_Fusen = New ZaiFusenData()
                    End If
                    Dim fusenRow As ZaiFusenData.M_ZaiFusenRow = m_Fusen.M_ZaiFusen.NewM_ZaiFusenRow
                    fusenRow.JimushoID = Me.UserContext.JimushoID
                    fusenRow.NaibuID = Me.UserContext.Komonsaki.NaibuID
                    fusenRow.SerialNumber = row.KanriID
                    fusenRow.FusenTitle = "仕訳データ取込で請求区分を変更しました。"
                    fusenRow.FusenText = $"「別記」で入力した「免税事業者からの仕入れに係る経過措置」の仕訳は取り込めないため、請求区分を変更しました。{vbCrLf}請求区分と金額を訂正後に、税額の伝票を削除してください。"
                    fusenRow.FusenColorKbn = 1
                    m_Fusen.M_ZaiFusen.AddM_ZaiFusenRow(fusenRow)
                End If
            End If

            '税額伝票省略区分
            cShiwakeDenpyo.NIsZeigakuDenpyoOmit = row.NIsZeigakuDenpyoOmit

            '対象となる課税区分かを判別
            Dim isKariKazeikbnKaribarai = KazeiKbnKamotsuList.Contains(NullReplace.NInt(row.KariKazeiKbn))
            ' A side counts as a listed tax category only when its KazeiKbn, as an integer, is in
            ' KazeiKbnKamotsuList.
            Dim isKashiKazeikbnKaribarai = KazeiKbnKamotsuList.Contains(NullReplace.NInt(row.KashiKazeiKbn))

            ' The split applies when either side has InputKbn "1".
            Dim isShiwakeBunri = If(row.KariInputKbn = "1" OrElse row.KashiInputKbn = "1", True, False)

            '仕訳データ分離対象外で上書き対象
            If Not IsShiwakeDataConvertMode AndAlso isShiwakeBunri AndAlso Not KaribaraiShohizeigakuFlg AndAlso Not KashibaraiShohizeigakuFlg Then '請求区分が消費税の伝票は消費税上書きには含まない
                ' Outside convert mode, and only for rows with no ControlKbn "2" side, the
                ' override flag is cleared when the tax voucher is not omitted or when either side
                ' has a listed tax category.
                If Not row.IsZeigakuDenpyoOmit OrElse '税額伝票を省略しない場合は上書きしない
                   isKariKazeikbnKaribarai OrElse isKashiKazeikbnKaribarai Then '対象となる課税区分がある場合は上書きしない
                    row.IsZeigakuOverWrite = False
                End If
            End If

            '消費税額上書き区分
            cShiwakeDenpyo.NIsZeigakuOverWrite = row.NIsZeigakuOverWrite

            ' AndAlso binds tighter than OrElse, so the override applies when IsZeigakuOverWrite
            ' is set, or when the voucher is omitted and the split applies with neither flag set.
            If Not isKariKazeikbnKaribarai AndAlso
               Not isKashiKazeikbnKaribarai Then
                '課税対象経費では区分が無い場合：仮払に 消費税額がある場合:上書き
                If row.IsZeigakuOverWrite OrElse
                   row.IsZeigakuDenpyoOmit AndAlso isShiwakeBunri AndAlso
                   Not KaribaraiShohizeigakuFlg AndAlso Not KashibaraiShohizeigakuFlg Then
                    ' A flagged side supplies its own tax sum, debit first. Otherwise the larger
                    ' absolute sum wins, and a tie goes to the credit side. For example, debit 800
                    ' against credit -1000 gives -1000.
                    If KaribaraiShohizeigakuFlg Then
                        bunriInData.OverWriteShohizeigaku = NullReplace.NDec(row.KariKariUkeShohizei) + NullReplace.NDec(row.KariKariBaraiShohizei)
                    ElseIf KashibaraiShohizeigakuFlg Then
                        bunriInData.OverWriteShohizeigaku = NullReplace.NDec(row.KashiKariUkeShohizei) + NullReplace.NDec(row.KashiKariBaraiShohizei)
                    Else
                        ''''金額が大きい消費税額を採用する
                        If Math.Abs(NullReplace.NDec(row.KariKariUkeShohizei) + NullReplace.NDec(row.KariKariBaraiShohizei)) >
                           Math.Abs(NullReplace.NDec(row.KashiKariUkeShohizei) + NullReplace.NDec(row.KashiKariBaraiShohizei)) Then
                            bunriInData.OverWriteShohizeigaku = NullReplace.NDec(row.KariKariUkeShohizei) + NullReplace.NDec(row.KariKariBaraiShohizei)
                        Else
                            bunriInData.OverWriteShohizeigaku = NullReplace.NDec(row.KashiKariUkeShohizei) + NullReplace.NDec(row.KashiKariBaraiShohizei)
                        End If
                    End If
                Else
                    ' This must be reset on every pass, because bunriInData is shared and would
                    ' otherwise carry the previous row's override into this split.
                    bunriInData.OverWriteShohizeigaku = Nothing
                End If
            Else
                bunriInData.OverWriteShohizeigaku = Nothing
            End If

            ''''仕訳分離
            Dim bunriOutData = logicGW.ZeigakuShiwakeBunriDBLess(UserContext, bunriInData, m_ShiwakeDataImportResultData.ZaiKanjoKamoku, m_ShiwakeDataImportResultData.CmmKomonsakiEarlyShohizeiInfo, kariukeShohizeiNaibuID, karibaraiShohizeiNaibuID)
            ' Row 0 of the output is the main entry with tax removed. When BunriKbn is set, row 1
            ' is the separate tax voucher.
            Dim outShiwakeDenpyo = bunriOutData.CShiwakeDs.M_ZaiShiwakeDenpyo(0)

            '消費税部分を除いた金額に更新する
            row.KariHasseigaku = outShiwakeDenpyo.KariHasseigaku
            ' The tax fields of the import row are strings, so the decimal results are stored as
            ' text, while Hasseigaku takes the decimal directly.
            row.KariKariUkeShohizei = outShiwakeDenpyo.KariKariUkeShohizei.ToString
            row.KariKariBaraiShohizei = outShiwakeDenpyo.KariKariBaraiShohizei.ToString

            row.KashiHasseigaku = outShiwakeDenpyo.KashiHasseigaku
            row.KashiKariUkeShohizei = outShiwakeDenpyo.KashiKariUkeShohizei.ToString
            row.KashiKariBaraiShohizei = outShiwakeDenpyo.KashiKariBaraiShohizei.ToString

            ' Outside convert mode the split results stand as they are; the restore logic below
            ' runs only in convert mode.
            If Not IsShiwakeDataConvertMode Then
                Continue For
            End If
            ''''仕訳データ変換用の処理 金額上書き判定
            Dim isKariOmit As Boolean = False

            Dim zeigakuShiwakeDenpyo As ZaiShiwakeDenpyoData.M_ZaiShiwakeDenpyoRow = Nothing

            ' Without a split there is no tax voucher, so neither restore branch below can match
            ' and the row keeps the gateway amounts.
            If bunriOutData.BunriKbn Then
                zeigakuShiwakeDenpyo = bunriOutData.CShiwakeDs.M_ZaiShiwakeDenpyo(1)
            End If
            '借方
            If NullReplace.NDec(kariukeShohizei) <> 0 Then
                ' The tax voucher's debit account decides whether the saved debit amount goes back
                ' into KariUkeShohizei or into KariBaraiShohizei.
                If Not zeigakuShiwakeDenpyo Is Nothing _
                    AndAlso zeigakuShiwakeDenpyo.KariKamokuNaibuID = kariukeShohizeiNaibuID Then
                    ' The flag is True when the calculated tax differs from the CSV value being
                    ' restored.
                    isKariOmit = If(row.KariKariUkeShohizei <> kariukeShohizei, True, False)

                    ' Hasseigaku takes up the difference, so the total stays the same. For
                    ' example, Hasseigaku 1000 with a calculated tax of 90 and a CSV tax of 100
                    ' becomes 990 with tax 100, and the total stays 1090.
                    row.KariHasseigaku += NullReplace.NDec(row.KariKariUkeShohizei) - NullReplace.NDec(kariukeShohizei)
                    row.KariKariUkeShohizei = kariukeShohizei

                ElseIf Not zeigakuShiwakeDenpyo Is Nothing _
                       AndAlso zeigakuShiwakeDenpyo.KariKamokuNaibuID = karibaraiShohizeiNaibuID Then
                    ' The saved debit value is restored into KariBaraiShohizei here, with
                    ' Hasseigaku taking up the difference in the same way.
                    isKariOmit = If(row.KariKariBaraiShohizei <> kariukeShohizei, True, False)

                    row.KariHasseigaku += NullReplace.NDec(row.KariKariBaraiShohizei) - NullReplace.NDec(kariukeShohizei)
                    row.KariKariBaraiShohizei = kariukeShohizei
                End If
            End If
            '貸方
            If NullReplace.NDec(karibaraiShohizei) <> 0 Then
                ' The credit side goes through the same restore using the saved credit value. When
                ' it runs, its comparison replaces whatever the debit side set in isKariOmit.
                If Not zeigakuShiwakeDenpyo Is Nothing _
                    AndAlso zeigakuShiwakeDenpyo.KashiKamokuNaibuID = kariukeShohizeiNaibuID Then
                    isKariOmit = If(row.KashiKariUkeShohizei <> karibaraiShohizei, True, False)

                    row.KashiHasseigaku += NullReplace.NDec(row.KashiKariUkeShohizei) - NullReplace.NDec(karibaraiShohizei)
                    row.KashiKariUkeShohizei = karibaraiShohizei
                ElseIf Not zeigakuShiwakeDenpyo Is Nothing _
                       AndAlso zeigakuShiwakeDenpyo.KashiKamokuNaibuID = karibaraiShohizeiNaibuID Then
                    isKariOmit = If(row.KashiKariBaraiShohizei <> karibaraiShohizei, True, False)

                    row.KashiHasseigaku += NullReplace.NDec(row.KashiKariBaraiShohizei) - NullReplace.NDec(karibaraiShohizei)
                    row.KashiKariBaraiShohizei = karibaraiShohizei

                End If
            End If
            ' When neither side restored anything, the override flag is cleared here.
            row.IsZeigakuOverWrite = isKariOmit
        Next

        Return data
    End Function

    ''' <summary>
    '''文字列中の'を置換します
    ''' </summary>
    ''' <param name="escMoji">'を含む文字列</param>
    ''' <returns>'を置換えた後の文字列</returns>
    Private Function ReplaceEsc(ByVal escMoji As String) As String
        ' Each single quote is doubled, so a'b becomes a''b. A Nothing argument throws, because
        ' Replace is called on it.
        Return escMoji.Replace("'", "''")
    End Function

    ''' <summary>
    '''部門・プロジェクトコードのエラー時にメッセージコードを返します
    ''' </summary>
    ''' <param name="basicInfoRow">ZaiBasicInfoの行オブジェクト</param>
    ''' <returns>エラーメッセージコード</returns>
    ''' <remarks>部門には係という意味も含まれています</remarks>
    Private Function GetBumonProjectErrMessage(ByVal basicInfoRow As ZaiBasicInfoData.M_ZaiBasicInfoRow) As String

        ' Both management flags give the combined code, and a single flag gives its own code. When
        ' neither flag is set, the combined code is still returned.
        If basicInfoRow.BumonKanriShiyoKbn AndAlso basicInfoRow.ProjectKanriShiyoKbn Then
            Return "Zai_Err_BumonProjectCode"
        ElseIf basicInfoRow.ProjectKanriShiyoKbn Then
            Return "Zai_Err_ProjectCode"
        ElseIf basicInfoRow.BumonKanriShiyoKbn Then
            Return "Zai_Err_BumonCode"
        End If

        '基本情報で部門・プロジェクト管理を行なっていない場合はどちらでも良い
        '(「部門・プロジェクトコードは無効です。」)
        Return "Zai_Err_BumonProjectCode"

    End Function

    Public Overrides Sub FormOpend()
        ' Opening the form with pending error data hides this form and passes the holder to
        ' OpenReplace with the error list form name.
        If Me.errorListDataHolder IsNot Nothing Then
            Me.Hide()
            FormController.Instance.OpenReplace("frmZaiSpShiwakeDataErrorList", Me, Me.errorListDataHolder)
        End If
    End Sub

    ''' <summary>
    ''' 補助科目マスタデータを取得する
    ''' </summary>
    ''' <param name="kamokuNaibuID">勘定科目内部ID</param>
    ''' <param name="hojoCode">補助科目コード</param>
    ''' <returns>ZAI_HOJO_KAMOKUの行オブジェクト</returns>
    Private Function GetHojoKamokuData(ByVal kamokuNaibuID As Integer, _
                                         ByVal hojoCode As String) _
                                                      As ZaiHojoKamokuData

        ' The result is always a new dataset, which is empty when nothing matches.
        Dim rowDataSet As New ZaiHojoKamokuData
        ' The code is compared with the stored HojoCode as it is. A code containing '
        ' matches a stored value with the same quote.
        Dim replacedHojoCode As String = hojoCode

        ' The query is deferred and runs only when the loop below enumerates it. It matches on
        ' both KamokuNaibuID and HojoCode.
        Dim selectRow As IEnumerable(Of ZaiHojoKamokuData.M_ZaiHojoKamokuRow) = From
                    rowHojo As ZaiHojoKamokuData.M_ZaiHojoKamokuRow In m_ShiwakeDataImportResultData.ZaiHojoKamoku.M_ZaiHojoKamoku
                      Where rowHojo.KamokuNaibuID = kamokuNaibuID AndAlso
                            rowHojo.HojoCode = replacedHojoCode
                       Select rowHojo

        For Each rowHojo As ZaiHojoKamokuData.M_ZaiHojoKamokuRow In selectRow
            ' ImportRow copies the row into the new table, because a DataRow already owned by the
            ' cached table cannot be added to another table.
            rowDataSet.M_ZaiHojoKamoku.ImportRow(rowHojo)
        Next

        Return rowDataSet
    End Function
#Region "部門マスタ"
    ''' <summary>
    ''' 部門マスタを取得し存在確認を行います
    ''' </summary>
    ''' <param name="bumonCode">部門コード</param>
    ''' <returns>行オブジェクト</returns>
    Private Function GetBumonData(ByVal bumonCode As String) As CmmZaiKomonsakiBumonInfoData

        ' This works like the sub-account lookup but matches on BumonCode alone across all cached
        ' department rows.
        Dim rowDataSet As New CmmZaiKomonsakiBumonInfoData
        ' The code is compared as it is, the same as for sub-accounts.
        Dim replacedBumonCode As String = bumonCode

        Dim selectRow As IEnumerable(Of CmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfoRow) _
        = From rowBumon As CmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfoRow In m_ShiwakeDataImportResultData.CmmZaiBumonInfo.M_CmmZaiKomonsakiBumonInfo
          Where rowBumon.BumonCode = replacedBumonCode
          Select rowBumon

        For Each rowBumon As CmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfoRow In selectRow
            ' Matching rows are copied, so callers can change the returned dataset without
            ' touching the cached master.
            rowDataSet.M_CmmZaiKomonsakiBumonInfo.ImportRow(rowBumon)
        Next

        Return rowDataSet
    End Function

#End Region


End Class
