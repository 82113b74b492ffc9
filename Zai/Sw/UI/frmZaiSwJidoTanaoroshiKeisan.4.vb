' Handles edits to the inventory-amount cells of the inventory calculation sheet. Row 0 of the
' sheet is the beginning-of-month journal and any other row is the end-of-month journal. When an
' amount changes, TanaoroshiKingakuChanged fills that row's journal cells from the default
' journal. GetSheetDenpyo rebuilds a journal row from the sheet and sends it through
' CallZeigakuShiwakeBunri for the tax split, and the logic layer then recalculates dispData and
' the balances. FormClose saves the basic info and sales account settings only when their modified
' flags are set, and uses ConvertShohinUriageKamoku for the account data.
Option Strict On
Option Explicit On

Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Sw.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Sw.UI.ServiceGateway
Imports GrapeCity.Win.ElTabelle

Partial Public Class frmZaiSwJidoTanaoroshiKeisan
    Inherits frmZaiFwFormBase

#Region "シート列定数"
#End Region

#Region "変数"
    'ロジックデータ

    'Sendされたデータ

    '処理月数

    '掛売上請求区分（月初、月末）

    'CmmKomonsakiEarlyShohizeiInfoデータ

    '原価率を変更したかどうか

    '商品売上高を変更したかどうか

    '残高を計算したかどうか

    '棚卸金額入力時の内部仕訳
#End Region

#Region "コントロール"
#End Region

