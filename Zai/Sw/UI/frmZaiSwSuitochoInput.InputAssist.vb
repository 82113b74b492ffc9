' Maps each entry control of the cash-book form to its per-field setting column and guide-display
' flag, then uses those settings to decide whether a field is skipped, filled by a fixed copy from
' the previous voucher, or left for typing when focus arrives by a forward move. Settings are read
' from row 0 of InputSetteiData.M_ZaiInputSettei and guide flags from row 0 of
' BasicInfoData.M_ZaiBasicInfo, so both tables must hold a row before these methods run. ExecSkip
' and ExecKoteiCopySkip clear the forward-move flags whenever focus stops. ReSetShiwakeDataView
' rebuilds the book through service gateways, prepends the carried-forward balance row,
' recalculates running balances and then applies the month filter.
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Sw.Data

' 出納帳入力: 入力支援(入力設定・ガイド表示・固定コピー・スキップ)と一覧の組立て。
' 単一仕訳入力(frmZaiSwZaimu2InputBase.16.vb)・振替伝票入力(frmZaiSwFurikaeDenpyoInput.22.vb)の同名メンバーを、
' 出納帳の入力項目(相手方の科目・補助・部門・消費税区分)と入力設定の Suitocho* 列に当てたもの。
Partial Public Class frmZaiSwSuitochoInput

