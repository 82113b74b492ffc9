' Helpers for a ledger-style journal entry form. They turn the input area into a journal row,
' assign denpyo numbers and call logic gateways for tax separation, tax-kbn checks, default tax
' kbns, opening balances and date checks. GetInputAreaShiwakeDenpyo builds a chobo row through
' NewChoboDenpyoRow, which may number it through CallDenpyoNumbering and
' GetMaxDenpyoNumberWithDispData. It then fills the row from the input area and converts it via
' the tannitsu form into a shiwake row. CallZeigakuShiwakeBunri and CallKazeiKbnErrCheckLogic
' reuse that path with numbering turned off. CalcShohizeigaku writes the separation result back
' into the text boxes and form fields. Shared state includes ShiwakeInterfaceData, UserContext,
' BasicInfoData and SeikyuKbnData, which UpdateSeikyuKbnData refreshes before each lookup.
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Sw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Sw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.UI
Imports Jalnorex.Ixvorio.Zai.Fw2.UI.ServiceGateway

Partial Public Class frmZaiSwSuitochoInput
    Inherits frmZaiSwShiwakeInputBase

    '=====================================================================
    '機能      : 張帳表入力データを新規作成する
    '返り値    : 張帳表入力データ
    '機能説明  : 張帳票入力データの行を作成する
    ' 
    '引数      : denpyoMaxNoFlg
    '返り値    : 
    '=====================================================================
    Private Function GetInputAreaShiwakeDenpyo(ByVal rowShiwake As ZaiShiwakeDenpyoData.M_ZaiShiwakeDenpyoRow, _
                                      Optional ByVal denpyoMaxNoFlg As Boolean = True, _
                                      Optional ByVal isBunri As Boolean = False) As ZaiShiwakeDenpyoData.M_ZaiShiwakeDenpyoRow

        ' A chobo row is built first and then converted through the tannitsu form into the passed
        ' shiwake row, so the caller's row object is filled in place and also returned.
        Dim rowChoboDenpyo As CZaiChoboInfoData.C_ZaiChoboInfoRow
        ' In add or insert mode a fresh row is created, and denpyoMaxNoFlg decides whether
        ' NewChoboDenpyoRow assigns a new denpyo number.
        If CurrentInputAreaMode = InputAreaMode.Add _
           OrElse CurrentInputAreaMode = InputAreaMode.Insert Then
            '追加モードまたは挿入モードの場合
            rowChoboDenpyo = NewChoboDenpyoRow(denpyoMaxNoFlg)
            ' Carries the serial number already on the passed shiwake row over to the new chobo
            ' row.
            rowChoboDenpyo.NSerialNumber = rowShiwake.NSerialNumber
        Else
            '追加モード又は挿入モード以外の場合
            '一覧選択行のデータを複製
            rowChoboDenpyo = NewChoboDenpyoRow(denpyoMaxNoFlg)
            ' Outside add and insert mode, the fresh row's values are overwritten with those of
            ' the currently selected row; with no selection, the fresh row built from the input
            ' area is kept.
            If Not CurrentShiwakeDenpyo Is Nothing Then
                ' Assigning ItemArray copies the selected row's values column by column, so values
                ' NewChoboDenpyoRow just set can be replaced by the selected row's.
                rowChoboDenpyo.ItemArray = CurrentShiwakeDenpyo.ItemArray
            End If
        End If

        ' The input area values are applied to the row next, and isBunri is handed on unchanged.
        rowChoboDenpyo = GetInputAreaChoboDenpyo(rowChoboDenpyo, isBunri)

        '単一テーブルの行に変換
        Dim rowTannitsu As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow
        rowTannitsu = ConvertChoboToTannitsuRow(rowChoboDenpyo, DBNull.Value)

        '仕訳伝票の行に変換
        rowShiwake.ItemArray = ConvertTannitsuToShiwakeRow(rowTannitsu, rowShiwake).ItemArray

        ' Returns the same object that was passed in, so callers may use either the argument or
        ' the return value.
        Return rowShiwake

    End Function

    '=====================================================================
    '機能      : 伝票番号採番
    '返り値    : 伝票番号
    '機能説明  : 採番方式に応じて採番処理を行い、伝票番号を返す
    ' 
    '引数      : inputTsuki 初期表示月
    '返り値    : 伝票番号
    '=====================================================================
    Private Function CallDenpyoNumbering(Optional ByVal inputTsuki As Integer = 0) As Integer

        ' The default of 1 is what callers get when the kbn is not "0" and none of the numbering
        ' conditions below holds.
        Dim denpyoNum As Integer = 1
        Dim denpyoNumberSaibanKbn As String
        ' tsuki starts as the caller's month; 0 means no month was given.
        Dim tsuki As Integer = inputTsuki
        Dim GetMaxFlg As Boolean = False

        '採番区分取得
        denpyoNumberSaibanKbn = BasicInfoData.M_ZaiBasicInfo(0).DenpyoNumberSaibanKbn
        ' Kbn "0" numbers from the previous denpyo held by the form, via
        ' GetMaxDenpyoNumberWithDispData, without calling the logic gateway.
        If denpyoNumberSaibanKbn.Equals("0") Then

            'シリアル番号発番方式
            denpyoNum = GetMaxDenpyoNumberWithDispData()

        Else

            '採番区分が2、または月の指定がある場合は採番する
            If denpyoNumberSaibanKbn.Equals("2") OrElse inputTsuki <> 0 Then

                ' With kbn "2" or an explicit month, the gateway is called with tsuki as given,
                ' which is still 0 when kbn is "2" and no month was passed.
                GetMaxFlg = True

            ElseIf Not (PreShiwakeDenpyoNoDelete Is Nothing) Then
                '末尾の伝票以降に前の伝票がある時実施
                GetMaxFlg = True

                ' A tsukisu of 13 is passed through directly; any other value is derived from the
                ' previous denpyo's date and the input start month.
                If 13 = PreShiwakeDenpyoNoDelete.Tsukisu Then
                    tsuki = 13
                Else
                    tsuki = TsukisuCalcGW.ConvertNengetsuToTsukiDBLess(UserContext, PreShiwakeDenpyoNoDelete.DenpyoDate, ShiwakeInputStartMonth)
                End If

            ElseIf FromTsuki = ToTsuki Then
                '1ヶ月のみ実施
                GetMaxFlg = True
                ' A single-month range uses that month, e.g. FromTsuki = ToTsuki = 4 gives tsuki
                ' 4.
                tsuki = FromTsuki
            End If

            ' If no branch set the flag (several months, no previous denpyo, no month given), the
            ' default 1 is returned without numbering.
            If GetMaxFlg = True Then
                Dim logicGW As New ZaiSwShiwakeInputLogicGW
                ' The saiban kbn is passed on as well, so the gateway applies the numbering rule
                ' for it.
                denpyoNum = logicGW.GetDenpyoNumbering(UserContext, KiKbn, tsuki, ShiwakeInterfaceData, denpyoNumberSaibanKbn)
            End If

        End If
        Return denpyoNum

    End Function

    '=====================================================================
    '機能      : 表示されているデータの最大伝票番号を返す
    '返り値    : 取得できた最大伝票番号＋１ (ただし999999の場合1)
    '機能説明  : 
    ' 
    '引数      : 
    '返り値    : 
    '=====================================================================
    Private Function GetMaxDenpyoNumberWithDispData() As Integer

        ' Starts at 0, so with no previous denpyo the result is 1.
        Dim denpyoNum As Integer = 0
        If Not PreShiwakeDenpyoNoDelete Is Nothing Then
            denpyoNum = PreShiwakeDenpyoNoDelete.DenpyoNumber
        End If

        ' Wraps at 999999: a previous number of 999999 gives 1, while 41 gives 42.
        If denpyoNum = 999999 Then
            denpyoNum = 0
        End If

        Return denpyoNum + 1

    End Function

    '=====================================================================
    '機能      : シリアル番号の最大値を返す
    '返り値    : 取得できた最大シリアル番号
    '機能説明  : 
    ' 
    '引数      : 
    '返り値    : 
    '=====================================================================
    Private Function GetMaxSerialNumber() As Integer

        Dim serialNo As Integer = 0
        ' DataTable.Compute returns DBNull when the tannitsu table has no SerialNumber values, and
        ' the result goes through NullReplace.NInt before being returned.
        serialNo = NullReplace.NInt(ShiwakeInterfaceData.TannitsuInfoDs.C_ZaiTannitsuInfo.Compute("Max(SerialNumber)", ""))

        Return serialNo

    End Function

    '=====================================================================
    '機能      : 帳簿伝票行を新規作成する
    '返り値    : 帳簿伝票行
    '機能説明  : 入力エリアの科目・補助・部門・消費税区分を設定した行を作成する
    ' 
    '引数      : denpyoMaxNoFlg 伝票番号を採番する場合True
    '返り値    : 
    '=====================================================================
    Private Function NewChoboDenpyoRow(Optional ByVal denpyoMaxNoFlg As Boolean = True) As CZaiChoboInfoData.C_ZaiChoboInfoRow

        Dim rowChobo As CZaiChoboInfoData.C_ZaiChoboInfoRow
        ' The new row is detached; it is not added to the chobo table here.
        rowChobo = ShiwakeInterfaceData.ChoboInfoDs.C_ZaiChoboInfo.NewC_ZaiChoboInfoRow()
        rowChobo.JimushoID = UserContext.JimushoID
        rowChobo.NaibuID = UserContext.Komonsaki.NaibuID
        ' The UI kanri ID is one more than the current table maximum, e.g. 7 gives 8. Because the
        ' row is not added, repeated calls before an add yield the same ID.
        rowChobo.ChoboUIKanriID = NullReplace.NInt(ShiwakeInterfaceData.ChoboInfoDs.C_ZaiChoboInfo.Compute("Max(ChoboUIKanriID)", "")) + 1
        rowChobo.DeleteKbn = False

        '科目
        rowChobo.NChoboKamokuNaibuID = uclKamokuCode.GetNaibuIDDBValue()
        rowChobo.NChoboKamokuCode = uclKamokuCode.DBValue
        rowChobo.NChoboKamokuName = txtKamokuHyojiName.Text

        Dim rowKamoku As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow
        ' The selected account row decides whether hojo and bumon values are taken from the input
        ' controls.
        rowKamoku = uclKamokuCode.GetSelectRow()

        '補助
        If Not rowKamoku Is Nothing AndAlso rowKamoku.HojoShiyoKbn Then
            rowChobo.NChoboHojoNaibuID = NullReplace.NInt(uclHojoCode.GetNaibuIDDBValue())
            rowChobo.NChoboHojoCode = uclHojoCode.DBValue
            rowChobo.NChoboHojoName = txtHojoHyojiName.Text
        Else
            rowChobo.NChoboHojoNaibuID = 0
            rowChobo.NChoboHojoCode = DBNull.Value
            rowChobo.NChoboHojoName = DBNull.Value
        End If

        '部門
        If Not rowKamoku Is Nothing AndAlso rowKamoku.ProjectShiyoKbn AndAlso BasicInfoData.M_ZaiBasicInfo(0).ProjectKanriShiyoKbn Then
            rowChobo.NChoboBumonNaibuID = NullReplace.NInt(uclBumonCode.GetNaibuIDDBValue())
            rowChobo.NChoboBumonCode = uclBumonCode.DBValue
        Else
            rowChobo.NChoboBumonNaibuID = 0
            rowChobo.SetChoboBumonCodeNull()
        End If

        Dim rowInputKbn As ZaiKbnNameInfoData.M_ZaiKbnNameInfoRow
        Dim rowZeiritsu As ZaiFwZeiritsuListData
        Dim rowKazei As ZaiFwKazeiKbnData
        Dim rowSeikyu As ZaiFwSeikyuKbnData

        '消費税区分
        If IsUseShohizei(Nothing) Then
            rowChobo.NChoboInputKbn = choboInputKbn
            rowChobo.NChoboZeiritsuKbn = choboZeiritsuKbn
            rowChobo.NChoboKazeiKbn = choboKazeiKbn
            rowChobo.NChoboSeikyuKbn = choboSeikyuKbn

            '入力区分
            If rowChobo.IsChoboInputKbnNull() Then
                rowChobo.SetChoboInputKbnNameNull()
            Else
                rowInputKbn = ShohizeiGuide.GetInputSelectRow(CInt(rowChobo.ChoboInputKbn))
                rowChobo.ChoboInputKbnName = rowInputKbn.KbnNameItemName3
            End If

            '税率区分
            If rowChobo.IsChoboZeiritsuKbnNull() Then
                rowChobo.SetChoboZeiritsuKbnNameNull()
            Else
                rowZeiritsu = ShohizeiGuide.GetZeiritsuSelectRow(CInt(rowChobo.ChoboZeiritsuKbn))
                ' Zeiritsu kbn "0" or no matching row leaves the name null; "9" uses ZeiritsuName
                ' as stored; any other kbn formats the rate.
                If rowZeiritsu Is Nothing OrElse rowZeiritsu.ZeiritsuKbn = "0" Then
                    rowChobo.SetChoboZeiritsuKbnNameNull()
                ElseIf rowZeiritsu.ZeiritsuKbn = "9" Then
                    rowChobo.ChoboZeiritsuKbnName = rowZeiritsu.ZeiritsuName
                Else
                    ' Reduced rates get the 軽 prefix, e.g. reduced 8 gives "軽8%" and 6.24 gives
                    ' "6.24%"; the Replace removes a decimal point left directly before the
                    ' percent sign.
                    rowChobo.ChoboZeiritsuKbnName = String.Format("{0}{1:##.##}%", If(rowZeiritsu.IsReducedTax, "軽", ""), rowZeiritsu.Zeiritsu).Replace(".%", "%")
                End If
            End If

            '課税区分
            If rowChobo.IsChoboKazeiKbnNull() Then
                rowChobo.SetChoboKazeiKbnNameNull()
            Else
                rowKazei = ShohizeiGuide.GetKazeiSelectRow(rowChobo.ChoboKazeiKbn)
                rowChobo.ChoboKazeiKbnName = rowKazei.HyojiName1
            End If

            '請求区分
            If rowChobo.IsChoboSeikyuKbnNull() Then
                rowChobo.SetChoboSeikyuKbnNameNull()
            Else
                ' SeikyuKbnData is refreshed before the lookup by NaibuID; with no match the name
                ' stays null.
                UpdateSeikyuKbnData(Nothing)
                rowSeikyu = SeikyuKbnData.FirstOrDefault(Function(n) n.NaibuID = rowChobo.ChoboSeikyuKbn)
                If Not rowSeikyu Is Nothing Then
                    rowChobo.ChoboSeikyuKbnName = rowSeikyu.HyojiName
                Else
                    rowChobo.SetChoboSeikyuKbnNameNull()
                End If
            End If
        End If

        '決算区分
        If GetsujiSelector1.ComboSelectItem.Equals(ShoritsukiKbnStringGetsujiKessan) Then
            rowChobo.KessanKbn = "1"
            rowChobo.KessanKbnName = "決"
        ElseIf GetsujiSelector1.ComboSelectItem.Equals(ShoritsukiKbnStringGetsuji) Then
            If FromTsuki.Equals(13) Then
                If ToTsuki.Equals(13) Then
                    rowChobo.KessanKbn = "2"
                    rowChobo.KessanKbnName = "決"
                End If
            End If
        End If

        '伝票番号
        If InputSetteiRow.SuitochoDenpyoNumberInputSettei = "1" Then
            If denpyoMaxNoFlg Then
                rowChobo.DenpyoNumber = CallDenpyoNumbering()
            End If
        End If

        Return rowChobo

    End Function

    '=====================================================================
    '機能      : 推定仮払消費税計算ロジック呼出し
    '返り値    : 分離結果の分離区分がTrueの場合、項目編集可否、分離結果の判定区分、分離結果(消費税額)
    '機能説明  :
    ' 
    '引数      : なし
    '返り値    : 
    '=====================================================================
    Private Function CallZeigakuShiwakeBunri() As ZaiFw2ZeigakuShiwakeBunriOutputData

        Dim logicOutput As ZaiFw2ZeigakuShiwakeBunriOutputData

        Dim inputData As New ZaiFw2ZeigakuShiwakeBunriInputData
        Dim rowShiwake As ZaiShiwakeDenpyoData.M_ZaiShiwakeDenpyoRow

        '=====

        '---1 行のコピー--
        rowShiwake = inputData.CShiwakeDs.M_ZaiShiwakeDenpyo.NewM_ZaiShiwakeDenpyoRow
        ' The row is built without numbering and with isBunri True. Jimusho and naibu IDs are then
        ' reset from the user context, and the serial is set to 0 before the row is added to the
        ' input dataset.
        rowShiwake = GetInputAreaShiwakeDenpyo(rowShiwake, False, True)

        rowShiwake.JimushoID = UserContext.JimushoID
        rowShiwake.NaibuID = UserContext.Komonsaki.NaibuID
        rowShiwake.SerialNumber = 0
        inputData.CShiwakeDs.M_ZaiShiwakeDenpyo.AddM_ZaiShiwakeDenpyoRow(rowShiwake)

        '区分データ
        inputData.KazeiKbnDs = KazeiKbnData

        '運用条件
        inputData.CmmKomonsakiDs = KomonsakiInfoData

        '基本情報
        inputData.ZaiBasicInfoDs = BasicInfoData

        '消費税率データ
        inputData.ZaiZeiritsuDs = ZeiritsuData

        inputData.ShoriKbn = 0

        Dim GW As ZaiFw2ZeigakuShiwakeBunriLogicGW
        Dim seikyuKbnEarlyFlg As Boolean = False
        Dim denpyoDateKariShohizeiSeikyuKbnEarly As Boolean
        Dim denpyoDateKashiShohizeiSeikyuKbnEarly As Boolean
        ' When the row has no denpyo date, ValidDate is used in its place.
        Dim denpyoDate As Date

        '伝票日付を取得する
        If Not (rowShiwake.IsDenpyoDateNull) Then
            denpyoDate = rowShiwake.DenpyoDate
        Else
            denpyoDate = ValidDate
        End If

        '貸方・借方消費税の請求区分のカッコ付早期入力
        UpdateSeikyuKbnData(denpyoDate)
        Dim seikyuKbnDataKash As ZaiFwSeikyuKbnData
        Dim seikyuKbnDataKari As ZaiFwSeikyuKbnData
        seikyuKbnDataKash = SeikyuKbnData.FirstOrDefault(Function(n) n.NaibuID = rowShiwake.KashiShohizeiSeikyuKbn)
        seikyuKbnDataKari = SeikyuKbnData.FirstOrDefault(Function(n) n.NaibuID = rowShiwake.KariShohizeiSeikyuKbn)
        ' If either side's seikyu kbn has ControlKbn "2", control falls through to set
        ' seikyuKbnEarlyFlg; otherwise the GoTo skips that line and the flag stays False.
        If Not (seikyuKbnDataKash Is Nothing) AndAlso seikyuKbnDataKash.ControlKbn = "2" Then
            '借方、貸方のいずれかの消費税請求区分が「カッコ付き」の場合
        ElseIf Not (seikyuKbnDataKari Is Nothing) AndAlso seikyuKbnDataKari.ControlKbn = "2" Then
            '借方、貸方のいずれかの消費税請求区分が「カッコ付き」の場合
        Else
            GoTo InpNext
        End If

        seikyuKbnEarlyFlg = True

