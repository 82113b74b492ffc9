' Builds one-row journal inputs for the tax-separation gateway, and fills in the consumption-tax
' classification fields of a grid working row. Both CallZeigakuShiwakeBunri overloads follow the
' same path. Each copies a row into a fresh input dataset, attaches the shared master datasets,
' decides whether a user-entered tax amount is passed as OverWriteShohizeigaku, and then calls
' gwBunri.ZeigakuShiwakeBunriDBLess. SetShohizeiKbn first writes the row into the shared
' shohizeiLogicShiwakeRow and then passes shohizeiLogicShiwakeDs to CallShohizeiKbnDefault and
' CallKazeiKbnErrCheckLogic, so those fields must be written before either call. It then rewrites
' only the debit (Kari) or credit (Kashi) side it was asked for, and only when the change or an
' error bit calls for it.
Imports Infragistics.Win
Imports System.Collections.ObjectModel
Imports System.Linq
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.UI.ServiceGateway
Imports Framework.Data

Partial Public Class ZaiFw2ShiwakeListInputControl
    Inherits ZaiFwUserControlBase


#Region "変数"

#End Region


    ''' <summary>
    ''' 税額分離
    ''' </summary>
    ''' <param name="isMenzeiShiire">免税仕入フラグ</param>
    ''' <param name="row">伝票データ</param>
    ''' <param name="isBunri">税額分離フラグ</param>
    ''' <returns>税額分離結果</returns>
    ''' <remarks></remarks>
    Public Function CallZeigakuShiwakeBunri(
                                                isMenzeiShiire As Boolean,
                                                row As CZaiShiwakeListInputControlUseData.C_ZaiShiwakeListInputControlUseRow,
                                                Optional isBunri As Boolean = False
                                            ) As ZaiFw2ZeigakuShiwakeBunriOutputData


        ' A new input object is made on every call, so the gateway always receives exactly the one
        ' row built below and nothing left over from an earlier call.
        Dim input As New ZaiFw2ZeigakuShiwakeBunriInputData

        ' The row comes from the input's own table, so it can be added back to that table; office
        ' and client IDs come from UserContext, and SerialNumber is fixed at 0.
        Dim grow As ZaiShiwakeDenpyoData.M_ZaiShiwakeDenpyoRow = input.CShiwakeDs.M_ZaiShiwakeDenpyo.NewM_ZaiShiwakeDenpyoRow()
        grow.JimushoID = UserContext.JimushoID
        grow.NaibuID = UserContext.Komonsaki.NaibuID
        grow.SerialNumber = 0

        ' In VB, comparing a Date with Nothing compares it with DateTime.MinValue, so an unset
        ' voucher date is replaced by yokkiToDate.
        grow.DenpyoDate = If(row.DenpyoDate <> Nothing, row.DenpyoDate, yokkiToDate)
        ' An account ID of 0 or less becomes DBNull; otherwise the nullable N-property is copied
        ' as it stands.
        grow.NKariKamokuNaibuID = If(row.KariKamokuNaibuID > 0, row.NKariKamokuNaibuID, DBNull.Value)
        grow.NKariHojoNaibuID = row.NKariHojoNaibuID
        grow.NKariBumonNaibuID = row.NKariBumonNaibuID
        ' The input division is adjusted only when isBunri is False and the mode is not
        ' NormalImportMode: a "1" becomes "2" unless isMenzeiShiire is set. For example,
        ' KariInputKbn "1" with isMenzeiShiire False sends "2", while with isMenzeiShiire True it
        ' sends the original value.
        If isBunri = False Then
            Dim inputKbn As Object
            If m_Mode <> ModeType.NormalImportMode Then
                If row.KariInputKbn = "1" AndAlso Not isMenzeiShiire Then
                    inputKbn = "2"
                Else
                    inputKbn = row.NKariInputKbn
                End If
            Else
                inputKbn = row.NKariInputKbn
            End If
            grow.NKariInputKbn = inputKbn
        Else
            grow.NKariInputKbn = row.NKariInputKbn
        End If
        grow.NKariZeiritsuKbn = row.NKariZeiritsuKbn
        grow.NKariKazeiKbn = row.NKariKazeiKbn
        grow.NKariSeikyuKbn = row.NKariSeikyuKbn

        ' The credit side follows the same rules as the debit side, including the DBNull account
        ' case and the "1"→"2" input division change.
        grow.NKashiKamokuNaibuID = If(row.KashiKamokuNaibuID > 0, row.NKashiKamokuNaibuID, DBNull.Value)
        grow.NKashiHojoNaibuID = row.NKashiHojoNaibuID
        grow.NKashiBumonNaibuID = row.NKashiBumonNaibuID
        If isBunri = False Then
            Dim inputKbn As Object
            If m_Mode <> ModeType.NormalImportMode Then
                If row.KashiInputKbn = "1" AndAlso Not isMenzeiShiire Then
                    inputKbn = "2"
                Else
                    inputKbn = row.NKashiInputKbn
                End If
            Else
                inputKbn = row.NKashiInputKbn
            End If
            grow.NKashiInputKbn = inputKbn
        Else
            grow.NKashiInputKbn = row.NKashiInputKbn
        End If
        grow.NKashiZeiritsuKbn = row.NKashiZeiritsuKbn
        grow.NKashiKazeiKbn = row.NKashiKazeiKbn
        grow.NKashiSeikyuKbn = row.NKashiSeikyuKbn

        ' The amount and the omit/overwrite flags are copied so the gateway sees the same
        ' tax-display settings as the grid row.
        grow.Kingaku = row.Kingaku
        ' 消費税表示区分　追加
        grow.NIsZeigakuDenpyoOmit = row.NIsZeigakuDenpyoOmit
        grow.NIsZeigakuOverWrite = row.NIsZeigakuOverWrite

        ' The row must be added to the table before the call; NewM_ZaiShiwakeDenpyoRow alone does
        ' not place it in the dataset.
        input.CShiwakeDs.M_ZaiShiwakeDenpyo.AddM_ZaiShiwakeDenpyoRow(grow)

        ' 課税区分データセット
        input.KazeiKbnDs = KazeiKbnData

        ' 顧問先情報データセット
        input.CmmKomonsakiDs = dmmyKomonsakiInfo

        'ZaiBasicInfoDataの取得
        input.ZaiBasicInfoDs = BasicInfoData

        ' 税率データセット
        input.ZaiZeiritsuDs = ZeiritsuData

        ' 税額分離 
        input.ShoriKbn = 0  '0:税額分離  1:発生基準変更

        ' Each flag is True when that side's taxable classification is in KazeiKbnKamotsuList;
        ' either one being True blocks the overwrite passed by the first branch below.
        Dim kariBool As Boolean
        Dim kashiBool As Boolean

        '           課税対象物品
        kariBool = KazeiKbnKamotsuList.Contains(grow.KariKazeiKbn)
        kashiBool = KazeiKbnKamotsuList.Contains(grow.KashiKazeiKbn)

        ' The stored tax is passed in two cases, both requiring neither side to be in the list.
        ' The first is when manual overwrite is on. The second is when the omit flag is on, a side
        ' has input division "1", and the entry is not a duty-free purchase. In this branch a null
        ' Shohizeigaku sends Nothing.
        If kariBool = False AndAlso kashiBool = False AndAlso
           (row.IsZeigakuOverWrite OrElse (row.IsZeigakuDenpyoOmit AndAlso (row.KariInputKbn = "1" OrElse row.KashiInputKbn = "1") AndAlso Not isMenzeiShiire)) Then
            If row.IsShohizeigakuNull Then
                input.OverWriteShohizeigaku = Nothing
            Else
                input.OverWriteShohizeigaku = row.Shohizeigaku
            End If
        ElseIf row.IsShohizeigakuNull = False Then
            ' This branch is reached only with a stored tax amount. It drops the override when a
            ' side is in the list, or for a duty-free purchase without manual overwrite. Otherwise
            ' the amount is still passed. Example: both sides outside the list, both flags off,
            ' Shohizeigaku 100 gives 100.
            If kariBool = True OrElse kashiBool = True OrElse (isMenzeiShiire = True AndAlso row.IsZeigakuOverWrite = False) Then
                '　課税対象物品を含む場合
                '　免税仕入()で[消費税額手動]がオフの場合
                input.OverWriteShohizeigaku = Nothing
            Else
                input.OverWriteShohizeigaku = row.Shohizeigaku
            End If
        Else
            input.OverWriteShohizeigaku = Nothing
        End If

        ' This overload passes dmmyKomonsakiInfo and dmmyEarlyShohizei; the private overload
        ' passes KomonsakiData and KomonsakiEarlyShohizeiData.
        Return gwBunri.ZeigakuShiwakeBunriDBLess(UserContext, input, KamokuData, dmmyEarlyShohizei, KariukeShohizeiNaibuID, KaribaraiShohizeiNaibuID)
    End Function

    ''' <summary>
    ''' 税抜金額・消費税額分離
    ''' </summary>
    ''' <param name="row"></param>
    ''' <param name="baseRow"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function CallZeigakuShiwakeBunri(row As ZaiShiwakeDenpyoData.M_ZaiShiwakeDenpyoRow,
                                             baseRow As CZaiShiwakeListInputControlUseData.C_ZaiShiwakeListInputControlUseRow) As ZaiFw2ZeigakuShiwakeBunriOutputData

        ' Unlike the public overload, no field is adjusted here: the whole journal row is copied,
        ' and override decisions are read from baseRow.
        Dim input As New ZaiFw2ZeigakuShiwakeBunriInputData

        Dim grow As ZaiShiwakeDenpyoData.M_ZaiShiwakeDenpyoRow =
            input.CShiwakeDs.M_ZaiShiwakeDenpyo.NewM_ZaiShiwakeDenpyoRow()

        ' Both rows are the same typed row class, so ItemArray copies every column in matching
        ' order.
        grow.ItemArray = row.ItemArray

        input.CShiwakeDs.M_ZaiShiwakeDenpyo.AddM_ZaiShiwakeDenpyoRow(grow)

        ' 課税区分データセット
        input.KazeiKbnDs = KazeiKbnData

        ' 顧問先情報データセット
        input.CmmKomonsakiDs = KomonsakiData

        'ZaiBasicInfoDataの取得
        input.ZaiBasicInfoDs = BasicInfoData

        ' 税率データセット
        input.ZaiZeiritsuDs = ZeiritsuData

        ' 税額分離 
        input.ShoriKbn = 0  '0:税額分離  1:発生基準変更

        Dim kariBool As Boolean
        Dim kashiBool As Boolean
        Dim bShiireFlag As Boolean = False
        ' seikyuKbnData is refreshed for the voucher date, or for yokkiToDate when the date is
        ' null or MinValue, before the lookups below read it.
        UpdateSeikyuKbnData(If(grow.IsDenpyoDateNull = False AndAlso grow.DenpyoDate.Equals(DateTime.MinValue) = False, grow.DenpyoDate, yokkiToDate))

        ' If either side's billing division has ControlKbn "2", bShiireFlag is set; it stands in
        ' for the isMenzeiShiire argument of the public overload.
        Dim seikyuData As ZaiFwSeikyuKbnData = seikyuKbnData.FirstOrDefault(Function(x) x.SeikyuKbn = grow.NKariSeikyuKbn)
        Dim seikyuData2 As ZaiFwSeikyuKbnData = seikyuKbnData.FirstOrDefault(Function(x) x.SeikyuKbn = grow.NKashiSeikyuKbn)
        If seikyuData IsNot Nothing AndAlso seikyuData.ControlKbn = "2" Then
            '免税仕入フラグ
            bShiireFlag = True
        ElseIf seikyuData2 IsNot Nothing AndAlso seikyuData2.ControlKbn = "2" Then
            '免税売上フラグ
            bShiireFlag = True
        End If

        '           課税対象物品
        kariBool = KazeiKbnKamotsuList.Contains(grow.KariKazeiKbn)
        kashiBool = KazeiKbnKamotsuList.Contains(grow.KashiKazeiKbn)

        ' The stored tax is passed only when neither side is in the list, baseRow is given, and
        ' the same overwrite/omit condition holds. Unlike the public overload, every other case
        ' sends Nothing, including a stored amount with both flags off.
        If kariBool = False AndAlso kashiBool = False Then
            If Not baseRow Is Nothing Then
                If baseRow.IsZeigakuOverWrite OrElse (baseRow.IsZeigakuDenpyoOmit AndAlso (baseRow.KariInputKbn = "1" OrElse baseRow.KashiInputKbn = "1") AndAlso bShiireFlag = False) Then
                    If baseRow.IsShohizeigakuNull Then
                        input.OverWriteShohizeigaku = Nothing
                    Else
                        input.OverWriteShohizeigaku = baseRow.Shohizeigaku
                    End If
                Else
                    input.OverWriteShohizeigaku = Nothing
                End If
            Else
                input.OverWriteShohizeigaku = Nothing
            End If
        Else
            input.OverWriteShohizeigaku = Nothing
        End If

        Return gwBunri.ZeigakuShiwakeBunriDBLess(UserContext, input, KamokuData, KomonsakiEarlyShohizeiData, KariukeShohizeiNaibuID, KaribaraiShohizeiNaibuID)
    End Function


#Region "消費税区分設定ロジック"



    ''' <summary>
    ''' 消費税区分を設定する
    ''' </summary>
    ''' <remarks></remarks>
    Private Function SetShohizeiKbn(kariKashi As KariKashiKbn,
                           updateKbn As CodeUpdateKbn,
                           row As CZaiShiwakeListInputControlUseData.C_ZaiShiwakeListInputControlUseRow) As Boolean

        Dim outData As ZaiFw2ShiwakeShohizeiKbnDefaultSetteiOutputData
        Dim bKazeiSettei As Boolean = False

        ' Compare with Nothing again tests for DateTime.MinValue, so an unset date falls back to
        ' yokkiToDate.
        shohizeiLogicShiwakeRow.DenpyoDate = If(System.DateTime.Compare(row.DenpyoDate, Nothing) = 0, yokkiToDate, row.DenpyoDate)
        shohizeiLogicShiwakeRow.NKariKamokuNaibuID = If(row.KariKamokuNaibuID > 0, row.NKariKamokuNaibuID, DBNull.Value)
        shohizeiLogicShiwakeRow.NKariHojoNaibuID = row.NKariHojoNaibuID
        shohizeiLogicShiwakeRow.NKariBumonNaibuID = row.NKariBumonNaibuID
        shohizeiLogicShiwakeRow.NKariInputKbn = row.NKariInputKbn
        shohizeiLogicShiwakeRow.NKariZeiritsuKbn = row.NKariZeiritsuKbn
        shohizeiLogicShiwakeRow.NKariKazeiKbn = row.NKariKazeiKbn
        shohizeiLogicShiwakeRow.NKariSeikyuKbn = row.NKariSeikyuKbn
        shohizeiLogicShiwakeRow.NKashiKamokuNaibuID = If(row.KashiKamokuNaibuID > 0, row.NKashiKamokuNaibuID, DBNull.Value)
        shohizeiLogicShiwakeRow.NKashiHojoNaibuID = row.NKashiHojoNaibuID
        shohizeiLogicShiwakeRow.NKashiBumonNaibuID = row.NKashiBumonNaibuID
        shohizeiLogicShiwakeRow.NKashiInputKbn = row.NKashiInputKbn
        shohizeiLogicShiwakeRow.NKashiZeiritsuKbn = row.NKashiZeiritsuKbn
        shohizeiLogicShiwakeRow.NKashiKazeiKbn = row.NKashiKazeiKbn
        shohizeiLogicShiwakeRow.NKashiSeikyuKbn = row.NKashiSeikyuKbn
        shohizeiLogicShiwakeRow.Kingaku = row.Kingaku

        ' Defaults are computed for both sides at once, and then only the requested side is
        ' applied.
        outData = Me.CallShohizeiKbnDefault(ShohizeiKbnDefaultMode.KariKashi, shohizeiLogicShiwakeDs)

        Dim KZErr As Integer
        ' KZErr is a bit mask; each side tests its own bit (kariShohizeiKbnError or
        ' kashiShohizeiKbnError) to force re-defaulting.
        KZErr = CallKazeiKbnErrCheckLogic(shohizeiLogicShiwakeDs, True)

        If kariKashi = KariKashiKbn.Kari Then   'Left
            Dim KanjoRow As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow = GetKamouRow(row.KariKamokuNaibuID)
            Dim HojoRow As ZaiHojoKamokuData.M_ZaiHojoKamokuRow = GetHojoRow(row.KariKamokuNaibuID, row.KariHojoNaibuID)

            ' The side is fully re-defaulted when the account changed, when its error bit is set,
            ' or when the sub-account changed under an account whose KazeiKbn is 99 and the
            ' sub-account has its own KazeiKbn.
            If (updateKbn = CodeUpdateKbn.Kamoku) OrElse
               (KZErr And kariShohizeiKbnError) <> 0 OrElse
                (
                    (updateKbn = CodeUpdateKbn.Hojo) AndAlso
                    KanjoRow IsNot Nothing AndAlso
                    KanjoRow.KazeiKbn = 99 AndAlso
                    HojoRow IsNot Nothing AndAlso
                    Not HojoRow.IsKazeiKbnNull
                  ) Then

                row.KariInputKbn = outData.KariInputKbn
                ' The tax-rate division is replaced only when it is blank or when it crosses
                ' between "0" and non-"0". Example: current "3" with default "0" is replaced,
                ' while current "3" with default "5" is kept. A pending NotSetZeiritsuKbn wins
                ' over the default.
                If row.KariZeiritsuKbn = "" OrElse
                   (row.KariZeiritsuKbn = "0" AndAlso outData.KariZeiritsuKbn <> "0") OrElse
                   (row.KariZeiritsuKbn <> "0" AndAlso row.KariZeiritsuKbn <> "" AndAlso outData.KariZeiritsuKbn = "0") Then
                    row.KariZeiritsuKbn = If(Not row.IsNotSetZeiritsuKbnNull, row.NotSetZeiritsuKbn, outData.KariZeiritsuKbn)  '控除率
                End If

                row.KariKazeiKbn = outData.KariKazeiKbn '課税区分

                row.KariSeikyuKbn = outData.KariSeikyuKbn  '請求区分

                ' If the master has no row for the new classification, the defaulted values stay
                ' as they are.
                Dim KazeiRow As ZaiKazeiKbnData.M_ZaiKazeiKbnRow =
                    KazeiKbnData.M_ZaiKazeiKbn.FindByJimushoIDNaibuIDKazeiKbn(UserContext.JimushoID, UserContext.Komonsaki.NaibuID, row.KariKazeiKbn)

                If KazeiRow IsNot Nothing Then
                    ' A classification marked not in effect forces input "0", rate "0" and billing
                    ' "2". An in-effect classification with rate "0" is reset the same way and
                    ' also gets classification 0.
                    If KazeiRow.KazeiYukoKbn = False Then
                        '課税区分_「対象外」を選択時の制御
                        row.KariInputKbn = "0"
                        row.KariZeiritsuKbn = "0"
                        row.KariSeikyuKbn = "2"
                    Else
                        '控除率が「無し」時の制御
                        If (row.KariZeiritsuKbn = "0") Then
                            row.KariInputKbn = "0"
                            row.KariZeiritsuKbn = "0"
                            row.KariKazeiKbn = 0
                            row.KariSeikyuKbn = "2"
                        End If
                    End If
                End If

                bKazeiSettei = True
            ElseIf (updateKbn = CodeUpdateKbn.Bumon) AndAlso
                    KomonsakiData.M_CmmKomonsakiInfo(0).KazeiKbn.Equals("1") AndAlso
                    KomonsakiData.M_CmmKomonsakiInfo(0).JigyobunruiKbn AndAlso
                    BasicInfoData.M_ZaiBasicInfo(0).JigyobunruiHohoKbn.Equals("1") AndAlso
                    row.KariInputKbn.Equals("0") = False AndAlso
                    (outData.KariKazeiKbn >= 10 AndAlso outData.KariKazeiKbn <= 29) Then

                ' When the department changes, only the classification is replaced. This requires
                ' the client KazeiKbn "1", JigyobunruiKbn on, JigyobunruiHohoKbn "1", a non-"0"
                ' input division, and a default from 10 to 29; for example 15 is applied and 30 is
                ' ignored.
                row.KariKazeiKbn = outData.KariKazeiKbn

                bKazeiSettei = True
            End If
        ElseIf kariKashi = KariKashiKbn.Kashi Then  'Right
            ' The credit branch mirrors the debit branch step for step, using the Kashi fields and
            ' the kashi error bit.
            Dim KanjoRow As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow = GetKamouRow(row.KashiKamokuNaibuID)
            Dim HojoRow As ZaiHojoKamokuData.M_ZaiHojoKamokuRow = GetHojoRow(row.KashiKamokuNaibuID, row.KashiHojoNaibuID)

            If (updateKbn = CodeUpdateKbn.Kamoku) OrElse
                    (KZErr And kashiShohizeiKbnError) <> 0 OrElse
                    ((updateKbn = CodeUpdateKbn.Hojo) AndAlso
                     KanjoRow IsNot Nothing AndAlso
                     KanjoRow.KazeiKbn = 99 AndAlso
                     HojoRow IsNot Nothing AndAlso
                     Not HojoRow.IsKazeiKbnNull
                    ) Then

                row.KashiInputKbn = outData.KashiInputKbn
                If row.KashiZeiritsuKbn = "" OrElse
                   (row.KashiZeiritsuKbn = "0" AndAlso outData.KashiZeiritsuKbn <> "0") OrElse
                   (row.KashiZeiritsuKbn <> "0" AndAlso row.KashiZeiritsuKbn <> "" AndAlso outData.KashiZeiritsuKbn = "0") Then
                    row.KashiZeiritsuKbn = If(Not row.IsNotSetZeiritsuKbnNull, row.NotSetZeiritsuKbn, outData.KashiZeiritsuKbn)  '控除率
                End If

                row.KashiKazeiKbn = outData.KashiKazeiKbn	'課税区分

                row.KashiSeikyuKbn = outData.KashiSeikyuKbn  '請求区分

                Dim KazeiRow As ZaiKazeiKbnData.M_ZaiKazeiKbnRow =
                    KazeiKbnData.M_ZaiKazeiKbn.FindByJimushoIDNaibuIDKazeiKbn(UserContext.JimushoID, UserContext.Komonsaki.NaibuID, row.KashiKazeiKbn)


                '課税対象外エラーチェック
                If KazeiRow IsNot Nothing Then
                    If KazeiRow.KazeiYukoKbn = False Then
                        '課税区分_「対象外」を選択時の制御
                        row.KashiInputKbn = "0"
                        row.KashiZeiritsuKbn = "0"
                        row.KashiSeikyuKbn = "2"
                    Else
                        '控除率が「無し」時の制御
                        If (row.KashiZeiritsuKbn = "0") Then
                            row.KashiInputKbn = "0"
                            row.KashiZeiritsuKbn = "0"
                            row.KashiKazeiKbn = 0
                            row.KashiSeikyuKbn = "2"
                        End If
                    End If
                End If

                bKazeiSettei = True
            ElseIf (updateKbn = CodeUpdateKbn.Bumon) AndAlso
                    KomonsakiData.M_CmmKomonsakiInfo(0).KazeiKbn.Equals("1") AndAlso
                    KomonsakiData.M_CmmKomonsakiInfo(0).JigyobunruiKbn AndAlso
                    BasicInfoData.M_ZaiBasicInfo(0).JigyobunruiHohoKbn.Equals("1") AndAlso
                    row.KashiInputKbn.Equals("0") = False AndAlso
                    (outData.KashiKazeiKbn >= 10 AndAlso outData.KashiKazeiKbn <= 29) Then

                row.KashiKazeiKbn = outData.KashiKazeiKbn

                bKazeiSettei = True
            End If
        End If

        ' A pending invoice billing setting is applied once, against refreshed billing data and
        ' the already-defaulted date, and then the flag is cleared so later calls skip this step.
        If row.NotSetInvoiceSeikyuKbn Then
            UpdateSeikyuKbnData(If(row.IsDenpyoDateNull = False AndAlso row.DenpyoDate.Equals(DateTime.MinValue) = False, row.DenpyoDate, yokkiToDate))
            Me.SetInvoiceShiireKojoSeikyuKbn(row, shohizeiLogicShiwakeRow.DenpyoDate, seikyuKbnData) '適格請求書発行事業者_仕入控除を反映
            row.NotSetInvoiceSeikyuKbn = False
        End If

        ' Once the pending tax-rate division has landed on either side it is cleared, so later
        ' calls fall back to the computed default.
        If Not row.IsNotSetZeiritsuKbnNull() Then
            If row.NotSetZeiritsuKbn = row.KariZeiritsuKbn OrElse row.NotSetZeiritsuKbn = row.KashiZeiritsuKbn Then
                row.SetNotSetZeiritsuKbnNull()
            End If
        End If

        ' The result is True only when one of the branches rewrote classification fields; invoice
        ' and rate-clearing steps alone do not set it.
        Return bKazeiSettei
    End Function

#End Region

End Class
