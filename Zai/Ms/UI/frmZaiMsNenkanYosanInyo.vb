' Lets a user quote past results into a twelve-month budget sheet, scale each account's quoted
' monthly amounts by a percentage rate, and hand the edited rows back to the calling form. On load
' it fetches company basic info and category-name data, fills the base-value combo, and captions
' and enables the month columns from the month info for OutputKbn, so the caller must set
' OutputKbn before the form loads. The settings button checks the chosen base value and month,
' then asks the quoting gateway for rows into cKamokuYosan and writes them to shtYosan with every
' rate set to 100. Editing a rate recomputes that row's months from the stored quoted amounts and
' sends the row to a calculation gateway; F10 copies every sheet row into KamokuYosanData and
' closes with OK. The isExecuting flag and the sheet's Redraw flag stop handlers from re-entering
' while code itself moves focus or writes cells.
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework
Imports Jalnorex.Ixvorio.Framework.Library
Imports GrapeCity.Win.ElTabelle.Editors
Imports GrapeCity.Win.ElTabelle
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Ms.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Ms.Data
Imports System.ComponentModel
Imports GrapeCity.Win.Input
Imports Jalnorex.Ixvorio.Zai.Fw2.UI

''' <summary>
''' The caller sets OutputKbn, and may set KamokuYosanData, before showing the form, and reads
''' KamokuYosanData after the form closes with OK. cKamokuYosan holds the quoted rows in the same
''' order as the sheet rows. cntData holds the sheet's row count, and several handlers use it to
''' decide where focus goes.
''' </summary>
<Jalnorex.Ixvorio.Framework.Library.Attribute.ClassVersion("10.0.0")> _
Public Class frmZaiMsNenkanYosanInyo
    Inherits Zai.Fw.UI.frmZaiFwFormBase

#Region "定数・変数など"
    ''' <summary>
    ''' 予算・年刻の定数
    ''' </summary>
    ''' <remarks></remarks>
    Private Const Yokuki = 0

    ''' <summary>
    ''' 予算・当刻の定数
    ''' </summary>
    ''' <remarks></remarks>
    Private Const Toki = 1

    ''' <summary>
    ''' F5キーの表示内容
    ''' </summary>
    ''' <remarks></remarks>
    Private Const F5KeyText As String = "項目複写"
    ''' <summary>
    ''' Captions for the guide-paging keys. uclAtamaDashiKamoku_Enter shows them on SF2 and SF3, and
    ''' Atamadashi and the search box's other handlers blank them again.
    ''' </summary>
    Private Const SF2KeyText As String = "案内前進"
    Private Const SF3KeyText As String = "案内後退"

    ''' <summary>
    ''' データが無かった時のメッセージ
    ''' </summary>
    ''' <remarks></remarks>
    Private Const HanneiNoData As String = "Zai_Err_HanneiNoData"

    ''' <summary>
    ''' 設定のインフォメーション
    ''' </summary>
    ''' <remarks></remarks>
    Private Const YosanSetteiInfo As String = "Zai_Con_YosanSetteiInfo"

    ''' <summary>
    ''' 予算取込時のインフォメーション
    ''' </summary>
    ''' <remarks></remarks>
    Private Const YosanInnyoInfo As String = "Zai_Con_YosanInnyoInfo"
    ''' <summary>
    ''' 当期実績+前期実績の値を保持する定数
    ''' </summary>
    ''' <remarks></remarks>
    Private Const Value4 As String = "当期実績＋前期実績"

    ''' <summary>
    ''' 当期実績+当期予算の値を保持する定数
    ''' </summary>
    ''' <remarks></remarks>
    Private Const Value5 As String = "当期実績＋当期予算"

    ''' <summary>
    ''' 月から前期実績)
    ''' </summary>
    ''' <remarks></remarks>
    Private Const ZenkiJisseki As String = "月から前期実績)"

    ''' <summary>
    ''' 月から当期予算)
    ''' </summary>
    ''' <remarks></remarks>
    Private Const TokiYosan As String = "月から当期予算)"

    ''' <summary>
    ''' 月
    ''' </summary>
    ''' <remarks></remarks>
    Private Const Tuki As String = "月"

    ''' <summary>
    ''' 基準値のみに存在している前期予算実績の区分名称ID
    ''' </summary>
    ''' <remarks></remarks>
    Private Const KbnNameID6 As String = "6"

    ''' <summary>
    ''' ZaiFwBasicInfoData(全社基本情報データセット)
    ''' </summary>
    ''' <remarks></remarks>
    Private basicInfoData As New ZaiBasicInfoData

    ''' <summary>
    '''ZaiFwKbnNameInfoData(区分名称情報データセット)
    ''' </summary>
    ''' <remarks></remarks>
    Private kbnNameInfoData As New ZaiKbnNameInfoData

    ''' <summary>
    ''' CZaiKamokuYosanData
    ''' 中身：科目予算情報の定義
    ''' </summary>
    ''' <remarks></remarks>
    Private cKamokuYosan As New CZaiKamokuYosanData

    ''' <summary>
    ''' CZaiTsukisuData
    ''' 中身：月数情報の定義
    ''' </summary>
    ''' <remarks></remarks>
    Private cTsukisu As New CZaiTsukisuData

    ''' <summary>
    ''' 機期区分
    ''' </summary>
    ''' <remarks></remarks>
    Private m_OutputKbn As Integer

    ''' <summary>
    ''' 科目予算情報
    ''' </summary>
    ''' <remarks></remarks>
    Private m_KamokuYosanData As New CZaiKamokuYosanData

    ''' <summary>
    ''' 基準値
    ''' </summary>
    ''' <remarks></remarks>
    Private kijyunchi As Integer = 0

    ''' <summary>
    ''' 事業年度の月
    ''' </summary>
    ''' <remarks></remarks>
    Private endTuki As Integer = 0

    ''' <summary>
    ''' 金額単位「1千円単位」に設定している場合True
    ''' </summary>
    ''' <remarks></remarks>
    Private roundDownUmu As Boolean = True

    ''' <summary>
    ''' シート上のデータ件数
    ''' </summary>
    ''' <remarks></remarks>
    Private cntData As Integer

    ''' <summary>
    ''' 通過セルのフラグ
    ''' </summary>
    ''' <remarks></remarks>
    Private isSetFlg As Boolean = False

    ''' <summary>
    ''' ElTabがeditorの時に使うText変数
    ''' </summary>
    ''' <remarks></remarks>
    Private objTextEditor As New TextEditor

    ''' <summary>
    ''' ElTabがeditorの時に使うNumber変数
    ''' </summary>
    ''' <remarks></remarks>
    Private defaultNumberEditor As New NumberEditor

    ''' <summary>
    ''' 切り替えをする場合
    ''' </summary>
    ''' <remarks></remarks>
    Private tsuki12 As Integer

    ''' <summary>
    ''' 実行中か
    ''' </summary>
    ''' <remarks></remarks>
    Private isExecuting As Boolean = True

#End Region

