' Fills default consumption-tax codes (input, rate, tax and billing classifications) on the debit
' and credit sides of a journal voucher under verification. It also enables input fields and
' verify-setting grid cells according to whether tax applies on a date, finds vouchers by number
' and shows one in the input area, and checks account pairs. ShiwakeShohizeiKbnDefault drives the
' defaulting: CallShohizeiKbnDefault packs the current controls into a one-row voucher dataset and
' hands it, with datasets held on the form, to a gateway, and the results are written back to the
' target side and, where still untouched, to the opposite side. SetEnabledKomoku runs
' SetInputAreaEnable and then SetEnabledVerifySettei, and both depend on IsUseShohizei.
Imports sys = System
Imports sysIo = System.IO
Imports RprEng = Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.NullReplace
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.UI
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Sw.Data
Imports Jalnorex.Ixvorio.Zai.Sw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw2.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Sw
Imports Jalnorex.Ixvorio.Zai.Hj.UI
Imports Jalnorex.Ixvorio.Zai.Hj


Partial Public Class frmZaiSwVerify
    Inherits Ixvorio.Zai.Fw.UI.frmZaiFwFormBase

#Region "メンバー変数"


#End Region

#Region "メソッド"


    ''' <summary>
    ''' 消費税区分初期値セット
    ''' </summary>
    ''' <param name="mode">モード</param>
    ''' <param name="updateKbn">更新区分</param>
    ''' <remarks></remarks>
    ''' <history>
    ''' </history>
    Private Sub ShiwakeShohizeiKbnDefault(ByVal mode As KariKashiKbn _
                                        , ByVal updateKbn As CodeUpdateKbn)
        ' The side named by mode is the target and gets defaults written into its input, rate, tax
        ' and billing fields. The opposite side is changed only in fields that are empty or still
        ' hold the value that side would get on its own.
        Dim errCode As Integer = 0
        Dim rowKomoku As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow
        Dim rowHojo As ZaiHojoKamokuData.M_ZaiHojoKamokuRow

        '消費税区分初期処理伝票パターン DBアクセスなし
        Dim outData As ZaiFw2ShiwakeShohizeiKbnDefaultSetteiOutputData
        ' Defaults are computed once from both sides' current values (KariKashi mode), and this
        ' result is the source for every value written back below.
        outData = CallShohizeiKbnDefault(ShohizeiKbnDefaultMode.KariKashi)

        ' errCode is a bit set returned by the tax-classification check over the input area. It is
        ' masked per side below.
        errCode = CallKazeiKbnErrCheckLogic(GetInputAreaShohizeiKbnLogicCheck(), True)

        ' The mask is 60 for the debit side and 960 for the credit side, and (errCode And mask) =
        ' 0 means none of that side's bits are set. Example: errCode 4 gives 4 And 60 = 4, so the
        ' debit side counts as in error, while 4 And 960 = 0.
        Dim ErrCodeInside As Integer = 0

        ' These aliases let one code path serve either side: Target is the side named by mode and
        ' Other is the opposite side.
        Dim vTxtKamokuCodeTarget As ZaiFwKamokuIDTextEditor,
                vTxtHojoCodeTarget As ZaiFwHojoIDTextEditor,
                vTxtInputKbnTarget As JalnorexTextEditor,
                vTxtZeiritsuKbnTarget As JalnorexTextEditor,
                vTxtKazeiKbnTarget As ZaiFwKazeiKbnTextEditor,
                vTxtSeikyuKbnTarget As JalnorexTextEditor

        Dim vTxtKamokuCodeOther As ZaiFwKamokuIDTextEditor,
                vTxtHojoCodeOther As ZaiFwHojoIDTextEditor,
                vTxtInputKbnOther As JalnorexTextEditor,
                vTxtZeiritsuKbnOther As JalnorexTextEditor,
                vTxtKazeiKbnOther As ZaiFwKazeiKbnTextEditor,
                vTxtSeikyuKbnOther As JalnorexTextEditor

        ' itemMode is the opposite of mode and selects the defaults used for the Other fields.
        Dim itemMode As KariKashiKbn


        ' Holds the target side's default tax classification. It is written in the full update and
        ' range-tested in the department case.
        Dim kazeiKbnTmp As Integer

        '入力エリアの課税区分
        If mode = KariKashiKbn.Karikata Then
            vTxtKamokuCodeTarget = txtKariKamokuCode
            vTxtHojoCodeTarget = txtKariHojoCode
            vTxtInputKbnTarget = txtKariInputKbn
            vTxtZeiritsuKbnTarget = txtKariZeiritsuKbn
            vTxtKazeiKbnTarget = txtKariKazeiKbn
            vTxtSeikyuKbnTarget = txtKariSeikyuKbn

            vTxtKamokuCodeOther = txtKashiKamokuCode
            vTxtHojoCodeOther = txtKashiHojoCode
            vTxtInputKbnOther = txtKashiInputKbn
            vTxtZeiritsuKbnOther = txtKashiZeiritsuKbn
            vTxtKazeiKbnOther = txtKashiKazeiKbn
            vTxtSeikyuKbnOther = txtKashiSeikyuKbn

            ErrCodeInside = 60
            itemMode = KariKashiKbn.Kashikata

        Else
            vTxtKamokuCodeTarget = txtKashiKamokuCode
            vTxtHojoCodeTarget = txtKashiHojoCode
            vTxtInputKbnTarget = txtKashiInputKbn
            vTxtZeiritsuKbnTarget = txtKashiZeiritsuKbn
            vTxtKazeiKbnTarget = txtKashiKazeiKbn
            vTxtSeikyuKbnTarget = txtKashiSeikyuKbn

            vTxtKamokuCodeOther = txtKariKamokuCode
            vTxtHojoCodeOther = txtKariHojoCode
            vTxtInputKbnOther = txtKariInputKbn
            vTxtZeiritsuKbnOther = txtKariZeiritsuKbn
            vTxtKazeiKbnOther = txtKariKazeiKbn
            vTxtSeikyuKbnOther = txtKariSeikyuKbn

            ErrCodeInside = 960
            itemMode = KariKashiKbn.Karikata
        End If

        '課税区分のデフォルト値
        kazeiKbnTmp = GetDefaulteData(mode, ShohizeiKbnDefaultDataType.Kazei, outData)

        ' Either row may be Nothing when no code is selected, and every use below is guarded.
        rowKomoku = vTxtKamokuCodeTarget.GetSelectRow()
        rowHojo = vTxtHojoCodeTarget.GetSelectRow()


        ' The full default write runs when updateKbn is Kamoku or the target side has error bits.
        ' Otherwise only a Hojo change with both rows present reaches it, and only when the
        ' sub-account has no tax classification and a billing code other than "2", or the
        ' account's tax class is 99 and the sub-account has one. Every other case jumps to the
        ' partial update.
        If updateKbn <> CodeUpdateKbn.Kamoku AndAlso (errCode And ErrCodeInside) = 0 Then
            If updateKbn = CodeUpdateKbn.Hojo _
                AndAlso Not rowKomoku Is Nothing _
                AndAlso Not rowHojo Is Nothing Then
                If Not (rowHojo.IsKazeiKbnNull AndAlso rowHojo.SeikyuKbn <> "2") _
                    AndAlso (rowKomoku.KazeiKbn <> 99 OrElse rowHojo.IsKazeiKbnNull) Then
                    GoTo SkipInputDetaiComponents2
                End If
            Else
                GoTo SkipInputDetaiComponents2
            End If
        End If

        '入力エリアっぽく変更

        vTxtInputKbnTarget.DBValue = GetDefaulteData(mode, ShohizeiKbnDefaultDataType.Input, outData)
        vTxtZeiritsuKbnTarget.DBValue = GetDefaulteData(mode, ShohizeiKbnDefaultDataType.Zeiritsu, outData)
        vTxtKazeiKbnTarget.DBValue = kazeiKbnTmp
        vTxtSeikyuKbnTarget.DBValue = Me.GetSeikyuCode(GetDefaulteData(mode, ShohizeiKbnDefaultDataType.Seikyu, outData))
        GoTo SkipInputDetaiComponents

        '補助科目が課売上・経費・その他、且つ、入力区分が非課税の時、経費を非課税に