#Region "その他メソッド"
    ''' <summary>
    ''' 棚卸金額変更
    ''' </summary>
    ''' <param name="mPos"></param>
    ''' <remarks></remarks>
    Private Sub TanaoroshiKingakuChanged(ByVal mPos As MPosition)
        Dim tanaoroshiKingaku As Decimal = 0

        ' The edited cell is read as a decimal and compared with the first row of the current
        ' journal, which still holds the amount from before this edit.
        Dim sheetValue As Decimal = NullReplace.NDec(dgdShohinTanaoroshiKeisan(mPos).Value)
        Dim defaultShiwake As VZaiShiwakeDenpyoData = Nothing
        Dim currentShiwake As VZaiShiwakeDenpyoData = Nothing
        Dim hasseikbn As String = ""
        Dim state As Integer = 0
        ' Row 0 selects the beginning-of-month defaults, journal and display state; every other
        ' row index is treated as end-of-month.
        If mPos.MRow = 0 Then
            '月初
            defaultShiwake = Me.defaultGesshoShiwake
            currentShiwake = Me.dispData.GesshoShiwakeDenpyo
            hasseikbn = Me.dispData.GesshoHasseiKbn
            state = Me.dispData.GesshoDispState
        Else
            '月末
            defaultShiwake = Me.defaultGetsumatsuShiwake
            currentShiwake = Me.dispData.GetsumatsuShiwakeDenpyo
            hasseikbn = Me.dispData.GetsumatsuHasseiKbn
            state = Me.dispData.GetsumatsuDispState
        End If

        ' If the new value equals the stored amount, the method does nothing, so re-entering the
        ' same amount triggers no recalculation.
        tanaoroshiKingaku = currentShiwake.V_ZaiShiwakeDenpyo(0).Kingaku
        If tanaoroshiKingaku <> sheetValue Then
            '変更前が入力済みで変更後が未入力
            If CheckTanaoroshiKingakuInput(tanaoroshiKingaku) = True AndAlso CheckTanaoroshiKingakuInput(sheetValue) = False Then
                dgdShohinTanaoroshiKeisan(mPos.MRow, Me.ColHasseiKbn).Value = "XX"
            ElseIf CheckTanaoroshiKingakuInput(tanaoroshiKingaku) = False AndAlso CheckTanaoroshiKingakuInput(sheetValue) = True Then
                '変更前が未入力で変更後が入力済み
                dgdShohinTanaoroshiKeisan(mPos.MRow, Me.ColDenpyoNumber).Value = SetCellData(mPos.MRow, Me.ColDenpyoNumber, GetMaxDenpyoNumber, True)
                dgdShohinTanaoroshiKeisan(mPos.MRow, Me.ColDenpyoDate).Value = SetCellData(mPos.MRow, Me.ColDenpyoDate, defaultShiwake.V_ZaiShiwakeDenpyo(0).NDenpyoDate, False)
                dgdShohinTanaoroshiKeisan(mPos.MRow, Me.ColTekiyo).Value = SetCellData(mPos.MRow, Me.ColTekiyo, defaultShiwake.V_ZaiShiwakeDenpyo(0).NTekiyo, False)
                dgdShohinTanaoroshiKeisan(mPos.MRow, Me.ColKariKamokuCode).Value = SetCellData(mPos.MRow, Me.ColKariKamokuCode, defaultShiwake.V_ZaiShiwakeDenpyo(0).NKariKamokuCode, False)
                dgdShohinTanaoroshiKeisan(mPos.MRow, Me.ColKariKamokuName).Value = NullReplace.NStr(SetCellData(mPos.MRow, Me.ColKariKamokuName, defaultShiwake.V_ZaiShiwakeDenpyo(0).NKariHyojiName, False))
                dgdShohinTanaoroshiKeisan(mPos.MRow, Me.ColKashiKamokuCode).Value = SetCellData(mPos.MRow, Me.ColKashiKamokuCode, defaultShiwake.V_ZaiShiwakeDenpyo(0).NKashiKamokuCode, False)
                dgdShohinTanaoroshiKeisan(mPos.MRow, Me.ColKashiKamokuName).Value = NullReplace.NStr(SetCellData(mPos.MRow, Me.ColKashiKamokuName, defaultShiwake.V_ZaiShiwakeDenpyo(0).NKashiHyojiName, False))
                '非免税の場合
                If Not shohizeiSetting.GetShohizeiSetting(defaultShiwake.V_ZaiShiwakeDenpyo(0).DenpyoDate).IsMenzei Then
                    dgdShohinTanaoroshiKeisan(mPos.MRow, Me.ColKariInputKbn).Value = SetCellData(mPos.MRow, Me.ColKariInputKbn, defaultShiwake.V_ZaiShiwakeDenpyo(0).NKariInputKbn, False)
                    dgdShohinTanaoroshiKeisan(mPos.MRow, Me.ColKariZeiritsuKbn).Value = SetCellData(mPos.MRow, Me.ColKariZeiritsuKbn, defaultShiwake.V_ZaiShiwakeDenpyo(0).NKariZeiritsuKbn, False)
                    dgdShohinTanaoroshiKeisan(mPos.MRow, Me.ColKariKazeiKbn).Value = SetCellData(mPos.MRow, Me.ColKariKazeiKbn, defaultShiwake.V_ZaiShiwakeDenpyo(0).NKariKazeiKbn, False)
                    dgdShohinTanaoroshiKeisan(mPos.MRow, Me.ColKashiInputKbn).Value = SetCellData(mPos.MRow, Me.ColKashiInputKbn, defaultShiwake.V_ZaiShiwakeDenpyo(0).NKashiInputKbn, False)
                    dgdShohinTanaoroshiKeisan(mPos.MRow, Me.ColKashiZeiritsuKbn).Value = SetCellData(mPos.MRow, Me.ColKashiZeiritsuKbn, defaultShiwake.V_ZaiShiwakeDenpyo(0).NKashiZeiritsuKbn, False)
                    dgdShohinTanaoroshiKeisan(mPos.MRow, Me.ColKashiKazeiKbn).Value = SetCellData(mPos.MRow, Me.ColKashiKazeiKbn, defaultShiwake.V_ZaiShiwakeDenpyo(0).NKashiKazeiKbn, False)
                End If

                dgdShohinTanaoroshiKeisan(mPos.MRow, Me.ColHasseiKbn).Value = "発生"
            Else
                If CheckTanaoroshiKingakuInput(sheetValue) Then
                    '変更後が入力済みの場合は発生に設定する
                    dgdShohinTanaoroshiKeisan(mPos.MRow, Me.ColHasseiKbn).Value = "発生"
                End If

            End If

            SetTekiyoString(mPos.MRow)

            ' This variable refers to the current journal row itself. It is passed to
            ' UpdateZandakaPopup before the final ItemArray copy, so at call time it still has the
            ' pre-edit values, while sheetDenpyoRow carries the edited ones.
            Dim row As VZaiShiwakeDenpyoData.V_ZaiShiwakeDenpyoRow = currentShiwake.V_ZaiShiwakeDenpyo(0)


            Dim sheetDenpyoRow As VZaiShiwakeDenpyoData.V_ZaiShiwakeDenpyoRow = GetSheetDenpyo(mPos.MRow, currentShiwake.V_ZaiShiwakeDenpyo(0))

            ' Each logic call returns display data that replaces dispData. CalcZaimuZandaka works
            ' on the result of the popup update, and SetTextBox runs only after both calls.
            dispData = TanaoroshiKeisanLogic.UpdateZandakaPopup(UserContext, logicData, dispData, row, sheetDenpyoRow, state, shoriTsukisu)
            dispData = TanaoroshiKeisanLogic.CalcZaimuZandaka(UserContext, logicData, dispData, shoriTsukisu)
            SetTextBox()

            '残高再計算のためにカレントの仕訳をシートの内容で更新する
            currentShiwake.V_ZaiShiwakeDenpyo(0).ItemArray = sheetDenpyoRow.ItemArray

        End If

    End Sub

    ''' <summary>
    ''' 入力値をコンバートする
    ''' </summary>
    ''' <param name="value"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function SetCellData(ByVal rowIndex As Integer, ByVal colKey As String, ByVal value As Object, ByVal notDispZeroFlg As Boolean) As Object

        Dim value_out As Object = Nothing

        ' A cell counts as empty when it is Nothing, DBNull or "", or, when notDispZeroFlg is
        ' True, when it converts to 0. For example, a slip number cell holding 0 with the flag
        ' True returns the supplied value, and a cell holding 15 returns 15.
        If dgdShohinTanaoroshiKeisan(rowIndex, colKey).Value Is Nothing Or dgdShohinTanaoroshiKeisan(rowIndex, colKey).Value Is DBNull.Value Or Object.Equals(dgdShohinTanaoroshiKeisan(rowIndex, colKey).Value, "") Or (notDispZeroFlg = True And NullReplace.NInt(dgdShohinTanaoroshiKeisan(rowIndex, colKey).Value) = 0) Then
            value_out = value
        Else
            value_out = dgdShohinTanaoroshiKeisan(rowIndex, colKey).Value
        End If

        Return value_out

    End Function


    ''' <summary>
    ''' Builds a journal row from the sheet. All fields are first copied from the given row, then
    ''' the editable fields are overwritten from the cells, and finally the debit and credit amounts
    ''' are replaced by the tax-split results. The row comes from a fresh dataset and is never added
    ''' to a table, so currentShiwake is unchanged until the caller copies the ItemArray.
    ''' </summary>
    Private Function GetSheetDenpyo(ByVal rowIndex As Integer, ByVal value As VZaiShiwakeDenpyoData.V_ZaiShiwakeDenpyoRow) As VZaiShiwakeDenpyoData.V_ZaiShiwakeDenpyoRow
        Dim out As VZaiShiwakeDenpyoData.V_ZaiShiwakeDenpyoRow

        Dim zaiShiwakeDenpyoData As New VZaiShiwakeDenpyoData
        Dim zaiShiwakeDenpyoRow As VZaiShiwakeDenpyoData.V_ZaiShiwakeDenpyoRow
        zaiShiwakeDenpyoRow = zaiShiwakeDenpyoData.V_ZaiShiwakeDenpyo.NewV_ZaiShiwakeDenpyoRow

        '日付から算出される項目とデフォルトのままでよいものはコピーに任せる
        zaiShiwakeDenpyoRow.ItemArray = value.ItemArray

        '電票番号
        zaiShiwakeDenpyoRow.NDenpyoNumber = NullValueConvertDBNull(dgdShohinTanaoroshiKeisan(rowIndex, ColDenpyoNumber).Value)
        '摘要
        zaiShiwakeDenpyoRow.NTekiyo = NullValueConvertDBNull(dgdShohinTanaoroshiKeisan(rowIndex, ColTekiyo).Value)
        '借方科目コード
        zaiShiwakeDenpyoRow.NKariKamokuCode = NullValueConvertDBNull(dgdShohinTanaoroshiKeisan(rowIndex, ColKariKamokuCode).Value)
        '借方科目日本語
        zaiShiwakeDenpyoRow.NKariHyojiName = NullValueConvertDBNull(dgdShohinTanaoroshiKeisan(rowIndex, ColKariKamokuName).Value)

        '免税以外の場合
        If Not shohizeiSetting.GetShohizeiSetting(zaiShiwakeDenpyoRow.DenpyoDate).IsMenzei Then
            '借方入力区分
            zaiShiwakeDenpyoRow.NKariInputKbn = NullValueConvertDBNull(dgdShohinTanaoroshiKeisan(rowIndex, ColKariInputKbn).Value)
            '借方税率区分
            zaiShiwakeDenpyoRow.NKariZeiritsuKbn = NullValueConvertDBNull(dgdShohinTanaoroshiKeisan(rowIndex, ColKariZeiritsuKbn).Value)
            '借方課税区分
            zaiShiwakeDenpyoRow.NKariKazeiKbn = NullValueConvertDBNull(dgdShohinTanaoroshiKeisan(rowIndex, ColKariKazeiKbn).Value)

            ' The 請求区分 values are not read from the sheet; they come from the form's
            ' beginning-of-month or end-of-month fields, depending on the row. The 免税 check above
            ' uses the DenpyoDate copied from the given row, not the date cell on the sheet.
            If rowIndex = 0 Then
                '借方請求区分(月初)
                zaiShiwakeDenpyoRow.KariSeikyuKbn = gesshoKariSeikyuKbn
            Else
                '借方請求区分(月末)
                zaiShiwakeDenpyoRow.KariSeikyuKbn = getsumatsuKariSeikyuKbn
            End If

            '貸方入力区分
            zaiShiwakeDenpyoRow.NKashiInputKbn = NullValueConvertDBNull(dgdShohinTanaoroshiKeisan(rowIndex, ColKashiInputKbn).Value)
            '貸方税率区分
            zaiShiwakeDenpyoRow.NKashiZeiritsuKbn = NullValueConvertDBNull(dgdShohinTanaoroshiKeisan(rowIndex, ColKashiZeiritsuKbn).Value)
            '貸方課税区分
            zaiShiwakeDenpyoRow.NKashiKazeiKbn = NullValueConvertDBNull(dgdShohinTanaoroshiKeisan(rowIndex, ColKashiKazeiKbn).Value)

            If rowIndex = 0 Then
                '貸方請求区分(月初)
                zaiShiwakeDenpyoRow.KashiSeikyuKbn = gesshoKashiSeikyuKbn
            Else
                '貸方請求区分(月末)
                zaiShiwakeDenpyoRow.KashiSeikyuKbn = getsumatsuKashiSeikyuKbn
            End If

        Else

            ' In the 免税 case, fixed codes are written instead of the sheet's tax cells, so
            ' whatever those cells hold is ignored.
            zaiShiwakeDenpyoRow.NKariInputKbn = "0"
            zaiShiwakeDenpyoRow.NKariZeiritsuKbn = "0"
            zaiShiwakeDenpyoRow.NKariKazeiKbn = "0"
            zaiShiwakeDenpyoRow.KariSeikyuKbn = "2"

            zaiShiwakeDenpyoRow.KashiInputKbn = "0"
            zaiShiwakeDenpyoRow.KashiZeiritsuKbn = "0"
            zaiShiwakeDenpyoRow.KashiKazeiKbn = 0
            zaiShiwakeDenpyoRow.KashiSeikyuKbn = "2"

        End If


        '貸方科目コード
        zaiShiwakeDenpyoRow.NKashiKamokuCode = NullValueConvertDBNull(dgdShohinTanaoroshiKeisan(rowIndex, ColKashiKamokuCode).Value)
        '貸方科目日本語
        zaiShiwakeDenpyoRow.NKashiHyojiName = NullValueConvertDBNull(dgdShohinTanaoroshiKeisan(rowIndex, ColKashiKamokuName).Value)
        '金額
        zaiShiwakeDenpyoRow.Kingaku = NullReplace.NDec(dgdShohinTanaoroshiKeisan(rowIndex, ColTanaoroshiKingaku).Value)

        '消費税分割処理呼び出し
        Dim denpyoData As ZaiFw2ZeigakuShiwakeBunriOutputData = CallZeigakuShiwakeBunri(zaiShiwakeDenpyoRow)
        ' Only the first row of the split output is used, and indexing fails if the split returns
        ' no rows.
        Dim row As ZaiShiwakeDenpyoData.M_ZaiShiwakeDenpyoRow = denpyoData.CShiwakeDs.M_ZaiShiwakeDenpyo(0)

        '借方発生額の消費税を設定
        zaiShiwakeDenpyoRow.SetKariKingakuNull()
        ' On each side, Kingaku is nulled and replaced by the Hasseigaku, KariUkeShohizei and
        ' KariBaraiShohizei values from the split. The balance calculation therefore receives the
        ' amounts already separated into tax and non-tax parts.
        zaiShiwakeDenpyoRow.KariHasseigaku = row.KariHasseigaku
        zaiShiwakeDenpyoRow.KariKariUkeShohizei = row.KariKariUkeShohizei
        zaiShiwakeDenpyoRow.KariKariBaraiShohizei = row.KariKariBaraiShohizei

        zaiShiwakeDenpyoRow.SetKashiKingakuNull()
        zaiShiwakeDenpyoRow.KashiHasseigaku = row.KashiHasseigaku
        zaiShiwakeDenpyoRow.KashiKariUkeShohizei = row.KashiKariUkeShohizei
        zaiShiwakeDenpyoRow.KashiKariBaraiShohizei = row.KashiKariBaraiShohizei

        out = zaiShiwakeDenpyoRow

        Return out

    End Function

    ''' <summary>
    ''' Copies the view row field by field into a single M_ZaiShiwakeDenpyo row. It attaches the
    ''' tax-category, client, basic-info and tax-rate datasets from logicData, then runs
    ''' ZeigakuShiwakeBunriDBLess on that one row.
    ''' </summary>
    Private Function CallZeigakuShiwakeBunri(ByVal value As VZaiShiwakeDenpyoData.V_ZaiShiwakeDenpyoRow) As ZaiFw2ZeigakuShiwakeBunriOutputData

        Dim inputData As New ZaiFw2ZeigakuShiwakeBunriInputData

        Dim row As ZaiShiwakeDenpyoData.M_ZaiShiwakeDenpyoRow
        row = inputData.CShiwakeDs.M_ZaiShiwakeDenpyo.NewM_ZaiShiwakeDenpyoRow
        row.NJimushoID = value.NJimushoID
        row.NNaibuID = value.NNaibuID
        row.NSerialNumber = value.NSerialNumber
        row.NDeleteKbn = value.NDeleteKbn
        row.NKessanKbn = value.NKessanKbn
        row.NNaibuTorihikiKbn = value.NNaibuTorihikiKbn
        row.NInputSortNumber = value.NInputSortNumber

        row.NDenpyoNumber = value.NDenpyoNumber
        row.NDenpyoDate = value.NDenpyoDate
        row.NKariKamokuNaibuID = value.NKariKamokuNaibuID
        row.NKariHojoNaibuID = value.NKariHojoNaibuID
        row.NKariBumonNaibuID = value.NKariBumonNaibuID
        row.NKariInputKbn = value.NKariInputKbn
        row.NKariZeiritsuKbn = value.NKariZeiritsuKbn
        row.NKariKazeiKbn = value.NKariKazeiKbn
        row.NKariSeikyuKbn = value.NKariSeikyuKbn

        row.NKashiKamokuNaibuID = value.NKashiKamokuNaibuID
        row.NKashiHojoNaibuID = value.NKashiHojoNaibuID
        row.NKashiBumonNaibuID = value.NKashiBumonNaibuID
        row.NKashiInputKbn = value.NKashiInputKbn
        row.NKashiZeiritsuKbn = value.NKashiZeiritsuKbn
        row.NKashiKazeiKbn = value.NKashiKazeiKbn
        row.NKashiSeikyuKbn = value.NKashiSeikyuKbn

        row.NKingaku = value.NKingaku
        row.NTekiyo = value.NTekiyo

        row.NKakuninMarkNaibuID = value.NKakuninMarkNaibuID
        row.NInputStyleKbn = value.NInputStyleKbn
        row.NModeKbn = value.NModeKbn
        inputData.CShiwakeDs.M_ZaiShiwakeDenpyo.AddM_ZaiShiwakeDenpyoRow(row)

        ' These datasets are passed as they are from logicData, so logicData must already be
        ' loaded before any amount is edited.
        inputData.KazeiKbnDs = Me.logicData.KazeiKbn
        inputData.CmmKomonsakiDs = Me.logicData.KomonsakiInfo
        inputData.ZaiBasicInfoDs = Me.logicData.ZaiBasicInfo
        inputData.ZaiZeiritsuDs = Me.logicData.Zeiritsu
        inputData.ShoriKbn = 0

        Dim LogicGW As New ZaiFw2ZeigakuShiwakeBunriLogicGW
        ' The account data, the early consumption-tax info and the kariukeShohizei and
        ' karibaraiShohizei internal IDs held by the form are passed along with the input.
        Return LogicGW.ZeigakuShiwakeBunriDBLess(UserContext, inputData, Me.logicData.KanjoKamokuData, cmmKomonsakiEarlyShohizeiInfo, kariukeShohizeiNaibuID, karibaraiShohizeiNaibuID)

    End Function


    ''' <summary>
    ''' Only Nothing is turned into DBNull.Value; DBNull, empty strings and every other value pass
    ''' through unchanged.
    ''' </summary>
    Private Function NullValueConvertDBNull(ByVal value As Object) As Object
        Dim value_out As Object = Nothing
        If value Is Nothing Then
            value_out = DBNull.Value
        Else
            value_out = value
        End If
        Return value_out
    End Function

    Private Sub FormClose()

        ' Both values stay Nothing unless the matching modified flag is set, and that Nothing is
        ' what SaveData receives for data that should not be updated. SaveData also reads
        ' ShiwakeInputKaishiTsuki from the first basic-info row, so ZaiBasicInfo must hold at
        ' least one row.
        Dim updateBasicInfo As ZaiBasicInfoData = Nothing
        Dim updateShohinUriageKamoku As ZaiShohinUriageKamokuData = Nothing

        'シートの編集情報をクリア
        dgdShohinTanaoroshiKeisan.KeyAction(GrapeCity.Win.ElTabelle.MKeyAction.LeaveCell)

        '原価率が変更されているかチェック
        If genkaHiritsuModifiedFlg = True Then
            ' The whole ZaiBasicInfo dataset from logicData is handed to SaveData, not just the
            ' changed field.
            updateBasicInfo = logicData.ZaiBasicInfo
        End If

        '商品売上高勘定科目が変更されているかチェック
        If shohinUriageKamokuModifiedFlg = True Then
            ' The sales account data is converted to the M_ dataset shape before saving.
            updateShohinUriageKamoku = ConvertShohinUriageKamoku(logicData.ShohinUriageKamoku)
        End If

        '閉じる
        TanaoroshiKeisanLogic.SaveData(UserContext, updateBasicInfo, updateShohinUriageKamoku, fromShoriTsuki, zandakaCalcFlg, logicData.ZaiBasicInfo.M_ZaiBasicInfo(0).ShiwakeInputKaishiTsuki)

    End Sub

    ''' <summary>
    ''' A Nothing input returns an empty dataset, not Nothing. Each input row becomes one row that
    ''' takes only ShohinUriageKamokuNaibuID from the input, with the office and client IDs taken
    ''' from UserContext.
    ''' </summary>
    Private Function ConvertShohinUriageKamoku(ByVal value As CZaiShohinUriageKamokuData) As ZaiShohinUriageKamokuData

        Dim out As New ZaiShohinUriageKamokuData

        If value IsNot Nothing Then
            For Each row As CZaiShohinUriageKamokuData.C_ZaiShohinUriageKamokuRow In value.C_ZaiShohinUriageKamoku
                Dim outRow As ZaiShohinUriageKamokuData.M_ZaiShohinUriageKamokuRow

                outRow = out.M_ZaiShohinUriageKamoku.NewM_ZaiShohinUriageKamokuRow
                outRow.JimushoID = UserContext.JimushoID
                outRow.NaibuID = UserContext.Komonsaki.NaibuID
                outRow.ShohinUriageKamokuNaibuID = row.ShohinUriageKamokuNaibuID
                out.M_ZaiShohinUriageKamoku.AddM_ZaiShohinUriageKamokuRow(outRow)
            Next
        End If

        Return out

    End Function

    ''' <summary>
    ''' Clears cell errors on every row up to MaxMRows. Five columns are given as fixed indices and
    ''' two are looked up through properties, so the fixed numbers must change if the sheet layout
    ''' changes.
    ''' </summary>
    Private Sub AllCellClearError()
        For i As Integer = 0 To dgdShohinTanaoroshiKeisan.MaxMRows - 1
            '商品明細セル
            dgdShohinTanaoroshiKeisan.Controller.ClearCellError(New GrapeCity.Win.ElTabelle.MPosition(i, 1, 0))
            dgdShohinTanaoroshiKeisan.Controller.ClearCellError(New GrapeCity.Win.ElTabelle.MPosition(i, 5, 1))
            dgdShohinTanaoroshiKeisan.Controller.ClearCellError(New GrapeCity.Win.ElTabelle.MPosition(i, 6, 1))
            dgdShohinTanaoroshiKeisan.Controller.ClearCellError(New GrapeCity.Win.ElTabelle.MPosition(i, 7, 1))
            dgdShohinTanaoroshiKeisan.Controller.ClearCellError(New GrapeCity.Win.ElTabelle.MPosition(i, 9, 1))
            dgdShohinTanaoroshiKeisan.Controller.ClearCellError(New GrapeCity.Win.ElTabelle.MPosition(i, Me.ColIndexKashiZeiritsuKbn, 1))
            dgdShohinTanaoroshiKeisan.Controller.ClearCellError(New GrapeCity.Win.ElTabelle.MPosition(i, Me.ColIndexKashiKazeiKbn, 1))
        Next
    End Sub

#End Region

End Class
