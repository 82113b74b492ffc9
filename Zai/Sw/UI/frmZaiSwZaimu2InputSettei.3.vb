' Sets up and saves a settings screen with one pair of option buttons per entry field, plus a
' three-way choice for 摘要. Load fetches data through ZaiSwZaimu2InputSetteiBusinessLogicGW and
' copies the data holder's ZaiInputSettei into InputSetteiData. It disables some groups based on
' flags in row 0 of the 顧問先 and 基本情報 tables, then sets the option buttons from that copy. Each
' CheckedChanged handler recolours the matching label with GetBackColorOfInput. On Closing,
' changed settings are saved through the gateway when MainInputKbn is set, and are merged back
' into the holder in every case.
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Sw.Data
Imports Jalnorex.Ixvorio.Zai.Sw.UI.ServiceGateway

Partial Public Class frmZaiSwZaimu2InputSettei
    Inherits Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwFormBase

#Region "メンバー変数"

    ''' <summary>入力設定取得データ</summary>
    Private Property InputSetteiResultData As ZaiSwZaimu2InputSetteiResultData
        Get
            ' Set by Load from the gateway's GetData. The Finally block of the Closing handler
            ' disposes it, so nothing may read it after the form has closed.
            Return m_InputSetteiResultData
        End Get
        Set(ByVal value As ZaiSwZaimu2InputSetteiResultData)
            m_InputSetteiResultData = value
        End Set
    End Property

    ''' <summary>行選択項目取得データ</summary>
    Private ReadOnly Property KomonsakiInfoData As Zai.Fw.Data.CmmKomonsakiInfoData
        Get
            ' Read-only to the rest of the class. Only Load assigns the backing field, from the
            ' gateway result, and Load reads KazeiKbn from its row 0.
            Return m_KomonsakiInfoData
        End Get
    End Property

    ''' <summary>処理日付・基本情報データ</summary>
    Private ReadOnly Property BasicInfoData As Zai.Fw.Data.ZaiBasicInfoData
        Get
            ' Assigned only in Load, from the gateway result. Load reads the row 0 flags of
            ' M_ZaiBasicInfo to decide which option groups to disable.
            Return m_BasicInfoData
        End Get
    End Property

    ''' <summary>入力設定データ</summary>
    Public Property InputSetteiData As Zai.Fw.Data.ZaiInputSetteiData
        Get
            ' Public, and holds a copy of the holder's ZaiInputSettei made in Load. Option changes
            ' made on this form reach the holder only through the Merge in the Closing handler.
            Return m_InputSetteiData
        End Get
        Set(ByVal value As Zai.Fw.Data.ZaiInputSetteiData)
            m_InputSetteiData = value
        End Set
    End Property

#End Region

