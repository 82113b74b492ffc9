' Partial form class that controls the tax-amount area of a journal-dictionary entry screen and
' asks a service gateway to split an entry into its tax-exclusive amount and tax amount.
' KingakuAreaControl reads the debit and credit SeikyuKbn, InputKbn and KazeiKbn controls and sets
' whether txtShohizeigaku is editable and overwritable and whether txtZeinukiKingaku shows. It
' then usually calls CalcShohizeigaku. CalcShohizeigaku builds the request through
' CallZeigakuShiwakeBunri and writes the result back only where those edit states allow.
' SetInvoiceTokurei can switch a SeikyuKbn to the first ControlKbn "1" entry and rerun that whole
' chain. Every method reads the SeikyuKbnData list, KazeiKbnData and KazeiKbnKamotsuList held by
' the base form.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.UI.ServiceGateway

Partial Public Class frmZaiMsShiwakeJishoZaimu2Input
    Inherits Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwShiwakeInputBase

    '--------------------------------------------------
    '  定数定義
    '--------------------------------------------------

    '--------------------------------------------------
    '  メンバー変数定義
    '--------------------------------------------------

#Region "コンストラクタ"
#End Region

#Region "インターフェイスの実装"


#End Region

#Region "プロパティ"
#End Region

#Region "公開メソッド"
#End Region

