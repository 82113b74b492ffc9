' Validates the tekiyo entry form, then fills its special-registration combo boxes and switches
' the billing controls of the Renso tekiyo on or off. IsValidTekiyoInput first checks the required
' text boxes of the mode picked by the optTekiyoEntrySaki options (Renso, Key or Code). It then
' runs a consumption tax check through ZaiFw2ShohizeiKbnLogicGW, but only when the client's
' KazeiKbn is not "0" or MenzeiShohizeiCalcKbn is set. Each failure marks the control, shows a
' message, moves focus there and returns False. Shared state comes from the partial class: the
' shiwakeForm data sets, KamokuNaibuID1 and KamokuNaibuID2 (-1 meaning no account) and
' InputWindowKbn.
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.FW2.Data
Imports Jalnorex.Ixvorio.Zai.Sw.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.FW2.UI.ServiceGateway
Imports Jalnorex.Ixvorio.ZAI.FW.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data

Partial Public Class frmZaiSwTekiyoInput
    Inherits Jalnorex.Ixvorio.Framework.UI.FormBase

#Region "【１．定数定義】"
    ''' <summary>
    ''' コントロールのインデックス
    ''' </summary>
    ''' <remarks></remarks>
    Private Enum ShohizeiKbnIndex
        ''' <summary>課税区分（区分一覧）</summary>
        KazeiKbn
        ''' <summary>入力（区分一覧）</summary>
        Input
        ''' <summary>入力区分（入力区分一覧）</summary>
        InputKbn
        ''' <summary>消費税率（区分一覧）</summary>
        Zeiritsu
        ''' <summary>消費税率区分（消費税率区分一覧）</summary>
        ZeiritsuKbn
        ''' <summary>請求（請求一覧）</summary>
        Seikyu
        ''' <summary>請求区分（請求区分一覧）</summary>
        SeikyuKbn
        ''' <summary>コントロール数（区分一覧）</summary>
        Count
    End Enum
    ''' <summary>
    ''' 摘要消費税課税区分エラー
    ''' </summary>
    ''' <remarks></remarks>
    Private Enum TekiyoKazeiErr
        ''' <summary>エラーなし</summary>
        ErrNashi
        ''' <summary>課税区分エラー</summary>
        ErrKazeiKbn
        ''' <summary>入力区分エラー</summary>
        ErrInputKbn
        ''' <summary>税率区分エラー</summary>
        ErrZeiritsuKbn
        ''' <summary>請求区分エラー</summary>
        ErrSeikyuKbn
        ''' <summary>借り方／貸し方区分エラー</summary>
        ErrKariKashiKbn
    End Enum
    ''' <summary>
    ''' 摘要設定の種別
    ''' </summary>
    ''' <remarks></remarks>
    Public Enum TekiyoKbn
        ''' <summary>連想摘要設定</summary>
        Renso
        ''' <summary>キー摘要設定</summary>
        Key
        ''' <summary>コード摘要設定</summary>
        Code
        ''' <summary>摘要設定なし</summary>
        None = -1
    End Enum
    ''' <summary>
    ''' ウィンドウ区分(単一比例か帳簿ベースか)
    ''' </summary>
    ''' <remarks></remarks>
    Private Enum WindowKbn
        ''' <summary>単一比例</summary>
        Tannitsu
        ''' <summary>帳簿ベース</summary>
        Suitocho
    End Enum
#End Region

#Region "【２．内部変数定義】"   '----------------------------------------------
#End Region