#Region "イベント制御"

    '''-------------------------------------------------------------------------
    ''' <summary>
    '''     画面を読み込みます。</summary>
    ''' <param name="sender">
    '''     イベント発生元</param>
    ''' <param name="e">
    '''     イベントデータを格納している<see cref="System.EventArgs" />オブジェクト</param>
    '''-------------------------------------------------------------------------
    Private Sub frmZaiSwZaimu2InputSettei_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Every step below depends on the one before it. Any exception, such as an empty row 0
            ' table or a holder of another type, jumps to the Catch, which skips the remaining
            ' setup and the option display.
            Dim sender2 As New ZaiSwZaimu2InputSetteiBusinessLogicGW

            ' データの取得
            InputSetteiResultData = sender2.GetData(UserContext)

            ' 行選択項目取得データ
            m_KomonsakiInfoData = InputSetteiResultData.CmmKomonsakiInfo

            ' 処理日付・基本情報データ
            m_BasicInfoData = InputSetteiResultData.ZaiBasicInfo

            ' IFデータホルダー
            m_DataHolder = CType(DataHolder, ZaiSwZaimu2InputSetteiHolder)

            ' 各項目の表示設定
            InputSetteiData = CType(m_DataHolder.ZaiInputSettei.Copy(), Zai.Fw.Data.ZaiInputSetteiData)

            ''''''''''''''''''''''''''''''''''''''''''''''''''''
            '個別設定外とする項目の設定を行います
            ''''''''''''''''''''''''''''''''''''''''''''''''''''
            '個別/免税事業者の選択がなしかつ免税事業者時の仕入税額の計算方法区分に非課税時を選択していれば仮受仮払は個別としない。
            If KomonsakiInfoData.M_CmmKomonsakiInfo(0).KazeiKbn.Equals("0") Then

                If BasicInfoData.M_ZaiBasicInfo(0).MenzeiShohizeiCalcKbn.Equals(False) Then '非課税

                    ' 仮受仮払の消費税区分項目を個別とはしない。
                    gpbKariSyohizeiKbn.Enabled = False

                    ' The labels get the inactive colour here. These groups are skipped later by
                    ' the display block and by the reset button, and no CheckedChanged handler in
                    ' this form targets these eight labels, so the colour stays.
                    Dim backColor As Color = GetBackColorOfKassei(False)
                    lblInputKariInputKbn.BackColor = backColor      ' 入力区分
                    lblInputKariKazeiKbn.BackColor = backColor      ' 課否区分
                    lblInputKariZeiritsuKbn.BackColor = backColor   ' 税率区分
                    lblInputKariSeikyuKbn.BackColor = backColor     ' 請求区分

                    gpbKashiSyohizeiKbn.Enabled = False
                    lblInputKashiInputKbn.BackColor = backColor     ' 入力区分
                    lblInputKashiKazeiKbn.BackColor = backColor     ' 課否区分
                    lblInputKashiZeiritsuKbn.BackColor = backColor         ' 税率区分
                    lblInputKashiSeikyuKbn.BackColor = backColor     ' 請求区分
                End If
            End If

            ' 部門管理をしていない場合、借方・貸方の部門コード項目を個別不可とする
            If BasicInfoData.M_ZaiBasicInfo(0).BumonKanriShiyoKbn.Equals(False) Then

                ' プロジェクト管理をしていない場合、部門コードも個別にしない
                If BasicInfoData.M_ZaiBasicInfo(0).ProjectKanriShiyoKbn.Equals(False) Then
                    ' This block runs only when both BumonKanriShiyoKbn and ProjectKanriShiyoKbn
                    ' are False. If either is True, the 部門 panels stay enabled.
                    pnlTanitsuKariBumonInputSettei.Enabled = False
                    Dim backColor As Color = GetBackColorOfKassei(False)
                    ' The Bumon option handlers also recolour these labels. The display block and
                    ' the reset button check pnl*.Enabled before touching those options, so this
                    ' inactive colour is not overwritten.
                    lblInputKariBumonCode.BackColor = backColor         ' 部門コード

                    pnlTanitsuKashiBumonInputSettei.Enabled = False
                    lblInputKashiBumonCode.BackColor = backColor        ' 部門コード
                End If
            End If

            ' 内訳書使用しない場合、付替摘要はコンボボックスにはしない。
            If BasicInfoData.M_ZaiBasicInfo(0).UchiwakeshoShiyoKbn.Equals(False) Then

                ' 支払調書使用しない場合、付替摘要はコンボボックスにはしない。
                If BasicInfoData.M_ZaiBasicInfo(0).ShiharaiChoshoShiyoKbn.Equals(False) Then

                    ' 項目を非表示から常に表示へ変更
                    pnlTanitsuKakuchoTekiyoInputSettei.Enabled = False
                    ' Option 1 is forced here while the panel is disabled. Load and the reset
                    ' button both skip this panel afterwards, so the stored
                    ' TanitsuKakuchoTekiyoInputSettei is never shown, and this forced value is
                    ' what SetInputSetteiData sees on close.
                    optTanitsuKakuchoTekiyoInputSettei1.Checked = True  '選択肢ラベルを選択）通常コンボボックス
                    Dim backColor As Color = GetBackColorOfKassei(False)
                    lblInputKakuchoTekiyo.BackColor = backColor     ' 拡張摘要
                End If
            End If

            '初期データの表示
            With InputSetteiData.M_ZaiInputSettei(0)
                ' Each pair is set by a code comparison: the matching option gets True and its
                ' partner gets the negation. Here "0" checks option 0, and any other value, even
                ' an unexpected one, checks option 1. IIf returns Object, which converts
                ' implicitly to Boolean. Setting option 0 also fires its CheckedChanged handler,
                ' so the label colour is applied during load.
                optTanitsuDenpyoNumberInputSettei0.Checked = IIf(.TanitsuDenpyoNumberInputSettei.Equals("0"), True, False)                    '単項目入力_伝票番号
                optTanitsuDenpyoNumberInputSettei1.Checked = Not optTanitsuDenpyoNumberInputSettei0.Checked
                optTanitsuMonthInputSettei0.Checked = IIf(.TanitsuMonthInputSettei.Equals("0"), True, False)                               '単項目入力_月
                optTanitsuMonthInputSettei1.Checked = Not optTanitsuMonthInputSettei0.Checked
                ' The comparison direction is reversed for 日 and several fields below. "1" checks
                ' option 1, and anything else, "0" included, checks option 0.
                optTanitsuDayInputSettei1.Checked = IIf(.TanitsuDayInputSettei.Equals("1"), True, False)                                 '単項目入力_日
                optTanitsuDayInputSettei0.Checked = Not optTanitsuDayInputSettei1.Checked
                optTanitsuKariKamokuInputSettei1.Checked = IIf(.TanitsuKariKamokuInputSettei.Equals("1"), True, False)                      '単項目入力_借方科目
                optTanitsuKariKamokuInputSettei0.Checked = Not optTanitsuKariKamokuInputSettei1.Checked
                optTanitsuKariHojoInputSettei1.Checked = IIf(.TanitsuKariHojoInputSettei.Equals("1"), True, False)                      '単項目入力_借方補助科目
                optTanitsuKariHojoInputSettei0.Checked = Not optTanitsuKariHojoInputSettei1.Checked
                ' The display runs after the disabling block so that it can read Enabled and leave
                ' disabled groups untouched.
                If pnlTanitsuKariBumonInputSettei.Enabled Then '単項目入力_借方部門
                    optTanitsuKariBumonInputSettei1.Checked = IIf(.TanitsuKariBumonInputSettei.Equals("1"), True, False)
                    optTanitsuKariBumonInputSettei0.Checked = Not optTanitsuKariBumonInputSettei1.Checked
                End If
                optTanitsuKashiKamokuInputSettei1.Checked = IIf(.TanitsuKashiKamokuInputSettei.Equals("1"), True, False)                    '単項目入力_貸方科目
                optTanitsuKashiKamokuInputSettei0.Checked = Not optTanitsuKashiKamokuInputSettei1.Checked
                optTanitsuKashiHojoInputSettei1.Checked = IIf(.TanitsuKashiHojoInputSettei.Equals("1"), True, False)               '単項目入力_貸方補助科目
                optTanitsuKashiHojoInputSettei0.Checked = Not optTanitsuKashiHojoInputSettei1.Checked
                If pnlTanitsuKashiBumonInputSettei.Enabled Then '単項目入力_貸方部門
                    optTanitsuKashiBumonInputSettei1.Checked = IIf(.TanitsuKashiBumonInputSettei.Equals("1"), True, False)
                    optTanitsuKashiBumonInputSettei0.Checked = Not optTanitsuKashiBumonInputSettei1.Checked
                End If
                ' Three-way choice: "1" selects option 1, "2" selects option 2, and any other
                ' value falls to option 0. A shared handler recolours lblInputTekiyo for all three
                ' options.
                If .TanitsuTekiyoInputSettei.Equals("1") Then '単項目入力_摘要
                    optTanitsuTekiyoInputSettei1.Checked = True                                   '単項目入力_摘要
                ElseIf .TanitsuTekiyoInputSettei.Equals("2") Then
                    optTanitsuTekiyoInputSettei2.Checked = True
                Else
                    optTanitsuTekiyoInputSettei0.Checked = True
                End If
                If gpbKariSyohizeiKbn.Enabled Then
                    ' Skipped when the Kari 消費税区分 group was disabled above. Its options then keep
                    ' whatever the designer set.
                    optTanitsuKariInputKbnInputSettei0.Checked = IIf(.TanitsuKariInputKbnInputSettei.Equals("0"), True, False)    '単項目入力_借方入力区分
                    optTanitsuKariInputKbnInputSettei1.Checked = Not optTanitsuKariInputKbnInputSettei0.Checked
                    optTanitsuKariKazeiKbnInputSettei0.Checked = IIf(.TanitsuKariKazeiKbnInputSettei.Equals("0"), True, False)    '単項目入力_借方課税区分
                    optTanitsuKariKazeiKbnInputSettei1.Checked = Not optTanitsuKariKazeiKbnInputSettei0.Checked
                    optTanitsuKariZeiritsuKbnInputSettei0.Checked = IIf(.TanitsuKariZeiritsuKbnInputSettei.Equals("0"), True, False)   '単項目入力_借方税率区分
                    optTanitsuKariZeiritsuKbnInputSettei1.Checked = Not optTanitsuKariZeiritsuKbnInputSettei0.Checked
                    optTanitsuKariSeikyuKbnInputSettei0.Checked = IIf(.TanitsuKariSeikyuKbnInputSettei.Equals("0"), True, False)     '単項目入力_借方請求区分
                    optTanitsuKariSeikyuKbnInputSettei1.Checked = Not optTanitsuKariSeikyuKbnInputSettei0.Checked
                End If
                If gpbKashiSyohizeiKbn.Enabled Then
                    optTanitsuKashiInputKbnInputSettei0.Checked = IIf(.TanitsuKashiInputKbnInputSettei.Equals("0"), True, False)    '単項目入力_貸方入力区分
                    optTanitsuKashiInputKbnInputSettei1.Checked = Not optTanitsuKashiInputKbnInputSettei0.Checked
                    optTanitsuKashiKazeiKbnInputSettei0.Checked = IIf(.TanitsuKashiKazeiKbnInputSettei.Equals("0"), True, False)    '単項目入力_貸方課税区分
                    optTanitsuKashiKazeiKbnInputSettei1.Checked = Not optTanitsuKashiKazeiKbnInputSettei0.Checked
                    optTanitsuKashiZeiritsuKbnInputSettei0.Checked = IIf(.TanitsuKashiZeiritsuKbnInputSettei.Equals("0"), True, False)   '単項目入力_貸方税率区分
                    optTanitsuKashiZeiritsuKbnInputSettei1.Checked = Not optTanitsuKashiZeiritsuKbnInputSettei0.Checked
                    optTanitsuKashiSeikyuKbnInputSettei0.Checked = IIf(.TanitsuKashiSeikyuKbnInputSettei.Equals("0"), True, False)     '単項目入力_貸方請求区分
                    optTanitsuKashiSeikyuKbnInputSettei1.Checked = Not optTanitsuKashiSeikyuKbnInputSettei0.Checked
                End If
                optTanitsuNaibuTorihikiInputSettei0.Checked = IIf(.TanitsuNaibuTorihikiInputSettei.Equals("0"), True, False)               '単項目入力_内部取引
                optTanitsuNaibuTorihikiInputSettei1.Checked = Not optTanitsuNaibuTorihikiInputSettei0.Checked
                If pnlTanitsuKakuchoTekiyoInputSettei.Enabled Then
                    ' For 拡張摘要, "1" checks option 0 rather than option 1. This mapping is the
                    ' reverse of the Tanitsu Kari/Kashi fields above.
                    optTanitsuKakuchoTekiyoInputSettei0.Checked = IIf(.TanitsuKakuchoTekiyoInputSettei.Equals("1"), True, False)               '単項目入力_拡張摘要
                    optTanitsuKakuchoTekiyoInputSettei1.Checked = Not optTanitsuKakuchoTekiyoInputSettei0.Checked
                End If
                optTanitsuFusenInputSettei0.Checked = IIf(.TanitsuFusenInputSettei.Equals("0"), True, False)                    '単項目入力_付箋
                optTanitsuFusenInputSettei1.Checked = Not optTanitsuFusenInputSettei0.Checked
                optTanitsuKakuninMarkInputSettei0.Checked = IIf(.TanitsuKakuninMarkInputSettei.Equals("0"), True, False)                '単項目入力_確認マーク
                optTanitsuKakuninMarkInputSettei1.Checked = Not optTanitsuKakuninMarkInputSettei0.Checked
            End With


        Catch ex As Exception
            ' The error is shown, but the form stays open with whatever was set before the
            ' exception. Closing will still run against that partial state.
            ShowErrorMessage("画面読込時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    '''-------------------------------------------------------------------------
    ''' <summary>
    '''     画面を閉じます。</summary>
    ''' <param name="sender">
    '''     イベント発生元</param>
    ''' <param name="e">
    '''     イベントデータを格納している<see cref="System.EventArgs" />オブジェクト</param>
    '''-------------------------------------------------------------------------
    Private Sub frmZaiSwZaimu2InputSettei_Closing(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        Try
            ' SetInputSetteiData runs before the change check. Nothing is written unless
            ' IsChangedInputSetteiData returns True.
            SetInputSetteiData()
            If IsChangedInputSetteiData() Then
                ' The edited settings replace ZaiInputSettei in the gateway result, so SetData
                ' sends them along with the rest of the loaded data.
                InputSetteiResultData.ZaiInputSettei = CType(InputSetteiData, Zai.Fw.Data.ZaiInputSetteiData)
                '入力モードによらず更新（入力設定は月をまたがる）のでデータHolderへの積み込みは不要。
                If m_DataHolder.MainInputKbn Then
                    Dim gateway As New ZaiSwZaimu2InputSetteiBusinessLogicGW
                    gateway.SetData(UserContext(), InputSetteiResultData)
                End If
                m_DataHolder.HasUpdateData = True
                ' Merge folds the edited copy back into the holder's table, and HasUpdateData
                ' tells the holder's owner that something changed.
                m_DataHolder.ZaiInputSettei.Merge(CType(InputSetteiData, Zai.Fw.Data.ZaiInputSetteiData))

            End If
        Catch ex As Exception
            ' A failure is only reported: the Closing event is not cancelled, so the form still
            ' closes.
            ShowErrorMessage("画面終了中に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        Finally
            ' Runs on every path, success or exception, and releases the gateway result. The same
            ' guard skips it when Load failed before GetData assigned it.
            If InputSetteiResultData IsNot Nothing Then InputSetteiResultData.Dispose()
        End Try
    End Sub

    '''-------------------------------------------------------------------------
    ''' <summary>
    '''     FunctionButtonのF10を押下した時の処理を行います。</summary>
    '''-------------------------------------------------------------------------
    Private Sub uclBaseFunction_F10KeyDown() Handles uclBaseFunction.F10KeyDown
        Try
            ' F10 only moves focus to the confirm button. Closing happens when that button is
            ' clicked.
            btnBaseAffirmation.Focus()
        Catch ex As Exception
            ShowErrorMessage("F10:確認へ実行時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    '''-------------------------------------------------------------------------
    ''' <summary>
    '''     FunctionButtonのF12を押下した時の処理を行います。</summary>
    '''-------------------------------------------------------------------------
    Private Sub uclBaseFunction_F12KeyDown() Handles uclBaseFunction.F12KeyDown
        Try
            ' F12 and the confirm button both close through CloseMe, so both go through the same
            ' Closing handler.
            CloseMe()
        Catch ex As Exception
            ShowErrorMessage("F12:終了実行時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    '''-------------------------------------------------------------------------
    ''' <summary>
    '''     確認ボタンをクリックしたとき、画面を閉じます。</summary>
    ''' <param name="sender">
    '''     イベント発生元</param>
    ''' <param name="e">
    '''     イベントデータを格納している<see cref="System.EventArgs" />オブジェクト</param>
    '''-------------------------------------------------------------------------
    Private Sub btnBaseAffirmation_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnBaseAffirmation.Click
        Try
            ' Closing this way also triggers the save logic in the Closing handler.
            CloseMe()
        Catch ex As Exception
            ShowErrorMessage("確認ボタン実行時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    '''-------------------------------------------------------------------------
    ''' <summary>
    '''     初期値へ戻すボタンをクリックしたとき、各項目に初期値を設定します。</summary>
    ''' <param name="sender">
    '''     イベント発生元</param>
    ''' <param name="e">
    '''     イベントデータを格納している<see cref="System.EventArgs" />オブジェクト</param>
    '''-------------------------------------------------------------------------
    Private Sub btnClear_Click(sender As Object, e As EventArgs) Handles btnClear.Click
        Try
            '全て初期値へ戻しますか？
            If UIUtil.ShowMessage(UserContext, "Zai_Con_BackDefaultZenKomoku", "", "", "", "", "", "") = DialogResult.Yes Then

                ' Only the option buttons change here, and the settings data is rebuilt on close.
                ' The 伝票番号 pair is not part of this reset and keeps its current choice.
                optTanitsuMonthInputSettei1.Checked = True      '単項目入力_月（1行目: 単項目月）
                optTanitsuDayInputSettei0.Checked = True        '単項目入力_日（1行目: 単項目日）
                optTanitsuKariKamokuInputSettei0.Checked = True '単項目入力_借方科目（入力する）
                optTanitsuKariHojoInputSettei0.Checked = True   '単項目入力_借方補助科目（入力する）

                ' Uses the same Enabled guards as Load, so disabled groups keep their inactive
                ' colours and forced values.
                If pnlTanitsuKariBumonInputSettei.Enabled Then
                    optTanitsuKariBumonInputSettei0.Checked = True      '単項目入力_借方部門（入力する）
                End If

                optTanitsuKashiKamokuInputSettei0.Checked = True    '単項目入力_貸方科目（入力する）
                optTanitsuKashiHojoInputSettei0.Checked = True      '単項目入力_貸方補助科目（入力する）

                If pnlTanitsuKashiBumonInputSettei.Enabled Then
                    optTanitsuKashiBumonInputSettei0.Checked = True     '単項目入力_貸方部門（入力する）
                End If


                ' Selecting option 0 fires the shared 摘要 handler, which recolours lblInputTekiyo.
                optTanitsuTekiyoInputSettei0.Checked = True     '単項目入力_摘要（選択肢ラベル選択： コンボボックス）

                ' The 消費税区分 options are reset to option 1. Whether this recolours any label
                ' depends on handlers outside this form.
                If gpbKariSyohizeiKbn.Enabled Then
                    optTanitsuKariInputKbnInputSettei1.Checked = True   '単項目入力_仮　入力区分　（入力しない）
                    optTanitsuKariKazeiKbnInputSettei1.Checked = True   '単項目入力_仮　課否区分　（入力しない）
                    optTanitsuKariZeiritsuKbnInputSettei1.Checked = True    '単項目入力_仮　税率区分　（入力しない）
                    optTanitsuKariSeikyuKbnInputSettei1.Checked = True  '単項目入力_仮　請求区分　（入力しない）
                End If

                If gpbKashiSyohizeiKbn.Enabled Then
                    optTanitsuKashiInputKbnInputSettei1.Checked = True      '単項目入力_貸　入力区分　（入力しない）
                    optTanitsuKashiKazeiKbnInputSettei1.Checked = True      '単項目入力_貸　課否区分　（入力しない）
                    optTanitsuKashiZeiritsuKbnInputSettei1.Checked = True   '単項目入力_貸　税率区分　（入力しない）
                    optTanitsuKashiSeikyuKbnInputSettei1.Checked = True     '単項目入力_貸　請求区分　（入力しない）
                End If

                optTanitsuNaibuTorihikiInputSettei1.Checked = True      '単項目入力_内部取引　（入力しない）

                If pnlTanitsuKakuchoTekiyoInputSettei.Enabled Then
                    ' This branch is reached only while the panel is enabled. Otherwise option 1
                    ' is already forced by Load.
                    optTanitsuKakuchoTekiyoInputSettei1.Checked = True      '単項目入力_拡張摘要　（選択肢ラベル選択：通常コンボボックス）
                End If

                optTanitsuFusenInputSettei1.Checked = True  '単項目入力_付箋　（使用しない）

                optTanitsuKakuninMarkInputSettei1.Checked = True '単項目入力_確認マーク　（使用しない）
            End If

        Catch ex As Exception
            ShowErrorMessage("初期値へ戻すボタン実行時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try

    End Sub

    '''-------------------------------------------------------------------------
    ''' <summary>
    '''     単項目入力_伝票番号入力欄の背景色を変更します</summary>
    ''' <param name="sender">
    '''     イベント発生元</param>
    ''' <param name="e">
    '''     イベントデータを格納している<see cref="System.EventArgs" />オブジェクト</param>
    '''-------------------------------------------------------------------------
    Private Sub optTanitsuDenpyoNumberInputSettei0_CheckedChanged(sender As Object, e As EventArgs) Handles optTanitsuDenpyoNumberInputSettei0.CheckedChanged
        Try
            ' The colour depends only on whether option 0 is checked, so the handler gives the
            ' right result whichever option changed.
            lblInputDenpyoNumber.BackColor = GetBackColorOfInput(optTanitsuDenpyoNumberInputSettei0.Checked)
        Catch ex As Exception
            ShowErrorMessage("入力欄イメージの背景色変更時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    '''----------------------------------------------------------------------------------
    ''' <summary>
    '''     単項目入力_月入力欄の背景色を変更します</summary>
    ''' <param name="sender">
    '''     イベント発生元</param>
    ''' <param name="e">
    '''     イベントデータを格納している<see cref="System.EventArgs" />オブジェクト</param>
    '''----------------------------------------------------------------------------------
    Private Sub optTanitsuMonthInputSettei0_CheckedChanged(sender As Object, e As EventArgs) Handles optTanitsuMonthInputSettei0.CheckedChanged
        Try
            ' Handles only option 0's CheckedChanged. Load and the reset button change option 0's
            ' state in every case, so the label colour is kept in step.
            lblInputDenpyoDateMonth.BackColor = GetBackColorOfInput(optTanitsuMonthInputSettei0.Checked)
        Catch ex As Exception
            ShowErrorMessage("入力欄イメージの背景色変更時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    '''----------------------------------------------------------------------------------
    ''' <summary>
    '''     単項目入力_日入力欄の背景色を変更します</summary>
    ''' <param name="sender">
    '''     イベント発生元</param>
    ''' <param name="e">
    '''     イベントデータを格納している<see cref="System.EventArgs" />オブジェクト</param>
    '''----------------------------------------------------------------------------------
    Private Sub optTanitsuDayInputSettei0_CheckedChanged(sender As Object, e As EventArgs) Handles optTanitsuDayInputSettei0.CheckedChanged
        Try
            ' For 日, the reset button selects option 0. The colour follows option 0's Checked
            ' value, just as for 月.
            lblInputDenpyoDateDay.BackColor = GetBackColorOfInput(optTanitsuDayInputSettei0.Checked)
        Catch ex As Exception
            ShowErrorMessage("入力欄イメージの背景色変更時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    '''----------------------------------------------------------------------------------
    ''' <summary>
    '''     単項目入力_借方科目入力欄の背景色を変更します</summary>
    ''' <param name="sender">
    '''     イベント発生元</param>
    ''' <param name="e">
    '''     イベントデータを格納している<see cref="System.EventArgs" />オブジェクト</param>
    '''----------------------------------------------------------------------------------
    Private Sub optTanitsuKariKamokuInputSettei0_CheckedChanged(sender As Object, e As EventArgs) Handles optTanitsuKariKamokuInputSettei0.CheckedChanged
        Try
            lblInputKariKamokuCode.BackColor = GetBackColorOfInput(optTanitsuKariKamokuInputSettei0.Checked)
        Catch ex As Exception
            ShowErrorMessage("入力欄イメージの背景色変更時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    '''----------------------------------------------------------------------------------
    ''' <summary>
    '''     単項目入力_借方補助科目入力欄の背景色を変更します</summary>
    ''' <param name="sender">
    '''     イベント発生元</param>
    ''' <param name="e">
    '''     イベントデータを格納している<see cref="System.EventArgs" />オブジェクト</param>
    '''----------------------------------------------------------------------------------
    Private Sub optTanitsuKariHojoInputSettei0_CheckedChanged(sender As Object, e As EventArgs) Handles optTanitsuKariHojoInputSettei0.CheckedChanged
        Try
            lblInputKariHojoCode.BackColor = GetBackColorOfInput(optTanitsuKariHojoInputSettei0.Checked)
        Catch ex As Exception
            ShowErrorMessage("入力欄イメージの背景色変更時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    '''----------------------------------------------------------------------------------
    ''' <summary>
    '''     単項目入力_借方部門入力欄の背景色を変更します</summary>
    ''' <param name="sender">
    '''     イベント発生元</param>
    ''' <param name="e">
    '''     イベントデータを格納している<see cref="System.EventArgs" />オブジェクト</param>
    '''----------------------------------------------------------------------------------
    Private Sub optTanitsuKariBumonInputSettei0_CheckedChanged(sender As Object, e As EventArgs) Handles optTanitsuKariBumonInputSettei0.CheckedChanged
        Try
            ' Load and the reset button skip this option when its panel is disabled, so this
            ' handler does not replace the inactive colour set in Load.
            lblInputKariBumonCode.BackColor = GetBackColorOfInput(optTanitsuKariBumonInputSettei0.Checked)
        Catch ex As Exception
            ShowErrorMessage("入力欄イメージの背景色変更時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    '''----------------------------------------------------------------------------------
    ''' <summary>
    '''     単項目入力_貸方科目入力欄の背景色を変更します</summary>
    ''' <param name="sender">
    '''     イベント発生元</param>
    ''' <param name="e">
    '''     イベントデータを格納している<see cref="System.EventArgs" />オブジェクト</param>
    '''----------------------------------------------------------------------------------
    Private Sub optTanitsuKashiKamokuInputSettei0_CheckedChanged(sender As Object, e As EventArgs) Handles optTanitsuKashiKamokuInputSettei0.CheckedChanged
        Try
            lblInputKashiKamokuCode.BackColor = GetBackColorOfInput(optTanitsuKashiKamokuInputSettei0.Checked)
        Catch ex As Exception
            ShowErrorMessage("入力欄イメージの背景色変更時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    '''-----------------------------------------------------------------------------------
    ''' <summary>
    '''     単項目入力_貸方補助科目入力欄の背景色を変更します</summary>
    ''' <param name="sender">
    '''     イベント発生元</param>
    ''' <param name="e">
    '''     イベントデータを格納している<see cref="System.EventArgs" />オブジェクト</param>
    '''-----------------------------------------------------------------------------------
    Private Sub optTanitsuKashiHojoInputSettei0_CheckedChanged(sender As Object, e As EventArgs) Handles optTanitsuKashiHojoInputSettei0.CheckedChanged
        Try
            lblInputKashiHojoCode.BackColor = GetBackColorOfInput(optTanitsuKashiHojoInputSettei0.Checked)
        Catch ex As Exception
            ShowErrorMessage("入力欄イメージの背景色変更時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    '''-----------------------------------------------------------------------------------
    ''' <summary>
    '''     単項目入力_貸方部門入力欄の背景色を変更します</summary>
    ''' <param name="sender">
    '''     イベント発生元</param>
    ''' <param name="e">
    '''     イベントデータを格納している<see cref="System.EventArgs" />オブジェクト</param>
    '''-----------------------------------------------------------------------------------
    Private Sub optTanitsuKashiBumonInputSettei0_CheckedChanged(sender As Object, e As EventArgs) Handles optTanitsuKashiBumonInputSettei0.CheckedChanged
        Try
            lblInputKashiBumonCode.BackColor = GetBackColorOfInput(optTanitsuKashiBumonInputSettei0.Checked)
        Catch ex As Exception
            ShowErrorMessage("入力欄イメージの背景色変更時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    '''-----------------------------------------------------------------------------------
    ''' <summary>
    '''     単項目入力_摘要入力欄の背景色を変更します</summary>
    ''' <param name="sender">
    '''     イベント発生元</param>
    ''' <param name="e">
    '''     イベントデータを格納している<see cref="System.EventArgs" />オブジェクト</param>
    '''-----------------------------------------------------------------------------------
    Private Sub optTanitsuTekiyoInputSettei0_CheckedChanged(sender As Object, e As EventArgs) Handles _
                                                                        optTanitsuTekiyoInputSettei0.CheckedChanged, _
                                                                        optTanitsuTekiyoInputSettei1.CheckedChanged, _
                                                                        optTanitsuTekiyoInputSettei2.CheckedChanged
        Try
            ' All three 摘要 options share this handler, but the colour depends only on option 0.
            ' Options 1 and 2 therefore give the same colour, and each switch may run the handler
            ' twice, once for the option cleared and once for the option checked.
            lblInputTekiyo.BackColor = GetBackColorOfInput(optTanitsuTekiyoInputSettei0.Checked)
        Catch ex As Exception
            ShowErrorMessage("入力欄イメージの背景色変更時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

#End Region

End Class