#Region "列挙定数"
    ''' <summary>
    ''' シート予算の列インデックス
    ''' </summary>
    ''' <remarks></remarks>
    Private Enum YosanColumn

        ''' <summary>
        ''' Columns 4 to 15 hold months 1 to 12, so a column index minus 3 gives the YosanGaku field
        ''' number (column 4 is YosanGaku1). CallTsukisuLogic maps month-info entry n to column n +
        ''' 4.
        ''' </summary>
        KamokuCode = 0
        HyojiName = 1
        KamokuZougenritsu = 2
        NenYosanGaku = 3
        YosanGaku1 = 4
        YosanGaku2 = 5
        YosanGaku3 = 6
        YosanGaku4 = 7
        YosanGaku5 = 8
        YosanGaku6 = 9
        YosanGaku7 = 10
        YosanGaku8 = 11
        YosanGaku9 = 12
        YosanGaku10 = 13
        YosanGaku11 = 14
        YosanGaku12 = 15
    End Enum

#End Region

#Region "コンストラクタ"

    Public Sub New()
        InitializeComponent()
    End Sub

#End Region

#Region "プロパティ"
    ''' <summary>
    ''' Output period kind. SetcboList compares it with Yokuki to choose the combo's category list,
    ''' Load passes it to CallTsukisuLogic, and CallInyoLogic passes it to the quoting gateway, so
    ''' it has to be set before the form loads.
    ''' </summary>
    Public Property OutputKbn() As Integer
        Get
            Return m_OutputKbn
        End Get
        Set(ByVal Value As Integer)
            m_OutputKbn = Value
        End Set
    End Property

    ''' <summary>
    ''' Receives the edited budget rows. HanneiData appends one row per sheet row to the table held
    ''' here and leaves any rows already in it. The caller reads it once the form closes with OK.
    ''' </summary>
    Public Property KamokuYosanData() As CZaiKamokuYosanData
        Get
            Return m_KamokuYosanData
        End Get
        Set(ByVal Value As CZaiKamokuYosanData)
            m_KamokuYosanData = Value
        End Set
    End Property

#End Region