#Region "【５．チェック処理】"
    ''' <summary>
    ''' 摘要（連想・キー・コード）入力エラーチェック処理
    ''' </summary>
    ''' <returns>True：入力OK・False：入力NG</returns>
    Private Function IsValidTekiyoInput() As Boolean
        ' Holds the debit/credit flag later sent as errInput.KariKashiKbn. The Renso branch always
        ' sets "0", whichever debit/credit option is checked; the Key and Code branches set "0" or
        ' "1" from their options. If no option is checked, the flag stays Nothing.
        Dim karikasikbn As String

        ' If none of the three entry options is checked, no text box is checked and only the tax
        ' check below runs.
        If optTekiyoEntrySaki0.Checked Then
            '連想摘要
            If txtTekiyoRensoTekiyo.Text.Equals(String.Empty) Then
                '摘要名に何も入力されていない
                txtTekiyoRensoTekiyo.SetError()
                '摘要未入力のメッセージ
                UIUtil.ShowMessage(UserContext, "Zai_Err_TekiyoNaiyoNashi", "", "", "", "", "", "")
                txtTekiyoRensoTekiyo.Focus()
                Return False
            Else
                ' Validation can run more than once, so a passing field drops the error mark left
                ' by an earlier failed attempt.
                txtTekiyoRensoTekiyo.ClearError()
            End If

            '借方か貸方かを決める
            karikasikbn = "0"

            '単一比例の場合は借方科目と貸方科目の両方を見る
            If InputWindowKbn = WindowKbn.Tannitsu Then
                '科目を選択していない場合エラー
                If KamokuNaibuID1 = -1 AndAlso KamokuNaibuID2 = -1 Then
                    '借方または貸方科目を選択 のエラーメッセージ
                    UIUtil.ShowMessage(UserContext, "Zai_Err_KariKashiKamokuNashi", "", "", "", "", "", "")
                    ' In the Tannitsu window, at least one account must be set before the chosen
                    ' debit or credit side is checked on its own.
                    Return False
                End If
                '借方科目と貸方科目の両方選択がある場合借方科目を見る
                If optTekiyoRensoKariKashiKbn0.Checked Then
                    '科目が選択されていない場合は
                    If KamokuNaibuID1 = -1 Then
                        '科目コードメッセージ
                        UIUtil.ShowMessage(UserContext, "Zai_Err_KamokuCodeNashi", "", "", "", "", "", "")
                        ' Example: with KamokuNaibuID1 = -1 and KamokuNaibuID2 = 5, the
                        ' both-missing check passes, but checking the debit option still fails
                        ' here.
                        Return False
                    End If
                ElseIf optTekiyoRensoKariKashiKbn1.Checked Then '貸方
                    '科目が選択されていない場合は
                    If KamokuNaibuID2 = -1 Then
                        '科目コードメッセージ
                        UIUtil.ShowMessage(UserContext, "Zai_Err_KamokuCodeNashi", "", "", "", "", "", "")
                        ' The credit option needs KamokuNaibuID2; KamokuNaibuID1 may be -1 in this
                        ' case.
                        Return False
                    End If
                End If
                '帳簿ベースの場合は借方科目のみを見る
            ElseIf InputWindowKbn = WindowKbn.Suitocho Then
                '科目を選択していない場合エラー
                If KamokuNaibuID1 = -1 Then
                    '科目コードメッセージ
                    UIUtil.ShowMessage(UserContext, "Zai_Err_KamokuCodeNashi", "", "", "", "", "", "")
                    ' In the Suitocho window only KamokuNaibuID1 is required; KamokuNaibuID2 and
                    ' the debit/credit options are not checked.
                    Return False
                End If
            End If

        ElseIf optTekiyoEntrySaki1.Checked Then
            'キー摘要
            If txtTekiyoKey.Text.Equals(String.Empty) Then
                'キーに何も入力されていない
                txtTekiyoKey.SetError()
                'Key未入力のメッセージ
                UIUtil.ShowMessage(UserContext, "Zai_Err_TekiyoKeyNashi", "", "", "", "", "", "")
                txtTekiyoKey.Focus()
                Return False
            Else
                txtTekiyoKey.ClearError()
            End If

            ' The key is checked before the tekiyo text, so when both are empty only the key error
            ' is reported.
            If txtTekiyoKeyTekiyo.Text.Equals(String.Empty) Then
                '摘要名に何も入力されていない
                txtTekiyoKeyTekiyo.SetError()
                '摘要未入力のメッセージ
                UIUtil.ShowMessage(UserContext, "Zai_Err_TekiyoNaiyoNashi", "", "", "", "", "", "")
                txtTekiyoKeyTekiyo.Focus()
                Return False
            Else
                txtTekiyoKeyTekiyo.ClearError()
            End If

            ' When neither option is checked, karikasikbn keeps its earlier value.
            If optTekiyoKeyKariKashiKbn0.Checked Then
                karikasikbn = "0"
            ElseIf optTekiyoKeyKariKashiKbn1.Checked Then
                karikasikbn = "1"
            End If

        ElseIf optTekiyoEntrySaki2.Checked Then
            'コード摘要
            If txtCodeTekiyoID.Text.Equals(String.Empty) Then
                '摘要名に何も入力されていない
                txtCodeTekiyoID.SetError()
                '摘要未入力のメッセージ
                UIUtil.ShowMessage(UserContext, "Zai_Err_TekiyoCodeNashi", "", "", "", "", "", "")
                txtCodeTekiyoID.Focus()
                Return False
            Else
                txtCodeTekiyoID.ClearError()
            End If

            ' The Code branch also checks the ID first and the text second, so the ID error wins
            ' when both are empty.
            If txtTekiyoCodeTekiyo.Text.Equals(String.Empty) Then
                '摘要名に何も入力されていない
                txtTekiyoCodeTekiyo.SetError()
                '摘要未入力のメッセージ
                UIUtil.ShowMessage(UserContext, "Zai_Err_TekiyoNaiyoNashi", "", "", "", "", "", "")
                txtTekiyoCodeTekiyo.Focus()
                Return False
            Else
                txtTekiyoCodeTekiyo.ClearError()
            End If

            If optTekiyoCodeKariKashiKbn0.Checked Then
                karikasikbn = "0"
            ElseIf optTekiyoCodeKariKashiKbn1.Checked Then
                karikasikbn = "1"
            End If

        End If

        '課税区分 <> 0 または 免税事業者の消費税計算をする場合
        If (KomonsakiInfoData.M_CmmKomonsakiInfo(0).KazeiKbn <> "0" OrElse BasicInfoData.M_ZaiBasicInfo(0).MenzeiShohizeiCalcKbn = True) Then

            '消費税関連コントロール
            Dim ctlShohizei(ShohizeiKbnIndex.Count - 1) As ZaiFwUserControlBase
            ' The four editors are cast from the array filled by GetShohizeiKbnControl.
            ' ShohizeiKbnIndex.Count is 7, so the array runs from 0 to 6. Only the KazeiKbn,
            ' InputKbn, ZeiritsuKbn and SeikyuKbn slots are used here.
            Dim kazeiKbn As ZaiFwKazeiKbnTextEditor
            Dim inputKbn As ZaiFwInputKbnComboEditor
            Dim zeiritsuKbn As ZaiFwZeiRitsuKbnComboEditor
            Dim seikyuKbn As ZaiFwSeikyuKbnComboEditor

            '消費税関連コントロールBind
            GetShohizeiKbnControl(ctlShohizei)
            ' DirectCast throws if a slot holds a control of another type, so
            ' GetShohizeiKbnControl must put each editor at its matching index.
            kazeiKbn = DirectCast(ctlShohizei(ShohizeiKbnIndex.KazeiKbn), ZaiFwKazeiKbnTextEditor)
            inputKbn = DirectCast(ctlShohizei(ShohizeiKbnIndex.InputKbn), ZaiFwInputKbnComboEditor)
            zeiritsuKbn = DirectCast(ctlShohizei(ShohizeiKbnIndex.ZeiritsuKbn), ZaiFwZeiRitsuKbnComboEditor)
            seikyuKbn = DirectCast(ctlShohizei(ShohizeiKbnIndex.SeikyuKbn), ZaiFwSeikyuKbnComboEditor)

            '課税区分が未入力なら、摘要の消費税の課税区分設定をしない為、チェックしない
            If kazeiKbn.DBValue Is DBNull.Value Then Return True

            'エラーチェック処理の為のデータ作成
            Dim errInput As New ZaiFw2IsTekiyoKazeiKbnErrorInput
            ' The check uses the tax category and rate data already loaded by shiwakeForm,
            ' together with the first client info row.
            errInput.KazeiKbnDs = shiwakeForm.KazeiKbnData
            errInput.ZeiritsuDs = shiwakeForm.ZeiritsuData
            errInput.JigyobunruiType = KomonsakiInfoData.M_CmmKomonsakiInfo(0).JigyobunruiKbn
            errInput.KazeiType = KomonsakiInfoData.M_CmmKomonsakiInfo(0).KazeiKbn
            errInput.KazeiKbn = NullReplace.NInt(kazeiKbn.DBValue)
            If inputKbn.DBValue Is DBNull.Value Then
                '入力区分が未入力なら、摘要の消費税の課税区分設定をしない為、入力区分はなし扱いとする
                errInput.InputKbn = "0"
            Else
                ' The input category ID is passed as a string.
                errInput.InputKbn = CStr(inputKbn.GetInputKbnID)
            End If
            If zeiritsuKbn.DBValue Is DBNull.Value Then
                '税率区分が未入力なら、摘要の消費税の課税区分設定をしない為、税率区分はなし扱いとする
                errInput.ZeiritsuKbn = "0"
            Else
                ' The rate is taken from the selected combo item's Value, not from DBValue.
                errInput.ZeiritsuKbn = CStr(zeiritsuKbn.SelectedItem.Value)
            End If
            If seikyuKbn.DBValue Is DBNull.Value Then
                '請求区分が未入力なら、摘要の消費税の課税区分設定をしない為、請求区分は国内扱いとする
                errInput.SeikyuKbn = "2"
            Else
                errInput.SeikyuKbn = seikyuKbn.GetSeikyuKbn
            End If
            errInput.KariKashiKbn = karikasikbn

            ' A new gateway is created for each validation.
            Dim errFw2GW As New ZaiFw2ShohizeiKbnLogicGW

            'エラーチェック処理
            Dim res As Integer

            '連想摘要で仮受・仮払消費税科目が指定されている場合
            If optTekiyoEntrySaki0.Checked _
                AndAlso _
               ((optTekiyoRensoKariKashiKbn0.Checked _
                AndAlso (KamokuNaibuID1 = KariukeShohizeiNaibuID OrElse KamokuNaibuID1 = KaribaraiShohizeiNaibuID)) _
                OrElse _
               (optTekiyoRensoKariKashiKbn1.Checked _
                AndAlso (KamokuNaibuID2 = KariukeShohizeiNaibuID OrElse KamokuNaibuID2 = KaribaraiShohizeiNaibuID))) Then
                ' The Zeigaku check is used only in Renso mode, when the account on the checked
                ' side is KariukeShohizeiNaibuID or KaribaraiShohizeiNaibuID. Example: credit
                ' option checked and KamokuNaibuID2 = KaribaraiShohizeiNaibuID leads here. Key and
                ' Code modes always use the main check.
                res = errFw2GW.IsTekiyoKazeiKbnError_Zeigaku(UserContext, errInput, BasicInfoData)
            Else '本則
                res = errFw2GW.IsTekiyoKazeiKbnError(UserContext, errInput, BasicInfoData)
            End If

            'エラー結果による処理
            Select Case res
                ' The integer result is matched against TekiyoKazeiErr values 0 to 5. A value
                ' outside that range matches no case and falls through to Return True.
                Case TekiyoKazeiErr.ErrNashi
                    '消費税関連コントロールのエラー表示をクリア
                    kazeiKbn.ClearError()
                    ' On success all four tax controls are cleared, because an earlier failure may
                    ' have marked any one of them.
                    inputKbn.ClearError()
                    zeiritsuKbn.ClearError()
                    seikyuKbn.ClearError()
                Case TekiyoKazeiErr.ErrKazeiKbn
                    ' Each error case marks only the offending control, shows its own message and
                    ' focuses it, leaving the other marks as they were.
                    kazeiKbn.SetError()
                    '課税区分エラーメッセージ
                    UIUtil.ShowMessage(UserContext, "Zai_Err_SyohizeiKazeiKbn", "", "", "", "", "", "")
                    kazeiKbn.Focus()
                    Return False
                Case TekiyoKazeiErr.ErrInputKbn
                    inputKbn.SetError()
                    '入力区分未選択メッセージ
                    UIUtil.ShowMessage(UserContext, "Zai_Err_SelectInput", "", "", "", "", "", "")
                    inputKbn.Focus()
                    Return False
                Case TekiyoKazeiErr.ErrZeiritsuKbn
                    zeiritsuKbn.SetError()
                    '税率区分未選択メッセージ
                    UIUtil.ShowMessage(UserContext, "Zai_Err_SelectTax", "", "", "", "", "", "")
                    zeiritsuKbn.Focus()
                    Return False
                Case TekiyoKazeiErr.ErrSeikyuKbn
                    seikyuKbn.SetError()
                    '請求区分未選択メッセージ
                    UIUtil.ShowMessage(UserContext, "Zai_Err_SelectSeikyu", "", "", "", "", "", "")
                    seikyuKbn.Focus()
                    Return False
                Case TekiyoKazeiErr.ErrKariKashiKbn
                    ' A debit/credit error returns False without a message, mark or focus change.
                    Return False
            End Select

        End If

        ' Reached when the field checks pass and either the tax condition is false or the check
        ' returns ErrNashi.
        Return True

    End Function
