' Lets the user choose a calculation period code ("1" to "4", named in KubunAndMeisho), an end
' month and, for code "3", a quarter; it derives the start month and, on F10, confirms, builds
' data and saves the choice. The basic-info row and the month table are fetched lazily through
' service gateways and cached for the form's life, and most calculations query that table by
' Kikbn, YukoKbn, Tsukisu and Tsuki. Load restores the saved state through one setShokiJotai
' method and only then sets _loadFlag, so radio events raised during restoration do nothing.
' ShihankiBuffer keeps a restored quarter's months so that reselecting that quarter brings them
' back.
Imports System.Collections
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Framework.UI

<Global.Jalnorex.Ixvorio.Framework.Library.Attribute.ClassVersionAttribute("1.2.9")> _
Partial Public Class frmZaiCfKeisanKikanSettei
    Inherits Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwFormBase

#Region "定数"

    ''' <summary>
    ''' 科目体系が異なっています。実行しますか？
    ''' </summary>
    Private Const CfSettingKamokuTaikei As String = "Zai_Con_CfSettingKamokuTaikei"
    ''' <summary>
    ''' Message key shown by CheckKakoNoJikkou with 18 placeholders: old and new from/to dates and
    ''' old and new period names.
    ''' </summary>
    Private Const CfKeisanKikanSettei2Time As String = "Zai_Con_CfKeisanKikanSettei2Time"
    ''' <summary>
    ''' 調整科目金額がクリアされます。よろしいですか？
    ''' </summary>
    Private Const CfChoseiKamokuClear As String = "Zai_Con_CfChoseiKamokuClear"
    ''' <summary>
    ''' 計算期間終了月の事業年度に取引が登録されていません。
    ''' </summary>
    Private Const ToJigyoNendoError As String = "Zai_Err_JigyonendoHanni"
    ''' <summary>
    ''' 計算期間の範囲が誤っています。
    ''' </summary>
    Private Const ErroeTsukiHanni As String = "Zai_Err_TsukiHanni"

    ''' <summary>
    ''' 出力月四半期区分
    ''' </summary>
    Private Const ShihanKiKbn As String = "SHIHANKI"
    ''' <summary>
    ''' 四半期の就任Fromの月
    ''' </summary>
    Private Const ShihanKiFrom As String = "FROM"
    ''' <summary>
    ''' 四半期の就任Toの月
    ''' </summary>
    Private Const ShihankiTo As String = "TO"

    ''' <summary>
    ''' Keys and values of the Hashtable that CheckKakoNoJikkou returns: SHORI holds JIKKOU or
    ''' SHINAI, and MESSAGE holds YES when ExecuteDataInyo must rebuild the table, NO otherwise.
    ''' </summary>
    Private Const ExecMessage As String = "MESSAGE"
    Private Const ExecShori As String = "SHORI"
    Private Const ExecJikkou As String = "JIKKOU"
    Private Const ExecShinai As String = "SHINAI"
    Private Const ExecYes As String = "YES"
    Private Const ExecNo As String = "NO"

    '出力月設定の表示位置
    Private Const TopHyouji As Integer = 128

    '出力月設定の非表示位置
    Private Const TopHihyouji As Integer = 88

    '決算月数
    Private Const IntKessanTsuki As Integer = 13

#End Region

#Region "プライベート変数"

    '基本情報
    Private _KeisanKikanInfo As ZaiBasicInfoData.M_ZaiBasicInfoRow = Nothing

    '月数
    Private _TsukisuData As CZaiTsukisuData.C_ZaiTsukisuDataTable = Nothing

    ''' <summary>
    ''' Built on first use by KubunAndMeisho and then reused.
    ''' </summary>
    Private _KubunAndMeisho As Hashtable = Nothing

    '半期、月次→四半期の保持用
    Private _ShihankiBuffer As Hashtable = Nothing

    'ロード済フラグ
    Private _loadFlag As Boolean = False

#End Region

