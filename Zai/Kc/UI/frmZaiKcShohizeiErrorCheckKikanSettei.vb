'**********************************************************************************
'* アプリケーション名        : Winオンライン
'* 機能名                    : 消費税エラーチェック開始月終了月設定画面
'* ファイル名                : frmZaiKcShohizeiErrorCheckKikanSettei.vb
'* 機能説明                  : 消費税エラーチェック開始月終了月設定画面
'**********************************************************************************

Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Sh.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Sh.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Kc.UI.ServiceGateway

''' <summary>
''' Dialog that collects a period (KiKbn option plus start and end month) for the consumption tax
''' error check or the breakdown table check, runs the check and hands the result back through the
''' DataHolder. Load reads the caller's inner holder to choose the mode (UseFunction) and the origin
''' (IsMovedFormMenu), and prefills the controls when the holder is a ZaiKcShohizeiErrorListHolder.
''' btnOK_Click validates through IsValidInputData, calls the service gateways and replaces the
''' inner holder with a ZaiKcShohizeiErrorCheckKikanSetteiHolder before closing with OK.
''' IsMovedFormMenu and UseFunction are set in Load and read again on OK, so Load must run first.
''' ShowProgress and CloseProgress share one progress dialog for the whole form.
''' </summary>
<ClassVersionAttribute("1.9.0")> _
Public Class frmZaiKcShohizeiErrorCheckKikanSettei
    Inherits FormBase

#Region " 定数定義 "

    '消費税エラーチェック時の使用関数
    Private Const UseFunctionErrorCheck As String = "0"
    '日付範囲エラーメッセージID
    Private Const ErrTsukiHanni As String = "Zai_Err_TsukiHanni"
    ''' <summary>
    ''' Message shown by IsValidInputData when the end month's month count is smaller than the start
    ''' month's.
    ''' </summary>
    Private Const ErrJiOver As String = "Zai_Err_JiOver"
    ''' <summary>
    ''' Message shown when a month falls outside the range taken from the error list holder; only
    ''' used when the form was not opened from the menu.
    ''' </summary>
    Private Const ErrSyoriHanni As String = "Zai_Err_SyoriTsukiHanni"

    ''' <summary>フォームエラーチェック表示</summary>
    Private Const FormErrerCheckText As String = "消費税エラーチェック指示"
    ''' <summary>フォーム内訳表チェック表示</summary>
    Private Const FormUchiwakeCheckText As String = "消費税計算内訳表チェック指示"
#End Region

#Region "プライベート変数"
    ''' <summary>
    ''' Created once with the form and reused by every ShowProgress and CloseProgress call, so
    ''' repeated OK clicks show and close the same dialog instance.
    ''' </summary>
    Private m_Progress As New JalnorexProgressDialog
#End Region

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Private Property Progress() As JalnorexProgressDialog
        Set(ByVal value As JalnorexProgressDialog)
            Me.m_Progress = value
        End Set
        Get
            Return Me.m_Progress
        End Get
    End Property

#Region "プロパティ変数"
    ''' <summary>
    ''' True unless the caller's inner holder is a ZaiKcShohizeiErrorListHolder; decides both how
    ''' Load prefills the controls and which range checks IsValidInputData applies.
    ''' </summary>
    Private m_IsMovedFromMenu As Boolean
    ''' <summary>
    ''' "0" (UseFunctionErrorCheck) selects the error check mode; any other value selects the
    ''' breakdown table check, which also shows the tax-exempt P/L panel and fetches breakdown data
    ''' on OK.
    ''' </summary>
    Private m_UseFunction As String
    Private m_ZeigaiPLKamokuOutputKbn As Boolean
#End Region

    Private Property IsMovedFormMenu() As Boolean
        Set(ByVal value As Boolean)
            m_IsMovedFromMenu = value
        End Set
        Get
            Return m_IsMovedFromMenu
        End Get
    End Property

    Private Property UseFunction() As String
        Set(ByVal value As String)
            m_UseFunction = value
        End Set
        Get
            Return m_UseFunction
        End Get
    End Property

    ''' <summary>
    ''' 消費税個別設定の税外P/L科目出力区分
    ''' </summary>
    Public Property ZeigaiPLKamokuOutputKbn() As Boolean
        Set(ByVal value As Boolean)
            ' Must be set by the caller before the form loads, because Load copies it into
            ' optZeigaiPLKamoku1 once and OK reads the radio button, not this field.
            m_ZeigaiPLKamokuOutputKbn = value
        End Set
        Get
            Return m_ZeigaiPLKamokuOutputKbn
        End Get
    End Property