#End Region

#Region "【７．フォーム内部処理】"
    ''' <summary>
    ''' 登録特例コンボボックスの選択項目を設定する
    ''' </summary>
    Public Sub SetCmbTokurei()
        ' Clearing first keeps repeated calls from adding the entries twice.
        Me.cmbRensoTokurei.Items.Clear()
        Me.cmbKeyTokurei.Items.Clear()
        Me.cmbCodeTokurei.Items.Clear()
        'プルダウンメニュー上に空白項目作成
        Me.cmbRensoTokurei.Items.Add("")
        ' Index 0 of each combo is the blank entry, so no special case is selected by default.
        Me.cmbKeyTokurei.Items.Add("")
        Me.cmbCodeTokurei.Items.Add("")
        '登録特例選択項目設定
        Dim tokuList As String
        ' Each row becomes "Renban:TokureiName", for example Renban 3 gives "3:" followed by its
        ' name. All three combos get the same list in the same order, so the same index means the
        ' same entry in each.
        For Each tokurei In shiwakeForm.InvoiceTokureiInfoData.M_ZaiInvoiceTokureiInfo
            tokuList = tokurei.Renban.ToString + ":" + tokurei.TokureiName
            Me.cmbRensoTokurei.Items.Add(tokuList)
            Me.cmbKeyTokurei.Items.Add(tokuList)
            Me.cmbCodeTokurei.Items.Add(tokuList)
        Next
    End Sub
    ''' <summary>
    ''' 連想摘要の請求区分をEnabled（入力可）にする
    ''' </summary>
    ''' <param name="kamokuRow">科目マスターのレコードオブジェクト</param>
    Private Sub SetRensoSeikyuKbnEnabled(kamokuRow As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow)

        ' With no account row, the billing controls keep their current state.
        If kamokuRow IsNot Nothing Then
            '科目別課税区分オブジェクト取得
            Dim kazeiKbnRow As ZaiKazeiKbnData.M_ZaiKazeiKbnRow = _
                shiwakeForm.KazeiKbnData.M_ZaiKazeiKbn.FindByJimushoIDNaibuIDKazeiKbn(UserContext.JimushoID, _
                                                                                             UserContext.Komonsaki.NaibuID, _
                                                                                             kamokuRow.KazeiKbn)
            '請求フラグ
            If kazeiKbnRow IsNot Nothing AndAlso kazeiKbnRow.SeikyuYukoKbn Then
                ' Billing input is enabled only when the row for this office, client NaibuID and
                ' account KazeiKbn exists in shiwakeForm.KazeiKbnData and its SeikyuYukoKbn is
                ' true.
                uclTekiyoRensoSeikyuKbn.Enabled = True
                uclTekiyoRensoSeikyu.Enabled = True
            Else
                uclTekiyoRensoSeikyuKbn.Enabled = False
                uclTekiyoRensoSeikyu.Enabled = False
                ' Disabling also clears the billing category value and turns off cmbRensoTokurei.
                ' The enable branch does not turn cmbRensoTokurei back on.
                uclTekiyoRensoSeikyuKbn.DBValue = DBNull.Value
                cmbRensoTokurei.Enabled = False
            End If

        End If
    End Sub

#End Region

End Class