#Region "共通処理"

    ''' <summary>
    ''' 外部情報を考慮した税率区分を取得する
    ''' </summary>
    ''' <param name="zeiritsuKbn"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function ReplaceZeiritsuKbn(zeiritsuKbn As Object) As Object
        ' A value of "*" is resolved to the ZeiritsuKbn of the highest rate in FwkZeiritsuData,
        ' skipping reduced-rate and before-term entries; any other value, including Nothing, is
        ' returned unchanged.
        If NullReplace.NStr(zeiritsuKbn).Equals("*") Then
            ' Starting at -1 lets a qualifying entry with a rate of 0 still be picked.
            Dim zeiritsu As Decimal = -1D
            Dim maxZeiritsuKbn As String
            For i As Integer = 0 To Me.FwkZeiritsuData.Length - 1
                ' The strict comparison keeps the first entry on ties; for example, qualifying
                ' rates 10, 10 and 8 return the first 10 entry's ZeiritsuKbn.
                If Not Me.FwkZeiritsuData(i).IsReducedTax AndAlso
                   Not Me.FwkZeiritsuData(i).IsBeforeTermNewTax AndAlso
                   zeiritsu < Me.FwkZeiritsuData(i).Zeiritsu Then
                    zeiritsu = Me.FwkZeiritsuData(i).Zeiritsu
                    maxZeiritsuKbn = Me.FwkZeiritsuData(i).ZeiritsuKbn
                End If
            Next
            ' If no entry passes the filter, maxZeiritsuKbn is never assigned and Nothing is
            ' returned.
            Return maxZeiritsuKbn
        Else
            Return zeiritsuKbn
        End If
    End Function


    ''' <summary>
    ''' 呼出元からデータ渡し
    ''' </summary>
    ''' <remarks></remarks>
    Public Overrides Sub GetInitData()

    End Sub

    ''' <summary>
    ''' 消費税額を算出・設定する
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub CalcShohizeigaku()
        ' With no arguments this request is built from the current input area, not from a
        ' dictionary detail row.
        Dim zeigakuShiwakeBunriOutputdata As ZaiFw2ZeigakuShiwakeBunriOutputData = CallZeigakuShiwakeBunri()

        If zeigakuShiwakeBunriOutputdata.BunriKbn Then
            Me.txtShohizeiKbn.Text = zeigakuShiwakeBunriOutputdata.HanteiKbn

            ' The computed tax is written only when the box is display-only, is in overwrite mode
            ' but not overwritten, or has no overwrite mode and is empty, so an amount typed by
            ' the user is kept.
            If txtShohizeigaku.ViewOnly OrElse
               (txtShohizeigaku.UseOverWrite AndAlso Not txtShohizeigaku.IsOverWrite) OrElse
               (Not txtShohizeigaku.UseOverWrite AndAlso txtShohizeigaku.Text = String.Empty) Then
                ' Row 0 of the result holds the tax-exclusive amount and row 1 the tax; a zero
                ' base amount clears the box instead of showing a tax.
                If zeigakuShiwakeBunriOutputdata.CShiwakeDs.M_ZaiShiwakeDenpyo(0).Kingaku = 0 Then
                    Me.txtShohizeigaku.Clear()
                Else
                    Me.txtShohizeigaku.CalculateValue = zeigakuShiwakeBunriOutputdata.CShiwakeDs.M_ZaiShiwakeDenpyo(1).Kingaku
                End If
            End If

            ' The tax-exclusive box is filled only while KingakuAreaControl has made it visible.
            If txtZeinukiKingaku.Visible Then txtZeinukiKingaku.CalculateValue = zeigakuShiwakeBunriOutputdata.CShiwakeDs.M_ZaiShiwakeDenpyo(0).Kingaku
        Else
            ' When the service reports no split, both the tax class and the tax amount are
            ' emptied.
            Me.txtShohizeiKbn.Clear()
            Me.txtShohizeigaku.Clear()
        End If

    End Sub

    ''' <summary>
    ''' 別画面から呼ばれる税額仕訳分離処理
    ''' </summary>
    ''' <param name="rowJishoMeisai"></param>
    ''' <remarks></remarks>
    Private Function CallZeigakuShiwakeBunri(Optional ByVal isJishoInyo As Boolean = False,
                                             Optional ByVal rowJishoMeisai As VZaiShiwakeJishoMeisaiData.V_ZaiShiwakeJishoMeisaiRow = Nothing
                                              ) As ZaiFw2ZeigakuShiwakeBunriOutputData

        '入力データ設定
        Dim inputData As New ZaiFw2ZeigakuShiwakeBunriInputData

        '仕訳情報の設定
        Dim rowShiwakeDenpyo As ZaiShiwakeDenpyoData.M_ZaiShiwakeDenpyoRow = inputData.CShiwakeDs.M_ZaiShiwakeDenpyo.NewM_ZaiShiwakeDenpyoRow
        ' CallZeigakuShiwakeBunri builds a one-row request, sets the override tax amount and calls
        ' the gateway; office and client IDs always come from UserContext and SerialNumber is
        ' fixed at 0.
        rowShiwakeDenpyo.JimushoID = Me.UserContext.JimushoID
        rowShiwakeDenpyo.NaibuID = Me.UserContext.Komonsaki.NaibuID
        rowShiwakeDenpyo.SerialNumber = 0

        ' GetInputAreaShiwakeDenpyo returns the row that is used from here on. The dictionary
        ' branch needs rowJishoMeisai to be non-null whenever isJishoInyo is True.
        If Not isJishoInyo Then
            '入力値の取得
            rowShiwakeDenpyo = GetInputAreaShiwakeDenpyo(rowShiwakeDenpyo)
        Else
            ' In the dictionary branch the date is ValidDate, and only the N-prefixed debit and
            ' credit fields, Kingaku and the two tax flags are copied from the detail row.
            rowShiwakeDenpyo.DenpyoDate = Me.ValidDate

            rowShiwakeDenpyo.NKariKamokuNaibuID = rowJishoMeisai.NKariKamokuNaibuID
            rowShiwakeDenpyo.NKariHojoNaibuID = rowJishoMeisai.NKariHojoNaibuID
            rowShiwakeDenpyo.NKariBumonNaibuID = rowJishoMeisai.NKariBumonNaibuID
            rowShiwakeDenpyo.NKariInputKbn = rowJishoMeisai.NKariInputKbn
            rowShiwakeDenpyo.NKariZeiritsuKbn = rowJishoMeisai.NKariZeiritsuKbn
            rowShiwakeDenpyo.NKariKazeiKbn = rowJishoMeisai.NKariKazeiKbn
            rowShiwakeDenpyo.NKariSeikyuKbn = rowJishoMeisai.NKariSeikyuKbn

            rowShiwakeDenpyo.NKashiKamokuNaibuID = rowJishoMeisai.NKashiKamokuNaibuID
            rowShiwakeDenpyo.NKashiHojoNaibuID = rowJishoMeisai.NKashiHojoNaibuID
            rowShiwakeDenpyo.NKashiBumonNaibuID = rowJishoMeisai.NKashiBumonNaibuID
            rowShiwakeDenpyo.NKashiInputKbn = rowJishoMeisai.NKashiInputKbn
            rowShiwakeDenpyo.NKashiZeiritsuKbn = rowJishoMeisai.NKashiZeiritsuKbn
            rowShiwakeDenpyo.NKashiKazeiKbn = rowJishoMeisai.NKashiKazeiKbn
            rowShiwakeDenpyo.NKashiSeikyuKbn = rowJishoMeisai.NKashiSeikyuKbn

            rowShiwakeDenpyo.Kingaku = rowJishoMeisai.Kingaku
            rowShiwakeDenpyo.NIsZeigakuDenpyoOmit = rowJishoMeisai.NIsZeigakuDenpyoOmit
            rowShiwakeDenpyo.NIsZeigakuOverWrite = rowJishoMeisai.NIsZeigakuOverWrite
        End If

        ' The row is added before its DenpyoDate may be changed below; it is the same row object,
        ' so that later change is still sent to the service.
        inputData.CShiwakeDs.M_ZaiShiwakeDenpyo.AddM_ZaiShiwakeDenpyoRow(rowShiwakeDenpyo)

        '税区分データ設定
        inputData.KazeiKbnDs = Me.KazeiKbnData

        '控除税額分離の処理で使用
        inputData.CmmKomonsakiDs = Me.KomonsakiInfoData
        inputData.ZaiBasicInfoDs = Me.BasicInfoData
        inputData.ZaiZeiritsuDs = Me.ZeiritsuData

        '共通仕訳の時は処理区分を0にする
        inputData.ShoriKbn = 0

        '控除税額設定
        Dim isTirdSeikyuSaki As Boolean = False
        ' Both lookups use the row's KashiSeikyuKbn and KariSeikyuKbn; either one can be Nothing
        ' when no list entry matches.
        Dim kashiSeikyuKbnData As ZaiFwSeikyuKbnData = SeikyuKbnData.FirstOrDefault(Function(x) x.SeikyuKbn = rowShiwakeDenpyo.KashiSeikyuKbn)
        Dim kariSeikyuKbnData As ZaiFwSeikyuKbnData = SeikyuKbnData.FirstOrDefault(Function(x) x.SeikyuKbn = rowShiwakeDenpyo.KariSeikyuKbn)
        ' ControlKbn "2" on either side sets isTirdSeikyuSaki, with the credit side checked first.
        If kashiSeikyuKbnData IsNot Nothing AndAlso kashiSeikyuKbnData.ControlKbn = "2" Then
            isTirdSeikyuSaki = True

        ElseIf kariSeikyuKbnData IsNot Nothing AndAlso kariSeikyuKbnData.ControlKbn = "2" Then
            isTirdSeikyuSaki = True

        End If

        ' The credit side decides whenever its entry exists, even if its ControlKbn is not "2" or
        ' "3"; the debit side is checked only when no credit entry was found. For ControlKbn "2"
        ' or "3", DenpyoDate becomes that entry's FromDate.
        If kashiSeikyuKbnData IsNot Nothing Then
            If kashiSeikyuKbnData.ControlKbn = "2" OrElse kashiSeikyuKbnData.ControlKbn = "3" Then
                rowShiwakeDenpyo.DenpyoDate = kashiSeikyuKbnData.FromDate
            End If
        ElseIf kariSeikyuKbnData IsNot Nothing Then
            If kariSeikyuKbnData.ControlKbn = "2" OrElse kariSeikyuKbnData.ControlKbn = "3" Then
                rowShiwakeDenpyo.DenpyoDate = kariSeikyuKbnData.FromDate
            End If
        End If
        '2024.05.09 個別対応
        '科目が借方か貸方が免税の場合を考慮
        Dim isKariKamotsuMenzei As Boolean = KazeiKbnKamotsuList.Contains(rowShiwakeDenpyo.KariKazeiKbn)
        ' A KazeiKbn found in KazeiKbnKamotsuList on either side forces the service to compute the
        ' tax itself, taking priority over all overwrite flags.
        Dim isKashiKamotsuMenzei As Boolean = KazeiKbnKamotsuList.Contains(rowShiwakeDenpyo.KashiKazeiKbn)

        '免税科目の時はnullで上書きする
        If isKariKamotsuMenzei OrElse isKashiKamotsuMenzei Then
            inputData.OverWriteShohizeigaku = Nothing
        ElseIf rowShiwakeDenpyo.IsZeigakuOverWrite OrElse (rowShiwakeDenpyo.IsZeigakuDenpyoOmit AndAlso (rowShiwakeDenpyo.KariInputKbn = "1" OrElse rowShiwakeDenpyo.KashiInputKbn = "1")) AndAlso Not isTirdSeikyuSaki Then
            '消費税額が上書き可or
            '伝票の消費税額が省略の場合は、消費税額を上書き
            If Not isJishoInyo Then
                ' This branch runs when IsZeigakuOverWrite is set, or when the tax is omitted with
                ' InputKbn "1" on a side and isTirdSeikyuSaki is False, because AndAlso binds
                ' tighter than OrElse. An empty box (DBNull) sends Nothing, so the service
                ' computes the tax.
                If Me.txtShohizeigaku.DBValue Is DBNull.Value Then
                    inputData.OverWriteShohizeigaku = Nothing
                Else
                    inputData.OverWriteShohizeigaku = Me.txtShohizeigaku.CalculateValue
                End If
            Else
                ' In the dictionary branch the override comes from the detail row's
                ' ShohizeiKingaku, and a null value sends Nothing.
                If rowJishoMeisai.IsShohizeiKingakuNull Then
                    inputData.OverWriteShohizeigaku = Nothing
                Else
                    inputData.OverWriteShohizeigaku = rowJishoMeisai.ShohizeiKingaku
                End If
            End If

        Else
            '上記以外は、計算消費税額を上書き
            inputData.OverWriteShohizeigaku = Nothing

        End If

        Dim serviceGateway As New ZaiFw2ZeigakuShiwakeBunriLogicGW

        ' The gateway gets the request together with the account guide data, the client's early
        ' tax information and the two tax account IDs; its output is what CalcShohizeigaku reads
        ' as rows 0 and 1.
        Return serviceGateway.ZeigakuShiwakeBunriDBLess(Me.UserContext, inputData, Me.KamokuGuide.GuideData, KomonsakiEarlyShohizeiInfo, KariukeShohizeiNaibuID, KaribaraiShohizeiNaibuID)
    End Function

    ''' <summary>
    ''' 金額部制御
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub KingakuAreaControl(Optional ByVal isCalc As Boolean = True)
        ' KingakuAreaControl turns the SeikyuKbn ControlKbn values and the InputKbn values into
        ' four flags, then sets the tax and tax-exclusive controls from them. A missing SeikyuKbn
        ' entry leaves its flags False.
        Dim kariSeikyuKbnData As ZaiFwSeikyuKbnData = GetSeikyuKbnData(Me.uclKariSeikyuKbn.DBValue.ToString)
        Dim kashiSeikyuKbnData As ZaiFwSeikyuKbnData = GetSeikyuKbnData(Me.uclKashiSeikyuKbn.DBValue.ToString)

        '請求区分が展開可能な場合
        Dim isTenkai As Boolean = False
        ' isTenkai is True when either side has ControlKbn "1"; it only decides whether
        ' txtKakuchoTekiyo is cleared at the end.
        If kariSeikyuKbnData IsNot Nothing AndAlso kariSeikyuKbnData.ControlKbn = "1" Then
            isTenkai = True
        ElseIf kashiSeikyuKbnData IsNot Nothing AndAlso kashiSeikyuKbnData.ControlKbn = "1" Then
            isTenkai = True
        End If

        '請求先が必須であること
        Dim isNotShow As Boolean = False
        ' isNotShow is True when either side has ControlKbn "2", the same code that
        ' CallZeigakuShiwakeBunri treats as isTirdSeikyuSaki.
        If kariSeikyuKbnData IsNot Nothing AndAlso kariSeikyuKbnData.ControlKbn = "2" Then
            isNotShow = True
        ElseIf kashiSeikyuKbnData IsNot Nothing AndAlso kashiSeikyuKbnData.ControlKbn = "2" Then
            isNotShow = True
        End If

        '内税入力であること
        Dim isUchizei As Boolean = False
        ' Equals returns False for a DBNull value, so an empty InputKbn counts as neither "2" nor
        ' "1".
        If Me.uclKariInputKbn.DBValue.Equals("2") OrElse
           Me.uclKashiInputKbn.DBValue.Equals("2") Then
            isUchizei = True
        End If

        '外税入力か入力無しであること
        Dim isSotozeiOrNone As Boolean = False
        If Not isUchizei Then
            ' isSotozeiOrNone is checked only when neither side is "2"; for example, debit "1"
            ' with credit "2" gives isUchizei True and isSotozeiOrNone False.
            If Me.uclKariInputKbn.DBValue.Equals("1") OrElse
                Me.uclKashiInputKbn.DBValue.Equals("1") Then
                isSotozeiOrNone = True
            End If
        End If

        If Me.IsUseShohizei Then
            If isUchizei OrElse isSotozeiOrNone OrElse isNotShow Then
                ' An empty KazeiKbn is passed through NInt before the lookup in
                ' KazeiKbnKamotsuList.
                Dim isKariKamotsuMenzei As Boolean = KazeiKbnKamotsuList.Contains(NullReplace.NInt(Me.uclKariKazeiKbn.DBValue))
                Dim isKashiKamotsuMenzei As Boolean = KazeiKbnKamotsuList.Contains(NullReplace.NInt(Me.uclKashiKazeiKbn.DBValue))

                ' The 99 test matches only when DBValue holds the Decimal 99. Any match here makes
                ' the tax box display-only and hides and empties the tax-exclusive box.
                If isKariKamotsuMenzei OrElse isKashiKamotsuMenzei OrElse Me.uclKariKazeiKbn.DBValue.Equals(99D) OrElse Me.uclKashiKazeiKbn.DBValue.Equals(99D) Then
                    Me.txtShohizeigaku.ViewOnly = True
                    Me.txtShohizeigaku.TabStop = False
                    Me.txtShohizeigaku.DisplayFormat.Zero = ""
                    Me.epdShohizeigaku.Clear()

                    Me.txtZeinukiKingaku.Visible = False
                    Me.txtZeinukiKingaku.DBValue = DBNull.Value

                Else

                    ' When isNotShow is set but neither input flag is, none of the branches below
                    ' runs and the tax box keeps its earlier settings.
                    If isNotShow AndAlso (isUchizei OrElse isSotozeiOrNone) Then
                        '請求先が必須、且つ内税か外税入力の場合
                        Me.txtShohizeigaku.ViewOnly = False
                        Me.txtShohizeigaku.UseOverWrite = True
                        Me.txtShohizeigaku.TabStop = True
                        Me.txtShohizeigaku.DisplayFormat.Zero = "0"
                        ' The error provider is used here as an "overwritable" marker: the icon
                        ' sits at the top left with negative padding so that it overlaps the box.
                        Me.epdShohizeigaku.SetError(Me.txtShohizeigaku, "上書き可能です。")
                        Me.epdShohizeigaku.SetIconAlignment(Me.txtShohizeigaku, System.Windows.Forms.ErrorIconAlignment.TopLeft)
                        Me.epdShohizeigaku.SetIconPadding(Me.txtShohizeigaku, -14)

                        Me.txtZeinukiKingaku.Visible = True
                        ' While the tax-exclusive box is visible, txtKingaku text is moved to the
                        ' top; the check after this block centres it again once the box is hidden.
                        Me.txtKingaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Top
                        Me.txtKingaku.TextMargins = New GrapeCity.Win.Input.Margins(1, 1, 4, 1)

                    ElseIf isSotozeiOrNone Then
                        ' With no current entry the client default ZeinukiOmitZeiShiwakeKbn
                        ' decides; otherwise the entry's own IsZeigakuDenpyoOmit flag does.
                        If (CurrentShiwakeDenpyo Is Nothing AndAlso BasicInfoData.M_ZaiBasicInfo(0).ZeinukiOmitZeiShiwakeKbn) OrElse
                            (CurrentShiwakeDenpyo IsNot Nothing AndAlso CurrentShiwakeDenpyo.IsZeigakuDenpyoOmit) Then
                            '消費税額を上書き不可
                            Me.txtShohizeigaku.ViewOnly = False
                            ' The box is editable without overwrite mode, so CalcShohizeigaku
                            ' fills it only while its text is empty.
                            Me.txtShohizeigaku.UseOverWrite = False
                            Me.txtShohizeigaku.TabStop = True
                            Me.txtShohizeigaku.DisplayFormat.Zero = "0"

                        Else
                            '消費税額を上書き不可
                            Me.txtShohizeigaku.ViewOnly = True
                            Me.txtShohizeigaku.TabStop = False
                            Me.txtShohizeigaku.DisplayFormat.Zero = ""

                        End If

                        Me.epdShohizeigaku.Clear()

                        Me.txtZeinukiKingaku.Visible = False
                        Me.txtZeinukiKingaku.DBValue = DBNull.Value

                    ElseIf isUchizei Then
                        ' With tax-inclusive input the tax can be overwritten, but no
                        ' tax-exclusive amount is shown.
                        Me.txtShohizeigaku.ViewOnly = False
                        Me.txtShohizeigaku.UseOverWrite = True
                        Me.txtShohizeigaku.TabStop = True
                        Me.txtShohizeigaku.DisplayFormat.Zero = "0"
                        Me.epdShohizeigaku.SetError(Me.txtShohizeigaku, "上書き可能です。")
                        Me.epdShohizeigaku.SetIconAlignment(Me.txtShohizeigaku, System.Windows.Forms.ErrorIconAlignment.TopLeft)
                        Me.epdShohizeigaku.SetIconPadding(Me.txtShohizeigaku, -14)

                        Me.txtZeinukiKingaku.Visible = False
                        Me.txtZeinukiKingaku.DBValue = DBNull.Value

                    End If
                End If
            Else
                ' When none of the four flags applies, the tax box is display-only and always
                ' receives the computed tax.
                Me.txtShohizeigaku.ViewOnly = True
                Me.txtShohizeigaku.TabStop = False
                Me.txtShohizeigaku.DisplayFormat.Zero = ""
                Me.epdShohizeigaku.Clear()

                Me.txtZeinukiKingaku.Visible = False
                Me.txtZeinukiKingaku.DBValue = DBNull.Value

            End If
        Else
            ' When IsUseShohizei is False, the controls get the same display-only state.
            Me.txtShohizeigaku.ViewOnly = True
            Me.txtShohizeigaku.TabStop = False
            Me.txtShohizeigaku.DisplayFormat.Zero = ""
            Me.epdShohizeigaku.Clear()

            Me.txtZeinukiKingaku.Visible = False
            Me.txtZeinukiKingaku.DBValue = DBNull.Value
        End If

        '税抜表示しない場合は、金額位置を上下中央に設定
        If Not txtZeinukiKingaku.Visible AndAlso Me.txtKingaku.TextVAlign <> GrapeCity.Win.Input.AlignVertical.Center Then
            ' Alignment and margins are reset only when they differ, which undoes the top
            ' alignment set for the tax-exclusive layout.
            Me.txtKingaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
            Me.txtKingaku.TextMargins = New GrapeCity.Win.Input.Margins(1, 1, 1, 1)
        End If

        '展開可能な請求区分でない場合は証憑区分名を初期化
        If Not isTenkai Then Me.txtKakuchoTekiyo.Text = ""

        ' The tax is calculated last because CalcShohizeigaku reads the ViewOnly and UseOverWrite
        ' states set above.
        If isCalc Then
            '消費税額算出
            CalcShohizeigaku()
        End If
    End Sub

    ''' <summary>
    ''' インボイス特例情報セット
    ''' </summary>
    ''' <param name="value"></param>
    ''' <remarks></remarks>
    Public Overrides Sub SetInvoiceTokurei(value As String)
        '課税区分マスタの確認
        Dim kariKazeiKbnRow As ZaiKazeiKbnData.M_ZaiKazeiKbnRow = KazeiKbnData.M_ZaiKazeiKbn.FindByJimushoIDNaibuIDKazeiKbn(UserContext.JimushoID, UserContext.Komonsaki.NaibuID, NullReplace.NInt(uclKariKazeiKbn.DBValue))
        Dim kashiKazeiKbnRow As ZaiKazeiKbnData.M_ZaiKazeiKbnRow = KazeiKbnData.M_ZaiKazeiKbn.FindByJimushoIDNaibuIDKazeiKbn(UserContext.JimushoID, UserContext.Komonsaki.NaibuID, NullReplace.NInt(uclKashiKazeiKbn.DBValue))
        ' SetInvoiceTokurei does nothing unless the KazeiKbn master row of at least one side has
        ' SeikyuYukoKbn set.
        If Not ((kariKazeiKbnRow IsNot Nothing AndAlso kariKazeiKbnRow.SeikyuYukoKbn) OrElse
                (kashiKazeiKbnRow IsNot Nothing AndAlso kashiKazeiKbnRow.SeikyuYukoKbn)) Then
            Exit Sub
        End If

        Dim result As Boolean = False
        '請求区分マスタの検索
        Dim kariSeikyuKbnRow As ZaiFwSeikyuKbnData = If(SeikyuKbnData.FirstOrDefault(Function(x) x.SeikyuKbn = uclKariSeikyuKbn.DBValue.ToString()), New ZaiFwSeikyuKbnData)
        Dim kashiSeikyuKbnRow As ZaiFwSeikyuKbnData = If(SeikyuKbnData.FirstOrDefault(Function(x) x.SeikyuKbn = uclKashiSeikyuKbn.DBValue.ToString()), New ZaiFwSeikyuKbnData)
        ' The first SeikyuKbn entry with ControlKbn "1" is the target for switching; if there is
        ' none, neither side is changed and value is not written.
        Dim matchKaribaraiSeikyuKbnRow As ZaiFwSeikyuKbnData = SeikyuKbnData.FirstOrDefault(Function(x) x.ControlKbn = "1")
        If matchKaribaraiSeikyuKbnRow IsNot Nothing Then
            'コントロール区分が"1"(展開)であればそのまま、"0"であれば展開の請求区分をセット
            If kariSeikyuKbnRow.ControlKbn = "1" OrElse kashiSeikyuKbnRow.ControlKbn = "1" Then
                ' A side that already has ControlKbn "1" keeps its values, and only the text is
                ' set.
                result = True
            Else
                ' Each side is switched only if its own KazeiKbn allows SeikyuKbn and its current
                ' ControlKbn is "0", so both sides may change and KingakuAreaControl may run
                ' twice.
                If kariKazeiKbnRow IsNot Nothing AndAlso kariKazeiKbnRow.SeikyuYukoKbn AndAlso kariSeikyuKbnRow.ControlKbn = "0" Then
                    uclKariSeikyuKbn.DBValue = matchKaribaraiSeikyuKbnRow.SeikyuKbn
                    ' This redoes the edit states and recalculates the tax for the new SeikyuKbn,
                    ' then recolours that control.
                    KingakuAreaControl(True)
                    SetSeikyuKbnBackColor(uclKariSeikyuKbn, Me.tabStopKariSeikyuKbn, Me.uclKariKazeiKbn.DBValue)
                    result = True
                End If
                If kashiKazeiKbnRow IsNot Nothing AndAlso kashiKazeiKbnRow.SeikyuYukoKbn AndAlso kashiSeikyuKbnRow.ControlKbn = "0" Then
                    uclKashiSeikyuKbn.DBValue = matchKaribaraiSeikyuKbnRow.SeikyuKbn
                    KingakuAreaControl(True)
                    SetSeikyuKbnBackColor(uclKashiSeikyuKbn, Me.tabStopKashiSeikyuKbn, Me.uclKashiKazeiKbn.DBValue)
                    result = True
                End If
            End If
        End If
        '展開の請求区分の場合は適用拡張情報をセット
        If result Then
            ' The text is assigned after any KingakuAreaControl call, because that method clears
            ' txtKakuchoTekiyo when neither side has ControlKbn "1".
            Me.txtKakuchoTekiyo.Text = value
        End If
    End Sub

    ''' <summary>
    ''' 請求区分色設定
    ''' </summary>
    ''' <param name="targer">選択対象</param>
    ''' <param name="flg">タブストップ設定 True/False</param>
    ''' <remarks></remarks>
    Private Sub SetSeikyuKbnBackColor(ByVal targer As Object, ByVal flg As Boolean, kazeiKbn As Object)
        '2022.01.11 適格請求書（インボイス）制度対応
        If ShiwakeInputBaseDataHolder.ShiwakeColor = "0" Then
            ' SetSeikyuKbnBackColor colours a SeikyuKbn control and sets its notice only when
            ' ShiwakeColor is "0"; targer must be a ZaiFwSwSeikyuKbnTextEditor or the cast throws.
            Dim seikyuKbnControl As ZaiFwSwSeikyuKbnTextEditor = CType(targer, ZaiFwSwSeikyuKbnTextEditor)
            '請求区分の取得
            Dim seikyuKbn As ZaiFwSeikyuKbnData = SeikyuKbnData.FirstOrDefault(Function(x) x.SeikyuKbn = CStr(seikyuKbnControl.DBValue))
            If seikyuKbn Is Nothing Then
                seikyuKbn = New ZaiFwSeikyuKbnData
            End If

            ' The GetSkipColor colour stays for any ControlKbn other than "1", "2" or "3", and
            ' also when the SeikyuKbn is not found, since an empty entry is used then.
            Dim color As System.Drawing.Color = GetSkipColor(True)

            '請求区分に応じて色を設定する
            If seikyuKbn IsNot Nothing Then
                If seikyuKbn.ControlKbn = "1" Then
                    color = Drawing.Color.FromArgb(-256)
                ElseIf seikyuKbn.ControlKbn = "2" Then
                    color = Drawing.Color.FromArgb(-29696)
                ElseIf seikyuKbn.ControlKbn = "3" Then
                    color = Drawing.Color.FromArgb(-6632142)
                End If
            End If

            ' Any error on the control is cleared before the colour is set.
            If seikyuKbnControl.IsError Then seikyuKbnControl.ClearError()
            seikyuKbnControl.BackColor = color

            '2024.04.11 個別対応 請求区分が必須のコントロールと必須区分、インボイス登録番号があること
            Dim epd As ErrorProvider = If(targer Is Me.uclKariSeikyuKbn, epdKariSeikyuKbn, epdKashiSeikyuKbn)
            '課税区分マスタの確認
            Dim kazeiKbnRow As ZaiKazeiKbnData.M_ZaiKazeiKbnRow = KazeiKbnData.M_ZaiKazeiKbn.FindByJimushoIDNaibuIDKazeiKbn(UserContext.JimushoID, UserContext.Komonsaki.NaibuID, NullReplace.NInt(kazeiKbn))
            ' The notice is shown only when the KazeiKbn row allows SeikyuKbn, an invoice number
            ' is present, and the SeikyuKbn has ControlKbn "2" or "3" or has code "1"; otherwise
            ' the side's provider is cleared.
            If (kazeiKbnRow IsNot Nothing AndAlso kazeiKbnRow.SeikyuYukoKbn) AndAlso Me.txtInvoiceNumber.DBValue IsNot DBNull.Value AndAlso
               (seikyuKbn.ControlKbn = "2" OrElse seikyuKbn.ControlKbn = "3" OrElse seikyuKbn.SeikyuKbn = "1") Then
                epd.Clear()
                ' One of two notices is chosen by whether the invoice number text equals
                ' NotRegistedInvoiceNumber; any control other than uclKariSeikyuKbn uses the
                ' credit-side provider.
                epd.SetError(seikyuKbnControl, If(Me.txtInvoiceNumber.Text = NotRegistedInvoiceNumber, "登録(法人)番号が未設定の取引先を選択したため仕訳辞書引用時に伝票日付から自動設定されます。", "登録(法人)番号が設定されていますので仕訳辞書引用時に伝票日付から自動設定されます。"))
                epd.SetIconAlignment(seikyuKbnControl, ErrorIconAlignment.TopLeft)
                epd.SetIconPadding(seikyuKbnControl, -3)
            Else
                epd.Clear()
            End If

        End If
    End Sub

    ''' <summary>
    ''' 貸方借方請求区分の状態をチェックする
    ''' </summary>
    ''' <param name="status">請求区分のコントロール区分</param>
    ''' <returns></returns>
    Private Function CheckSeikyuKbnControlKbn(ByVal status As SeikyuControlKbn) As Boolean
        ' A SeikyuKbn that is not found is replaced with an empty entry so that the comparison
        ' below never meets Nothing.
        Dim kariSeikyuKbnData As ZaiFwSeikyuKbnData = GetSeikyuKbnData(Me.uclKariSeikyuKbn.DBValue.ToString)
        If kariSeikyuKbnData Is Nothing Then
            kariSeikyuKbnData = New ZaiFwSeikyuKbnData
        End If

        Dim kashiSeikyuKbnData As ZaiFwSeikyuKbnData = GetSeikyuKbnData(Me.uclKashiSeikyuKbn.DBValue.ToString)
        If kashiSeikyuKbnData Is Nothing Then
            kashiSeikyuKbnData = New ZaiFwSeikyuKbnData
        End If

        ' CStr on the enum gives its numeric value as a string, for example "2", which is then
        ' matched against the debit or credit ControlKbn.
        If kariSeikyuKbnData.ControlKbn = CStr(status) OrElse
           kashiSeikyuKbnData.ControlKbn = CStr(status) Then
            Return True
        Else
            Return False
        End If
    End Function

    ''' <summary>証憑区分を適用拡張情報にセット</summary>
    ''' <param name="seikyuKbn">請求区分</param>
    ''' <param name="tokureiName">証憑区分名</param>
    ''' <remarks></remarks>
    Private Sub SetTekiyoTokureiName(ByVal seikyuKbn As String, ByVal tokureiName As String)
        ' The name is written only for a found SeikyuKbn with ControlKbn "1" and a non-empty name;
        ' in every other case txtKakuchoTekiyo is left as it was.
        Dim seikyuKbnRow As ZaiFwSeikyuKbnData = GetSeikyuKbnData(seikyuKbn)

        If seikyuKbnRow IsNot Nothing Then
            If seikyuKbnRow.ControlKbn = "1" AndAlso tokureiName <> String.Empty Then
                '適用拡張情報へセット
                Me.txtKakuchoTekiyo.Text = tokureiName
            End If
        End If
    End Sub

#End Region

#Region "SpreadActiveCellChangedイベント"
#End Region

#Region "txtKamokuコントロールイベント"
#End Region

#Region "txtHojoコントロールイベント"
#End Region

#Region "txtBumonコントロールイベント"

#End Region

#Region "een"
#End Region

#Region "Guide"
#End Region

#Region "データ取得"
#End Region

#Region "シフトタブ制御"
#End Region

#Region "登録/更新処理"
#End Region

#Region "検証処理"
#End Region

End Class