SkipInputDetaiComponents2:
        ' Partial update on a sub-account change: when the sub-account has a billing code other
        ' than "2", only the target billing field is reset, read straight from the side's field in
        ' outData.
        If updateKbn = CodeUpdateKbn.Hojo AndAlso Not rowKomoku Is Nothing AndAlso Not rowHojo Is Nothing _
            AndAlso Not rowHojo.IsSeikyuKbnNull AndAlso rowHojo.SeikyuKbn <> "2" Then
            If mode = KariKashiKbn.Karikata Then
                vTxtSeikyuKbnTarget.DBValue = Me.GetSeikyuCode(outData.KariSeikyuKbn)
            Else
                vTxtSeikyuKbnTarget.DBValue = Me.GetSeikyuCode(outData.KashiSeikyuKbn)
            End If

        ElseIf updateKbn = CodeUpdateKbn.Bumon _
        AndAlso Me.komonsakiInfoData.M_CmmKomonsakiInfo(0).KazeiKbn.Equals("1") _
        AndAlso Me.komonsakiInfoData.M_CmmKomonsakiInfo(0).JigyobunruiKbn _
        AndAlso Me.basicInfoData.M_ZaiBasicInfo(0).JigyobunruiHohoKbn.Equals("1") _
        AndAlso Not vTxtInputKbnTarget.DBValue.Equals("0") _
        AndAlso kazeiKbnTmp >= 10 _
        AndAlso kazeiKbnTmp <= 29 Then

            ' Department change: the default tax class is written only when all of these hold: the
            ' client info row 0 has tax class "1" and its classification flag set, the basic info
            ' row 0 has method "1", the target input code is not "0", and the default lies in
            ' 10..29 inclusive. For example, 15 is written but 30 is not.
            vTxtKazeiKbnTarget.DBValue = kazeiKbnTmp
        End If


