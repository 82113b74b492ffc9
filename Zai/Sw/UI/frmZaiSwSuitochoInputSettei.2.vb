' Drives a dialog of paired option buttons that decide which fields of the Suitocho entry screen
' take input, reading them from a shared data holder and writing them back to it. On Load a
' gateway fetches client and basic info plus settings; those flags decide which groups to disable,
' and a copy of the holder's settings row is pushed into the options. Each option change recolors
' a sample label through the two color helpers. Whenever the form closes, the Closing handler
' checks for changes and saves through the gateway only when the holder's MainInputKbn is set. On
' any change it also merges into the holder, and it always disposes the fetched data.
Imports Jalnorex.Ixvorio.Framework.UI

Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Sw.Data
Imports Jalnorex.Ixvorio.Zai.Sw.UI.ServiceGateway

''' <summary>
''' スイチョウ入力設定画面（スイチョウ（日計表・売掛帳・買掛帳））
''' </summary>
Partial Public Class frmZaiSwSuitochoInputSettei
    Inherits frmZaiFwFormBase

#Region " メンバ変数定義 "

#Region "プロパティ定義"
    ''' <summary>
    ''' 入力設定結果データ
    ''' </summary>
    Private Property InputSetteiResultData() As ZaiSwSuitochoInputSetteiResultData
        Get
            Return m_InputSetteiResultData
        End Get
        Set(ByVal value As ZaiSwSuitochoInputSetteiResultData)
            m_InputSetteiResultData = value
        End Set
    End Property

    ''' <summary>
    ''' Client info taken from the gateway result on Load; row 0 supplies KazeiKbn, the first of the
    ''' two conditions that disable the tax group.
    ''' </summary>
    Private ReadOnly Property KomonsakiInfoData() As CmmKomonsakiInfoData
        Get
            Return m_KomonsakiInfoData
        End Get
    End Property

    ''' <summary>
    ''' Basic info from the same Load result; only row 0 is read, so an empty table makes Load fail
    ''' into its catch and skip the remaining setup.
    ''' </summary>
    Private ReadOnly Property BasicInfoData() As ZaiBasicInfoData
        Get
            Return m_BasicInfoData
        End Get
    End Property

    ''' <summary>
    ''' Public so the caller can read the settings after the dialog closes; Load replaces it with a
    ''' copy of the holder's row, and Closing hands this same object to the gateway result and
    ''' merges it back into the holder.
    ''' </summary>
    Public Property InputSetteiData() As ZaiInputSetteiData
        Get
            Return m_InputSetteiData
        End Get
        Set(ByVal value As ZaiInputSetteiData)
            m_InputSetteiData = value
        End Set
    End Property

#End Region

#End Region

#Region " メソッド定義 "

#Region " イベント定義 "

    ''' <summary>
    ''' 画面Load時処理
    ''' </summary>
    Private Sub frmZaiSwSuitochoInputSettei_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Any exception is reported and swallowed, so the form still opens; controls after the
        ' failing step keep their designer state.
        Try
            'サービスゲートウェイオブジェクト生成
            Dim gw As New ZaiSwSuitochoInputSetteiBusinessLogicGW()

            'サービスゲートウェイメソッド実行（マスタデータ取得）
            InputSetteiResultData = gw.GetData(Me.UserContext)

            'マスタTableオブジェクト生成
            Me.m_KomonsakiInfoData = Me.InputSetteiResultData.CmmKomonsakiInfo
            ' Both references point into InputSetteiResultData, which the Closing handler
            ' disposes.
            Me.m_BasicInfoData = Me.InputSetteiResultData.ZaiBasicInfo
            '変更前の入力設定データを取得
            Me.m_DataHolder = CType(Me.DataHolder, ZaiSwZaimu2InputSetteiHolder)

            ' Edits go to a copy, so the holder's settings stay as they were unless Closing finds
            ' a change and merges the copy back; only row 0 of M_ZaiInputSettei is read below.
            Me.InputSetteiData = CType(Me.m_DataHolder.ZaiInputSettei.Copy(), ZaiInputSetteiData)

            ' 非課税仕分のとき、消費税欄の入力設定を非表示とする
            If KomonsakiInfoData.M_CmmKomonsakiInfo(0).KazeiKbn.Equals("0") = True Then
                ' 消費税計算区分OFFのとき、消費税欄の入力設定を非表示とする
                If Me.BasicInfoData.M_ZaiBasicInfo(0).MenzeiShohizeiCalcKbn.Equals(False) = True Then
                    ' The tests are nested, so the tax group is disabled only when KazeiKbn is "0"
                    ' and MenzeiShohizeiCalcKbn is False; KazeiKbn "1", for example, leaves the
                    ' group enabled whatever the flag says.
                    gpbAiteSyohizeiKbn.Enabled = False

                    ' GetBackColorOfKassei(False) yields SystemColors.Control; the four labels
                    ' keep this grey because the load and reset code below skip a disabled group,
                    ' so no CheckedChanged handler recolors them.
                    Dim kasseiBackColor As Color = GetBackColorOfKassei(False)
                    lblInputAiteInputKbn.BackColor = kasseiBackColor
                    lblInputAiteKazeiKbn.BackColor = kasseiBackColor
                    lblInputAiteZeiritsuKbn.BackColor = kasseiBackColor
                    lblInputAiteSeikyuKbn.BackColor = kasseiBackColor
                End If
            End If

            ' 部門管理区分＆プロジェクト管理区分が両方OFFのとき、相手先事業単位情報項目の入力設定を非表示とする
            If Me.BasicInfoData.M_ZaiBasicInfo(0).BumonKanriShiyoKbn.Equals(False) = True Then
                If Me.BasicInfoData.M_ZaiBasicInfo(0).ProjectKanriShiyoKbn.Equals(False) = True Then
                    ' Disabled only when both the department and project flags are False; one True
                    ' flag keeps the panel live. This must run before the With block, which tests
                    ' Enabled to decide whether to load these options.
                    pnlSuitochoAiteBumonInputSettei.Enabled = False

                    Dim kasseiBackColor As Color = GetBackColorOfKassei(False)
                    lblInputAiteBumonCode.BackColor = kasseiBackColor
                End If
            End If

            ' 内訳書出力区分＆支払調書出力区分が両方OFFのとき、拡張摘要項目の入力設定を非表示とする
            If Me.BasicInfoData.M_ZaiBasicInfo(0).UchiwakeshoShiyoKbn.Equals(False) = True Then
                If Me.BasicInfoData.M_ZaiBasicInfo(0).ShiharaiChoshoShiyoKbn.Equals(False) = True Then
                    ' Both flags must be False here as well; the panel is disabled before its
                    ' options are loaded so that the With block and btnClear can skip it.
                    pnlSuitochoKakuchoTekiyoInputSettei.Enabled = False

                    ' 「なし」を選択する
                    optSuitochoKakuchoTekiyoInputSettei1.Checked = True

                    ' Colored after the forced selection so the label ends grey whatever the
                    ' CheckedChanged handler set when option 1 became checked.
                    Dim kasseiBackColor As Color = GetBackColorOfKassei(False)
                    lblInputKakuchoTekiyo.BackColor = kasseiBackColor
                End If
            End If

            ' Each pair tests one option against a single code and gives its partner the negation,
            ' so any other value selects the partner. Setting Checked raises CheckedChanged only
            ' on a real change, and that event is what recolors the sample labels.
            With Me.InputSetteiData.M_ZaiInputSettei(0)

                'スイチョウ_伝票番号入力
                optSuitochoDenpyoNumberInputSettei0.Checked = CBool(IIf(.SuitochoDenpyoNumberInputSettei.Equals("0") = True, True, False))
                ' Code "0" checks option 0; "1" or "9" both check option 1.
                optSuitochoDenpyoNumberInputSettei1.Checked = Not optSuitochoDenpyoNumberInputSettei0.Checked

                'スイチョウ_月入力
                optSuitochoMonthInputSettei0.Checked = CBool(IIf(.SuitochoMonthInputSettei.Equals("0") = True, True, False))
                optSuitochoMonthInputSettei1.Checked = Not optSuitochoMonthInputSettei0.Checked

                'スイチョウ_日入力
                optSuitochoDayInputSettei1.Checked = CBool(IIf(.SuitochoDayInputSettei.Equals("1") = True, True, False))
                ' This pair tests code "1" against option 1, so any value other than "1" selects
                ' option 0.
                optSuitochoDayInputSettei0.Checked = Not optSuitochoDayInputSettei1.Checked

                'スイチョウ_相手科目入力
                optSuitochoAiteKamokuInputSettei1.Checked = CBool(IIf(.SuitochoAiteKamokuInputSettei.Equals("1") = True, True, False))
                optSuitochoAiteKamokuInputSettei0.Checked = Not optSuitochoAiteKamokuInputSettei1.Checked

                'スイチョウ_相手補助入力
                optSuitochoAiteHojoInputSettei1.Checked = CBool(IIf(.SuitochoAiteHojoInputSettei.Equals("1") = True, True, False))
                optSuitochoAiteHojoInputSettei0.Checked = Not optSuitochoAiteHojoInputSettei1.Checked

                'スイチョウ_相手事業単位入力
                If Me.pnlSuitochoAiteBumonInputSettei.Enabled = True Then
                    ' Loaded only when the panel is enabled; a disabled panel keeps its designer
                    ' selection and the grey label set above.
                    optSuitochoAiteBumonInputSettei1.Checked = CBool(IIf(.SuitochoAiteBumonInputSettei.Equals("1") = True, True, False))
                    optSuitochoAiteBumonInputSettei0.Checked = Not optSuitochoAiteBumonInputSettei1.Checked
                End If

                'スイチョウ_摘要入力
                If .SuitochoTekiyoInputSettei.Equals("1") = True Then
                    ' Three-way choice: "1" and "2" pick their own options and every other value
                    ' falls back to option 0.
                    optSuitochoTekiyoInputSettei1.Checked = True
                ElseIf .SuitochoTekiyoInputSettei.Equals("2") = True Then
                    optSuitochoTekiyoInputSettei2.Checked = True
                Else
                    optSuitochoTekiyoInputSettei0.Checked = True
                End If

                'スイチョウ_相手消費税区分
                If gpbAiteSyohizeiKbn.Enabled = True Then
                    'スイチョウ_相手消費税入力
                    optSuitochoAiteInputKbnInputSettei0.Checked = CBool(IIf(.SuitochoAiteInputKbnInputSettei.Equals("0") = True, True, False))
                    ' Guarded like the department panel, so a disabled tax group keeps its
                    ' designer selection and grey labels.
                    optSuitochoAiteInputKbnInputSettei1.Checked = Not optSuitochoAiteInputKbnInputSettei0.Checked

                    '税区分
                    optSuitochoAiteKazeiKbnInputSettei0.Checked = CBool(IIf(.SuitochoAiteKazeiKbnInputSettei.Equals("0") = True, True, False))
                    optSuitochoAiteKazeiKbnInputSettei1.Checked = Not optSuitochoAiteKazeiKbnInputSettei0.Checked
                    '税率区分
                    optSuitochoAiteZeiritsuKbnInputSettei0.Checked = CBool(IIf(.SuitochoAiteZeiritsuKbnInputSettei.Equals("0") = True, True, False))
                    optSuitochoAiteZeiritsuKbnInputSettei1.Checked = Not optSuitochoAiteZeiritsuKbnInputSettei0.Checked
                    '請求区分
                    optSuitochoAiteSeikyuKbnInputSettei0.Checked = CBool(IIf(.SuitochoAiteSeikyuKbnInputSettei.Equals("0") = True, True, False))
                    optSuitochoAiteSeikyuKbnInputSettei1.Checked = Not optSuitochoAiteSeikyuKbnInputSettei0.Checked

                End If

                'スイチョウ_内部取引区分
                optSuitochoNaibuTorihikiInputSettei0.Checked = CBool(IIf(.SuitochoNaibuTorihikiInputSettei.Equals("0") = True, True, False))
                optSuitochoNaibuTorihikiInputSettei1.Checked = Not optSuitochoNaibuTorihikiInputSettei0.Checked

                'スイチョウ_拡張摘要入力
                If Me.pnlSuitochoKakuchoTekiyoInputSettei.Enabled = True Then
                    ' Here code "1" checks option 0, so "0" or any other value checks option 1,
                    ' the same choice that is forced when the panel is disabled.
                    optSuitochoKakuchoTekiyoInputSettei0.Checked = CBool(IIf(.SuitochoKakuchoTekiyoInputSettei.Equals("1") = True, True, False))
                    optSuitochoKakuchoTekiyoInputSettei1.Checked = Not optSuitochoKakuchoTekiyoInputSettei0.Checked
                End If


                'スイチョウ_付箋入力
                optSuitochoFusenInputSettei0.Checked = CBool(IIf(.SuitochoFusenInputSettei.Equals("0") = True, True, False))
                optSuitochoFusenInputSettei1.Checked = Not optSuitochoFusenInputSettei0.Checked

                'スイチョウ_確認マーク入力
                optSuitochoKakuninMarkInputSettei0.Checked = CBool(IIf(.SuitochoKakuninMarkInputSettei.Equals("0") = True, True, False))
                ' Fusen and KakuninMark both read code "0" against option 0, like the
                ' voucher-number pair.
                optSuitochoKakuninMarkInputSettei1.Checked = Not optSuitochoKakuninMarkInputSettei0.Checked

            End With

        Catch ex As Exception
            ' Load failures are shown without rethrowing, and the form stays open.
            UIUtil.ShowErrorMessage("画面読込時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' 画面Closing時処理
    ''' </summary>
    Private Sub frmZaiSwSuitochoInputSettei_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing

        ' Closing never sets e.Cancel, so the form closes even when saving fails.
        ' SetInputSetteiData runs before the change check. The gateway write happens only on a
        ' change with the holder's MainInputKbn True, while HasUpdateData and the merge happen on
        ' any change; with MainInputKbn False the new settings therefore live only in the holder.
        Try

            '入力設定データをセット
            SetInputSetteiData()

            '入力設定データが更新されているかチェック
            If IsChangedInputSetteiData() = True Then

                '更新データをセット
                Me.InputSetteiResultData.ZaiInputSettei = Me.InputSetteiData

                'データ設定処理
                If Me.m_DataHolder.MainInputKbn = True Then
                    'サービスゲートウェイオブジェクト生成
                    Dim gw As New ZaiSwSuitochoInputSetteiBusinessLogicGW()

                    'サービスゲートウェイメソッド実行（データ更新）
                    gw.SetData(Me.UserContext, Me.InputSetteiResultData)

                End If

                'DataHolderの更新フラグを更新
                Me.m_DataHolder.HasUpdateData = True

                '入力設定データをマージ
                Me.m_DataHolder.ZaiInputSettei.Merge(Me.InputSetteiData)

            End If

        Catch ex As Exception
            ' Reported without rethrowing; a failure before HasUpdateData is set, such as in
            ' SetData, leaves the holder's settings and flag unchanged.
            UIUtil.ShowErrorMessage("画面終了中に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        Finally
            'Dispose
            If Me.InputSetteiResultData IsNot Nothing Then
                ' Runs whenever the form closes, including after an error; the properties still
                ' reference the disposed object afterwards, so any later read sees a disposed
                ' object.
                Me.InputSetteiResultData.Dispose()
            End If
        End Try

    End Sub

    ''' <summary>
    ''' F10キー押下時処理
    ''' </summary>
    Private Sub uclBaseFunction_F10KeyDown() Handles uclBaseFunction.F10KeyDown

        ' Only moves focus to the confirm button; nothing is saved until the form closes.
        Try

            'フォーカス移動
            btnBaseAffirmation.Focus()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("F10:確認へ実行時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' F12ボタン押下時処理
    ''' </summary>
    Private Sub uclBaseFunction_F12KeyDown() Handles uclBaseFunction.F12KeyDown

        ' Saving is left to the Closing handler, which runs whenever the form closes.
        Try

            'フォームを閉じる
            Me.CloseMe()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("F12:終了実行時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' 確認ボタン押下時処理
    ''' </summary>
    Private Sub btnBaseAffirmation_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBaseAffirmation.Click

        ' Same route as F12: the button itself saves nothing.
        Try

            'フォームを閉じる
            Me.CloseMe()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("確認ボタン実行時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' 初期値へ戻すボタン押下時処理
    ''' </summary>
    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear.Click

        ' After a Yes answer only the option controls are reset; the data rows change when the
        ' form closes. Groups disabled on Load are skipped, keeping their grey labels and, for the
        ' extended-description panel, the option 1 selection forced there.
        Try
            ' 初期値へ戻すボタン確認メッセージ
            If UIUtil.ShowMessage(Me.UserContext, "Zai_Con_BackDefaultZenKomoku", "", "", "", "", "", "") = Windows.Forms.DialogResult.Yes Then

                ' データ初期化
                '------------------------------------
                ' スイチョウ(日計表・売掛帳・買掛帳)
                '------------------------------------
                ' スイチョウ_月入力
                optSuitochoMonthInputSettei1.Checked = True

                ' スイチョウ_日入力
                optSuitochoDayInputSettei0.Checked = True

                ' スイチョウ_相手科目入力
                optSuitochoAiteKamokuInputSettei0.Checked = True

                ' スイチョウ_相手補助入力
                optSuitochoAiteHojoInputSettei0.Checked = True

                ' スイチョウ_相手事業単位入力
                If Me.pnlSuitochoAiteBumonInputSettei.Enabled = True Then
                    optSuitochoAiteBumonInputSettei0.Checked = True
                End If

                ' スイチョウ_摘要入力
                optSuitochoTekiyoInputSettei0.Checked = True

                ' スイチョウ_相手消費税区分
                If gpbAiteSyohizeiKbn.Enabled = True Then

                    ' スイチョウ_相手消費税入力
                    optSuitochoAiteInputKbnInputSettei1.Checked = True

                    'スイチョウ_税区分
                    optSuitochoAiteKazeiKbnInputSettei1.Checked = True
                    'スイチョウ_税率区分
                    optSuitochoAiteZeiritsuKbnInputSettei1.Checked = True
                    'スイチョウ_請求区分
                    optSuitochoAiteSeikyuKbnInputSettei1.Checked = True
                End If

                ' スイチョウ_内部取引区分
                optSuitochoNaibuTorihikiInputSettei1.Checked = True

                ' スイチョウ_拡張摘要入力
                If Me.pnlSuitochoKakuchoTekiyoInputSettei.Enabled = True Then
                    optSuitochoKakuchoTekiyoInputSettei1.Checked = True
                End If

                ' スイチョウ_付箋入力
                optSuitochoFusenInputSettei1.Checked = True

                ' スイチョウ_確認マーク入力
                optSuitochoKakuninMarkInputSettei1.Checked = True

            End If

        Catch ex As Exception
            ' Reset failures are shown, and the form stays open with whatever options were already
            ' changed.
            UIUtil.ShowErrorMessage("初期値へ戻すボタン実行時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' スイチョウ_伝票番号入力_チェック状態変更時処理
    ''' </summary>
    Private Sub optSuitochoDenpyoNumberInputSettei0_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optSuitochoDenpyoNumberInputSettei0.CheckedChanged

        Try
            ' Every pair handler reads option 0's state and colors its sample label through
            ' GetBackColorOfInput, so the label is Window-colored exactly when option 0 is
            ' checked. It is attached only to option 0, which still fires when its partner is
            ' chosen because the radio group unchecks it.
            lblInputDenpyoNumber.BackColor = GetBackColorOfInput(optSuitochoDenpyoNumberInputSettei0.Checked)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("入力欄イメージの背景色変更時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' スイチョウ_月入力_チェック状態変更時処理
    ''' </summary>
    Private Sub optSuitochoMonthInputSettei0_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optSuitochoMonthInputSettei0.CheckedChanged

        Try
            lblInputDenpyoDateMonth.BackColor = GetBackColorOfInput(optSuitochoMonthInputSettei0.Checked)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("入力欄イメージの背景色変更時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' スイチョウ_日入力_チェック状態変更時処理
    ''' </summary>
    Private Sub optSuitochoDayInputSettei0_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optSuitochoDayInputSettei0.CheckedChanged

        Try
            lblInputDenpyoDateDay.BackColor = GetBackColorOfInput(optSuitochoDayInputSettei0.Checked)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("入力欄イメージの背景色変更時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' スイチョウ_相手科目入力_チェック状態変更時処理
    ''' </summary>
    Private Sub optSuitochoAiteKamokuInputSettei0_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optSuitochoAiteKamokuInputSettei0.CheckedChanged

        Try
            lblInputAiteKamokuCode.BackColor = GetBackColorOfInput(optSuitochoAiteKamokuInputSettei0.Checked)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("入力欄イメージの背景色変更時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' スイチョウ_相手補助入力_チェック状態変更時処理
    ''' </summary>
    Private Sub optSuitochoAiteHojoInputSettei0_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optSuitochoAiteHojoInputSettei0.CheckedChanged

        Try
            lblInputAiteHojoCode.BackColor = GetBackColorOfInput(optSuitochoAiteHojoInputSettei0.Checked)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("入力欄イメージの背景色変更時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' スイチョウ_相手事業単位入力_チェック状態変更時処理
    ''' </summary>
    Private Sub optSuitochoAiteBumonInputSettei0_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optSuitochoAiteBumonInputSettei0.CheckedChanged

        Try
            ' Also fires when Load or btnClear set these options, but both skip a disabled panel,
            ' so the grey set on Load stays.
            lblInputAiteBumonCode.BackColor = GetBackColorOfInput(optSuitochoAiteBumonInputSettei0.Checked)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("入力欄イメージの背景色変更時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' スイチョウ_摘要入力_チェック状態変更時処理
    ''' </summary>
    Private Sub optSuitochoTekiyoInputSettei0_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optSuitochoTekiyoInputSettei2.CheckedChanged, optSuitochoTekiyoInputSettei0.CheckedChanged, optSuitochoTekiyoInputSettei1.CheckedChanged

        Try
            ' Attached to all three options, yet the color depends only on option 0: option 1 or 2
            ' gives the tinted color and option 0 the window color.
            lblInputTekiyo.BackColor = GetBackColorOfInput(optSuitochoTekiyoInputSettei0.Checked)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("入力欄イメージの背景色変更時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' スイチョウ_相手消費税区分_相手消費税入力_チェック状態変更時処理
    ''' </summary>
    Private Sub optSuitochoAiteInputKbnInputSettei0_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optSuitochoAiteInputKbnInputSettei0.CheckedChanged

        Try
            ' Runs only while the tax group is enabled, since Load and btnClear leave its options
            ' alone otherwise and disabled controls take no user input.
            lblInputAiteInputKbn.BackColor = GetBackColorOfInput(optSuitochoAiteInputKbnInputSettei0.Checked)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("入力欄イメージの背景色変更時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' スイチョウ_相手消費税区分_税率区分入力_チェック状態変更時処理
    ''' </summary>
    Private Sub optSuitochoAiteZeiritsuKbnInputSettei0_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optSuitochoAiteZeiritsuKbnInputSettei0.CheckedChanged

        Try
            lblInputAiteZeiritsuKbn.BackColor = GetBackColorOfInput(optSuitochoAiteZeiritsuKbnInputSettei0.Checked)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("入力欄イメージの背景色変更時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub
    ''' <summary>
    ''' スイチョウ_相手消費税区分_税区分入力_チェック状態変更時処理
    ''' </summary>
    Private Sub optSuitochoAiteKazeiKbnInputSettei0_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optSuitochoAiteKazeiKbnInputSettei0.CheckedChanged

        Try
            lblInputAiteKazeiKbn.BackColor = GetBackColorOfInput(optSuitochoAiteKazeiKbnInputSettei0.Checked)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("入力欄イメージの背景色変更時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' スイチョウ_相手消費税区分_請求区分入力_チェック状態変更時処理
    ''' </summary>
    Private Sub optSuitochoAiteSeikyuKbnInputSettei0_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optSuitochoAiteSeikyuKbnInputSettei0.CheckedChanged

        Try
            lblInputAiteSeikyuKbn.BackColor = GetBackColorOfInput(optSuitochoAiteSeikyuKbnInputSettei0.Checked)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("入力欄イメージの背景色変更時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' スイチョウ_内部取引区分_入力_チェック状態変更時処理
    ''' </summary>
    Private Sub optSuitochoNaibuTorihikiInputSettei0_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optSuitochoNaibuTorihikiInputSettei0.CheckedChanged

        Try
            lblInputNaibuTorihikiKbn.BackColor = GetBackColorOfInput(optSuitochoNaibuTorihikiInputSettei0.Checked)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("入力欄イメージの背景色変更時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' スイチョウ_拡張摘要入力のチェック状態変更時処理
    ''' </summary>
    Private Sub optSuitochoKakuchoTekiyoInputSettei0_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optSuitochoKakuchoTekiyoInputSettei0.CheckedChanged

        Try
            ' Uses GetBackColorOfKassei rather than GetBackColorOfInput, so this label switches
            ' between the window color and the control grey, the same grey used when the panel is
            ' disabled.
            lblInputKakuchoTekiyo.BackColor = GetBackColorOfKassei(optSuitochoKakuchoTekiyoInputSettei0.Checked)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("入力欄イメージの背景色変更時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' スイチョウ_付箋入力_チェック状態変更時処理
    ''' </summary>
    Private Sub optSuitochoFusenInputSettei0_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optSuitochoFusenInputSettei0.CheckedChanged

        Try
            lblInputFusen.BackColor = GetBackColorOfInput(optSuitochoFusenInputSettei0.Checked)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("入力欄イメージの背景色変更時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' スイチョウ_確認マーク入力_チェック状態変更時処理
    ''' </summary>
    Private Sub optSuitochoKakuninMarkInputSettei0_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optSuitochoKakuninMarkInputSettei0.CheckedChanged

        Try
            lblInputKakuninMark.BackColor = GetBackColorOfInput(optSuitochoKakuninMarkInputSettei0.Checked)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("入力欄イメージの背景色変更時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

#End Region

#Region " Public, Protected, Friend メソッド定義 "


#End Region

#Region " Private メソッド定義 "

    ''' <summary>
    ''' 入力中を表す色を取得する
    ''' </summary>
    Private Function GetBackColorOfInput(ByVal optButton As Boolean) As Color

        ' IIf evaluates both branches and returns Object, hence the CType. True gives
        ' SystemColors.Window and False the fixed RGB color 226,244,246; a checked option 0
        ' therefore means a Window-colored label.
        Return CType(IIf(optButton = True, SystemColors.Window, Color.FromArgb(226, 244, 246)), Color)

    End Function

    ''' <summary>
    ''' 活性状態を表す色を取得する
    ''' </summary>
    Private Function GetBackColorOfKassei(ByVal optButton As Boolean) As Color

        ' True gives SystemColors.Window and False SystemColors.Control; Load passes False to grey
        ' the labels of disabled groups.
        Return CType(IIf(optButton = True, SystemColors.Window, SystemColors.Control), Color)

    End Function


#End Region

#End Region

End Class