#Region "プロパティ"

    ''' <summary>
    ''' 基本情報
    ''' </summary>
    Private ReadOnly Property KeisanKikanInfo() As ZaiBasicInfoData.M_ZaiBasicInfoRow
        Get
            ' Fetched once and cached; only the first row of the returned table is used, and any
            ' later change to the stored data is not seen until the form is reopened.
            If _KeisanKikanInfo Is Nothing Then
                Dim GetKeisanKikanGW As New ServiceGateway.ZaiCfKeisanKikanSetteiLogicGW
                Dim ds As ZaiBasicInfoData = GetKeisanKikanGW.GetKeisanKiKan(UserContext)
                _KeisanKikanInfo = ds.M_ZaiBasicInfo(0)

                Return _KeisanKikanInfo
            Else
                Return _KeisanKikanInfo
            End If
        End Get
    End Property

    ''' <summary>
    ''' 月数
    ''' </summary>
    Private ReadOnly Property TsukisuData() As CZaiTsukisuData.C_ZaiTsukisuDataTable
        Get
            ' Built once by calling the gateway with 1 and the saved ShiwakeInputKaishiTsuki, so
            ' the first access also loads KeisanKikanInfo.
            If _TsukisuData Is Nothing Then
                Dim getCTsukisuGW As New Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway.ZaiFwTsukisuCalcLogicGW
                Dim TukiInfoData As CZaiTsukisuData = getCTsukisuGW.GetTsukiInfoDBLess(UserContext, 1, KeisanKikanInfo.ShiwakeInputKaishiTsuki)

                '月数データ
                _TsukisuData = TukiInfoData.C_ZaiTsukisu

                Return _TsukisuData
            Else
                Return _TsukisuData
            End If
        End Get
    End Property

    ''' <summary>
    '''  期間コードと名称（日本語）のマッピング
    ''' </summary>
    Private ReadOnly Property KubunAndMeisho() As Hashtable
        Get
            ' Codes follow the radio order: the button whose name ends in n-1 stands for code n,
            ' e.g. optKeisanKikankbn2 is "3".
            If _KubunAndMeisho Is Nothing Then
                _KubunAndMeisho = New Hashtable
                _KubunAndMeisho.Add("1", "通期")
                _KubunAndMeisho.Add("2", "半期")
                _KubunAndMeisho.Add("3", "四半期")
                _KubunAndMeisho.Add("4", "月次")

                Return _KubunAndMeisho
            Else
                Return _KubunAndMeisho
            End If
        End Get
    End Property

    ''' <summary>
    ''' Stays Nothing unless the form was loaded in code "3"; optOutputMonthShihanki_CheckedChanged
    ''' branches on that.
    ''' </summary>
    Private Property ShihankiBuffer() As Hashtable
        Get
            Return _ShihankiBuffer
        End Get
        Set(ByVal value As Hashtable)
            _ShihankiBuffer = value
        End Set
    End Property

#End Region

#Region "コンストラクタ"

    Public Sub New()
        InitializeComponent()
    End Sub

#End Region

#Region "フォームモジュールレベル変数"

#End Region

#Region "フォームのメソッド"

#End Region

#Region "フォーム上のビルドイベント"

    ''' <summary>
    ''' 画面ロード
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub frmZaiCfKeisanKikanSettei_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' No saved period code: full-period defaults with the first flag True, so the end
            ' month may fall back to 13 instead of a saved month.
            If KeisanKikanInfo.IsKeisanKikankbnNull Then
                setShokiJotaiTsuki(True, False)
            Else
                ' Saved settings are reused only when both saved fiscal years exist and equal the
                ' client's current FromJigyoNendo and ToJigyoNendo; otherwise the full-period
                ' defaults apply.
                If (KeisanKikanInfo.IsFromCFJigyoNendoNull OrElse KeisanKikanInfo.IsToCFJigyoNendoNull) OrElse _
                    KeisanKikanInfo.FromCFJigyoNendo <> UserContext.Komonsaki.FromJigyoNendo OrElse _
                    KeisanKikanInfo.ToCFJigyoNendo <> UserContext.Komonsaki.ToJigyoNendo Then
                    '通期デフォルト(初期動作)
                    setShokiJotaiTsuki(False, False)
                Else
                    Dim kbn As String = KeisanKikanInfo.KeisanKikankbn

                    ' A code outside "1" to "4" sets none of the controls.
                    If kbn = "1" Then
                        '通期
                        setShokiJotaiTsuki(False, False)
                    ElseIf kbn = "2" Then
                        '半期
                        setShokiJotaiHanki()
                    ElseIf kbn = "3" Then
                        '四半期
                        setShokiJotaiShiHanki()
                    ElseIf kbn = "4" Then
                        '月次
                        setShokiJotaiGetsuji()
                    End If
                End If
            End If

            ' Quarter buttons the year's valid month count cannot fill are disabled once here;
            ' nothing enables them again.
            ChangeEnableDisableShihankiKbn()

            'フッタ制御
            uclBaseFunction.SF2KeyText = String.Empty
            uclBaseFunction.SF3KeyText = String.Empty
            ' SF2 and SF3 stay off until the end-month field gets focus.
            uclBaseFunction.SF2Enabled = False
            uclBaseFunction.SF3Enabled = False

            ' Set last, so CheckedChanged events raised by the setShokiJotai calls above return at
            ' once instead of recalculating.
            _loadFlag = True

        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面をロードするときにエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 計算期間ラジオ変更イベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub optKeisanKikankbn0_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles optKeisanKikankbn3.CheckedChanged, optKeisanKikankbn2.CheckedChanged, optKeisanKikankbn1.CheckedChanged, optKeisanKikankbn0.CheckedChanged
        'ロードが完了するまで処理を行わない
        If Not _loadFlag Then
            Exit Sub
        End If

        Dim ckInput As JalnorexRadioButton = CType(sender, JalnorexRadioButton)

        If ckInput.Checked = False Then
            '選択されていないラジオショートカットキーで再度呼ばれる時の判断
            Exit Sub
        End If

        If optKeisanKikankbn0.Checked Then
            '半期、月次→通期の場合に「計算終了月」を「決算月」にクリア
            setShokiJotaiTsuki(False, True)
        End If

        ' Half-year: the end month jumps to the month at count 6, or the last valid month when
        ' that row is missing.
        If optKeisanKikankbn1.Checked Then
            uclKeisanKikanTo.Value = GetHankiFromKeisanTsuki()
        End If

        ' Code is the sender's name suffix plus one, e.g. optKeisanKikankbn2 gives "3"; this call
        ' also shows or hides the quarter panel, so the Visible check below sees the new choice.
        ReCalculateFromKeisanTsuki((NullReplace.NInt(ckInput.Name.Substring(ckInput.Name.Length - 1, 1)) + 1).ToString)

        '出力月設定表示中の場合
        If (pnlOutputMonthShihanki.Visible) Then

            ' Entering quarter mode with quarter 1 selected resets the end month to the third
            ' valid month (suffix 0 plus one, times three), then recomputes the start.
            If optOutputMonthShihanki0.Checked Then
                ReCalculateToKeisanTsuki(NullReplace.NInt(optOutputMonthShihanki0.Name.Substring(optOutputMonthShihanki0.Name.Length - 1, 1)) + 1)
                '計算月と計算期間FROM再計算
                ReCalculateFromKeisanTsuki(getKeisanKikanKbnFromForm())
            End If

        End If
    End Sub

    ''' <summary>
    ''' 出力月設定ラジオ変更イベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub optOutputMonthShihanki_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles optOutputMonthShihanki3.CheckedChanged, optOutputMonthShihanki2.CheckedChanged, optOutputMonthShihanki1.CheckedChanged, optOutputMonthShihanki0.CheckedChanged
        'ロードが完了するまで処理を行わない
        If Not _loadFlag Then
            Exit Sub
        End If

        Dim ckInput As JalnorexRadioButton = CType(sender, JalnorexRadioButton)

        If ckInput.Checked = False Then
            '選択されていないラジオショートカットキーで再度呼ばれる時の判断
            Exit Sub
        End If

        ' No restored buffer: the end month becomes the last month of the chosen quarter, e.g.
        ' suffix 2 gives quarter 3 and row index 8 of the sorted valid months.
        If ShihankiBuffer Is Nothing Then
            '第１四半期以外を選択した場合は「計算月」を「決算月」にクリア
            ReCalculateToKeisanTsuki(NullReplace.NInt(ckInput.Name.Substring(ckInput.Name.Length - 1, 1)) + 1)
            '計算月と計算期間FROM再計算
            ReCalculateFromKeisanTsuki(getKeisanKikanKbnFromForm())
        Else
            ' SHIHANKI holds the restored quarter code; code minus one equals the suffix when the
            ' user returns to that quarter, and then the saved TO and FROM months are put back
            ' instead of recomputed.
            If (NullReplace.NInt(ShihankiBuffer(ShihanKiKbn)) - 1) = NullReplace.NInt(ckInput.Name.Substring(ckInput.Name.Length - 1, 1)) Then
                uclKeisanKikanTo.Value = NullReplace.NStr(ShihankiBuffer(ShihankiTo))
                txtKeisanTsukiFrom.Text = NullReplace.NStr(ShihankiBuffer(ShihanKiFrom))
            Else
                '第１四半期以外を選択した場合は「計算月」を「決算月」にクリア
                ReCalculateToKeisanTsuki(NullReplace.NInt(ckInput.Name.Substring(ckInput.Name.Length - 1, 1)) + 1)
                '計算月と計算期間FROM再計算
                ReCalculateFromKeisanTsuki(getKeisanKikanKbnFromForm())
            End If

        End If
    End Sub

    ''' <summary>
    ''' 計算月変更後イベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub uclKeisanKikanTo_KeyExit(ByVal sender As System.Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles uclKeisanKikanTo.KeyExit
        ' The start month is recomputed only after the end month passes validation; on failure the
        ' error is shown and focus stays on the field.
        If IsValidInputData() Then
            ReCalculateFromKeisanTsuki(getKeisanKikanKbnFromForm())
        End If
    End Sub

    ''' <summary>
    ''' 計算月入力時イベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub uclKeisanKikanTo_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uclKeisanKikanTo.Enter
        'フッタ制御
        uclBaseFunction.SF2KeyText = "案内前進"
        uclBaseFunction.SF3KeyText = "案内後退"
        ' The SF2 and SF3 handlers page this field's guide, so they are enabled only while it has
        ' focus; Leave and Load turn them off again.
        uclBaseFunction.SF2Enabled = True
        uclBaseFunction.SF3Enabled = True
    End Sub

    ''' <summary>
    ''' 計算月退去時イベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub uclKeisanKikanTo_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uclKeisanKikanTo.Leave
        'フッタ制御
        uclBaseFunction.SF2KeyText = String.Empty
        uclBaseFunction.SF3KeyText = String.Empty
        uclBaseFunction.SF2Enabled = False
        uclBaseFunction.SF3Enabled = False
    End Sub

    ''' <summary>
    ''' 計算月入力後イベント
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclKeisanKikanTo_GuideSelected(ByVal SelectData As System.Data.DataSet) Handles uclKeisanKikanTo.GuideSelected
        ' After a guide pick, validate and recompute the start, then move focus to the checked
        ' period radio, which also fires Leave and clears SF2 and SF3.
        If IsValidInputData() Then
            ReCalculateFromKeisanTsuki(getKeisanKikanKbnFromForm())

            If optKeisanKikankbn0.Checked Then
                optKeisanKikankbn0.Focus()
            ElseIf optKeisanKikankbn1.Checked Then
                optKeisanKikankbn1.Focus()
            ElseIf optKeisanKikankbn2.Checked Then
                optKeisanKikankbn2.Focus()
            ElseIf optKeisanKikankbn3.Checked Then
                optKeisanKikankbn3.Focus()
            End If

        End If
    End Sub

    ''' <summary>
    ''' ファンクション押下処理(SF2 案内前進)
    ''' </summary>
    Private Sub uclBaseFunction_SF2KeyDown() Handles uclBaseFunction.SF2KeyDown
        Try
            uclKeisanKikanTo.PageScroll(True)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("案内前進処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' ファンクション押下処理(SF3 案内後退)
    ''' </summary>
    Private Sub uclBaseFunction_SF3KeyDown() Handles uclBaseFunction.SF3KeyDown
        Try
            uclKeisanKikanTo.PageScroll(False)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("案内後退処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' ファンクション押下処理(F10 開始)
    ''' </summary>
    Private Sub frmZaiCfKeisanKikanSettei_F10KeyDown() Handles uclBaseFunction.F10KeyDown
        Try
            ' Validation runs before any dialog, so an invalid end month shows only the input
            ' error.
            If Not IsValidInputData() Then
                Exit Sub
            End If

            ' Up to two confirmations; anything but SHORI = JIKKOU, including a missing key,
            ' leaves without changing data.
            Dim controlObj As Hashtable = CheckKakoNoJikkou()

            If Not NullReplace.NStr(controlObj(ExecShori)).Equals(ExecJikkou) Then
                Exit Sub
            End If

            ' May show the adjustment-amount question and clear amounts; see
            ' CheckChoseiKamokuKingakuClear for when.
            Dim resultChoseiKamoku As Boolean = CheckChoseiKamokuKingakuClear()

            '財務データ作成処理
            ExecuteDataInyo(NullReplace.NStr(controlObj(ExecMessage)))

            '計算期間、出力期間、決算月を更新
            Dim setKeisanKikanGW As New ServiceGateway.ZaiCfKeisanKikanSetteiLogicGW

            ' The settings are saved and the form closed only after data creation returned; an
            ' exception in either step skips both and shows the error.
            setKeisanKikanGW.UpdateJikkoKikanSettei(UserContext, getKeisanKikanKbnFromForm(), getShihankiKbnFromForm(), NullReplace.NInt(txtKeisanTsukiFrom.Value), NullReplace.NInt(uclKeisanKikanTo.Value))
            Me.CloseMe()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("開始ボタン押下処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' ファンクション押下イベント(F12 終了)
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclBaseFunction_F12KeyDown() Handles uclBaseFunction.F12KeyDown
        Try
            Me.CloseMe()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面終了処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' ファンクション押下処理(SF12 システム全終了)
    ''' </summary>
    Private Sub uclBaseFunction_SF12KeyDown() Handles uclBaseFunction.SF12KeyDown
        Try
            FormController.Instance.AllClose()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("システム全終了時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

#End Region

#Region "クラスのメソッド"

#Region "画面コントロール周りのメソッド"

#End Region

#End Region

#Region "本処理に関連するメソッド"

    ''' <summary>
    ''' 計算期間ラジオボタンの選択肢を取得する
    ''' </summary>
    ''' <returns></returns>
    Private Function getKeisanKikanKbnFromForm() As String
        Dim tempName As String = ""
        Dim ck As JalnorexRadioButton = Nothing
        ' The first checked radio found in the panel wins.
        For Each ct As Control In pnlKeisanKikankbn.Controls
            If TypeOf ct Is JalnorexRadioButton Then
                ck = CType(ct, JalnorexRadioButton)
                If ck.Checked Then
                    tempName = ck.Name
                    Exit For
                End If
            End If
        Next

        ' Name suffix plus one, e.g. optKeisanKikankbn3 gives "4".
        Return (NullReplace.NInt(tempName.Substring(tempName.Length - 1, 1)) + 1).ToString
    End Function

    ''' <summary>
    ''' 出力月四半期区分の選択肢を取得する
    ''' </summary>
    ''' <returns></returns>
    Private Function getShihankiKbnFromForm() As String
        Dim tempName As String = ""
        Dim ck As JalnorexRadioButton = Nothing
        For Each ct As Control In pnlOutputMonthShihanki.Controls
            If TypeOf ct Is JalnorexRadioButton Then
                ck = CType(ct, JalnorexRadioButton)
                If ck.Checked Then
                    tempName = ck.Name
                    Exit For
                End If
            End If
        Next

        ' Same suffix-plus-one rule over the quarter panel, e.g. optOutputMonthShihanki1 gives
        ' "2".
        Return (NullReplace.NInt(tempName.Substring(tempName.Length - 1, 1)) + 1).ToString
    End Function

    ''' <summary>
    ''' 初期状態：計算期間が「通期」の場合
    ''' </summary>
    ''' <param name="keisanKikanFlg"></param>
    Private Sub setShokiJotaiTsuki(ByVal keisanKikanFlg As Boolean, ByVal keisanKikanRadioChangeFlg As Boolean)
        '計算期間
        optKeisanKikankbn0.Checked = True
        'パネル非表示
        changeShowHideShihankiPnl(False)
        '今事業年度決算月を計算終了月とする
        Dim tempTsuki As Integer = IntKessanTsuki
        '事業年度の年度数
        Dim basicCheck() As CZaiTsukisuData.C_ZaiTsukisuRow = _
            CType(TsukisuData.Select("Tsukisu = " & tempTsuki & " AND YukoKbn = FALSE"), CZaiTsukisuData.C_ZaiTsukisuRow())
        ' Non-zero when a row with count 13 exists but is marked not valid; then the end month
        ' comes from the last valid Kikbn 1 row returned rather than from 13.
        If basicCheck.Length Then
            Dim getTukis() As CZaiTsukisuData.C_ZaiTsukisuRow = _
                CType(TsukisuData.Select("kikbn = " & 1 & " AND YukoKbn = TRUE"), CZaiTsukisuData.C_ZaiTsukisuRow())
            'DBの最後の月次を取得
            Dim lastTsuki As Integer = getTukis(getTukis.Length - 1).Tsuki
            ' On a radio change that last valid month is used; on load the saved end month from
            ' getToKeisanTsuki is shown.
            If keisanKikanRadioChangeFlg Then
                uclKeisanKikanTo.Value = lastTsuki
            Else
                Dim tempToTsuki As Integer = getToKeisanTsuki()
                If lastTsuki = tempToTsuki Then
                    uclKeisanKikanTo.Value = lastTsuki
                Else
                    uclKeisanKikanTo.Value = tempToTsuki
                End If
            End If
        Else
            'DB中に会計月が無ければ
            If keisanKikanRadioChangeFlg Then
                uclKeisanKikanTo.Value = tempTsuki
            Else
                ' The start month is then computed with code "1", which ignores the end month and
                ' converts the client's FromJigyoNendo.
                If Not keisanKikanFlg Then
                    uclKeisanKikanTo.Value = getToKeisanTsuki()
                Else
                    uclKeisanKikanTo.Value = tempTsuki
                End If
            End If
        End If

        '計算期間
        txtKeisanTsukiFrom.Text = (getFromKeisanTsuki("1", tempTsuki)).ToString
    End Sub

    ''' <summary>
    ''' 初期状態：計算期間が「半期」の場合
    ''' </summary>
    Private Sub setShokiJotaiHanki()
        '計算期間
        optKeisanKikankbn1.Checked = True
        'パネル非表示
        changeShowHideShihankiPnl(False)
        '保存している計算終了月をセットする
        Dim tempKeisanTsuki As Integer = getToKeisanTsuki()

        ' The saved code is "2" here, so the start lies five month counts before the end.
        uclKeisanKikanTo.Value = tempKeisanTsuki
        '計算期間
        txtKeisanTsukiFrom.Text = (getFromKeisanTsuki(KeisanKikanInfo.KeisanKikankbn, tempKeisanTsuki)).ToString
    End Sub

    ''' <summary>
    ''' 初期状態：計算期間が「四半期」の場合
    ''' </summary>
    Private Sub setShokiJotaiShiHanki()
        'バッファ作成
        ShihankiBuffer = New Hashtable
        '計算期間
        optKeisanKikankbn2.Checked = True
        'パネル表示
        changeShowHideShihankiPnl(True)
        '計算終了月を設定する
        Dim shihankiFromTsuki As Integer
        Dim shihankiToTsuki As Integer
        '期間区分
        Select Case KeisanKikanInfo.ShihankiKbn
            ' Checking the quarter radio raises no recalculation because _loadFlag is still False;
            ' the saved quarter code is buffered for later reselection.
            Case "1"
                optOutputMonthShihanki0.Checked = True
                ShihankiBuffer.Add(ShihanKiKbn, "1")
            Case "2"
                optOutputMonthShihanki1.Checked = True
                ShihankiBuffer.Add(ShihanKiKbn, "2")
            Case "3"
                optOutputMonthShihanki2.Checked = True
                ShihankiBuffer.Add(ShihanKiKbn, "3")
            Case "4"
                optOutputMonthShihanki3.Checked = True
                ShihankiBuffer.Add(ShihanKiKbn, "4")
        End Select
        ' The end month is the saved one, not recomputed from the quarter; it and the derived
        ' start are buffered under TO and FROM.
        shihankiToTsuki = getToKeisanTsuki()

        uclKeisanKikanTo.Value = shihankiToTsuki
        ShihankiBuffer.Add(ShihankiTo, shihankiToTsuki)
        '計算期間
        shihankiFromTsuki = getFromKeisanTsuki(KeisanKikanInfo.KeisanKikankbn, shihankiToTsuki)

        txtKeisanTsukiFrom.Text = shihankiFromTsuki.ToString
        ShihankiBuffer.Add(ShihanKiFrom, shihankiFromTsuki)

    End Sub

    ''' <summary>
    ''' 初期状態：計算期間が「月次」の場合
    ''' </summary>
    Private Sub setShokiJotaiGetsuji()
        '計算期間
        optKeisanKikankbn3.Checked = True
        'パネル非表示
        changeShowHideShihankiPnl(False)
        '保存している計算終了月をセットする
        Dim tempKeisanTsuki As Integer = getToKeisanTsuki()
        ' Code "4" makes the start month equal to the end month.
        uclKeisanKikanTo.Value = tempKeisanTsuki
        '計算期間
        txtKeisanTsukiFrom.Text = (getFromKeisanTsuki(KeisanKikanInfo.KeisanKikankbn, tempKeisanTsuki)).ToString
    End Sub

    ''' <summary>
    ''' 保存している計算期間を取得する
    ''' </summary>
    ''' <returns></returns>
    Private Function getToKeisanTsuki() As Integer
        '決算月指定区分が決算月となっていれば
        If KeisanKikanInfo.KessanTsukiShiteiKbn = "1" Then
            ' When KessanTsukiShiteiKbn is "1", the saved end date is not read and 13 is returned
            ' directly.
            Return IntKessanTsuki
        End If
        Dim keisanKikanTsuki As Integer = 0
        Dim keisaiKikanTo As Date = Nothing
        keisaiKikanTo = KeisanKikanInfo.KeisanKikanTo
        Dim shiwakeInputKaishiTsuki As Integer = KeisanKikanInfo.ShiwakeInputKaishiTsuki
        Dim GetTsukisConvertGW As New Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway.ZaiFwTsukisuCalcLogicGW
        ' Converts the saved end date into a month value relative to the input start month; 0
        ' means no match.
        keisanKikanTsuki = GetTsukisConvertGW.ConvertNengetsuToTsukiDBLess(UserContext, keisaiKikanTo, shiwakeInputKaishiTsuki)
        '計算期間がDBに登録されていない時、後者に入ったとき
        '一年目事業年度の決算月(決算月をDB検索)
        If keisanKikanTsuki = 0 Then
            ' Fallback: converts the client's ToJigyoNendo through the DB-backed conversion.
            keisanKikanTsuki = GetTsukisConvertGW.ConvertNengetsuToTsuki(UserContext, UserContext.Komonsaki.ToJigyoNendo)
        End If

        Return keisanKikanTsuki
    End Function

    ''' <summary>
    ''' 計算期間Fromを計算する
    ''' </summary>
    ''' <param name="keisanKikanKbn">計算期間区分</param>
    ''' <param name="toKeisanTsuki">計算終了月</param>
    ''' <returns></returns>
    Private Function getFromKeisanTsuki(ByVal keisanKikanKbn As String, ByVal toKeisanTsuki As Integer) As Integer
        Dim result As Integer = 0
        Select Case keisanKikanKbn
            ' Full period: the start is the client's FromJigyoNendo converted to a month, and
            ' toKeisanTsuki is ignored; the Else branch does the same.
            Case "1"
                Dim getTukisConvertGW As New Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway.ZaiFwTsukisuCalcLogicGW
                result = getTukisConvertGW.ConvertNengetsuToTsukiDBLess(UserContext, UserContext.Komonsaki.FromJigyoNendo, KeisanKikanInfo.ShiwakeInputKaishiTsuki)
            Case "2"
                ' Half-year: five counts back, so an end at count 12 starts at count 7, six months
                ' inclusive.
                result = getFromKeisanTsukiForHankiShihanki(5, toKeisanTsuki)
            Case "3"
                ' Quarter: steps back by the end month's position within its quarter (0, 1 or 2)
                ' from getGensanTsukisu.
                result = getFromKeisanTsukiForHankiShihanki(getGensanTsukisu(keisanKikanKbn, toKeisanTsuki), toKeisanTsuki)
            Case "4"
                result = toKeisanTsuki
            Case Else
                Dim getTukisConvertGW As New Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway.ZaiFwTsukisuCalcLogicGW
                result = getTukisConvertGW.ConvertNengetsuToTsukiDBLess(UserContext, UserContext.Komonsaki.FromJigyoNendo, KeisanKikanInfo.ShiwakeInputKaishiTsuki)
        End Select

        Return result
    End Function

    ''' <summary>
    ''' 半期・四半期の計算FROMを計算する
    ''' </summary>
    ''' <param name="gensanTsukisu">減算月数</param>
    ''' <param name="toKeisanTsuki">計算終了月</param>
    ''' <returns></returns>
    Private Function getFromKeisanTsukiForHankiShihanki(ByVal gensanTsukisu As Integer, ByVal toKeisanTsuki As Integer) As Integer
        Dim tempToKeisanTsuki = toKeisanTsuki
        Dim tempToTukisu As Integer

        Dim getTukisConvertGW As New Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway.ZaiFwTsukisuCalcLogicGW
        ' Turns the end month into its month count so the subtraction below works on counts.
        tempToTukisu = getTukisConvertGW.ConvertTsukiToTsukisuDBLess(UserContext, 1, tempToKeisanTsuki, KeisanKikanInfo.ShiwakeInputKaishiTsuki)

        ' Count 13 is treated as 12, e.g. a half-year ending at 13 goes 13 to 12 to 7.
        If tempToTukisu = IntKessanTsuki Then
            tempToTukisu = 12
        End If
        ' Clamped to count 1 when the subtraction would reach zero or below, e.g. count 4 minus 5
        ' gives 1.
        If (tempToTukisu - gensanTsukisu) > 0 Then
            tempToTukisu = tempToTukisu - gensanTsukisu
        Else
            tempToTukisu = 1
        End If

        Dim TsukisuRow() As DataRow
        ' Maps the count back to a month among the valid Kikbn 1 rows; the first match is used.
        TsukisuRow = TsukisuData.Select("Kikbn = 1 AND YukoKbn = True AND Tsukisu = " & tempToTukisu.ToString)

        If TsukisuRow.Length > 0 Then
            Return (CType(TsukisuRow(0), CZaiTsukisuData.C_ZaiTsukisuRow)).Tsuki
        Else
            '計算FROM期間取得
            Return getTukisConvertGW.ConvertNengetsuToTsukiDBLess(UserContext, UserContext.Komonsaki.FromJigyoNendo, KeisanKikanInfo.ShiwakeInputKaishiTsuki)
        End If
    End Function

    ''' <summary>
    ''' 出力月設定の表示・非表示処理
    ''' </summary>
    ''' <param name="visible">表示</param>
    Private Sub changeShowHideShihankiPnl(ByVal visible As Boolean)
        ' pnlKeisanTsuki moves to TopHyouji (128) when the quarter panel shows and to TopHihyouji
        ' (88) when it is hidden.
        If visible Then
            pnlOutputMonthShihanki.Visible = True
            pnlKeisanTsuki.Top = TopHyouji
        Else
            pnlOutputMonthShihanki.Visible = False
            pnlKeisanTsuki.Top = TopHihyouji
        End If
    End Sub

    ''' <summary>
    ''' 計算月と計算期間FROM再計算
    ''' </summary>
    ''' <param name="keisanKikanKbn">計算期間区分</param>
    Private Sub ReCalculateFromKeisanTsuki(ByVal keisanKikanKbn As String)
        ' The current end month, read before the panel toggles below.
        Dim tempToKeisanTsuki As Integer = NullReplace.NInt(uclKeisanKikanTo.Value)

        ' Only code "3" shows the quarter panel; an unknown code leaves the panel as it is.
        Select Case keisanKikanKbn
            Case "1"
                changeShowHideShihankiPnl(False)
            Case "2"
                changeShowHideShihankiPnl(False)
            Case "3"
                changeShowHideShihankiPnl(True)
            Case "4"
                changeShowHideShihankiPnl(False)
        End Select
        ' With an empty end field the old start month is kept.
        If Not uclKeisanKikanTo.Value Is Nothing AndAlso Not String.Empty.Equals(uclKeisanKikanTo.Value) Then
            txtKeisanTsukiFrom.Value = getFromKeisanTsuki(keisanKikanKbn, tempToKeisanTsuki)
        End If

    End Sub

    ''' <summary>
    ''' 過去の実行有無をチェック
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function CheckKakoNoJikkou() As Hashtable
        Dim controlObj As New Hashtable
        Dim continueFlg As Boolean = True

        ' Previous run with a differing account system ID: ask first. Any answer but Yes returns
        ' SHINAI at once; Yes records JIKKOU and YES and clears continueFlg, so a second Yes
        ' cannot Add the keys again, which Hashtable would reject.
        If Not KeisanKikanInfo.IsJikkouKbnNull AndAlso _
            KeisanKikanInfo.KamokuTaikeiID <> KeisanKikanInfo.CFKamokuTaikeiID Then

            Dim resulst As DialogResult = UIUtil.ShowMessage(UserContext, CfSettingKamokuTaikei, "", "", "", "", "", "")

            If resulst = DialogResult.Yes Then
                controlObj.Add(ExecShori, ExecJikkou)
                controlObj.Add(ExecMessage, ExecYes)
                continueFlg = False
            Else
                controlObj.Add(ExecShori, ExecShinai)
                Return controlObj
            End If
        End If


        ' A saved code exists: build 18 placeholders, with old from/to dates (gg1 to dd2), old
        ' period name (ki1), new from/to dates taken from the form (gg3 to dd4) and new period
        ' name (ki2).
        If Not KeisanKikanInfo.IsKeisanKikankbnNull Then
            Dim messageParamater(17) As MessageParameter
            Dim tempDateUtil As New DateUtil
            Dim getOldDate As JapaneseEra = tempDateUtil.ToJapaneseEra(KeisanKikanInfo.KeisanKikanFrom)

            messageParamater(0) = New MessageParameter
            messageParamater(0).Parameter = "gg1"
            messageParamater(0).ChangeString = String.Format("{0,2}", getOldDate.Era)
            messageParamater(1) = New MessageParameter
            messageParamater(1).Parameter = "yy1"
            ' Year is padded to width 2 and " 1" is replaced, so era year 1 shows as 元 while 12
            ' stays "12".
            messageParamater(1).ChangeString = String.Format("{0,2}", getOldDate.Year).Replace(" 1", "元")
            messageParamater(2) = New MessageParameter
            messageParamater(2).Parameter = "mm1"
            messageParamater(2).ChangeString = String.Format("{0,2}", getOldDate.Month)
            messageParamater(3) = New MessageParameter
            messageParamater(3).Parameter = "dd1"
            messageParamater(3).ChangeString = String.Format("{0,2}", getOldDate.Day)

            Dim getToGetsuJi As JapaneseEra = tempDateUtil.ToJapaneseEra(KeisanKikanInfo.KeisanKikanTo)

            messageParamater(4) = New MessageParameter
            messageParamater(4).Parameter = "gg2"
            messageParamater(4).ChangeString = String.Format("{0,2}", getToGetsuJi.Era)
            messageParamater(5) = New MessageParameter
            messageParamater(5).Parameter = "yy2"
            messageParamater(5).ChangeString = String.Format("{0,2}", getToGetsuJi.Year).Replace(" 1", "元")
            messageParamater(6) = New MessageParameter
            messageParamater(6).Parameter = "mm2"
            messageParamater(6).ChangeString = String.Format("{0,2}", getToGetsuJi.Month)
            messageParamater(7) = New MessageParameter
            messageParamater(7).Parameter = "dd2"
            messageParamater(7).ChangeString = String.Format("{0,2}", getToGetsuJi.Day)
            messageParamater(8) = New MessageParameter
            messageParamater(8).Parameter = "ki1"
            messageParamater(8).ChangeString = NullReplace.NStr(KubunAndMeisho(KeisanKikanInfo.KeisanKikankbn))

            Dim calcTsukiGetsuJiGW As New Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway.ZaiFwTsukisuCalcLogicGW
            ' The new dates come from the start-month textbox and the end-month field, each
            ' converted relative to ShiwakeInputKaishiTsuki.
            Dim KeisanTsuki As Date = calcTsukiGetsuJiGW.GetTsukiFromDateDBLess(UserContext, 1, NullReplace.NInt(txtKeisanTsukiFrom.Text), KeisanKikanInfo.ShiwakeInputKaishiTsuki)
            Dim getNewDate As JapaneseEra = tempDateUtil.ToJapaneseEra(KeisanTsuki)

            messageParamater(9) = New MessageParameter
            messageParamater(9).Parameter = "gg3"
            messageParamater(9).ChangeString = String.Format("{0,2}", getNewDate.Era)
            messageParamater(10) = New MessageParameter
            messageParamater(10).Parameter = "yy3"
            messageParamater(10).ChangeString = String.Format("{0,2}", getNewDate.Year).Replace(" 1", "元")
            messageParamater(11) = New MessageParameter
            messageParamater(11).Parameter = "mm3"
            messageParamater(11).ChangeString = String.Format("{0,2}", getNewDate.Month)
            messageParamater(12) = New MessageParameter
            messageParamater(12).Parameter = "dd3"
            messageParamater(12).ChangeString = String.Format("{0,2}", getNewDate.Day)

            Dim TsukiToGetsuji As Date = calcTsukiGetsuJiGW.GetTsukiToDateDBLess(UserContext, 1, NullReplace.NInt(uclKeisanKikanTo.Value), KeisanKikanInfo.ShiwakeInputKaishiTsuki)

            Dim getToNewDate As JapaneseEra = tempDateUtil.ToJapaneseEra(TsukiToGetsuji)

            messageParamater(13) = New MessageParameter
            messageParamater(13).Parameter = "gg4"
            messageParamater(13).ChangeString = String.Format("{0,2}", getToNewDate.Era)
            messageParamater(14) = New MessageParameter
            messageParamater(14).Parameter = "yy4"
            messageParamater(14).ChangeString = String.Format("{0,2}", getToNewDate.Year).Replace(" 1", "元")
            messageParamater(15) = New MessageParameter
            messageParamater(15).Parameter = "mm4"
            messageParamater(15).ChangeString = String.Format("{0,2}", getToNewDate.Month)
            messageParamater(16) = New MessageParameter
            messageParamater(16).Parameter = "dd4"
            messageParamater(16).ChangeString = String.Format("{0,2}", getToNewDate.Day)

            '測定単位
            messageParamater(17) = New MessageParameter
            messageParamater(17).Parameter = "ki2"
            Dim getNewKbn = getKeisanKikanKbnFromForm()
            messageParamater(17).ChangeString = NullReplace.NStr(KubunAndMeisho(getNewKbn))

            Dim resulst As DialogResult = UIUtil.ShowMessage(UserContext, CfKeisanKikanSettei2Time, messageParamater)

            ' Yes after the first dialog already set JIKKOU leaves the table as it is; No replaces
            ' everything with SHINAI; any other result keeps whatever was there, which may be
            ' nothing.
            If resulst = DialogResult.Yes AndAlso continueFlg <> False Then
                controlObj.Add(ExecShori, ExecJikkou)
                controlObj.Add(ExecMessage, ExecNo)
            ElseIf resulst = DialogResult.No Then
                controlObj.Clear()
                controlObj.Add(ExecShori, ExecShinai)
            End If
        Else
            ' No saved code: proceed without a second dialog. Clear drops a YES set by the first
            ' dialog, so MESSAGE becomes NO.
            controlObj.Clear()
            controlObj.Add(ExecShori, ExecJikkou)
            controlObj.Add(ExecMessage, ExecNo)
        End If

        Return controlObj
    End Function

    ''' <summary>
    ''' 調整科目金額クリア確認
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function CheckChoseiKamokuKingakuClear() As Boolean
        ' Asks only when a previous run exists and both account system IDs match; a No answer
        ' calls ClearChoseiKamokuKingaku, a Yes does not, and both return True.
        If Not KeisanKikanInfo.IsJikkouKbnNull Then
            If KeisanKikanInfo.KamokuTaikeiID = KeisanKikanInfo.CFKamokuTaikeiID Then

                Dim result As DialogResult = UIUtil.ShowMessage(UserContext, CfChoseiKamokuClear, "", "", "", "", "", "")

                If result = DialogResult.No Then
                    Dim ClearKamokuGW As New ServiceGateway.ZaiCfKeisanKikanSetteiLogicGW

                    Dim n As Integer = ClearKamokuGW.ClearChoseiKamokuKingaku(UserContext)

                    Return True
                Else
                    Return True
                End If
            End If
        ElseIf KeisanKikanInfo.IsJikkouKbnNull OrElse KeisanKikanInfo.KamokuTaikeiID <> KeisanKikanInfo.CFKamokuTaikeiID Then
            Return True
        End If

    End Function

    ''' <summary>
    ''' 財務データ作成
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub ExecuteDataInyo(ByVal refreshKamokuTaikei As String)
        Dim tempUtil As New ServiceGateway.ZaiCfZaimuInyoLogicGW

        ' The table is created on a first run (JikkouKbn null) or when the account-system question
        ' was answered Yes.
        If KeisanKikanInfo.IsJikkouKbnNull OrElse refreshKamokuTaikei.Equals(ExecYes) Then
            tempUtil.CreateCfTable(UserContext)
        End If
        Dim getTukisuGW As New Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway.ZaiFwTsukisuCalcLogicGW
        ' Start and end months are converted to month counts with the DB-backed conversion before
        ' being passed to ZaiDataInyo.
        Dim fromTukisu = getTukisuGW.ConvertTsukiToTsukisu(UserContext, 1, NullReplace.NInt(txtKeisanTsukiFrom.Text))
        Dim toTukisu = getTukisuGW.ConvertTsukiToTsukisu(UserContext, 1, NullReplace.NInt(uclKeisanKikanTo.Value))

        tempUtil.ZaiDataInyo(UserContext, fromTukisu, toTukisu)

    End Sub

    ''' <summary>
    ''' 計算月再計算
    ''' </summary>
    ''' <param name="shihankiKbn">出力月_四半期区分</param>
    Private Sub ReCalculateToKeisanTsuki(ByVal shihankiKbn As Integer)
        ' Valid Kikbn 1 rows without count 13, ordered by SortNumber.
        Dim keisanTsukis() As CZaiTsukisuData.C_ZaiTsukisuRow = _
                CType(TsukisuData.Select("Kikbn = 1 AND YukoKbn = True AND Tsukisu <> 13", "SortNumber"), CZaiTsukisuData.C_ZaiTsukisuRow())
        ' Quarter n ends at the 3n-th valid month, e.g. quarter 2 uses index 5.
        shihankiKbn = shihankiKbn * 3
        ' A short year takes its last valid month instead, e.g. 8 months and quarter 3 use index
        ' 7.
        If keisanTsukis.Length < shihankiKbn Then
            '該当月が無い場合は期中の最後の月
            uclKeisanKikanTo.Value = keisanTsukis(keisanTsukis.Length - 1).Tsuki
        Else
            uclKeisanKikanTo.Value = keisanTsukis(shihankiKbn - 1).Tsuki
        End If
    End Sub

    ''' <summary>
    ''' 四半期ラジオボタン初期化
    ''' </summary>
    Private Sub ChangeEnableDisableShihankiKbn()
        ' Valid months without count 13: 9 or fewer disables quarter 4, 6 or fewer also quarter 3,
        ' 3 or fewer also quarter 2; e.g. 7 months leave quarters 1 to 3 enabled.
        Dim result() As DataRow = TsukisuData.Select("Kikbn = 1 AND YukoKbn = True AND Tsukisu <> 13")
        Select Case result.Length
            Case Is <= 9
                optOutputMonthShihanki3.Enabled = False
                If result.Length <= 6 Then
                    optOutputMonthShihanki2.Enabled = False

                End If
                If result.Length <= 3 Then
                    optOutputMonthShihanki1.Enabled = False
                End If
        End Select
    End Sub

    ''' <summary>
    ''' 入力チェック
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function IsValidInputData() As Boolean
        '計算月入力チェック
        If IsNothing(uclKeisanKikanTo.Value) Then
            ' Each check stops at its first failure: show the message, mark the field, focus it
            ' and return False.
            UIUtil.ShowMessage(UserContext, ErroeTsukiHanni, "", "", "", "", "", "")
            uclKeisanKikanTo.SetError()
            uclKeisanKikanTo.Focus()
            Return False
        End If

        '事業年度内の月の入力チェック
        Dim tukiCustomDLG As New Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway.ZaiFwTsukisuCalcLogicGW
        ' The gateway decides whether the end month is usable; False shows ToJigyoNendoError.
        Dim hasTsukisu As Boolean = tukiCustomDLG.HasTsukiInputCheck(UserContext, 1, NullReplace.NInt(uclKeisanKikanTo.Value))
        If hasTsukisu = False Then
            UIUtil.ShowMessage(UserContext, ToJigyoNendoError, "", "", "", "", "", "")
            uclKeisanKikanTo.SetError()
            uclKeisanKikanTo.Focus()
            Return False
        End If

        '四半期を選んでいるときにDBの最後の月が選択対象だったら
        If NullReplace.NInt(uclKeisanKikanTo.Value) = IntKessanTsuki AndAlso optKeisanKikankbn2.Checked Then
            ' End month 13 is refused in quarter mode, matching ReCalculateToKeisanTsuki, which
            ' excludes count 13 rows.
            UIUtil.ShowMessage(UserContext, ErroeTsukiHanni, "", "", "", "", "", "")
            uclKeisanKikanTo.SetError()
            uclKeisanKikanTo.Focus()
            Return False
        End If

        Return True
    End Function

    ''' <summary>
    ''' 減算月数を取得します
    ''' </summary>
    ''' <param name="keisanKikanKbn">計算期間区分</param>
    ''' <param name="tsukisu">計算終了 月数</param>
    Private Function getGensanTsukisu(ByVal keisanKikanKbn As String, ByVal tsukisu As Integer) As Integer

        Dim result As Integer = 0
        Dim SortTsukisuRow(), RootRow() As CZaiTsukisuData.C_ZaiTsukisuRow

        SortTsukisuRow = CType(TsukisuData.Select("Kikbn = 1 AND YukoKbn = True AND Tsukisu <> 13", "SortNumber"), CZaiTsukisuData.C_ZaiTsukisuRow())
        ' The end month is matched by its Tsuki value; with no match the result stays 0, so the
        ' period starts at the end month's own count.
        RootRow = CType(TsukisuData.Select("Kikbn = 1 AND YukoKbn = True AND Tsuki = " & tsukisu.ToString), CZaiTsukisuData.C_ZaiTsukisuRow())
        If RootRow.Length > 0 Then

            ' Count 13 is treated as 12, so a quarter ending at 13 is placed at the last position
            ' of the 12 regular counts.
            Dim TargetTsukisu As Integer = RootRow(0).Tsukisu

            If TargetTsukisu = IntKessanTsuki Then
                TargetTsukisu = 12
            End If

            ' The result ends as the target's index mod 3: index 4 gives 1, so an end at count 5
            ' starts at count 4, and index 11 gives 2, so count 12 starts at 10.
            For idx As Integer = 0 To SortTsukisuRow.Length - 1
                If SortTsukisuRow(idx).Tsukisu = TargetTsukisu Then
                    Exit For
                Else
                    result = result + 1
                    If result = 3 Then
                        result = 0
                    End If
                End If
            Next
        End If

        Return result
    End Function

    ''' <summary>
    ''' 計算終了月を取得します
    ''' </summary>
    ''' <returns></returns>
    Private Function GetHankiFromKeisanTsuki() As Integer

        Dim toKeisanTsuki As Integer = 0

        ' The half-year end is the month at count 6, taken regardless of YukoKbn; a missing row or
        ' a Tsuki of 0 falls back to the last valid Kikbn 1 row returned.
        Dim result() As CZaiTsukisuData.C_ZaiTsukisuRow = _
            CType(TsukisuData.Select("Tsukisu = 6"), CZaiTsukisuData.C_ZaiTsukisuRow())

        If result.Length <> 0 AndAlso result(0).Tsuki <> 0 Then
            toKeisanTsuki = result(0).Tsuki
        Else
            Dim getTukis() As CZaiTsukisuData.C_ZaiTsukisuRow = _
                CType(TsukisuData.Select("kikbn = " & 1 & " AND YukoKbn = TRUE"), CZaiTsukisuData.C_ZaiTsukisuRow())
            'DBの最後の月次を取得
            toKeisanTsuki = getTukis(getTukis.Length - 1).Tsuki
        End If
        Return toKeisanTsuki
    End Function

#End Region

End Class