#Region "入力支援"

    ''' <summary>入力項目の入力設定の列(M_ZaiInputSettei の Suitocho* 列)。入力設定を持たない項目は Nothing。</summary>
    Private Function InputSetteiColumn(ByVal sender As Object) As String
        ' A sender that is not a Control returns Nothing, so GetInputSettei and SetInputSettei
        ' treat it as a field without a setting; matching is by control Name only.
        If Not TypeOf sender Is Control Then Return Nothing
        Select Case CType(sender, Control).Name
            Case txtDenpyoNumber.Name : Return "SuitochoDenpyoNumberInputSettei"
            Case txtDenpyoDateMonth.Name : Return "SuitochoMonthInputSettei"
            Case txtDenpyoDateDay.Name : Return "SuitochoDayInputSettei"
            Case chkNaibuTorihikiKbn.Name : Return "SuitochoNaibuTorihikiInputSettei"
            Case uclAitekataKamokuCode.Name : Return "SuitochoAiteKamokuInputSettei"
            Case uclAitekataHojoCode.Name : Return "SuitochoAiteHojoInputSettei"
            Case uclAitekataBumonCode.Name : Return "SuitochoAiteBumonInputSettei"
            Case uclAitekataInputKbn.Name : Return "SuitochoAiteInputKbnInputSettei"
            Case uclAitekataZeiritsuKbn.Name : Return "SuitochoAiteZeiritsuKbnInputSettei"
            Case uclAitekataKazeiKbn.Name : Return "SuitochoAiteKazeiKbnInputSettei"
            Case uclAitekataSeikyuKbn.Name : Return "SuitochoAiteSeikyuKbnInputSettei"
            Case uclTekiyo.Name : Return "SuitochoTekiyoInputSettei"
            Case txtKakuchoTekiyo.Name : Return "SuitochoKakuchoTekiyoInputSettei"
            Case uclFusen.Name : Return "SuitochoFusenInputSettei"
            Case uclKakuninMark.Name : Return "SuitochoKakuninMarkInputSettei"
        End Select
        ' Unlisted controls, such as the amount fields and the book header's own account,
        ' sub-account and department codes, have no setting column.
        Return Nothing
    End Function

    ''' <summary>
    ''' 入力項目の入力設定("0":入力項目、"1":固定コピー、"2":スキップ)。入力設定を持たない項目は String.Empty。
    ''' </summary>
    Private Function GetInputSettei(ByVal sender As Object) As String
        Dim column As String = InputSetteiColumn(sender)
        ' With an empty result neither "1" nor "2" matches, so IsSkip and IsKoteiCopy both return
        ' False for such fields.
        If column Is Nothing Then Return String.Empty
        ' The column is read by name from row 0, so the settings table must already hold that row.
        Return NullReplace.NStr(InputSetteiData.M_ZaiInputSettei(0)(column))
    End Function

    ''' <summary>入力項目の入力設定を変える(SF5 の固定コピー)。入力設定を持たない項目では何もしない。</summary>
    Private Sub SetInputSettei(ByVal sender As Object, ByVal val As String)
        Dim column As String = InputSetteiColumn(sender)
        ' Only the in-memory settings row changes here; a later GetInputSettei call on any field
        ' with this column sees the new value.
        If column IsNot Nothing Then InputSetteiData.M_ZaiInputSettei(0)(column) = val
    End Sub

    ''' <summary>
    ''' 入力項目のガイド表示区分。伝票番号・月・日・内部取引はガイドを持たない。科目・補助・部門は帳簿の頭書と相手方で
    ''' 一つの区分、消費税区分の四項目で一つ、金額(入金・出金)・摘要・消費税額は摘要ガイドの区分。
    ''' </summary>
    Private Function GetGuideDispKbn(ByVal sender As Object) As Boolean
        If Not TypeOf sender Is Control Then Return False
        ' Header and counter-party controls share one flag, so a guide toggled on one also applies
        ' to the other.
        Dim info As ZaiBasicInfoData.M_ZaiBasicInfoRow = BasicInfoData.M_ZaiBasicInfo(0)
        Select Case CType(sender, Control).Name
            Case uclKamokuCode.Name, uclAitekataKamokuCode.Name
                Return info.KanjoGuideDispKbn
            Case uclHojoCode.Name, uclAitekataHojoCode.Name
                Return info.HojoGuideDispKbn
            Case uclBumonCode.Name, uclAitekataBumonCode.Name
                Return info.BumonGuideDispKbn
            Case uclAitekataInputKbn.Name, uclAitekataZeiritsuKbn.Name, uclAitekataKazeiKbn.Name, uclAitekataSeikyuKbn.Name
                Return info.ShohizeiGuideDispKbn
            Case txtNyukingaku.Name, txtShukkingaku.Name, uclTekiyo.Name, txtShohizeigaku.Name
                Return info.TekiyoGuideDispKbn
        End Select
        ' Fields without a guide category report False.
        Return False
    End Function

    ''' <summary>ガイド表示区分を変える(SF7・SF9)。区分は基本情報の行にあるので、同じ区分の項目すべてに効く。</summary>
    Private Sub SetGuideDispKbn(ByVal sender As Control, ByVal val As Boolean)
        Dim info As ZaiBasicInfoData.M_ZaiBasicInfoRow = BasicInfoData.M_ZaiBasicInfo(0)
        ' Unlike the getter, the sender is typed as Control; names not listed leave every flag
        ' unchanged.
        Select Case sender.Name
            Case uclKamokuCode.Name, uclAitekataKamokuCode.Name
                info.KanjoGuideDispKbn = val
            Case uclHojoCode.Name, uclAitekataHojoCode.Name
                info.HojoGuideDispKbn = val
            Case uclBumonCode.Name, uclAitekataBumonCode.Name
                info.BumonGuideDispKbn = val
            Case uclAitekataInputKbn.Name, uclAitekataZeiritsuKbn.Name, uclAitekataKazeiKbn.Name, uclAitekataSeikyuKbn.Name
                info.ShohizeiGuideDispKbn = val
            Case txtNyukingaku.Name, txtShukkingaku.Name, uclTekiyo.Name, txtShohizeigaku.Name
                info.TekiyoGuideDispKbn = val
        End Select
    End Sub

    ''' <summary>
    ''' 前へ進む移動で入った、入力設定が「2」(スキップ)の項目か。税率区分・課税区分はタブストップの印があれば止まる。
    ''' </summary>
    Private Function IsSkip(ByVal sender As Object) As Boolean
        ' Both conditions are needed: a field set to "2" still takes focus when the forward-move
        ' flag is not set, for example when moving backward.
        If Not (GetInputSettei(sender).Equals("2") AndAlso isForwardTabMove) Then Return False
        ' The tab-stop flags override the skip. For example, with setting "2" and
        ' tabStopAitekataZeiritsuKbn True, this returns False and focus stays.
        If sender Is uclAitekataZeiritsuKbn AndAlso tabStopAitekataZeiritsuKbn Then Return False
        If sender Is uclAitekataKazeiKbn AndAlso tabStopAitekataKazeiKbn Then Return False
        Return True
    End Function

    ''' <summary>
    ''' 固定コピーする項目か: 入力設定が「1」で前の伝票があり(0 行目は繰越残高の行: 最初の伝票は 1 行目)、Enter で前へ進んで
    ''' 入った、追加か挿入の入力中の項目。
    ''' </summary>
    Private Function IsKoteiCopy(ByVal sender As Object) As Boolean
        ' CurrentDenpyoIndex must be at least 2, because index 0 is the carried-forward row and
        ' index 1 is the first voucher, which has nothing before it to copy. Only a forward move
        ' by Enter qualifies, unlike IsSkip, which accepts any forward move.
        Return GetInputSettei(sender).Equals("1") AndAlso 1 < CurrentDenpyoIndex AndAlso PreShiwakeDenpyo IsNot Nothing AndAlso isForwardTabMoveByEnter AndAlso
            (CurrentInputAreaMode = InputAreaMode.Add OrElse CurrentInputAreaMode = InputAreaMode.Insert)
    End Function

    ''' <summary>
    ''' スキップする項目なら次の項目へ進む。消費税区分の項目(isShohizei)は消費税のタブストップ(IsShohizeiTabStop)で決め、
    ''' 止まらない項目は次に止まる消費税区分の前(GetNextShohizei)から進む。止まる項目では前へ進む印を消す。
    ''' </summary>
    Private Sub ExecSkip(ByVal sender As Object, ByVal isShohizei As Boolean)
        ' Tax-class fields ignore IsSkip and are decided by IsShohizeiTabStop instead.
        If isShohizei Then
            ' When tabStopShohizeiKbn is set, focus stops on every tax-class field.
            If Not tabStopShohizeiKbn AndAlso Not IsShohizeiTabStop(sender, False) Then
                ' Moving on from the control returned by GetNextShohizei makes SelectNextControl
                ' land on the field after it, going forward through tab stops and nested controls
                ' and wrapping at the end.
                Me.SelectNextControl(GetNextShohizei(sender), True, True, True, True)
                Return
            End If
        ElseIf IsSkip(sender) Then
            Me.SelectNextControl(CType(sender, Control), True, True, True, True)
            Return
        End If
        ' Reached only when focus stays; clearing both flags stops the next field from being
        ' skipped or copied until a new forward move sets them again.
        Me.isForwardTabMove = False
        Me.isForwardTabMoveByEnter = False
    End Sub

    ''' <summary>
    ''' 摘要: 固定コピーなら前の伝票の摘要を写して次へ、スキップなら次へ進む。どちらでもなければ前へ進む印を消す。
    ''' </summary>
    Private Sub ExecKoteiCopySkip(ByVal sender As Object)
        If IsKoteiCopy(sender) Then
            ' The description is copied before focus moves, so the value is already in place when
            ' the field is left.
            uclTekiyo.DBValue = PreShiwakeDenpyo.NTekiyo
            Me.SelectNextControl(CType(sender, Control), True, True, True, True)
        ElseIf IsSkip(sender) Then
            Me.SelectNextControl(CType(sender, Control), True, True, True, True)
        Else
            Me.isForwardTabMove = False
            Me.isForwardTabMoveByEnter = False
        End If
    End Sub

    ''' <summary>
    ''' 入力の最初に止まる項目: 入力順(伝票番号から摘要まで)で入力設定が「0」の最初の項目。月は空なら止まり、補助・部門は
    ''' 使えるときだけ、税率区分・課税区分はタブストップの印でも止まる。どれもなければ金額。
    ''' </summary>
    Private Function GetFirstTenyuryokuControl() As Control
        ' Fields are checked in entry order, and the first one whose setting is "0" wins.
        Dim settei As ZaiInputSetteiData.M_ZaiInputSetteiRow = InputSetteiData.M_ZaiInputSettei(0)
        If "0".Equals(settei.SuitochoDenpyoNumberInputSettei) Then Return txtDenpyoNumber
        ' A blank month is returned whatever its setting, so the date cannot be passed over while
        ' the month is empty.
        If "0".Equals(settei.SuitochoMonthInputSettei) OrElse txtDenpyoDateMonth.DBValue Is DBNull.Value Then Return txtDenpyoDateMonth
        If "0".Equals(settei.SuitochoDayInputSettei) Then Return txtDenpyoDateDay
        If "0".Equals(settei.SuitochoNaibuTorihikiInputSettei) Then Return chkNaibuTorihikiKbn
        If "0".Equals(settei.SuitochoAiteKamokuInputSettei) Then Return uclAitekataKamokuCode
        ' A disabled sub-account or department is passed over even when set to "0", since it
        ' cannot take focus.
        If "0".Equals(settei.SuitochoAiteHojoInputSettei) AndAlso uclAitekataHojoCode.Enabled Then Return uclAitekataHojoCode
        If "0".Equals(settei.SuitochoAiteBumonInputSettei) AndAlso uclAitekataBumonCode.Enabled Then Return uclAitekataBumonCode
        If "0".Equals(settei.SuitochoAiteInputKbnInputSettei) Then Return uclAitekataInputKbn
        ' A set tab-stop flag makes this field the first stop even when its setting is not "0".
        If "0".Equals(settei.SuitochoAiteZeiritsuKbnInputSettei) OrElse tabStopAitekataZeiritsuKbn Then Return uclAitekataZeiritsuKbn
        If "0".Equals(settei.SuitochoAiteKazeiKbnInputSettei) OrElse tabStopAitekataKazeiKbn Then Return uclAitekataKazeiKbn
        If "0".Equals(settei.SuitochoAiteSeikyuKbnInputSettei) Then Return uclAitekataSeikyuKbn
        If "0".Equals(settei.SuitochoTekiyoInputSettei) Then Return uclTekiyo
        ' The fallback uses the same rule as SelectKingakuControl: outflow when it holds a value,
        ' otherwise inflow.
        Return If(txtShukkingaku.DBValue Is DBNull.Value, CType(txtNyukingaku, Control), txtShukkingaku)
    End Function

    ''' <summary>金額にフォーカスを移す: 出金額があれば出金、なければ入金(伝票の後半を表示したときと同じ)。</summary>
    Private Sub SelectKingakuControl()
        If txtShukkingaku.DBValue Is DBNull.Value Then
            txtNyukingaku.Focus()
        Else
            txtShukkingaku.Focus()
        End If
    End Sub

    ''' <summary>
    ''' 帳簿の先頭に繰越残高の行(ChoboUIKanriID -1、どの絞込みでも残る行)を入れ、各行の現在残高をその残高から計算し直す。
    ''' 計算は ZaiSwSuitochoInputLogic.SuitochoGenzaiZandakaUpdateCalc: 管理ID -1 は 0 行目の残高を開始残高とする。
    ''' </summary>
    Private Sub AddTopRowKurikoshiZandaka(ByVal kaishiZandaka As Decimal)
        ' The row goes directly into the book table of the current ChoboInfoDs.
        Dim table As CZaiChoboInfoData.C_ZaiChoboInfoDataTable = ShiwakeInterfaceData.ChoboInfoDs.C_ZaiChoboInfo
        Dim row As CZaiChoboInfoData.C_ZaiChoboInfoRow = table.NewC_ZaiChoboInfoRow()
        ' ID -1 marks the carried-forward row and matches the -1 argument passed to the
        ' recalculation below.
        row.ChoboUIKanriID = -1
        row.DeleteKbn = False
        row.GenzaiZandaka = kaishiZandaka
        ' Inserting at position 0 keeps this row at index 0, which IsKoteiCopy relies on.
        table.Rows.InsertAt(row, 0)
        ' The result replaces ChoboInfoDs, so the table and row used above belong to the old
        ' dataset; any view must be taken after this call, as ReSetShiwakeDataView does.
        ShiwakeInterfaceData.ChoboInfoDs = New ServiceGateway.ZaiSwSuitochoInputLogicGW().SuitochoGenzaiZandakaUpdateCalc(UserContext, kaishiZandaka, -1,
            ShiwakeInterfaceData.ChoboInfoDs, ChoboKamokuNaibuId, ChoboHojoNaibuId, ChoboBumonNaibuId, KomonsakiInfoData, BasicInfoData, KomonsakiEarlyShohizeiInfo)
    End Sub

    ''' <summary>
    ''' 単一仕訳から帳簿を作り直し(科目・補助・部門で抜き出して並べる)、繰越残高の行を入れて一覧にし、選んだ月で絞り込む。
    ''' </summary>
    Private Sub ReSetShiwakeDataView()
        ' The old dataset is disposed before it is replaced; ShiwakeDataView is reassigned from
        ' the new one below.
        If ShiwakeInterfaceData.ChoboInfoDs IsNot Nothing Then ShiwakeInterfaceData.ChoboInfoDs.Dispose()
        ' The conversion selects entries by the book's account, sub-account and department codes,
        ' applies the deleted-voucher and list display settings, and orders them by the basic-info
        ' sort number.
        ShiwakeInterfaceData.ChoboInfoDs = New ServiceGateway.ZaiSwSuitochoLogicGW().ConvertTannitsuToSuitocho(UserContext,
            ChoboKamokuNaibuId, ChoboKamokuKariKashiKbn, ChoboHojoNaibuId, ChoboBumonNaibuId, DelDenpyoDispKbn, SuitouchoIchiranDispKbn,
            BasicInfoData.M_ZaiBasicInfo(0).ShiwakeSortNumber, ShiwakeInterfaceData.TannitsuInfoDs)
        ' This must follow the conversion, because the converted dataset does not contain the
        ' carried-forward row.
        AddTopRowKurikoshiZandaka(CallSuitochoKaishiZandaka())
        ShiwakeDataView = ShiwakeInterfaceData.ChoboInfoDs.C_ZaiChoboInfo.DefaultView
        ' The filter is applied last, to the view of the fresh table.
        FilterShiwakeDataView()
    End Sub

    ''' <summary>
    ''' 取引先の登録番号の判定から請求区分を設定する(単一仕訳入力 frmZaiSwZaimu2InputBase.SetTorihikisakiSeikyuKbn と同じ):
    ''' 発行事業者でない取引先(isSeikyu)では、相手方の課税区分が請求有効なとき、通常の請求区分(制御区分"0")を
    ''' 経過措置の請求区分(制御区分"3")にする。出納帳で請求区分を持つのは相手方だけ。
    ''' </summary>
    Private Sub SetTorihikisakiSeikyuKbn(ByVal isSeikyu As Boolean, ByVal isJikamoku As Boolean, ByVal isAiteKamoku As Boolean,
                                         ByVal webResult As WebInvoiceNumberResult, ByVal kikan As Integer, ByVal tipText As String)
        ' Only the counter-party has an invoice class, so for any other field nothing changes, not
        ' even the back colour.
        If Not isAiteKamoku Then Return
        ' The counter-party taxable class is looked up by office ID, client internal ID and the
        ' class code held in the control.
        Dim kazei As ZaiKazeiKbnData.M_ZaiKazeiKbnRow = KazeiKbnData.M_ZaiKazeiKbn.FindByJimushoIDNaibuIDKazeiKbn(UserContext.JimushoID,
            UserContext.Komonsaki.NaibuID, NullReplace.NInt(uclAitekataKazeiKbn.DBValue))
        ' For an unknown class, or a class whose invoice-valid flag is off, the method returns
        ' without refreshing the back colour.
        If kazei Is Nothing OrElse Not kazei.SeikyuYukoKbn Then Return
        Dim keikasochiSeikyu As ZaiFwSeikyuKbnData = SeikyuKbnData.FirstOrDefault(Function(x) x.ControlKbn = "3")
        ' The current class is found by string comparison; an empty or unmatched code gives
        ' Nothing, which is treated like a normal "0" class.
        Dim current As ZaiFwSeikyuKbnData = SeikyuKbnData.FirstOrDefault(Function(x) x.SeikyuKbn = uclAitekataSeikyuKbn.DBValue.ToString)
        ' Only a non-issuing supplier with a normal or unset class is changed; a class already at
        ' control "3", or at any other control value, is left as it is.
        If isSeikyu AndAlso keikasochiSeikyu IsNot Nothing AndAlso (current Is Nothing OrElse current.ControlKbn = "0") Then
            uclAitekataSeikyuKbn.DBValue = keikasochiSeikyu.SeikyuKbn
            ' KingakuAreaControl runs only when the class has actually been changed.
            KingakuAreaControl()
        End If
        ' The back colour and tip text are refreshed on every path that reaches here, whether or
        ' not the class changed.
        SetSeikyuKbnBackColor(tipText)
    End Sub

#End Region

End Class