' Every path reaches the opposite-side handling below, including the full update, the partial
' update and no change at all.
SkipInputDetaiComponents:


        '-------------------------------------------------------------------------------------------
        ''貸借科目設定済みならデフォルトセット
        If Not vTxtKamokuCodeOther.GetKamokuNaibuID() = -1 Then

            '反対側の入力区分（結果の入力区分）
            Dim outDataOther As ZaiFw2ShiwakeShohizeiKbnDefaultSetteiOutputData
            ' Runs only when the opposite side has an account (ID not -1). outDataOther is
            ' computed with the target side's account and sub-account blanked, so it gives what
            ' the opposite side would default to alone. A field equal to that value is treated as
            ' an untouched default and is replaced by the joint value from outData.
            outDataOther = CallShohizeiKbnDefault(If(itemMode = KariKashiKbn.Karikata, ShohizeiKbnDefaultMode.KarikataOnly, ShohizeiKbnDefaultMode.KashikataOnly))

            'インプットデフォルト取得
            Dim defaultInputOther As String = GetDefaulteData(itemMode, ShohizeiKbnDefaultDataType.Input, outDataOther)

            ' Records that the opposite input code was just reset to "0". That can then force tax
            ' class 0 and billing "2" when those fields were chosen by the user.
            Dim inputMenzei As Boolean = False

            ''入力区分が初期値を使用しているもしくは空であればデフォルトセット
            If vTxtInputKbnOther.DBValue Is System.DBNull.Value _
                OrElse defaultInputOther.Equals(NStr(vTxtInputKbnOther.DBValue)) Then

                ' Empty or still the standalone default, so the joint default replaces it.
                Dim defaultInput As String = GetDefaulteData(itemMode, ShohizeiKbnDefaultDataType.Input, outData)
                vTxtInputKbnOther.DBValue = defaultInput

                If defaultInput.Equals("0") Then
                    inputMenzei = True
                End If

            End If

            '税率が初期値を使用しているもしくは空であればデフォルトセット
            If vTxtZeiritsuKbnOther.DBValue Is System.DBNull.Value _
                OrElse GetDefaulteData(itemMode, ShohizeiKbnDefaultDataType.Zeiritsu, outDataOther).Equals(NStr(vTxtZeiritsuKbnOther.DBValue)) Then
                ' Same rule as the input code, applied to the rate classification.
                vTxtZeiritsuKbnOther.DBValue = GetDefaulteData(itemMode, ShohizeiKbnDefaultDataType.Zeiritsu, outData)
            End If

            ''課税区分が初期値を使用しているもしくは空であればデフォルトセット
            If vTxtKazeiKbnOther.DBValue Is System.DBNull.Value _
                OrElse CInt(GetDefaulteData(itemMode, ShohizeiKbnDefaultDataType.Kazei, outDataOther)) = NInt(vTxtKazeiKbnOther.DBValue) Then
                ' The tax class also follows the default, so the "0" input no longer forces
                ' billing to "2".
                vTxtKazeiKbnOther.DBValue = GetDefaulteData(itemMode, ShohizeiKbnDefaultDataType.Kazei, outData)
                inputMenzei = False

            ElseIf inputMenzei Then

                ' The tax class was user-chosen while the input became "0". It is set to 0 only
                ' when the account is neither of the two consumption-tax accounts and its tax
                ' class row exists with KazeiYukoKbn set. Otherwise the flag is cleared.
                Dim KamokuRow As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow
                KamokuRow = vTxtKamokuCodeOther.GetSelectRow

                Dim kazeiKbnRow As ZaiKazeiKbnData.M_ZaiKazeiKbnRow
                kazeiKbnRow = Me.kazeiKbnData.M_ZaiKazeiKbn.FindByJimushoIDNaibuIDKazeiKbn( _
                                                                      Me.UserContext.JimushoID, Me.UserContext.Komonsaki.NaibuID, NInt(vTxtKazeiKbnOther.DBValue))
                If Not KamokuRow Is Nothing _
                   AndAlso KamokuRow.KamokuNaibuID <> KariukeShohizeiNaibuID _
                   AndAlso KamokuRow.KamokuNaibuID <> KaribaraiShohizeiNaibuID _
                   AndAlso Not kazeiKbnRow Is Nothing _
                   AndAlso kazeiKbnRow.KazeiYukoKbn Then
                    vTxtKazeiKbnOther.DBValue = 0
                Else
                    inputMenzei = False
                End If

            End If

            ''請求区分が初期値を使用しているもしくは空であればデフォルトセット
            If vTxtSeikyuKbnOther.DBValue Is System.DBNull.Value _
              OrElse Me.GetSeikyuCode(GetDefaulteData(itemMode, ShohizeiKbnDefaultDataType.Seikyu, outDataOther)).Equals(NStr(vTxtSeikyuKbnOther.DBValue)) Then
                ' Same default rule for billing. When it does not apply and inputMenzei is still
                ' set, billing is forced to "2".
                vTxtSeikyuKbnOther.DBValue = Me.GetSeikyuCode(GetDefaulteData(itemMode, ShohizeiKbnDefaultDataType.Seikyu, outData))

            ElseIf inputMenzei Then
                vTxtSeikyuKbnOther.DBValue = "2"
            End If

        End If

        ' The amount area is refreshed on every path, using the form's current Mode.
        KingakuAreaControl(False, Me.Mode, False)

    End Sub

    ''' <summary>
    ''' 消費税区分初期処理伝票パターン DBアクセスなし
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    ''' <history>2010/08/18</history>
    Private Function CallShohizeiKbnDefault(ByVal mode As ShohizeiKbnDefaultMode) As ZaiFw2ShiwakeShohizeiKbnDefaultSetteiOutputData
        ' Builds a one-row voucher snapshot from the current controls: serial 1, the voucher
        ' number, the voucher date, and each side's account, sub-account and department IDs plus
        ' its input, rate, tax and billing codes.
        Dim inData As New ZaiFw2ShiwakeShohizeiKbnDefaultSetteiInputData

        Dim shiwakeData As New ZaiShiwakeDenpyoData
        Dim shiwakeRow As ZaiShiwakeDenpyoData.M_ZaiShiwakeDenpyoRow

        shiwakeRow = shiwakeData.M_ZaiShiwakeDenpyo.NewM_ZaiShiwakeDenpyoRow

        shiwakeRow.JimushoID = Me.UserContext.JimushoID
        shiwakeRow.NaibuID = Me.UserContext.Komonsaki.NaibuID

        shiwakeRow.SerialNumber = 1
        shiwakeRow.DenpyoNumber = NInt(txtDenpyoNumber.CalculateValue)
        shiwakeRow.DenpyoDate = GetDenpyoDate(False)


        '科目内部ID
        shiwakeRow.KariKamokuNaibuID = Me.txtKariKamokuCode.GetKamokuNaibuID()
        '補助科目内部ID
        shiwakeRow.KariHojoNaibuID = Me.txtKariHojoCode.GetHojoNaibuID()
        '部門内部ID
        shiwakeRow.KariBumonNaibuID = Me.txtKariBumonCode.GetBumonNaibuID()
        '入力区分
        shiwakeRow.KariInputKbn = txtKariInputKbn.Text
        '税率区分
        shiwakeRow.KariZeiritsuKbn = txtKariZeiritsuKbn.Text
        '課税区分
        shiwakeRow.KariKazeiKbn = NInt(txtKariKazeiKbn.DBValue)
        '請求区分
        shiwakeRow.NKariSeikyuKbn = GetSeikyuKbnWithCode(txtKariSeikyuKbn.DBValue)

        '科目内部ID
        shiwakeRow.KashiKamokuNaibuID = Me.txtKashiKamokuCode.GetKamokuNaibuID()
        '補助科目内部ID
        shiwakeRow.KashiHojoNaibuID = Me.txtKashiHojoCode.GetHojoNaibuID()
        '部門内部ID
        shiwakeRow.KashiBumonNaibuID = Me.txtKashiBumonCode.GetBumonNaibuID()
        '入力区分
        shiwakeRow.KashiInputKbn = txtKashiInputKbn.Text
        '税率区分
        shiwakeRow.KashiZeiritsuKbn = txtKashiZeiritsuKbn.Text
        '課税区分
        shiwakeRow.KashiKazeiKbn = NInt(txtKashiKazeiKbn.DBValue)
        '請求区分
        shiwakeRow.NKashiSeikyuKbn = GetSeikyuKbnWithCode(txtKashiSeikyuKbn.DBValue)

        ' KarikataOnly sets the credit account and sub-account to -1 so the defaults depend on the
        ' debit side alone, and KashikataOnly does the reverse. KariKashi keeps both sides, and
        ' department IDs and codes are kept in every mode.
        If mode = ShohizeiKbnDefaultMode.KarikataOnly Then
            shiwakeRow.KashiKamokuNaibuID = -1
            shiwakeRow.KashiHojoNaibuID = -1
        ElseIf mode = ShohizeiKbnDefaultMode.KashikataOnly Then
            shiwakeRow.KariKamokuNaibuID = -1
            shiwakeRow.KariHojoNaibuID = -1
        End If

        ' The row is added to its table before the dataset is placed in the input data.
        shiwakeData.M_ZaiShiwakeDenpyo.AddM_ZaiShiwakeDenpyoRow(shiwakeRow)

        inData.CShiwakeDs = shiwakeData
        inData.KazeiKbnDs = Me.kazeiKbnData
        inData.KazeiKbnSetteiDs = Me.kazeiKbnSetteiData
        inData.KomonsakiInfoDs = Me.komonsakiInfoData
        inData.BasicInfoDs = Me.basicInfoData

        ' Each call also sets ValidDate to the voucher date as a side effect, before the gateway
        ' computes the defaults from the snapshot and the form's datasets.
        Me.ValidDate = Me.GetDenpyoDate(False)
        Dim outData As ZaiFw2ShiwakeShohizeiKbnDefaultSetteiOutputData = New ZaiFw2ShohizeiKbnLogicGW().GetShiwakeShohizeiKbnDefaultDBLess2( _
            Me.UserContext, inData, KariukeShohizeiNaibuID, KaribaraiShohizeiNaibuID, Me.YosoShikibetsuShohizeiKbn, Me.KanjoKamokuData, Me.hojoKamokuData, KomonsakiBumonInfo, Me.komonsakiEarlyShohizeiInfoData, Me.zeiritsuListData)

        Return outData
    End Function

    ''' <summary>
    ''' 消費税区分初期処理区分別パターン DBアクセスなし
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    ''' <history>2010/08/18</history>
    Private Function KazeiKbnbetsuShohizeiKbnDefault(ByVal denpyoDate As Date, ByVal yosokbn As String, ByVal KazeiKbn As Integer, ByVal InputKbn As String, _
                                                     ByVal ZeiritsuKbn As String, ByVal SeikyuKbn As String) As ZaiFw2KazeiKbnbetsuShohizeiKbnDefaultSetteiOutputData
        ' Passes the given codes with ShoriKbn "0" and a period flag taken from the optKiKbn0
        ' option: Yobi when it is checked, Honnen otherwise. The gateway result is returned
        ' unchanged.
        Dim GWLogic As New ZaiFw2ShohizeiKbnLogicGW

        Dim inData As New ZaiFw2KazeiKbnbetsuShohizeiKbnDefaultSetteiInputData
        Dim outData As New ZaiFw2KazeiKbnbetsuShohizeiKbnDefaultSetteiOutputData

        inData.KazeiKbnDs = Me.kazeiKbnData
        inData.ShoriKbn = "0"
        inData.KazeiKbn = KazeiKbn
        inData.InputKbn = InputKbn
        inData.ZeiritsuKbn = ZeiritsuKbn
        inData.SeikyuKbn = SeikyuKbn
        inData.KiKbn = If(Me.optKiKbn0.Checked = True, ZaiFwConst.KiKbn.Yobi, ZaiFwConst.KiKbn.Honnen)
        outData = GWLogic.GetKazeiKbnbetsuShohizeiKbnDefault(Me.UserContext, inData, denpyoDate _
                                                             , komonsakiInfoData, komonsakiEarlyShohizeiInfoData, basicInfoData _
                                                             , yosokbn)
        GWLogic = Nothing
        Return outData
    End Function

    ''' <summary>
    ''' 日付チェック DBアクセスなし
    ''' </summary>
    ''' <param name="month">月</param>
    ''' <param name="day">日</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function CheckHiduke(ByVal month As Integer, ByVal day As Integer) As Integer
        ' Delegates to the gateway, passing the verify month control's value and KiKbn, the given
        ' month and day, and the input start month from basic info row 0. The gateway's integer
        ' result is returned as is.
        Dim GWLogic As New ZaiSwShiwakeDenpyoErrCheckLogicGW
        Dim result As Integer = GWLogic.CheckHidukeDBLess(Me.UserContext, CInt(uclVerifyTsuki.Value), CInt(uclVerifyTsuki.Value), uclVerifyTsuki.KiKbn, month, day _
                                                          , Me.basicInfoData.M_ZaiBasicInfo(0).ShiwakeInputKaishiTsuki)
        GWLogic = Nothing
        Return result
    End Function

    ''' <summary>
    ''' メッセージ表示
    ''' </summary>
    ''' <param name="messageID">メッセージID</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function ShowMessage(ByVal messageID As String) As DialogResult
        ' Shows a message by ID with all placeholder arguments empty, returning the dialog result.
        Return UIUtil.ShowMessage(Me.UserContext, messageID, "", "", "", "", "", "")
    End Function

    ''' <summary>
    ''' 項目の使用可否設定
    ''' </summary>
    ''' <param name="targetDate">対象日付</param>
    ''' <remarks></remarks>
    Private Sub SetEnabledKomoku(Optional ByVal targetDate As Date? = Nothing)
        ' Returns early when basic info is not loaded, because the check below and
        ' SetEnabledVerifySettei read its row 0. Department fields are only ever disabled here,
        ' and only when both department and project management are off.
        If Me.basicInfoData Is Nothing Then
            Return
        End If

        If Not Me.basicInfoData.M_ZaiBasicInfo(0).BumonKanriShiyoKbn _
            AndAlso Not Me.basicInfoData.M_ZaiBasicInfo(0).ProjectKanriShiyoKbn Then
            txtKariBumonCode.Enabled = False
            txtKashiBumonCode.Enabled = False
        End If

        ' Input-area enablement runs first, then the verify-setting grid, with the same
        ' targetDate. Nothing falls back to TsukiToDate inside IsUseShohizei.
        SetInputAreaEnable(targetDate)
        SetEnabledVerifySettei(targetDate)
    End Sub

    ''' <summary>
    ''' ベリファイ設定の使用可否設定
    ''' </summary>
    ''' <param name="targetDate">対象日付</param>
    ''' <remarks></remarks>
    Private Sub SetEnabledVerifySettei(ByVal targetDate As Date?)
        ' With neither department nor project management, grid rows 5 and 12 are unchecked and
        ' locked.
        If Not Me.basicInfoData.M_ZaiBasicInfo(0).BumonKanriShiyoKbn _
            AndAlso Not Me.basicInfoData.M_ZaiBasicInfo(0).ProjectKanriShiyoKbn Then
            shtVerifySettei(5, 0).Value = False
            shtVerifySettei(5, 0).Enabled = False
            shtVerifySettei(12, 0).Value = False
            shtVerifySettei(12, 0).Enabled = False
        End If

        Dim shohizeiEnabled As Boolean = False
        ' When tax does not apply on the date, the nine tax-related rows are disabled. Their check
        ' values are cleared only when early tax info is absent or empty, or its ApplyDate equals
        ' the client's FromJigyoNendo. Otherwise they stay checked but locked.
        If Not IsUseShohizei(targetDate) Then
            shohizeiEnabled = False
            If Me.komonsakiEarlyShohizeiInfoData Is Nothing _
                OrElse Me.komonsakiEarlyShohizeiInfoData.M_CmmKomonsakiEarlyShohizeiInfo.Rows.Count = 0 _
                OrElse Me.komonsakiEarlyShohizeiInfoData.M_CmmKomonsakiEarlyShohizeiInfo(0).ApplyDate = Me.UserContext.Komonsaki.FromJigyoNendo Then
                shtVerifySettei(6, 0).Value = False
                shtVerifySettei(7, 0).Value = False
                shtVerifySettei(8, 0).Value = False
                shtVerifySettei(9, 0).Value = False
                shtVerifySettei(KessanTsuki, 0).Value = False
                shtVerifySettei(14, 0).Value = False
                shtVerifySettei(15, 0).Value = False
                shtVerifySettei(16, 0).Value = False
                shtVerifySettei(18, 0).Value = False
            End If
        Else
            shohizeiEnabled = True
        End If

        shtVerifySettei(6, 0).Enabled = shohizeiEnabled
        shtVerifySettei(7, 0).Enabled = shohizeiEnabled
        shtVerifySettei(8, 0).Enabled = shohizeiEnabled
        shtVerifySettei(9, 0).Enabled = shohizeiEnabled
        shtVerifySettei(KessanTsuki, 0).Enabled = shohizeiEnabled
        shtVerifySettei(14, 0).Enabled = shohizeiEnabled
        shtVerifySettei(15, 0).Enabled = shohizeiEnabled
        shtVerifySettei(16, 0).Enabled = shohizeiEnabled
        shtVerifySettei(18, 0).Enabled = shohizeiEnabled
    End Sub

    ''' <summary>
    ''' 入力エリアの消費税項目の使用可否設定
    ''' </summary>
    ''' <param name="targetDate">対象日付</param>
    ''' <remarks></remarks>
    Private Sub SetInputAreaEnable(Optional ByVal targetDate As Date? = Nothing)
        ' Enablement of all eight tax fields is switched as a group, only when the debit input
        ' field's state differs from isUse. When tax does not apply, the current input's tax
        ' values are cleared every time, and the previous voucher's too when Mode is False.
        Dim isUse As Boolean = IsUseShohizei(targetDate)

        If txtKariInputKbn.Enabled <> isUse Then
            txtKariInputKbn.Enabled = isUse
            txtKariZeiritsuKbn.Enabled = isUse
            txtKariKazeiKbn.Enabled = isUse
            txtKariSeikyuKbn.Enabled = isUse
            txtKashiInputKbn.Enabled = isUse
            txtKashiZeiritsuKbn.Enabled = isUse
            txtKashiKazeiKbn.Enabled = isUse
            txtKashiSeikyuKbn.Enabled = isUse
        End If

        If Not isUse Then
            If Not Mode Then
                ClearMaeDenpyoShohizei()
            End If
            ClearInputDenpyoShohizei()
        End If
    End Sub

    ''' <summary>
    ''' 伝票番号から一連番号を取得
    ''' </summary>
    ''' <param name="searchDenpyoNo">伝票番号</param>
    ''' <param name="searchTsukisu">月数</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function GetDenpyoNaibuID(ByVal searchDenpyoNo As Integer, ByVal searchTsukisu As Integer) As Integer()
        ' Linear scan of rowShiwakeDenpyo for rows with the voucher number and a date within
        ' verifyFromDate..verifyToDate inclusive. When searchTsukisu equals KessanTsuki, only rows
        ' with KessanKbn "2" count, and for any other month only rows without it. Example: voucher
        ' 5 in an ordinary month returns the serials of in-range number-5 rows not marked "2", in
        ' array order.
        Dim row As ZaiShiwakeDenpyoData.M_ZaiShiwakeDenpyoRow
        Dim serialList As New ArrayList

        For i As Integer = 0 To rowShiwakeDenpyo.Length - 1
            row = rowShiwakeDenpyo(i)
            If searchDenpyoNo.Equals(row.DenpyoNumber) _
                AndAlso verifyFromDate <= row.DenpyoDate _
                AndAlso row.DenpyoDate <= verifyToDate Then
                If (searchTsukisu = KessanTsuki AndAlso "2".Equals(row.KessanKbn)) _
                    OrElse (searchTsukisu <> KessanTsuki AndAlso Not "2".Equals(row.KessanKbn)) Then
                    serialList.Add(row.SerialNumber)
                End If
            End If
        Next

        ' ToArray with the Integer element type returns an Integer array that DirectCast accepts.
        ' When nothing matches, the array is empty.
        Return DirectCast(serialList.ToArray(GetType(Integer)), Integer())
    End Function

    ''' <summary>
    ''' 指定された伝票を入力エリアに表示
    ''' </summary>
    ''' <param name="targetDenpyoNaibuID">一連番号</param>
    ''' <remarks></remarks>
    Public Sub ShowInputArea(ByVal targetDenpyoNaibuID As Integer)
        ' First confirms through DataTable.Select that a non-deleted row exists with this serial,
        ' the form's kessanKbn and a date in range, with dates compared as yyyy/MM/dd strings. If
        ' none exists, Pap05ArgumentException is thrown.
        Dim filterFormat As String = "SerialNumber = {0} AND DeleteKbn = 0 AND KessanKbn = {1} AND '{2}' <= DenpyoDate AND DenpyoDate <= '{3}'"
        Dim filter As String
        Dim rows As DataRow()
        Dim i As Integer

        filter = String.Format(filterFormat, targetDenpyoNaibuID, kessanKbn, verifyFromDate.ToString("yyyy/MM/dd"), verifyToDate.ToString("yyyy/MM/dd"))
        rows = Me.shiwakeDenpyoData.M_ZaiShiwakeDenpyo.Select(filter)

        If rows.Length.Equals(0) Then
            Throw New Pap05ArgumentException("指定された一連番号の伝票は存在しません。")
        End If

        For i = 0 To rowShiwakeDenpyo.Length - 1
            If targetDenpyoNaibuID.Equals(rowShiwakeDenpyo(i).SerialNumber) Then
                ' The first entry in rowShiwakeDenpyo with the serial is shown. The form leaves
                ' Mode, clears the update flag and the input, and sets denpyoPos before
                ' SetMaeDenpyo runs. The grid's tab-stop handling runs only when it had focus, and
                ' focus then moves to the first input field.
                If Mode Then
                    Mode = False
                End If
                isUpDateFlg = False
                ClearInputDenpyo()
                denpyoPos = i
                SetMaeDenpyo()
                If Me.ActiveControl Is shtVerifySettei Then
                    ShtVerifySetteiTabStop()
                End If
                InputAreaFirstFocus()
                Exit For
            End If
        Next
    End Sub

    ''' <summary>
    ''' Close処理の例外処理
    ''' </summary>
    ''' <param name="ex">例外</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function CloseException(ByVal ex As Exception) As Boolean
        ' The exception is unwrapped to its innermost cause. SQL error numbers -2 and 1205 show
        ' the write-wait message and return True, and anything else shows the generic
        ' close-failure error and returns False.
        Dim baseEx As Exception = ex.GetBaseException()

        If TypeOf baseEx Is System.Data.SqlClient.SqlException Then
            If DirectCast(baseEx, System.Data.SqlClient.SqlException).Number = -2 _
                OrElse DirectCast(baseEx, System.Data.SqlClient.SqlException).Number = 1205 Then
                UIUtil.ShowMessage(MyBase.UserContext, "Zai_Err_WriteWaitShiwakeShori", "Shori", "終了", "", "", "", "")
                Return True
            End If
        End If

        UIUtil.ShowErrorMessage("仕訳伝票ベリファイ画面のClose処理で失敗しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        Return False
    End Function

    ''' <summary>
    ''' 消費税を使用するか
    ''' </summary>
    ''' <param name="targetDate">対象日付</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function IsUseShohizei(Optional ByVal targetDate As Date? = Nothing) As Boolean
        ' With no date, the date from TsukiToDate is used. The result is False only when the tax
        ' setting for that date is IsMenzei.
        If Not targetDate.HasValue Then
            targetDate = TsukiToDate()
        End If

        If shohizeiSetting.GetShohizeiSetting(targetDate.Value).IsMenzei Then
            Return False
        End If

        Return True
    End Function

    ''' <summary>
    ''' 補助科目名称取得
    ''' </summary>
    ''' <param name="kamokuNaibuID">科目内部ID</param>
    ''' <param name="hojoNaibuID">補助科目内部ID</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function GetHojoName(ByVal kamokuNaibuID As Integer, ByVal hojoNaibuID As Integer) As String
        ' Looks up the sub-account by both IDs and returns the first match's HyojiName, or an
        ' empty string when there is none.
        Dim hojoName As String = String.Empty
        Dim rows As ZaiHojoKamokuData.M_ZaiHojoKamokuRow() = _
            DirectCast(Me.hojoKamokuData.M_ZaiHojoKamoku.Select(String.Format("KamokuNaibuID = {0} AND HojoNaibuID = {1}", kamokuNaibuID, hojoNaibuID)), ZaiHojoKamokuData.M_ZaiHojoKamokuRow())

        If 0 < rows.Length Then
            hojoName = rows(0).HyojiName
        End If

        Return hojoName
    End Function

    ''' <summary>
    ''' 借方科目の諸口チェック
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function IsCheckShoguchiKariKamokuCode() As Boolean
        ' Returns True, marking, messaging and focusing the debit account, when both the debit
        ' account and the previous credit account appear in kamokuListShokuchi. A missing list
        ' always gives False.
        Dim kariKamokuNaibuID As Integer
        Dim preKashiKamokuNaibuID As Integer = uclPreKashiKamokuCode.GetKamokuNaibuID()
        kariKamokuNaibuID = txtKariKamokuCode.GetKamokuNaibuID()

        If Not kamokuListShokuchi Is Nothing _
            AndAlso 0 < kamokuListShokuchi.M_ZaiKanjoKamoku.Select(String.Format("KamokuNaibuID = {0}", kariKamokuNaibuID)).Length _
            AndAlso 0 < kamokuListShokuchi.M_ZaiKanjoKamoku.Select(String.Format("KamokuNaibuID = {0}", preKashiKamokuNaibuID)).Length Then
            txtKariKamokuCode.SetError()
            ShowMessage("Zai_Err_KariKashiShokuchiKanjo")
            txtKariKamokuCode.Focus()
            Return True
        End If

        Return False
    End Function

    ''' <summary>
    ''' 貸方科目の諸口チェック
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function IsCheckShoguchiKashiKamokuCode() As Boolean
        ' Mirror of the debit check: the credit account is paired with the previous debit account,
        ' and the error goes on the credit field.
        Dim kashiKamokuNaibuID As Integer
        Dim preKariKamokuNaibuID As Integer = uclPreKariKamokuCode.GetKamokuNaibuID()
        kashiKamokuNaibuID = txtKashiKamokuCode.GetKamokuNaibuID()

        If Not kamokuListShokuchi Is Nothing _
            AndAlso 0 < kamokuListShokuchi.M_ZaiKanjoKamoku.Select(String.Format("KamokuNaibuID = {0}", kashiKamokuNaibuID)).Length _
            AndAlso 0 < kamokuListShokuchi.M_ZaiKanjoKamoku.Select(String.Format("KamokuNaibuID = {0}", preKariKamokuNaibuID)).Length Then
            txtKashiKamokuCode.SetError()
            ShowMessage("Zai_Err_KariKashiShokuchiKanjo")
            txtKashiKamokuCode.Focus()
            Return True
        End If

        Return False
    End Function

    ''' <summary>
    ''' 借方・貸方科目の諸口チェック
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function IsShoguchiErrorCheck() As Boolean
        ' Both error marks are cleared first so stale marks do not remain. When both current
        ' accounts are in the list, the error is always reported on the debit field.
        Dim kariKamokuNaibuID As Integer = txtKariKamokuCode.GetKamokuNaibuID()
        Dim kashiKamokuNaibuID As Integer = txtKashiKamokuCode.GetKamokuNaibuID()

        txtKariKamokuCode.ClearError()
        txtKashiKamokuCode.ClearError()

        If Not kamokuListShokuchi Is Nothing _
            AndAlso 0 < kamokuListShokuchi.M_ZaiKanjoKamoku.Select(String.Format("KamokuNaibuID = {0}", kariKamokuNaibuID)).Length _
            AndAlso 0 < kamokuListShokuchi.M_ZaiKanjoKamoku.Select(String.Format("KamokuNaibuID = {0}", kashiKamokuNaibuID)).Length Then
            txtKariKamokuCode.SetError()
            ShowMessage("Zai_Err_KariKashiShokuchiKanjo")
            txtKariKamokuCode.Focus()
            Return True
        End If

        Return False
    End Function

    ''' <summary>
    ''' 部門コードの表示モード設定
    ''' </summary>
    ''' <param name="uclKamokuCode">科目コード</param>
    ''' <param name="uclBumonCode">部門コード</param>
    ''' <remarks></remarks>
    Private Sub SetBumonDisplayMode(ByVal uclKamokuCode As ZaiFwKamokuIDTextEditor, ByVal uclBumonCode As ZaiFwBumonIDTextEditor)
        ' Runs only when both department and project management are on. The department flags
        ' follow the account's BumonShiyoKbn and the project flags its ProjectShiyoKbn, and with
        ' no selected account the control is left unchanged.
        If Me.basicInfoData.M_ZaiBasicInfo(0).BumonKanriShiyoKbn _
            AndAlso Me.basicInfoData.M_ZaiBasicInfo(0).ProjectKanriShiyoKbn Then
            Dim kamokuRow As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow = uclKamokuCode.GetSelectRow()
            If Not kamokuRow Is Nothing Then
                uclBumonCode.IsHasseiBumon = kamokuRow.BumonShiyoKbn
                uclBumonCode.IsKyotsuhiBumon = kamokuRow.BumonShiyoKbn
                uclBumonCode.IsProject = kamokuRow.ProjectShiyoKbn
                uclBumonCode.IsKansetsuhi = kamokuRow.ProjectShiyoKbn
            End If
        End If
    End Sub

#End Region

End Class