#Region "イベント"
#Region "画面動作関連のイベント"

    ''' <summary>
    ''' 「Load」イベントで処理を実行します。
    ''' 中身:画面の初期設定を行う
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub frmZaiMsNenkanYosanInyo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' isExecuting is True from the start and stays True through loading, so the search-box
        ' handlers that check it return at once until the end of this method clears it.
        Try
            'Sheet上のイベントが複数発生しないように
            isExecuting = True

            '予算入力シートの初期化
            shtYosan.Controller.InitSheet()

            'ZaiFwBasicInfoData(全社基本情報データセット)の取得
            Dim clsZaiFwBasicInfoLogicGW As New ZaiFwBasicInfoLogicGW
            ' Company-wide basic info. SetcboList reads its first row to decide whether the
            ' category item with ID 6 is offered.
            basicInfoData = clsZaiFwBasicInfoLogicGW.GetBasicInfoData(UserContext)
            clsZaiFwBasicInfoLogicGW = Nothing

            'ZaiFwKbnNameInfoData(区分名称情報データセット)の取得
            Dim clsZaiMsNenkanYosanInyoBusinessLogicGW As New ZaiMsNenkanYosanInyoBusinessLogicGW
            ' Category-name rows from which SetcboList builds the base-value combo items.
            kbnNameInfoData = clsZaiMsNenkanYosanInyoBusinessLogicGW.GetData(UserContext)
            clsZaiMsNenkanYosanInyoBusinessLogicGW = Nothing

            'Sheet上にデータがあるかを示す変数
            cntData = 0

            '基準値Comboの設定
            SetcboList()

            shtYosan.Controller.InitSheet()
            shtYosan.Controller.IsMoveOnTab = True
            shtYosan.DisabledBackColor = SystemColors.Control
            ' Row 0 is the template that SetYosanSheet copies to every other row. It stays hidden
            ' until a quote returns at least one row.
            shtYosan.Rows(0).Hidden = True

            'ZaiBsTsukisuLogicを呼出し、月数を判断する
            CallTsukisuLogic(OutputKbn)

            'Sheet編集
            defaultNumberEditor.DisplayFormat = New GrapeCity.Win.ElTabelle.Editors.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
            defaultNumberEditor.ShowDropDown = GrapeCity.Win.ElTabelle.Editors.Visibility.NotShown
            '予算入力スピン設定
            defaultNumberEditor.SpinOnKeys = False
            defaultNumberEditor.SpinIncrement = 0

            isExecuting = False
        Catch ex As Exception
            ' If any step of loading fails, the error is reported, the guard is cleared and the
            ' form closes, rather than staying open half set up.
            Framework.UI.UIUtil.ShowErrorMessage("予算実績引用を起動するときの処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
            isExecuting = False
            CloseMe()
        End Try
    End Sub

    ''' <summary>
    ''' 「SelectedIndexChanged」イベントで処理を実行します。
    ''' 中身:基準値で選択された場合に、画面項目の変更を行う
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub cboKijyunchi_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboKijyunchi.SelectedIndexChanged
        Try
            shtYosan.Redraw = False
            Dim selectIndex As Integer = cboKijyunchi.SelectedIndex

            ' The base-value kind is told apart by the item's visible text, not its value. The two
            ' combined options (Value4 and Value5) enable the month box and prefill the labels as
            ' "(", a blank and the matching suffix; any other option disables the box and clears
            ' the labels. The month box is emptied in every branch, so a month typed for an
            ' earlier choice never carries over.
            If NullReplace.NStr(cboKijyunchi.Items.Item(selectIndex).Content) = Value4 Then
                txtKijyunchiMonth.Text = String.Empty
                txtKijyunchiMonth.Enabled = True
                lblKijyunchiMonth.Enabled = True
                lblKijyunchiMonth2.Text = "("
                lblKijyunchiMonth3.Text = " "
                lblKijyunchiMonth4.Text = ZenkiJisseki

            ElseIf NullReplace.NStr(cboKijyunchi.Items.Item(selectIndex).Content) = Value5 Then
                txtKijyunchiMonth.Text = String.Empty
                txtKijyunchiMonth.Enabled = True
                lblKijyunchiMonth.Enabled = True
                lblKijyunchiMonth2.Text = "("
                lblKijyunchiMonth3.Text = " "
                lblKijyunchiMonth4.Text = TokiYosan

            Else
                txtKijyunchiMonth.Text = String.Empty
                txtKijyunchiMonth.Enabled = False
                lblKijyunchiMonth.Enabled = True
                lblKijyunchiMonth2.Text = String.Empty
                lblKijyunchiMonth3.Text = String.Empty
                lblKijyunchiMonth4.Text = String.Empty

            End If

            ' kijyunchi takes the item's value, which SetcboList filled from KbnNameItemID,
            ' converted to Integer. CallInyoLogic passes it to the quoting gateway.
            kijyunchi = cboKijyunchi.Items.Item(selectIndex).Value
            shtYosan.Redraw = True

        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage("基準値コンボボックスが変更された場合に行う処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try


    End Sub

    ''' <summary>
    ''' 「KeyExit」イベントで処理を実行します。
    ''' 中身:Enterキーが押された場合に、Sheet内にフォーカスを移す
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub cboKijyunchi_KeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles cboKijyunchi.KeyExit
        Try
            ' Enter or Down from the combo moves focus to the search box when the sheet is empty.
            ' Otherwise it moves to the rate cell of the sheet's last row. ProcessDialogKey sends
            ' Shift+Tab and Shift+Enter to the same targets.
            If e.Key = ExitKeys.Enter OrElse e.Key = ExitKeys.Down Then
                If cntData = 0 Then
                    uclAtamaDashiKamoku.Focus()
                Else
                    shtYosan.Focus()
                    shtYosan.ActivePosition = New Position(YosanColumn.KamokuZougenritsu, shtYosan.MaxRows - 1)
                End If
            End If
        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage("基準値でキーが押された場合の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' 「Validating」イベントで処理を実行します。
    ''' 中身:入力された当期実績の引用月の値をチェックする
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txtKijyunchiMonth_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtKijyunchiMonth.Validating
        Try
            ' An empty month passes here; btnSettei_Click rejects it later when a combined base
            ' value is chosen. When HasTsukiInputCheck (called with 1) rejects the text, e.Cancel
            ' keeps focus in the box, and the box stays marked in error until
            ' txtKijyunchiMonth_Enter clears it.
            If Not String.Empty.Equals(txtKijyunchiMonth.Text) Then
                Dim clsZaiFwTsukisuCalcLogicGW As New ZaiFwTsukisuCalcLogicGW
                If clsZaiFwTsukisuCalcLogicGW.HasTsukiInputCheck(UserContext, 1, txtKijyunchiMonth.Text) = False Then
                    e.Cancel = True
                    txtKijyunchiMonth.SetError()
                    Framework.UI.UIUtil.ShowMessage(UserContext, "Zai_Err_JigyonendoHanni", "", "", "", "", "", "")
                End If
                clsZaiFwTsukisuCalcLogicGW = Nothing
            End If
        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage("当期実績の引用月を変更した場合にエラーチェックを行う処理でエラーが発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' 「Validated」イベントで処理を実行します。
    ''' 中身:入力された当期実績の引用月の値によって、画面項目の変更を行う
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txtKijyunchiMonth_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtKijyunchiMonth.Validated

        Try
            Dim kanjoujisyuCZaiTsukisuData As CZaiTsukisuData
            Dim clsZaiFwTsukisuCalcLogicGW As ZaiFwTsukisuCalcLogicGW = New ZaiFwTsukisuCalcLogicGW

            '事業年度の最終月を取得
            kanjoujisyuCZaiTsukisuData = clsZaiFwTsukisuCalcLogicGW.GetTsukiInfo(UserContext, 1)
            ' tsuki12 is the Tsuki of the twelfth entry (index 11) of the month info fetched with
            ' 1. Entering exactly that month clears the three suffix labels and leaves the method.
            tsuki12 = kanjoujisyuCZaiTsukisuData.C_ZaiTsukisu.Item(11).Tsuki

            If tsuki12 = NullReplace.NInt(txtKijyunchiMonth.Text) Then
                lblKijyunchiMonth2.Text = String.Empty
                lblKijyunchiMonth3.Text = String.Empty
                lblKijyunchiMonth4.Text = String.Empty
                Exit Sub
            End If

            ' For any other month, the middle label shows the following month and wraps 12 to 1.
            ' Entering 9 under Value4 gives "(" + "10" + "月から前期実績)", and entering 12 gives "(" +
            ' "1" + the suffix. Options other than Value4 and Value5 leave the labels as they are.
            If NullReplace.NStr(cboKijyunchi.Items.Item(cboKijyunchi.SelectedIndex).Content) = Value4 Then
                lblKijyunchiMonth2.Text = "("
                If txtKijyunchiMonth.Text.Equals("12") Then
                    lblKijyunchiMonth3.Text = "1"
                Else
                    lblKijyunchiMonth3.Text = (NullReplace.NInt(txtKijyunchiMonth.Text) + 1).ToString
                End If
                lblKijyunchiMonth4.Text = ZenkiJisseki
            ElseIf NullReplace.NStr(cboKijyunchi.Items.Item(cboKijyunchi.SelectedIndex).Content) = Value5 Then
                '項目名変更
                lblKijyunchiMonth2.Text = "("
                If txtKijyunchiMonth.Text.Equals("12") Then
                    lblKijyunchiMonth3.Text = "1"
                Else
                    lblKijyunchiMonth3.Text = (NullReplace.NInt(txtKijyunchiMonth.Text) + 1).ToString
                End If
                lblKijyunchiMonth4.Text = TokiYosan
            End If

        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage("当期実績の引用月を変更した場合の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' 「Enter」イベントで処理を実行します。
    ''' 中身:当期実績の引用月へフォーカスが入ったときに、エラーラベルをクリアする
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txtKijyunchiMonth_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtKijyunchiMonth.Enter
        Try
            ' Each time the box is entered, this removes the error mark set by
            ' txtKijyunchiMonth_Validating or btnSettei_Click.
            txtKijyunchiMonth.ClearError()
        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage("当期実績の引用月にフォーカスが入った場合の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' 「Enter」イベントで処理を実行します。
    ''' 中身:頭出し科目コードにフォーカスが移動した場合にファンクションキーの有効・無効を設定する
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub uclAtamaDashiKamoku_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uclAtamaDashiKamoku.Enter
        Try
            ' SF2 and SF3 page the search box's guide list through uclBaseFunction_SF2KeyDown and
            ' SF3KeyDown. They are captioned and enabled here, when the search box gains focus,
            ' and this box's Validated and GuideSelected handlers and Atamadashi clear them.
            uclBaseFunction.SF2KeyText = SF2KeyText
            uclBaseFunction.SF2Enabled = True
            uclBaseFunction.SF3KeyText = SF3KeyText
            uclBaseFunction.SF3Enabled = True
        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage("頭出し科目コードにフォーカスが移動した場合に行う処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' 「Validated」イベントで処理を実行します。
    ''' 中身:頭出し科目コードからフォーカスが移動した場合にファンクションキーの有効・無効を設定する
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub uclAtamaDashiKamoku_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uclAtamaDashiKamoku.Validated
        Try
            ' Returns at once while the form is loading and while another guarded handler is
            ' running. The Catch also clears the guard, so one failure does not block later
            ' searches.
            If isExecuting Then
                Return
            End If
            isExecuting = True

            'F2、F3ファンクションキーの無効化処理
            uclBaseFunction.SF2KeyText = String.Empty
            uclBaseFunction.SF2Enabled = False
            uclBaseFunction.SF3KeyText = String.Empty
            uclBaseFunction.SF3Enabled = False

            ' When focus has gone from an empty search box into the sheet, the target depends on
            ' the data. With no rows, focus goes to the combo; otherwise the rate cell of the
            ' first row becomes active.
            If Me.ActiveControl.Name.Equals(shtYosan.Name) AndAlso String.Empty.Equals(uclAtamaDashiKamoku.Text) Then
                If cntData = 0 Then
                    cboKijyunchi.Focus()
                Else
                    shtYosan.ActivePosition = New Position(YosanColumn.KamokuZougenritsu, 0)
                End If
            End If

            ' Atamadashi focuses the sheet when it finds a match. Saving and then restoring the
            ' active control puts focus back where the user had moved it, while the sheet keeps
            ' the scroll position and active cell that Atamadashi set.
            Dim ct As Control = Me.ActiveControl

            'フォーカス設定
            Atamadashi()
            Me.ActiveControl = ct

            isExecuting = False

        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage("頭出し科目コードからフォーカスが移動した場合に行う処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
            isExecuting = False
        End Try
    End Sub

    ''' <summary>
    ''' 「GuideSelected」イベントで処理を実行します。
    ''' 中身:頭出し科目コードで科目が選択された場合の処理
    ''' </summary>
    ''' <param name="SelectData"></param>
    ''' <remarks></remarks>
    Private Sub uclAtamaDashiKamoku_GuideSelected(ByVal SelectData As System.Data.DataSet) Handles uclAtamaDashiKamoku.GuideSelected
        Try
            ' Uses the same re-entry guard as uclAtamaDashiKamoku_Validated, and both handlers
            ' disable SF2 and SF3 before searching.
            If isExecuting Then
                Return
            End If
            isExecuting = True

            'F2、F3ファンクションキーの無効化処理
            uclBaseFunction.SF2KeyText = String.Empty
            uclBaseFunction.SF2Enabled = False
            uclBaseFunction.SF3KeyText = String.Empty
            uclBaseFunction.SF3Enabled = False

            ' Focus first moves to the next control (forward, tab stops only, nested, wrapping).
            ' Atamadashi then looks up the search box's text in the sheet.
            Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
            'フォーカス設定
            Atamadashi()

            isExecuting = False

        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage("頭出し科目コードで選択された場合の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
            isExecuting = False
        End Try

    End Sub

    ''' <summary>
    ''' 「Enter」イベントで処理を実行します。
    ''' 中身:予算シートにフォーカスが移動した場合にファンクションキーの有効・無効を設定する
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub shtYosan_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles shtYosan.Enter
        Try
            ' F5 copy is offered only when the sheet has rows. shtYosan_Leave always withdraws it
            ' again.
            If cntData <> 0 Then
                uclBaseFunction.F5KeyText = F5KeyText
                uclBaseFunction.F5Enabled = True
            End If
        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage("予算シートにフォーカスが移動した場合に行う処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' 「Leave」イベントで処理を実行します。
    ''' 中身:予算シートからフォーカスが移動した場合にファンクションキーの有効・無効を設定する
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub shtYosan_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles shtYosan.Leave
        Try
            uclBaseFunction.F5KeyText = String.Empty
            uclBaseFunction.F5Enabled = False

        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage("予算シートからフォーカスが移動した場合に行う処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

#End Region

#Region "予算シートの操作に関わるイベント"

    ''' <summary>
    ''' ValueChangedEventイベント(シート内の予算金額が変更された時に発生する)で処理を実行します。
    ''' 中身:増減率を元に月刻の金額の算出を行う
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub shtYosan_ValueChanged(ByVal sender As Object, ByVal e As GrapeCity.Win.ElTabelle.ValueChangedEventArgs) Handles shtYosan.ValueChanged
        ' ownsRedraw records that Redraw was on when this call began, so the Catch turns Redraw
        ' back on only in that case. It never overrides a caller such as SetData that had switched
        ' Redraw off itself.
        Dim ownsRedraw As Boolean = False
        Try
            Dim selectRange() As Range
            Dim selectRow As Integer
            ' Blocks come from the sheet bottom-first. SortRange orders them by top row so rows
            ' are processed downwards.
            selectRange = SortRange(shtYosan.GetBlocks(BlocksType.Data))

            Dim tukiGanku As Decimal
            Dim BlocksIndex As Integer
            Dim rowIndex As Integer
            Dim itemIndex As Integer

            ' Work happens only while Redraw is True. Cell writes made with Redraw off, such as
            ' SetData writing the 100 rates or this handler's own writes below, therefore do not
            ' run the recalculation again. The first row turns Redraw off for the rest of the
            ' pass.
            If shtYosan.Redraw = True Then
                ownsRedraw = True
                'シートの選択部分を上から下へ取得していって処理
                For BlocksIndex = 0 To selectRange.Length - 1
                    For rowIndex = 0 To selectRange(BlocksIndex).RowCount - 1
                        selectRow = selectRange(BlocksIndex).TopRow + rowIndex
                        shtYosan.Redraw = False

                        'シートの選択部分の項目を左から右へ取得していく
                        Dim i As Integer = 4
                        Do
                            '増減率を取得
                            Dim kamongenritu As Integer = 0

                            ' The rate is the rate cell's text converted to Integer. An empty rate
                            ' counts as 0, so every filled month in that row becomes 0.
                            If String.Empty.Equals(shtYosan(YosanColumn.KamokuZougenritsu, selectRow).Text) = False Then
                                kamongenritu = shtYosan(YosanColumn.KamokuZougenritsu, selectRow).Text

                            Else
                                shtYosan(YosanColumn.KamokuZougenritsu, selectRow).Text = String.Empty
                            End If

                            ' Only month cells that already show text are recalculated, so cells
                            ' in disabled columns, which SetYosanSheetRow never fills, stay
                            ' untouched. The base is the quoted amount in cKamokuYosan at the same
                            ' row index and field YosanGaku(i - 3), not the cell's current value,
                            ' so repeated edits never compound. For example, quoted 123456 at rate
                            ' 110 gives 135801.6, rounded down to 135801.
                            If String.Empty.Equals(shtYosan(i, selectRow).Text) = False Then
                                '月刻金額=引用金額x(増減率/100)
                                tukiGanku = NullReplace.NDec(CType(cKamokuYosan.C_ZaiKamokuYosan.Item(selectRow), DataRow).Item("YosanGaku" & (i - 3)))

                                shtYosan(i, selectRow).Value = Jalnorex.Ixvorio.Framework.Library.Math.RoundDown(Decimal.Parse((tukiGanku * ((kamongenritu) / 100.0)).ToString), 0)
                            End If

                            i = i + 1
                        Loop While i <= YosanColumn.YosanGaku12

                        ' With the thousand unit chosen, each filled month is cut by its text: the
                        ' last four characters are dropped and "000" is appended. For example,
                        ' text "135,801" gives kugiri 3 and becomes "135000". Text shorter than
                        ' four characters becomes "0". The cut relies on the text carrying the
                        ' comma before the last three digits.
                        If optKingakuTanni0.Checked = True Then
                            itemIndex = 4
                            Do
                                If String.Empty.Equals(shtYosan(itemIndex, selectRow).Text) = False Then
                                    If shtYosan(itemIndex, selectRow).Text.Length >= 4 Then
                                        Dim mae As String = Strings.RemoveSpace(shtYosan(itemIndex, selectRow).Text)

                                        Dim ato As String = String.Empty

                                        Dim kugiri As Integer = Strings.RemoveSpace(shtYosan(itemIndex, selectRow).Text).Length - 4
                                        ato = mae.Substring(0, kugiri)
                                        ato = ato & "000"

                                        shtYosan(itemIndex, selectRow).Text = ato

                                    Else
                                        '0を入れる
                                        shtYosan(itemIndex, selectRow).Text = "0"
                                    End If
                                End If
                                itemIndex = itemIndex + 1
                            Loop While itemIndex <= YosanColumn.YosanGaku12
                        End If

                        '月刻の値を合計
                        SetGetugakuYosan(selectRow)

                    Next
                Next
                ' Redraw comes back on only after every selected row is done, which also lets the
                ' next user edit run this handler again.
                shtYosan.Redraw = True
            End If
        Catch ex As Exception
            If ownsRedraw Then
                shtYosan.Redraw = True
            End If
            Framework.UI.UIUtil.ShowErrorMessage("予算シートの値を変更した場合の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

#End Region

#Region "ボタンのクリック・Enterイベント"

    ''' <summary>
    ''' 「Click」イベントで処理を実行します。
    ''' 中身:設定ボタンを押した時に発生する
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnSettei_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSettei.Click
        Try
            '設定時に取得する情報や使用する情報を定義
            Dim selectIndex As Integer = cboKijyunchi.SelectedIndex

            ' endTuki and roundDownUmu are read here and used later by CallInyoLogic.
            ' optKingakuTanni0 turns rounding down on and optKingakuTanni1 turns it off; with
            ' neither checked, the previous value stays.
            endTuki = NullReplace.NInt(txtKijyunchiMonth.Text)

            If optKingakuTanni0.Checked = True Then
                roundDownUmu = True
            ElseIf optKingakuTanni1.Checked = True Then
                roundDownUmu = False
            End If

            '当期実績+前期実績の設定で、事業年度の月が入っていない場合、エラーメッセージを出す
            If NullReplace.NStr(cboKijyunchi.Items.Item(selectIndex).Content) = Value4 Or NullReplace.NStr(cboKijyunchi.Items.Item(selectIndex).Content) = Value5 Then
                If endTuki = 0 Then
                    txtKijyunchiMonth.SetError()
                    Dim result As DialogResult = Framework.UI.UIUtil.ShowMessage(UserContext, "Zai_Err_JigyonendoHanni", "", "", "", "", "", "")
                    If result = DialogResult.OK Then
                        txtKijyunchiMonth.Focus()
                        Exit Sub
                    End If
                End If

                Dim clsZaiFwTsukisuCalcLogicGW As New ZaiFwTsukisuCalcLogicGW
                If clsZaiFwTsukisuCalcLogicGW.HasTsukiInputCheck(UserContext, 1, endTuki) = False Then
                    txtKijyunchiMonth.SetError()
                    Dim result As DialogResult = Framework.UI.UIUtil.ShowMessage(UserContext, "Zai_Err_JigyonendoHanni", "", "", "", "", "", "")
                    If result = DialogResult.OK Then
                        txtKijyunchiMonth.Focus()
                        Exit Sub
                    End If
                End If

            End If

            '設定処理を行う
            Dim result2 As DialogResult
            ' The quote runs only when the user answers Yes to the confirmation. Any other answer
            ' leaves the sheet as it was.
            result2 = Framework.UI.UIUtil.ShowMessage(UserContext, YosanSetteiInfo, "", "", "", "", "", "")

            If result2 = DialogResult.Yes Then
                SetData()
            End If

        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage("設定ボタン押下時処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

#End Region

#Region "ファンクションキー押下時イベント"

    ''' <summary>
    ''' ファンクションキーF5押下時に発生する
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclBaseFunction_F5KeyDown() Handles uclBaseFunction.F5KeyDown
        Try
            Dim selectRow As Integer

            ' Copies the rate of the row above into the active row. Row 0 has no row above, so it
            ' is skipped. The KeyAction call with code 16 is made both before and after the write.
            selectRow = shtYosan.ActivePosition.Row
            If selectRow = 0 Then
                Exit Sub
            End If

            shtYosan.KeyAction(CType(16, GrapeCity.Win.ElTabelle.KeyAction))
            shtYosan(YosanColumn.KamokuZougenritsu, selectRow).Text = shtYosan(YosanColumn.KamokuZougenritsu, selectRow - 1).Text
            shtYosan.KeyAction(CType(16, GrapeCity.Win.ElTabelle.KeyAction))

        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage("F5(項目複写)KeyDown処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' ファンクションキーF10押下時に発生する
    ''' 中身:シート上のデータの存在により、データがない場合にはメッセージを表示
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclBaseFunction_F10KeyDown() Handles uclBaseFunction.F10KeyDown
        Try
            ' F10 needs at least one sheet row. A Yes to the confirmation runs HanneiData, and any
            ' other answer keeps the form open with nothing copied. With no rows, only the no-data
            ' message appears.
            If cntData <> 0 Then
                'データ保管の処理
                Dim resultno As DialogResult
                resultno = Framework.UI.UIUtil.ShowMessage(UserContext, YosanInnyoInfo, "", "", "", "", "", "")

                If resultno = Windows.Forms.DialogResult.Yes Then
                    HanneiData()
                    ' A DialogResult of OK tells the caller that KamokuYosanData now holds the
                    ' edited rows.
                    DialogResult = Windows.Forms.DialogResult.OK
                    CloseMe()

                Else
                    'データ破棄の処理
                    Exit Sub
                End If

            Else
                Dim result As DialogResult
                result = Framework.UI.UIUtil.ShowMessage(UserContext, HanneiNoData, "", "", "", "", "", "")
                If result = DialogResult.OK Then
                    Exit Sub
                End If
            End If

        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage("F10(開始)KeyDown処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' ファンクションキーF12押下時に発生する
    ''' 中身:この画面を閉じて、親画面に戻る
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclBaseFunction_F12KeyDown() Handles uclBaseFunction.F12KeyDown
        Try
            ' Closes without copying anything into KamokuYosanData and without setting
            ' DialogResult in this method.
            CloseMe()
        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage("F12(閉じる)押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' ファンクションキーSF2押下時に発生する
    ''' 中身:案内前進処理を行う
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclBaseFunction_SF2KeyDown() Handles uclBaseFunction.SF2KeyDown
        Try
            ' Pages the search box's guide list forward. SF3 pages it back.
            uclAtamaDashiKamoku.PageScroll(True)

        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage("SF2(案内前進)押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try

    End Sub

    ''' <summary>
    ''' ファンクションキーSF3押下時に発生する
    ''' 中身:案内後退処理を行う
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclBaseFunction_SF3KeyDown() Handles uclBaseFunction.SF3KeyDown
        Try
            uclAtamaDashiKamoku.PageScroll(False)

        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage("SF3(案内後退)押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try

    End Sub

    ''' <summary>
    ''' ファンクションキーSF6押下時に発生する
    ''' 中身:データ量が多い場合にシートをスクロールさせる(前)
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclBaseFunction_SF6KeyDown() Handles uclBaseFunction.SF6KeyDown
        ' SF6 and SF7 page the sheet itself, separately from the guide paging on SF2 and SF3.
        Try
            'シートデータを前のページへ送る
            shtYosan.Controller.PageScroll(True)
        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage("SF6(明細前進)押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' ファンクションキーSF7押下時に発生する
    ''' 中身:データ量が多い場合にシートをスクロールさせる(後)
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclBaseFunction_SF7KeyDown() Handles uclBaseFunction.SF7KeyDown
        Try
            'シートデータを次のページへ送る
            shtYosan.Controller.PageScroll(False)

        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage("SF7(明細後退)押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

#End Region

#Region "キーアクション"
    ''' <summary>
    ''' 中身:Shift+Tab(BackTab)、Shift+Enterが押された場合の動作を設定
    ''' </summary>
    ''' <param name="keyData"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Protected Overrides Function ProcessDialogKey(ByVal keyData As System.Windows.Forms.Keys) As Boolean
        Try
            ' Only while the combo is active do Shift+Tab and Shift+Enter go to the same targets
            ' as cboKijyunchi_KeyExit: the search box when the sheet is empty, otherwise the rate
            ' cell of the last row. Returning True consumes the key, and every other key goes to
            ' the base class. If an exception occurs, it is reported and the function returns
            ' False, the Boolean default.
            If Me.ActiveControl.Name.Equals(cboKijyunchi.Name) Then

                If keyData = (Keys.Shift Or Keys.Tab) OrElse keyData = (Keys.Shift Or Keys.Enter) Then
                    If cntData = 0 Then
                        uclAtamaDashiKamoku.Focus()
                    Else
                        shtYosan.Focus()
                        shtYosan.ActivePosition = New Position(YosanColumn.KamokuZougenritsu, shtYosan.MaxRows - 1)
                    End If
                    Return True
                End If
            End If

            Return MyBase.ProcessDialogKey(keyData)

        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage("特殊キー処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Function

#End Region

#End Region

#Region "メソッド"

    ''' <summary>
    ''' 頭出し科目コードの位置へシートを移動する
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub Atamadashi()
        'F2、F3ファンクションキーの無効化処理
        uclBaseFunction.SF2KeyText = String.Empty
        uclBaseFunction.SF2Enabled = False
        uclBaseFunction.SF3KeyText = String.Empty
        uclBaseFunction.SF3Enabled = False

        'シート内の科目コードを調べる
        Dim frmKamokucode As String = NullReplace.NStr(uclAtamaDashiKamoku.Text)
        ' Scans the code column of every sheet row and stops at the first row whose text equals
        ' the search text; an empty search never matches. On a match, the sheet gets focus,
        ' scrolls so that row's code cell is at the top left, and that row's rate cell becomes
        ' active.
        Dim KamokuCodeIndex As Integer = 0
        For KamokuCodeIndex = 0 To shtYosan.MaxRows - 1
            If String.Empty.Equals(frmKamokucode) = False AndAlso frmKamokucode = shtYosan(YosanColumn.KamokuCode, KamokuCodeIndex).Text Then
                shtYosan.Focus()
                ZaiFw2GridUtility.ScrollTopLeft(shtYosan, New Position(YosanColumn.KamokuCode, KamokuCodeIndex))
                shtYosan.ActivePosition = New Position(YosanColumn.KamokuZougenritsu, KamokuCodeIndex)
                Exit For
            End If
        Next

        ' The search box is emptied whether or not a row matched.
        uclAtamaDashiKamoku.Text = String.Empty
    End Sub

    ''' <summary>
    ''' 基準値で選ばれた値をコンボボックスにセットする
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetcboList()
        Dim listItem As GrapeCity.Win.Input.ComboItem

        '区分名称情報のインデックスを作成
        If OutputKbn.Equals(Yokuki) Then
            ' When OutputKbn equals Yokuki, the items come from category-name rows with KbnNameID
            ' 50; otherwise they come from rows with 49. Apart from that, both branches build the
            ' list the same way and select the first item.
            Dim filteredRows = CType(kbnNameInfoData.M_ZaiKbnNameInfo.Select("KbnNameID = 50"), ZaiKbnNameInfoData.M_ZaiKbnNameInfoRow())
            For i As Integer = 0 To filteredRows.Length - 1

                ' Item ID "6" (KbnNameID6) is listed only when the first basic-info row has
                ' BumonKanriShiyoKbn set; every other item is always listed. Each item's value is
                ' its KbnNameItemID, which is later read into kijyunchi. Its text is
                ' KbnNameItemName1, which cboKijyunchi_SelectedIndexChanged compares with Value4
                ' and Value5.
                If (Not filteredRows(i).KbnNameItemID = KbnNameID6) OrElse (basicInfoData.M_ZaiBasicInfo.Item(0).BumonKanriShiyoKbn = True) Then
                    listItem = New GrapeCity.Win.Input.ComboItem()
                    listItem.Value = filteredRows(i).KbnNameItemID
                    listItem.Content = filteredRows(i).KbnNameItemName1

                    cboKijyunchi.Items.Add(listItem)
                End If
            Next
            cboKijyunchi.SelectedIndex = 0

        Else
            Dim filteredRows = CType(kbnNameInfoData.M_ZaiKbnNameInfo.Select("KbnNameID = 49"), ZaiKbnNameInfoData.M_ZaiKbnNameInfoRow())
            For i As Integer = 0 To filteredRows.Length - 1
                If (Not filteredRows(i).KbnNameItemID = KbnNameID6) OrElse (basicInfoData.M_ZaiBasicInfo.Item(0).BumonKanriShiyoKbn = True) Then
                    listItem = New GrapeCity.Win.Input.ComboItem()
                    listItem.Value = filteredRows(i).KbnNameItemID
                    listItem.Content = filteredRows(i).KbnNameItemName1

                    cboKijyunchi.Items.Add(listItem)
                End If
            Next
            cboKijyunchi.SelectedIndex = 0

        End If

        ' The starting state matches a plain base value: the month box is disabled and the three
        ' suffix labels are empty.
        txtKijyunchiMonth.Enabled = False
        lblKijyunchiMonth.Enabled = True

        lblKijyunchiMonth2.Text = String.Empty
        lblKijyunchiMonth3.Text = String.Empty
        lblKijyunchiMonth4.Text = String.Empty

    End Sub

    ''' <summary>
    ''' 実績を予算シートに引用し、引用後の予算の設定を行う
    ''' １．予算実績引用の実行関数
    ''' ２．月刻列を選択不可にする
    ''' ３．増減率に100を設定する
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetData()
        ' Redraw stays off for the whole set-up, so writing "100" into each rate cell does not
        ' trigger the recalculation in shtYosan_ValueChanged. The months keep the quoted amounts
        ' exactly as returned.
        shtYosan.Redraw = False
        '予算実績引用の処理
        CallInyoLogic()

        '科目LoopをかけてKamokuYosanDsのデータを取得
        For row As Integer = 0 To cKamokuYosan.C_ZaiKamokuYosan.Count - 1
            ' All twelve month columns are made non-activatable, so the month cells can no longer
            ' become the active cell. This happens inside the row loop, so with no rows the
            ' columns keep the CanActivate values set by CallTsukisuLogic.
            For i As Integer = 0 To 11
                shtYosan.Columns(i + 4).CanActivate = False
            Next i
            shtYosan(YosanColumn.KamokuZougenritsu, row).Text = "100"
        Next

        ' F5 is enabled here only with two or more rows. shtYosan_Enter enables it again whenever
        ' the sheet has any row.
        If cntData > 1 Then
            '（項目複写）を有効にする
            uclBaseFunction.F5Enabled = True
        End If
        uclAtamaDashiKamoku.Text = String.Empty
        shtYosan.Redraw = True
    End Sub

    ''' <summary>
    ''' Shtメソッド内でZaiBsTsukisuLogicを呼出し、月情報を取得し、シートの列に設定
    ''' </summary>
    ''' <param name="KiKbn">機期区分</param>
    ''' <remarks></remarks>
    Private Sub CallTsukisuLogic(ByVal KiKbn As Integer)
        Dim cZaiTsukisu As CZaiTsukisuData
        Dim ZaiFwTsukisuCalcLogicGWObj As ZaiFwTsukisuCalcLogicGW
        Dim tsukiList As CZaiTsukisuData.C_ZaiTsukisuRow
        Dim index As Integer

        Try
            ZaiFwTsukisuCalcLogicGWObj = New ZaiFwTsukisuCalcLogicGW()
            cZaiTsukisu = ZaiFwTsukisuCalcLogicGWObj.GetTsukiInfo(UserContext, KiKbn)
        Finally
            ' Finally drops the gateway reference even when GetTsukiInfo fails. The exception
            ' still propagates to the caller, where Load's Catch handles it.
            ZaiFwTsukisuCalcLogicGWObj = Nothing
        End Try

        ' Each of the twelve month-info entries drives one month column, entry n going to column n
        ' + 4. A valid entry captions header row 0 with its month (Tsuki 4 gives "4月"), while an
        ' invalid entry blanks both header rows. Enabled and CanActivate follow YukoKbn, so
        ' invalid months can be neither edited nor activated.
        For index = 0 To 11 Step 1
            tsukiList = cZaiTsukisu.C_ZaiTsukisu.Item(index)
            If tsukiList.YukoKbn = True Then
                '月のCaption設定
                shtYosan.ColumnHeaders(index + 4, 0).Caption = CType(tsukiList.Tsuki, String) & Tuki
            End If

            If tsukiList.YukoKbn = False Then
                shtYosan.ColumnHeaders(index + 4, 0).Caption = String.Empty
                shtYosan.ColumnHeaders(index + 4, 1).Caption = String.Empty
            End If
            'Tsuki列の使用可否
            shtYosan.Columns(index + 4).Enabled = tsukiList.YukoKbn

            'Tsukiを選択可能にする
            shtYosan.Columns(index + 4).CanActivate = tsukiList.YukoKbn
        Next

    End Sub

    ''' <summary>
    ''' 予算実績引用
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub CallInyoLogic()
        Dim KijyunchiMonth As Integer = 0

        If String.Empty.Equals(txtKijyunchiMonth.Text.Trim) = False Then
            KijyunchiMonth = CInt(txtKijyunchiMonth.Text)
        End If
        Dim ZaiMsYosanJissekiInyoLogicGW_Obj = New ZaiMsYosanJissekiInyoLogicGW()

        ' With no month entered (endTuki 0), the gateway receives the fixed month argument 4;
        ' otherwise it receives the month from the settings button. The result replaces
        ' cKamokuYosan entirely, and SetYosanSheet rebuilds the sheet from it, so a second setting
        ' discards all earlier rate edits.
        If endTuki = 0 Then
            cKamokuYosan = ZaiMsYosanJissekiInyoLogicGW_Obj.JissekiInyo(UserContext, OutputKbn, kijyunchi, 4, roundDownUmu)
        Else
            cKamokuYosan = ZaiMsYosanJissekiInyoLogicGW_Obj.JissekiInyo(UserContext, OutputKbn, kijyunchi, endTuki, roundDownUmu)
        End If

        ZaiMsYosanJissekiInyoLogicGW_Obj = Nothing
        SetYosanSheet()
    End Sub

    ''' <summary>
    ''' 入力されていない場合の０処理もここを通す
    ''' </summary>
    ''' <remarks>
    ''' 予算実績引用から呼ばれる
    ''' </remarks>
    Private Sub SetYosanSheet()
        '（予算明細）シートにKamokuYosanDsのデータを格納
        shtYosan.MaxRows = cKamokuYosan.C_ZaiKamokuYosan.Count
        ' The sheet's row count and cntData both follow the quoted row count, which keeps sheet
        ' row n paired with cKamokuYosan row n for shtYosan_ValueChanged. Row 0, the hidden
        ' template, is shown once there is any data.
        cntData = cKamokuYosan.C_ZaiKamokuYosan.Count
        If cntData <> 0 Then
            shtYosan.Rows(0).Hidden = False
        End If
        shtYosan.Controller.InitSheet()
        shtYosan.Controller.IsCellMoveOnTab = True
        shtYosan.DisabledBackColor = SystemColors.Control

        Dim row As Integer = 1

        '空行設定
        For row = 1 To shtYosan.MaxRows - 1 Step 1
            ' Copies only the values of template row 0 into each later row, giving every row the
            ' template's starting values before SetYosanSheetRow fills it.
            shtYosan.Copy(New Range(0, 0, shtYosan.MaxColumns - 1, 1), New Position(0, row), DataTransferMode.PasteValuesOnly)
        Next

        'シート予算行設定
        shtYosan.Rows.SetAllRowsHeight(20)

        ' Fills every row from the quoted data, in dataset order.
        For row = 0 To (cKamokuYosan.C_ZaiKamokuYosan.Count - 1) Step 1

            SetYosanSheetRow(row, cKamokuYosan.C_ZaiKamokuYosan(row))
        Next
    End Sub

    ''' <summary>
    ''' シートの値を科目予算情報に反映する
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub HanneiData()

        '切り替えを行うかの判定用変数
        Dim rowCheck As Integer
        Dim newRow As CZaiKamokuYosanData.C_ZaiKamokuYosanRow

        isSetFlg = True
        ' For each of the cntData sheet rows, the matching quoted row is looked up by the code in
        ' column 0 and supplies only KamokuNaibuID and the code. Every other field, including the
        ' edited months, is read from the sheet's DB values, and rows are appended to
        ' m_KamokuYosanData.
        For rowCheck = 0 To cntData - 1 Step 1

            Dim Yosan() As CZaiKamokuYosanData.C_ZaiKamokuYosanRow

            ' The filter is "KamokuCode =" followed by the raw cell text, for example "KamokuCode
            ' =1110". Yosan(0) assumes a match exists; if there is none, the indexing raises, and
            ' F10's Catch reports the error.
            Yosan = CType(cKamokuYosan.C_ZaiKamokuYosan.Select("KamokuCode =" & shtYosan(YosanColumn.KamokuCode, rowCheck).Text), CZaiKamokuYosanData.C_ZaiKamokuYosanRow())
            newRow = m_KamokuYosanData.C_ZaiKamokuYosan.NewC_ZaiKamokuYosanRow()

            newRow.NKamokuNaibuID = Yosan(0).KamokuNaibuID
            newRow.NKamokuCode = Yosan(0).KamokuCode
            newRow.NHyojiName = shtYosan.GetDBValue(New Position(YosanColumn.HyojiName, rowCheck))
            newRow.NNenYosanGaku = shtYosan.GetDBValue(New Position(YosanColumn.NenYosanGaku, rowCheck))
            newRow.NYosanGaku1 = shtYosan.GetDBValue(New Position(YosanColumn.YosanGaku1, rowCheck))
            newRow.NYosanGaku2 = shtYosan.GetDBValue(New Position(YosanColumn.YosanGaku2, rowCheck))
            newRow.NYosanGaku3 = shtYosan.GetDBValue(New Position(YosanColumn.YosanGaku3, rowCheck))
            newRow.NYosanGaku4 = shtYosan.GetDBValue(New Position(YosanColumn.YosanGaku4, rowCheck))
            newRow.NYosanGaku5 = shtYosan.GetDBValue(New Position(YosanColumn.YosanGaku5, rowCheck))
            newRow.NYosanGaku6 = shtYosan.GetDBValue(New Position(YosanColumn.YosanGaku6, rowCheck))
            newRow.NYosanGaku7 = shtYosan.GetDBValue(New Position(YosanColumn.YosanGaku7, rowCheck))
            newRow.NYosanGaku8 = shtYosan.GetDBValue(New Position(YosanColumn.YosanGaku8, rowCheck))
            newRow.NYosanGaku9 = shtYosan.GetDBValue(New Position(YosanColumn.YosanGaku9, rowCheck))
            newRow.NYosanGaku10 = shtYosan.GetDBValue(New Position(YosanColumn.YosanGaku10, rowCheck))
            newRow.NYosanGaku11 = shtYosan.GetDBValue(New Position(YosanColumn.YosanGaku11, rowCheck))
            newRow.NYosanGaku12 = shtYosan.GetDBValue(New Position(YosanColumn.YosanGaku12, rowCheck))

            m_KamokuYosanData.C_ZaiKamokuYosan.AddC_ZaiKamokuYosanRow(newRow)

        Next
        isSetFlg = False

    End Sub

    ''' <summary>
    ''' シート内の金額を変更したときに金額を再計算し、セットする
    ''' </summary>
    ''' <param name="row"></param>
    ''' <remarks></remarks>
    Private Sub SetGetugakuYosan(ByVal row As Integer)
        Dim tsuki As ZaiMsGetsugakuYosanData
        Dim Gateway As ZaiMsYosanCalcLogicGW
        Dim kamokucode As String = shtYosan(YosanColumn.KamokuCode, row).Text

        Dim Yosan() As CZaiKamokuYosanData.C_ZaiKamokuYosanRow
        Dim newRow As CZaiKamokuYosanData.C_ZaiKamokuYosanRow

        ' The quoted row is looked up only for its KamokuNaibuID. The rest of the one-row request
        ' comes from the sheet, so the gateway sees the amounts that shtYosan_ValueChanged has
        ' just recalculated.
        Yosan = CType(cKamokuYosan.C_ZaiKamokuYosan.Select("KamokuCode =" & kamokucode) _
                                    , CZaiKamokuYosanData.C_ZaiKamokuYosanRow())

        tsuki = New ZaiMsGetsugakuYosanData
        newRow = tsuki.KamokuYosanDs.C_ZaiKamokuYosan.NewC_ZaiKamokuYosanRow()

        newRow.NKamokuNaibuID = Yosan(0).KamokuNaibuID
        newRow.NKamokuCode = kamokucode
        newRow.NHyojiName = shtYosan.GetDBValue(New Position(YosanColumn.HyojiName, row))
        newRow.NNenYosanGaku = shtYosan.GetDBValue(New Position(YosanColumn.NenYosanGaku, row))
        newRow.NYosanGaku1 = shtYosan.GetDBValue(New Position(YosanColumn.YosanGaku1, row))
        newRow.NYosanGaku2 = shtYosan.GetDBValue(New Position(YosanColumn.YosanGaku2, row))
        newRow.NYosanGaku3 = shtYosan.GetDBValue(New Position(YosanColumn.YosanGaku3, row))
        newRow.NYosanGaku4 = shtYosan.GetDBValue(New Position(YosanColumn.YosanGaku4, row))
        newRow.NYosanGaku5 = shtYosan.GetDBValue(New Position(YosanColumn.YosanGaku5, row))
        newRow.NYosanGaku6 = shtYosan.GetDBValue(New Position(YosanColumn.YosanGaku6, row))
        newRow.NYosanGaku7 = shtYosan.GetDBValue(New Position(YosanColumn.YosanGaku7, row))
        newRow.NYosanGaku8 = shtYosan.GetDBValue(New Position(YosanColumn.YosanGaku8, row))
        newRow.NYosanGaku9 = shtYosan.GetDBValue(New Position(YosanColumn.YosanGaku9, row))
        newRow.NYosanGaku10 = shtYosan.GetDBValue(New Position(YosanColumn.YosanGaku10, row))
        newRow.NYosanGaku11 = shtYosan.GetDBValue(New Position(YosanColumn.YosanGaku11, row))
        newRow.NYosanGaku12 = shtYosan.GetDBValue(New Position(YosanColumn.YosanGaku12, row))

        tsuki.KamokuYosanDs.C_ZaiKamokuYosan.AddC_ZaiKamokuYosanRow(newRow)

        '予算計算処理
        Gateway = New ZaiMsYosanCalcLogicGW
        ' TsukigakuToNenkanGoukeiCalc is called with 1 and returns a data set that replaces tsuki.
        ' When that set holds a row, its first row, including NenYosanGaku, is written back to the
        ' same sheet row through SetYosanSheetRow.
        tsuki = Gateway.TsukigakuToNenkanGoukeiCalc(UserContext, 1, tsuki)
        Gateway = Nothing

        '再計算された状態をシートに設定する()
        If tsuki.KamokuYosanDs.C_ZaiKamokuYosan.Count <> 0 Then
            SetYosanSheetRow(row, tsuki.KamokuYosanDs.C_ZaiKamokuYosan(0))
        End If

    End Sub

    ''' <summary>
    ''' 指定された行に科目予算シートのデータを設定する
    ''' </summary>
    ''' <param name="row">行インデックス</param>
    ''' <param name="rowKamokuYosan">データソース</param>
    ''' <remarks></remarks>
    Private Sub SetYosanSheetRow(ByVal row As Integer, ByVal rowKamokuYosan As CZaiKamokuYosanData.C_ZaiKamokuYosanRow)
        'シート上のデータをセットする
        isSetFlg = True

        '金額を戻したとき
        shtYosan(YosanColumn.KamokuCode, row).Value = rowKamokuYosan.KamokuCode
        ' Code, display name and annual amount are always written. Callers are SetYosanSheet, with
        ' quoted rows, and SetGetugakuYosan, with recalculated rows.
        shtYosan(YosanColumn.HyojiName, row).Value = rowKamokuYosan.HyojiName
        shtYosan(YosanColumn.NenYosanGaku, row).Value = rowKamokuYosan.NenYosanGaku

        ' Each month is written only when its cell is enabled. A disabled month cell gets the
        ' shared defaultNumberEditor instead and keeps its current value. Month n comes from field
        ' YosanGakun, matching column n + 3.
        If shtYosan(YosanColumn.YosanGaku1, row).Enabled = True Then
            shtYosan(YosanColumn.YosanGaku1, row).Value = rowKamokuYosan.YosanGaku1
        Else
            shtYosan(YosanColumn.YosanGaku1, row).Editor = defaultNumberEditor
        End If
        If shtYosan(YosanColumn.YosanGaku2, row).Enabled = True Then
            shtYosan(YosanColumn.YosanGaku2, row).Value = rowKamokuYosan.YosanGaku2
        Else
            shtYosan(YosanColumn.YosanGaku2, row).Editor = defaultNumberEditor
        End If
        If shtYosan(YosanColumn.YosanGaku3, row).Enabled = True Then
            shtYosan(YosanColumn.YosanGaku3, row).Value = rowKamokuYosan.YosanGaku3
        Else
            shtYosan(YosanColumn.YosanGaku3, row).Editor = defaultNumberEditor
        End If
        If shtYosan(YosanColumn.YosanGaku4, row).Enabled = True Then
            shtYosan(YosanColumn.YosanGaku4, row).Value = rowKamokuYosan.YosanGaku4
        Else
            shtYosan(YosanColumn.YosanGaku4, row).Editor = defaultNumberEditor
        End If
        If shtYosan(YosanColumn.YosanGaku5, row).Enabled = True Then
            shtYosan(YosanColumn.YosanGaku5, row).Value = rowKamokuYosan.YosanGaku5
        Else
            shtYosan(YosanColumn.YosanGaku5, row).Editor = defaultNumberEditor
        End If
        If shtYosan(YosanColumn.YosanGaku6, row).Enabled = True Then
            shtYosan(YosanColumn.YosanGaku6, row).Value = rowKamokuYosan.YosanGaku6
        Else
            shtYosan(YosanColumn.YosanGaku6, row).Editor = defaultNumberEditor
        End If
        If shtYosan(YosanColumn.YosanGaku7, row).Enabled = True Then
            shtYosan(YosanColumn.YosanGaku7, row).Value = rowKamokuYosan.YosanGaku7
        Else
            shtYosan(YosanColumn.YosanGaku7, row).Editor = defaultNumberEditor
        End If
        If shtYosan(YosanColumn.YosanGaku8, row).Enabled = True Then
            shtYosan(YosanColumn.YosanGaku8, row).Value = rowKamokuYosan.YosanGaku8
        Else
            shtYosan(YosanColumn.YosanGaku8, row).Editor = defaultNumberEditor
        End If
        If shtYosan(YosanColumn.YosanGaku9, row).Enabled = True Then
            shtYosan(YosanColumn.YosanGaku9, row).Value = rowKamokuYosan.YosanGaku9
        Else
            shtYosan(YosanColumn.YosanGaku9, row).Editor = defaultNumberEditor
        End If
        If shtYosan(YosanColumn.YosanGaku10, row).Enabled = True Then
            shtYosan(YosanColumn.YosanGaku10, row).Value = rowKamokuYosan.YosanGaku10
        Else
            shtYosan(YosanColumn.YosanGaku10, row).Editor = defaultNumberEditor
        End If
        If shtYosan(YosanColumn.YosanGaku11, row).Enabled = True Then
            shtYosan(YosanColumn.YosanGaku11, row).Value = rowKamokuYosan.YosanGaku11
        Else
            shtYosan(YosanColumn.YosanGaku11, row).Editor = defaultNumberEditor
        End If
        If shtYosan(YosanColumn.YosanGaku12, row).Enabled = True Then
            shtYosan(YosanColumn.YosanGaku12, row).Value = rowKamokuYosan.YosanGaku12
        Else
            shtYosan(YosanColumn.YosanGaku12, row).Editor = defaultNumberEditor
        End If
        isSetFlg = False

    End Sub

    ''' <summary>
    ''' 渡されたRangeの配列を上からの順番に並び替える
    ''' </summary>
    ''' <param name="SourceRange">Range型の配列</param>
    ''' <returns></returns>
    ''' <remarks>
    ''' 予算入力シートはRange型のSet範囲は下から順番に選択されるため
    ''' 処理したい順番で処理させるには並び替えが必要
    ''' </remarks>
    Private Function SortRange(ByVal SourceRange() As Range) As Range()
        Dim sortRow As Integer
        Dim updateRange As Range
        Dim i As Integer

        ' Sorts by TopRow in ascending order using an insertion sort, done in place on the array
        ' passed in, which is also the array returned. For example, TopRows 8, 5, 2 become 2, 5,
        ' 8. Blocks with equal TopRow keep their order, and an empty or one-element array comes
        ' back unchanged.
        For i = 1 To SourceRange.Length - 1
            For sortRow = i To 1 Step -1
                If SourceRange(sortRow).TopRow < SourceRange(sortRow - 1).TopRow Then
                    '上の行のRangeと入れ替える
                    updateRange = SourceRange(sortRow)
                    SourceRange(sortRow) = SourceRange(sortRow - 1)
                    SourceRange(sortRow - 1) = updateRange
                Else
                    ' Stops shifting as soon as the block above starts no lower, because the part
                    ' already sorted needs no further comparisons.
                    Exit For
                End If
            Next
        Next

        Return SourceRange

    End Function

#End Region

End Class