InpNext:
        '貸方と借方取得
        denpyoDateKariShohizeiSeikyuKbnEarly = KazeiKbnKamotsuList.Contains(rowShiwake.KariKazeiKbn)
        denpyoDateKashiShohizeiSeikyuKbnEarly = KazeiKbnKamotsuList.Contains(rowShiwake.KashiKazeiKbn)

        '貸方借方どちらも該当しない場合
        If denpyoDateKariShohizeiSeikyuKbnEarly = False AndAlso denpyoDateKashiShohizeiSeikyuKbnEarly = False Then
            '上書き対象 または、仕訳分離対象外 & 入力区分が「1:税込」 & カッコ付でない場合
            If rowShiwake.IsZeigakuOverWrite OrElse (rowShiwake.IsZeigakuDenpyoOmit AndAlso (rowShiwake.KariInputKbn = "1" OrElse rowShiwake.KashiInputKbn = "1")) _
                AndAlso seikyuKbnEarlyFlg = False Then
                ' An empty tax box passes Nothing rather than zero.
                If txtShohizeigaku.DBValue Is DBNull.Value Then
                    inputData.OverWriteShohizeigaku = Nothing
                Else
                    inputData.OverWriteShohizeigaku = txtShohizeigaku.CalculateValue
                End If
            Else
                '税額分離対象外伝票で消費税額の発生、上書きどちらにも該当しない場合Nothing
                inputData.OverWriteShohizeigaku = Nothing
            End If
        Else
            '税額分離対象外伝票で消費税額の発生、上書きどちらにも該当しない場合Nothing
            inputData.OverWriteShohizeigaku = Nothing
        End If

        '-----

        GW = New ZaiFw2ZeigakuShiwakeBunriLogicGW

        ' The gateway result is returned unchanged; CalcShohizeigaku reads its BunriKbn, HanteiKbn
        ' and output rows.
        logicOutput = GW.ZeigakuShiwakeBunriDBLess(UserContext, inputData, KamokuGuide.GuideData, _
                                    KomonsakiEarlyShohizeiInfo, _
                                    KariukeShohizeiNaibuID, KaribaraiShohizeiNaibuID)

        '=====

        Return logicOutput

    End Function

    '=====================================================================
    '機能      : 仕訳区分属性チェックロジック呼出し
    '返り値    : エラーコード
    '機能説明  : CZaiTannitsuInfoデータクラスから1行渡し、ロジックを呼び出す
    ' 
    '引数      : なし
    '返り値    : 
    '=====================================================================
    Private Function CallKazeiKbnErrCheckLogic(Optional ByVal isAllCheck As Boolean = False) As Integer


        Dim inputdata As New ZaiFw2ShiwakeKazeiKbnErrCheckInputData

        '表示中の仕訳区分属性データを設定する。
        inputdata.CShiwakeDs = New ZaiShiwakeDenpyoData

        Dim rowShiwake As ZaiShiwakeDenpyoData.M_ZaiShiwakeDenpyoRow

        rowShiwake = inputdata.CShiwakeDs.M_ZaiShiwakeDenpyo.NewM_ZaiShiwakeDenpyoRow
        ' Built the same way as in CallZeigakuShiwakeBunri, so checking takes no denpyo number.
        rowShiwake = GetInputAreaShiwakeDenpyo(rowShiwake, False, True)
        rowShiwake.JimushoID = UserContext.JimushoID
        rowShiwake.NaibuID = UserContext.Komonsaki.NaibuID
        rowShiwake.SerialNumber = 0

        Dim denpyoDate As Date
        denpyoDate = rowShiwake.DenpyoDate

        Dim shohizeiInfo As ZaiShohizeiSetting.ShohizeiInfo
        ' The tax setting for the row's denpyo date supplies UseBeforeTermNewTax to the check.
        shohizeiInfo = ShohizeiSetting.GetShohizeiSetting(denpyoDate)

        inputdata.CShiwakeDs.M_ZaiShiwakeDenpyo.AddM_ZaiShiwakeDenpyoRow(rowShiwake)
        '区分マスタ
        inputdata.KazeiKbnDs = KazeiKbnData
        '課税区分設定マスタ
        inputdata.KazeiKbnSetteiDs = KazeiKbnSetteiData
        '消費税率データ
        inputdata.ZeiritsuDs = ZeiritsuData
        '処理区分
        inputdata.ShoriKbn = 0
        inputdata.UseBeforeTermNewTax = shohizeiInfo.UseBeforeTermNewTax

        Dim kamokuData As ZaiKanjoKamokuData
        kamokuData = KamokuGuide.GuideData
        Dim hojoData As ZaiHojoKamokuData
        hojoData = HojoGuide.GuideData

        Dim GW As New ZaiFw2ShohizeiKbnLogicGW
        Dim iRet As Integer

        ' isAllCheck is forwarded, and the gateway's integer code is returned unchanged.
        iRet = GW.IsShiwakeKazeiKbnErrorDBLess2(UserContext, inputdata, _
                                                KariukeShohizeiNaibuID, KaribaraiShohizeiNaibuID, YosoShikibetsuShohizeiKbnData, _
                                                KamokuGuide.GuideData, HojoGuide.GuideData, KomonsakiInfoData, KomonsakiEarlyShohizeiInfo, _
                                                BasicInfoData, Nothing, isAllCheck)

        Return iRet

    End Function

    '=====================================================================
    '機能      : 消費税区分デフォルト設定ロジック呼び出し
    '返り値    : 消費税区分デフォルト設定
    '機能説明  : 
    ' 
    '引数      : なし
    '返り値    : 
    '=====================================================================
    Private Function CallShohizeiKbnDefault(ByVal dsShiwake As ZaiShiwakeDenpyoData) As ZaiFw2ShiwakeShohizeiKbnDefaultSetteiOutputData

        Dim inputdata As New ZaiFw2ShiwakeShohizeiKbnDefaultSetteiInputData()
        ' The caller's dataset is handed over as is, with master data attached from the form's
        ' fields.
        inputdata.CShiwakeDs = dsShiwake
        inputdata.KomonsakiInfoDs = KomonsakiInfoData
        inputdata.KazeiKbnDs = KazeiKbnData
        inputdata.KazeiKbnSetteiDs = KazeiKbnSetteiData
        inputdata.BasicInfoDs = BasicInfoData

        Dim GW As New ZaiFw2ShohizeiKbnLogicGW
        Dim outputData As ZaiFw2ShiwakeShohizeiKbnDefaultSetteiOutputData


        outputData = GW.GetShiwakeShohizeiKbnDefaultDBLess2(UserContext, inputdata, KariukeShohizeiNaibuID, KaribaraiShohizeiNaibuID, _
                              YosoShikibetsuData, KamokuGuide.GuideData, HojoGuide.GuideData, BumonGuide.GuideData, _
                              KomonsakiEarlyShohizeiInfo, FwkZeiritsuData)

        Return outputData

    End Function

    '=====================================================================
    '機能      : 貸方借方区分毎の消費税区分デフォルト設定ロジック呼び出し
    '返り値    : 消費税区分デフォルト設定
    '機能説明  : 
    ' 
    '引数      : なし
    '返り値    : 
    '=====================================================================
    Private Function CallKazeiKbnBetsuShohizeiKbnDefault(ByVal denpyoDate As Date, ByVal yosoKbn As String, ByVal inputKbn As String, ByVal zeiritsuKbn As String, ByVal kazeiKbn As Integer, ByVal seikyuKbn As String) As ZaiFw2KazeiKbnbetsuShohizeiKbnDefaultSetteiOutputData

        Dim shohizeiInfo As ZaiShohizeiSetting.ShohizeiInfo
        shohizeiInfo = ShohizeiSetting.GetShohizeiSetting(ValidDate)

        Dim inputdata As New ZaiFw2KazeiKbnbetsuShohizeiKbnDefaultSetteiInputData()
        inputdata.KazeiKbnDs = KazeiKbnData
        ' Processing kbn is fixed at "0" and the period kbn comes from the selector; denpyoDate
        ' and yosoKbn go to the gateway as separate arguments.
        inputdata.ShoriKbn = "0"
        inputdata.InputKbn = inputKbn
        inputdata.ZeiritsuKbn = zeiritsuKbn
        inputdata.KazeiKbn = kazeiKbn
        inputdata.SeikyuKbn = seikyuKbn
        inputdata.KiKbn = GetsujiSelectorKiKbn

        Dim GW As New ZaiFw2ShohizeiKbnLogicGW
        Dim outputData As ZaiFw2KazeiKbnbetsuShohizeiKbnDefaultSetteiOutputData


        outputData = GW.GetKazeiKbnbetsuShohizeiKbnDefault(UserContext, inputdata, denpyoDate, KomonsakiInfoData, _
                                                 KomonsakiEarlyShohizeiInfo, BasicInfoData, yosoKbn)

        Return outputData

    End Function

    '=====================================================================
    '機能      : 推定積高開始残高計算ロジック呼出し
    '返り値    : 積み上げる前の残高
    '機能説明  :
    ' 
    '引数      : なし
    '返り値    : 
    '=====================================================================
    Private Function CallSuitochoKaishiZandaka() As Decimal

        '単一データ取得
        Dim LoginGW As ZaiSwSuitochoInputLogicGW
        ' DataSet.Copy gives the gateway its own copy of the tannitsu data, separate from
        ' ShiwakeInterfaceData.
        Dim tmpTannitsuData As CZaiTannitsuInfoData = ShiwakeInterfaceData.TannitsuInfoDs.Copy
        Dim inputTsuki As Integer
        inputTsuki = FromTsukisu

        ' Month counts above 13 are reduced by 13, e.g. 15 becomes 2; 13 or less passes unchanged.
        If inputTsuki > 13 Then
            inputTsuki = FromTsukisu - 13
        End If

        LoginGW = New ZaiSwSuitochoInputLogicGW
        Return LoginGW.GetSuitochoKaishiZandaka(UserContext, ChoboKamokuNaibuId, ChoboHojoNaibuId, ChoboBumonNaibuId, KiKbn, inputTsuki, _
                                                   ChoboKamokuKariKashiKbn, SuitouchoIchiranDispKbn, CType(tmpTannitsuData, CZaiTannitsuInfoData), KomonsakiInfoData, BasicInfoData, KomonsakiEarlyShohizeiInfo)
    End Function

    '=====================================================================
    '機能      : 仮払消費税額計算
    '返り値    : 
    '機能説明  : 内訳金額．課税区分を設定し、仮払消費税額を計算する
    ' 
    '引数      : なし
    '返り値    : 
    '=====================================================================
    Private Sub CalcShohizeigaku(Optional ByVal isKakunin As Boolean = False)

        Dim outputData As ZaiFw2ZeigakuShiwakeBunriOutputData

        outputData = CallZeigakuShiwakeBunri()
        ' For a confirmation call, output row 0's hasseigaku and kariuke/karibarai amounts for
        ' both sides are kept in form fields.
        If isKakunin Then
            Dim rowShiwake As ZaiShiwakeDenpyoData.M_ZaiShiwakeDenpyoRow
            rowShiwake = outputData.CShiwakeDs.M_ZaiShiwakeDenpyo(0)
            kariHasseigaku = rowShiwake.KariHasseigaku
            kariKariUkeShohizei = rowShiwake.KariKariUkeShohizei
            kariKariBaraiShohizei = rowShiwake.KariKariBaraiShohizei
            kashiHasseigaku = rowShiwake.KashiHasseigaku
            kashiKariUkeShohizei = rowShiwake.KashiKariUkeShohizei
            kashiKariBaraiShohizei = rowShiwake.KashiKariBaraiShohizei
        End If
        If outputData.BunriKbn Then
            '分離区分がTrueの場合、
            txtShohizeiKbn.Text = outputData.HanteiKbn

            ' The tax amount is replaced only when the box is view-only, or overwrite is available
            ' but not applied, or overwrite is unavailable and the box is empty; a value the user
            ' overwrote stays.
            If txtShohizeigaku.ViewOnly OrElse (txtShohizeigaku.UseOverWrite AndAlso Not txtShohizeigaku.IsOverWrite) _
                    OrElse (Not txtShohizeigaku.UseOverWrite AndAlso txtShohizeigaku.Text = String.Empty) Then

                ' Output row 0 holds the net amount and row 1 the tax; a zero net amount clears
                ' the tax box instead of reading row 1.
                If outputData.CShiwakeDs.M_ZaiShiwakeDenpyo(0).Kingaku = 0 Then
                    txtShohizeigaku.Clear()
                Else
                    txtShohizeigaku.CalculateValue = outputData.CShiwakeDs.M_ZaiShiwakeDenpyo(1).Kingaku
                End If
            End If

            If txtZeinukiKingaku.Visible Then
                txtZeinukiKingaku.CalculateValue = outputData.CShiwakeDs.M_ZaiShiwakeDenpyo(0).Kingaku
            End If

        Else
            'そうでない場合、　
            txtShohizeiKbn.Clear()
            txtShohizeigaku.Clear()
        End If

    End Sub

    '=====================================================================
    '機能      : 日付チェック
    '返り値    : 入力エラーコード
    '機能説明  : 
    ' 
    '引数      : 
    '返り値    : 
    '=====================================================================
    Private Function CheckDenpyoDate() As DenpyoDateErr
        Dim logicGW As New ZaiSwShiwakeDenpyoErrCheckLogicGW
        Dim iRtn As Integer
        Dim iRet As Boolean
        ' Both the date-range check and the kakutei check run before either result is tested.
        iRtn = logicGW.CheckHidukeDBLess(UserContext, FromTsuki, ToTsuki, KiKbn, _
                                         CInt(txtDenpyoDateMonth.CalculateValue), CInt(txtDenpyoDateDay.CalculateValue), ShiwakeInputStartMonth)

        '確定済月チェック
        iRet = TsukisuCalcGW.IsKakuteiGappiDBLess(UserContext, KiKbn, _
                                                  CInt(txtDenpyoDateMonth.CalculateValue), _
                                                  CInt(txtDenpyoDateDay.CalculateValue), ShiwakeInputStartMonth, ShiwakeKakuteiTsukiData)

        ' Results are tested in order: 1 is out of range, 2 is invalid, then kakutei or the unfix
        ' lock, then use by another user; the first match is returned, otherwise Success.
        If iRtn.Equals(1) Then
            '月範囲外
            Return DenpyoDateErr.OutRange
        ElseIf iRtn.Equals(2) Then
            '日付が不正
            Return DenpyoDateErr.InValid
        Else
            If iRet OrElse GetChangeUnFixLock(0) Then
                '確定済月
                Return DenpyoDateErr.IsKakuteiTsuki
            Else
                '他利用者チェック
                If GetUseOtherUserFlg(-1) Then
                    '他利用者が使用中
                    Return DenpyoDateErr.UsedOtherUser
                Else
                    Return DenpyoDateErr.Success
                End If
            End If
        End If

    End Function

    ''' <summary>
    ''' Converts the month and day boxes into a full date using the period kbn and the input start
    ''' month; it does no range check itself, unlike CheckDenpyoDate, which tests the same two
    ''' boxes.
    ''' </summary>
    Private Function GetDenpyoDateNenGappi() As DateTime
        Dim wDate As DateTime
        wDate = TsukisuCalcGW.ConvertGappiToNengetsuDBLess(UserContext, _
                            KiKbn, _
                            CInt(txtDenpyoDateMonth.CalculateValue), _
                            CInt(txtDenpyoDateDay.CalculateValue), _
                            ShiwakeInputStartMonth)
        Return wDate

    End Function
End Class