#Region "フォームイベントハンドラメソッド"

    ''' <summary>
    ''' 画面をロードするときの処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub frmZaiKcShohizeiErrorCheckKikanSettei_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            Dim frmZaiKcShohizeiErrorList As New frmZaiKcShohizeiErrorList()

            '遷移元が消費税エラーリストか否かを判定
            IsMovedFormMenu = True
            ' Defaults used when there is no DataHolder or its inner holder is of neither
            ' recognised type: menu origin and error check mode.
            UseFunction = UseFunctionErrorCheck
            If Me.DataHolder IsNot Nothing Then
                ' The outer DataHolder is cast to ZaiFwShiwakeInputBaseDataHolder without a check;
                ' any other type throws here and ends up in the Catch below with the defaults
                ' already set.
                If CType(Me.DataHolder, ZaiFwShiwakeInputBaseDataHolder).DataHolder.GetType Is GetType(ZaiKcShohizeiErrorListHolder) Then
                    IsMovedFormMenu = False

                    'キャストエラー回避
                    Dim cErrorListHolder As ZaiKcShohizeiErrorListHolder
                    cErrorListHolder = CType(CType(Me.DataHolder, ZaiFwShiwakeInputBaseDataHolder).DataHolder, ZaiKcShohizeiErrorListHolder)
                    ' A null UseFunction in the error list holder keeps the "0" default instead of
                    ' leaving the field null, which the Equals call below would not survive.
                    If cErrorListHolder.UseFunction IsNot Nothing Then
                        UseFunction = cErrorListHolder.UseFunction
                    End If
                ElseIf CType(Me.DataHolder, ZaiFwShiwakeInputBaseDataHolder).DataHolder.GetType Is GetType(GeneralDataHolder) Then
                    IsMovedFormMenu = True
                    Dim cGeneralDataHolder As GeneralDataHolder
                    cGeneralDataHolder = CType(CType(Me.DataHolder, ZaiFwShiwakeInputBaseDataHolder).DataHolder, GeneralDataHolder)
                    ' Only the first GeneralData entry is read, and it is expected to be a String;
                    ' an empty or missing list keeps the "0" default.
                    If cGeneralDataHolder.GeneralData IsNot Nothing AndAlso cGeneralDataHolder.GeneralData.Count > 0 Then
                        UseFunction = DirectCast(cGeneralDataHolder.GeneralData(0), String) '"0" or "1"
                    End If
                End If
            End If
            ' Error check mode hides the tax-exempt P/L panel; every other UseFunction value shows
            ' it and changes the caption.
            If UseFunction.Equals(UseFunctionErrorCheck) Then
                Me.Text = FormErrerCheckText
                pnlZeigaiPLKamoku.Visible = False
            Else
                Me.Text = FormUchiwakeCheckText
                pnlZeigaiPLKamoku.Visible = True
            End If

            If IsMovedFormMenu Then
                uclOutputKbn.Enabled = True
                ' Checking this option raises uclOutputKbn_CheckedChanged, which puts both month
                ' controls on Kitou before the user types anything.
                optOutputKbn0.Checked = True
                uclFromCheckKikan.Text = ""
                uclToCheckKikan.Text = ""
            Else
                'キャストエラー回避
                Dim cErrorListHolder As ZaiKcShohizeiErrorListHolder
                ' Reached only when IsMovedFormMenu is False, which Load sets only after
                ' confirming the inner holder is a ZaiKcShohizeiErrorListHolder, so this cast
                ' matches.
                cErrorListHolder = CType(CType(Me.DataHolder, ZaiFwShiwakeInputBaseDataHolder).DataHolder, ZaiKcShohizeiErrorListHolder)
                '出力区分(ラジオボタン)設定
                If cErrorListHolder.kikbn = ZaiFwConst.KiKbn.Kitou Then
                    optOutputKbn0.Checked = True
                ElseIf cErrorListHolder.kikbn = ZaiFwConst.KiKbn.Yokuki Then
                    optOutputKbn1.Checked = True
                Else
                    optOutputKbn0.Checked = False
                    optOutputKbn1.Checked = False
                    ' Neither option stays checked; the exception is caught below and shown as a
                    ' load error, and the form still opens with the rest of this branch skipped.
                    Throw New Pap05ArgumentException("消費税エラーチェック指示画面の仕訳一覧にエラーデータがあります。")
                End If
                ' A month of 0 in the holder means no month was given, so the control keeps its
                ' empty value and IsValidInputData will report it as missing.
                If Not cErrorListHolder.OutputMonthFrom = 0 Then
                    uclFromCheckKikan.Value = cErrorListHolder.OutputMonthFrom
                End If
                If Not cErrorListHolder.OutputMonthTo = 0 Then
                    uclToCheckKikan.Value = cErrorListHolder.OutputMonthTo
                End If
                ' The period type cannot be changed when opened from the error list, because the
                ' range checks in IsValidInputData convert the holder's months using the selected
                ' option.
                pnlOutputKbn.Enabled = False
            End If

            optZeigaiPLKamoku1.Checked = ZeigaiPLKamokuOutputKbn

        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面をロードするときにエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' Enter押下時処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks>
    ''' 終了月にデータが入力されていないときは、開始月を設定します。
    ''' </remarks>
    Private Sub uclToCheckKikan_KeyExit(ByVal sender As System.Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) _
        Handles uclToCheckKikan.KeyExit
        Try
            ' Only Enter fills an empty end month from the start month; Tab or other exit keys
            ' leave it empty. For example, start 4 and end empty become 4 to 4.
            If e.Key = GrapeCity.Win.Input.ExitKeys.Enter Then
                If uclToCheckKikan.Value Is Nothing Then
                    uclToCheckKikan.Value = uclFromCheckKikan.Value
                End If
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("Enter押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' 出力区分選択イベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks>2007/01/30 出力区分選択時処理追加</remarks>
    Private Sub uclOutputKbn_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles optOutputKbn0.CheckedChanged, optOutputKbn1.CheckedChanged
        Try
            ' Keeps both month controls on the same KiKbn as the selected option so their month
            ' counts are compared on one basis. A CheckedChanged event that leaves both options
            ' unchecked changes nothing.
            If optOutputKbn0.Checked Then
                uclFromCheckKikan.KiKbn = ZaiFwConst.KiKbn.Kitou
                uclToCheckKikan.KiKbn = ZaiFwConst.KiKbn.Kitou
            ElseIf optOutputKbn1.Checked Then
                uclFromCheckKikan.KiKbn = ZaiFwConst.KiKbn.Yokuki
                uclToCheckKikan.KiKbn = ZaiFwConst.KiKbn.Yokuki
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("出力区分選択時kikbnプロパティ設定の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' ＯＫボタン押下時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks>
    ''' 入力内容チェックを行いフォームを閉じる
    ''' </remarks>
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Try
            ' The progress dialog is closed either by IsValidInputData on a failed check, by the
            ' explicit calls below, or by the Finally block, so every exit path closes it.
            Me.ShowProgress()

            'Holderに選択された区分とその月を設定する
            Dim cErrorCheckKikanSetteiHolder As ZaiKcShohizeiErrorCheckKikanSetteiHolder
            cErrorCheckKikanSetteiHolder = New ZaiKcShohizeiErrorCheckKikanSetteiHolder

            '画面必須チェック
            If IsValidInputData() = False Then
                If optOutputKbn0.Checked Then
                    cErrorCheckKikanSetteiHolder.Kikbn = ZaiFwConst.KiKbn.Kitou
                ElseIf optOutputKbn1.Checked Then
                    cErrorCheckKikanSetteiHolder.Kikbn = ZaiFwConst.KiKbn.Yokuki
                Else
                    Me.CloseProgress()
                    Throw New Pap05ArgumentException("出力区分が設定されていません。")
                End If
                ' Both values were confirmed non-null by IsValidInputData, so the conversions here
                ' do not see Nothing.
                cErrorCheckKikanSetteiHolder.FromMonth = CType(uclFromCheckKikan.Value, Integer)
                cErrorCheckKikanSetteiHolder.ToMonth = CType(uclToCheckKikan.Value, Integer)
                cErrorCheckKikanSetteiHolder.ZeigaiPLKamokuOutputKbn = optZeigaiPLKamoku1.Checked

                'チェックロジックを実行（エラーチェック指定時）
                Dim obj As ZaiShShohizeiCalcLogicGW
                Dim errorData As CZaiShohizeiErrorListOutputMeisaiData
                'errorMeisai:仕訳明細データ
                Dim errorMeisai As CZaiShohizeiErrorListOutputMeisaiData.C_ZaiShohizeiErrorListOutputMeisaiRow()

                obj = New ZaiShShohizeiCalcLogicGW()
                ' The last argument is True only in error check mode, so the same gateway call
                ' serves both modes.
                errorData = obj.CheckShohizeiError(UserContext, _
                                                   cErrorCheckKikanSetteiHolder.Kikbn, _
                                                   cErrorCheckKikanSetteiHolder.FromMonth, _
                                                   cErrorCheckKikanSetteiHolder.ToMonth, _
                                                   UseFunction.Equals(UseFunctionErrorCheck))
                ' The error list is kept on the holder in both modes, even when the breakdown data
                ' below is also fetched.
                cErrorCheckKikanSetteiHolder.ErrorListData = errorData

                '仕訳明細の行区分が1のデータだけ取得(データがあれば税込みエラー行があると判断)
                errorMeisai = CType(errorData.C_ZaiShohizeiErrorListOutputMeisai.Select("GyoKbn = 1"), CZaiShohizeiErrorListOutputMeisaiData.C_ZaiShohizeiErrorListOutputMeisaiRow())

                '税込みエラーがある場合
                If errorMeisai.Length >= 1 Then
                    cErrorCheckKikanSetteiHolder.UchiwakeHyoData = Nothing
                ElseIf UseFunction.Equals(UseFunctionErrorCheck) Then
                    cErrorCheckKikanSetteiHolder.UchiwakeHyoData = Nothing
                Else
                    '10800:内訳表追加対応 引数に出力区分、税外０円行出力区分（信金用）を追加
                    '内訳表のデータを取得する
                    Dim zaiKeisanOutputResultDataUchiwake As ZaiShKeisanOutputResultData

                    Dim errorSerialNumberList As Integer()
                    ' An empty serial number list is passed, so the breakdown request is not
                    ' narrowed to particular error entries.
                    errorSerialNumberList = New Integer() {}

                    zaiKeisanOutputResultDataUchiwake = New ZaiShKeisanOutputCreateLogicGW().GetKeisanUchiwakeHyoReportDataWithShohizeiErrorSerialNumber(Me.UserContext, cErrorCheckKikanSetteiHolder.Kikbn, cErrorCheckKikanSetteiHolder.FromMonth, cErrorCheckKikanSetteiHolder.ToMonth, errorSerialNumberList, "1", cErrorCheckKikanSetteiHolder.ZeigaiPLKamokuOutputKbn)

                    '内訳表データが取得できるかどうかチェック
                    Dim errorFlg As Boolean = False
                    Dim idx As Integer

                    '出力３件分までチェック
                    For idx = 0 To zaiKeisanOutputResultDataUchiwake.OutputDataFlg.Length - 1
                        If zaiKeisanOutputResultDataUchiwake.OutputDataFlg(idx) = True Then
                            errorFlg = True
                            Exit For
                        End If
                    Next
                    'データが存在しない場合
                    If errorFlg = False Then
                        Me.CloseProgress()
                        '0件メッセージ表示
                        UIUtil.ShowMessage(Me.UserContext, "Zai_Err_ShowNoData", "", "", "", "", "", "")
                        ' Returning with DialogResult None keeps the dialog open so the user can
                        ' change the period; the Finally block still closes the progress dialog.
                        Me.DialogResult = Windows.Forms.DialogResult.None
                        Return
                    End If
                    cErrorCheckKikanSetteiHolder.UchiwakeHyoData = zaiKeisanOutputResultDataUchiwake
                End If

                ' The caller's inner holder is replaced with the result holder, so the caller must
                ' read it as ZaiKcShohizeiErrorCheckKikanSetteiHolder after an OK result.
                CType(Me.DataHolder, ZaiFwShiwakeInputBaseDataHolder).DataHolder = cErrorCheckKikanSetteiHolder

                '---------------------------------------
                '正常終了時にDialogResultを設定します。
                '---------------------------------------
                ' OKボタンの場合 → DialogResult.OK
                ' Cancelボタンの場合 → DialogResult.Cancel
                '---------------------------------------
                Me.DialogResult = Windows.Forms.DialogResult.OK
                ' フォームを閉じます
                Me.Close()
            Else
                ' A failed check has already shown its message and marked the control, so only the
                ' dialog result is cleared here.
                Me.DialogResult = Windows.Forms.DialogResult.None
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("OKボタン押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        Finally
            CloseProgress()
        End Try
    End Sub

    ''' <summary>
    ''' GuideSelectedイベント
    ''' </summary>
    ''' <param name="selectData"></param>
    ''' <remarks></remarks>
    Private Sub uclOutputMonth_GuideSelected(ByVal selectData As System.Data.DataSet) _
        Handles uclFromCheckKikan.GuideSelected, uclToCheckKikan.GuideSelected
        ' After a month is picked from the guide, focus moves on to the next tab stop, wrapping
        ' around and including nested controls.
        Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
    End Sub

#End Region

#Region "プライベートメソッド"

    ''' <summary>
    ''' 入力データのチェックを行います。
    ''' </summary>
    ''' <returns>True：エラー False：正常</returns>
    ''' <remarks></remarks>
    Private Function IsValidInputData() As Boolean

        '入力チェック開始時は常にエラー状態をクリアする
        uclFromCheckKikan.ClearError()
        ' Error marks from the previous attempt are cleared first, so only the control that fails
        ' this time is highlighted.
        uclToCheckKikan.ClearError()

        '対象期間
        '開始月未入力
        If uclFromCheckKikan.Value Is Nothing Then
            ' Each failure closes the progress dialog before showing its message, so the message
            ' box is not hidden behind the progress popup.
            Me.CloseProgress()
            UIUtil.ShowMessage(UserContext, ErrTsukiHanni, "", "", "", "", "", "")
            uclFromCheckKikan.SetError()
            uclFromCheckKikan.Focus()
            Return True
        End If
        '終了月未入力
        If uclToCheckKikan.Value Is Nothing Then
            Me.CloseProgress()
            UIUtil.ShowMessage(UserContext, ErrTsukiHanni, "", "", "", "", "", "")
            uclToCheckKikan.SetError()
            uclToCheckKikan.Focus()
            Return True
        End If

        '終了月 < 開始月
        If uclToCheckKikan.GetTsukisu < uclFromCheckKikan.GetTsukisu Then
            Me.CloseProgress()
            UIUtil.ShowMessage(UserContext, ErrJiOver, "", "", "", "", "", "")
            uclFromCheckKikan.SetError()
            uclToCheckKikan.SetError()
            uclFromCheckKikan.Focus()
            Return True
        End If

        Dim objZaiFwTsukisuCalcLogicGW As New ZaiFwTsukisuCalcLogicGW
        Dim fromTsukisu As Integer
        Dim toTsukisu As Integer
        ' Menu origin checks each month against HasShiwakeTsukiInputCheck for the selected KiKbn;
        ' if neither option is checked, no month check runs and the method returns False.
        If IsMovedFormMenu Then
            If optOutputKbn0.Checked Then
                '当期の場合
                If objZaiFwTsukisuCalcLogicGW.HasShiwakeTsukiInputCheck(UserContext, ZaiFwConst.KiKbn.Kitou, CType(uclFromCheckKikan.Value, Integer)) = False Then
                    Me.CloseProgress()
                    'エラーメッセージの表示 メッセージID:"Zai_Err_TsukiHanni"
                    UIUtil.ShowMessage(UserContext, ErrTsukiHanni, "", "", "", "", "", "")
                    uclFromCheckKikan.SetError()
                    uclFromCheckKikan.Focus()
                    Return True
                End If
                If objZaiFwTsukisuCalcLogicGW.HasShiwakeTsukiInputCheck(UserContext, ZaiFwConst.KiKbn.Kitou, CType(uclToCheckKikan.Value, Integer)) = False Then
                    Me.CloseProgress()
                    'エラーメッセージの表示 メッセージID:"Zai_Err_TsukiHanni"
                    UIUtil.ShowMessage(UserContext, ErrTsukiHanni, "", "", "", "", "", "")
                    uclToCheckKikan.SetError()
                    uclToCheckKikan.Focus()
                    Return True
                End If

            ElseIf optOutputKbn1.Checked Then
                If objZaiFwTsukisuCalcLogicGW.HasShiwakeTsukiInputCheck(UserContext, ZaiFwConst.KiKbn.Yokuki, CType(uclFromCheckKikan.Value, Integer)) = False Then
                    Me.CloseProgress()
                    'エラーメッセージの表示 メッセージID:"Zai_Err_TsukiHanni"
                    UIUtil.ShowMessage(UserContext, ErrTsukiHanni, "", "", "", "", "", "")
                    uclFromCheckKikan.SetError()
                    uclFromCheckKikan.Focus()
                    Return True
                End If
                If objZaiFwTsukisuCalcLogicGW.HasShiwakeTsukiInputCheck(UserContext, ZaiFwConst.KiKbn.Yokuki, CType(uclToCheckKikan.Value, Integer)) = False Then
                    Me.CloseProgress()
                    'エラーメッセージの表示 メッセージID:"Zai_Err_TsukiHanni"
                    UIUtil.ShowMessage(UserContext, ErrTsukiHanni, "", "", "", "", "", "")
                    uclToCheckKikan.SetError()
                    uclToCheckKikan.Focus()
                    Return True
                End If
            End If

        Else
            'キャストエラー回避
            Dim cErrorListHolder As New ZaiKcShohizeiErrorListHolder

            ' Reached only for the error list origin, where Load confirmed the inner holder type;
            ' the New instance created above is discarded by this assignment.
            cErrorListHolder = CType(CType(Me.DataHolder, ZaiFwShiwakeInputBaseDataHolder).DataHolder, ZaiKcShohizeiErrorListHolder)
            ' The holder's months are converted to month counts on the selected KiKbn basis; with
            ' neither option checked both bounds stay 0.
            If optOutputKbn0.Checked Then
                fromTsukisu = objZaiFwTsukisuCalcLogicGW.ConvertTsukiToTsukisu(UserContext, _
                                                                               ZaiFwConst.KiKbn.Kitou, cErrorListHolder.OutputMonthFrom)
                toTsukisu = objZaiFwTsukisuCalcLogicGW.ConvertTsukiToTsukisu(UserContext, _
                                                                             ZaiFwConst.KiKbn.Kitou, cErrorListHolder.OutputMonthTo)
            ElseIf optOutputKbn1.Checked Then
                fromTsukisu = objZaiFwTsukisuCalcLogicGW.ConvertTsukiToTsukisu(UserContext, _
                                                                               ZaiFwConst.KiKbn.Yokuki, cErrorListHolder.OutputMonthFrom)
                toTsukisu = objZaiFwTsukisuCalcLogicGW.ConvertTsukiToTsukisu(UserContext, _
                                                                             ZaiFwConst.KiKbn.Yokuki, cErrorListHolder.OutputMonthTo)
            End If
            'メニューから遷移したとき以外は入力チェックを行う
            If uclFromCheckKikan.GetTsukisu < fromTsukisu Then
                Me.CloseProgress()
                '処理範囲をこえています
                UIUtil.ShowMessage(UserContext, ErrSyoriHanni, "", "", "", "", "", "")
                uclFromCheckKikan.SetError()
                uclFromCheckKikan.Focus()
                Return True
            End If
            If toTsukisu < uclFromCheckKikan.GetTsukisu Then
                Me.CloseProgress()
                '処理範囲をこえています
                UIUtil.ShowMessage(UserContext, ErrSyoriHanni, "", "", "", "", "", "")
                uclFromCheckKikan.SetError()
                uclFromCheckKikan.Focus()
                Return True
            End If
            If uclToCheckKikan.GetTsukisu < fromTsukisu Then
                Me.CloseProgress()
                '処理範囲をこえています
                UIUtil.ShowMessage(UserContext, ErrSyoriHanni, "", "", "", "", "", "")
                uclToCheckKikan.SetError()
                uclToCheckKikan.Focus()
                Return True
            End If
            If toTsukisu < uclToCheckKikan.GetTsukisu Then
                Me.CloseProgress()
                '処理範囲をこえています
                UIUtil.ShowMessage(UserContext, ErrSyoriHanni, "", "", "", "", "", "")
                uclToCheckKikan.SetError()
                uclToCheckKikan.Focus()
                Return True
            End If
        End If

        ' Reached only when every check in the chosen branch passed.
        Return False

    End Function

    ''' <summary>
    ''' 処理中ポップアップ表示処理
    ''' </summary>
    ''' <remarks>
    ''' 共通ポップアップを表示します。
    ''' </remarks>
    Private Sub ShowProgress()
        ' All settings are reapplied on each call because the same dialog instance is shown again
        ' on every OK click.
        Me.Progress.Title = "処理中....."
        Me.Progress.Message = "ただいま処理中です。" & ControlChars.NewLine & "しばらくお待ちください。"
        Me.Progress.TextVisible = True
        Me.Progress.UseTimer = True
        Me.Progress.Maximum = 100
        Me.Progress.Style = Infragistics.Win.UltraWinProgressBar.ProgressBarStyle.Default
        ' Showing with this form as owner keeps the popup above the dialog while the gateway calls
        ' run.
        Me.Progress.Show(Me)
    End Sub

    ''' <summary>
    ''' 処理中ポップアップを閉じる
    ''' </summary>
    ''' <remarks>ShowProgressによる処理中ポップアップを閉じる</remarks>
    Private Sub CloseProgress()
        ' Called by several paths for one OK click, including after the dialog was already closed
        ' by IsValidInputData or by the no-data branch.
        Me.Progress.Close()
    End Sub

#End Region

End Class
