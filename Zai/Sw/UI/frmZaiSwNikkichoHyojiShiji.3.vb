' Drives the display-instruction form for the journal ledger, which is a partial class on top of
' frmZaiFw2HyojiShijiBase. The Load handler unpacks the shared ZaiFwShiwakeInputBaseDataHolder
' into myDataHolder and HyojiShijiBaseResultData, then sets up the controls from the period,
' licence, parent screen and basic-info flags. The function-key handlers open child dialogs for
' colour display, print style and search patterns, and write their results back into the same
' shared holder. The menu handlers swap a new holder into m_ShiwakeInputBaseDataHolder.DataHolder,
' open the target screen in this form's place and close this form silently. Closing persists
' HyojiShijiBaseResultData only when isDataModified is set.
Imports System.ComponentModel
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw2.UI.ServiceGateway

Partial Public Class frmZaiSwNikkichoHyojiShiji
    Inherits Jalnorex.Ixvorio.Zai.Fw2.UI.frmZaiFw2HyojiShijiBase

#Region " Constants "

#End Region

#Region " Controls "

#End Region

#Region " Fields "

    '===============================================================================================
    ' ★編集中状態を表すフラグをここに設定してください。★
    '===============================================================================================

    '2013-02-01 ADD STA
    '2013-02-01 ADD END

    '2013-02-05 ADD STA
    '2013-02-05 ADD END

    '===============================================================================================
    ' 【ステップ２】データホルダオブジェクトの定義を行ってください 
    '===============================================================================================

#End Region

#Region " Properties "
    '===============================================================================================
    ' 【ステップ７】基本表示指示情報・実行結果データの定義を行ってください 
    '===============================================================================================
    Private Property NikkiChoRenzokuSearchPatternData As ZaiNikkiChoRenzokuSearchPatternData
        Get
            ' Reads straight through to the result data, so the pattern table read here is the one
            ' SetData sends on close.
            Return Me.HyojiShijiBaseResultData.ZaiNikkiChoRenzokuSearchPattern
        End Get
        Set(ByVal value As ZaiNikkiChoRenzokuSearchPatternData)
            ' Replaces the pattern object inside HyojiShijiBaseResultData itself, so later reads
            ' and the save on close see the new value.
            Me.HyojiShijiBaseResultData.ZaiNikkiChoRenzokuSearchPattern = value
        End Set
    End Property

    '===============================================================================================
    ' 【ステップ３】オプションライセンス状態のプロパティの定義を行ってください 
    '===============================================================================================
    ''' <summary>
    ''' オプションライセンスVer27状態のプロパティの定義
    ''' </summary>
    Private ReadOnly Property HasOptionLicenceVer27() As Boolean
        Get
            ' Backed by a field that only the Load handler assigns, so it reads False until Load
            ' has run.
            Return m_HasOptionLicenceVer27
        End Get
    End Property

#End Region

#Region " Form Events "
    ''' <summary>
    ''' Formをロードします。
    ''' </summary>
    Private Sub frmZaiSwNikkichoHyojiShiji_Load(ByVal sender As System.Object, _
                                           ByVal e As System.EventArgs) Handles MyBase.Load

        ' Any exception in the setup below shows the error and closes the form, so a
        ' half-initialised screen is never left open.
        Try
            ' サービスゲートウェイ
            Dim servZaiFwTsukisuCalcLogic As New ZaiFwTsukisuCalcLogicGW
            ' Hold the first and last day of the period from the date service; they feed the month
            ' and day boxes further down.
            Dim fromDateTemp As DateTime
            Dim toDateTemp As DateTime


            ' データホルダーに保持していた情報をローカル変数に保持
            Me.m_ShiwakeInputBaseDataHolder = CType(Me.DataHolder, ZaiFwShiwakeInputBaseDataHolder)
            ' Must follow the line above, because this screen's own holder is the inner DataHolder
            ' of the shared holder; the cast fails if the previous screen put a different holder
            ' type there.
            Me.myDataHolder = CType(Me.m_ShiwakeInputBaseDataHolder.DataHolder, ZaiSwNikkichoHyojiShijiHolder)

            ' Copy the client info, basic info and invoice special-case data from the shared
            ' holder into the result data before LoadInit and the combo setup that follow.
            Me.HyojiShijiBaseResultData.CmmKomonsakiInfo = Me.m_ShiwakeInputBaseDataHolder.CmmKomonsakiInfo
            Me.HyojiShijiBaseResultData.ZaiBasicInfo = Me.m_ShiwakeInputBaseDataHolder.BasicInfo
            Me.TokureiData = Me.m_ShiwakeInputBaseDataHolder.InvoiceTokureiInfoData

            ' 親FormIDを取得
            Me.parentFormID = FormController.Instance.FindParentForm(Me).FormID

            '2013/02/13 ソース整理 STA
            '2013/02/23 スキップ対応 STA
            ' ロード時の各コンポーネントに対する初期化処理
            Me.LoadInit()
            '2013/02/23 スキップ対応 END
            '2013/02/13 ソース整理 END

            ' オプションライセンスバージョン27状態の取得を行います。
            If ZaiFwUIUtil.GetCmmOptionLicense(Me.UserContext, "Ver27") = FwkConst.OptionLicenceKbn.OptionLicense Then
                ' Only the OptionLicense value enables the feature; any other return value falls
                ' to False.
                Me.m_HasOptionLicenceVer27 = True
            Else
                Me.m_HasOptionLicenceVer27 = False
            End If
            '===============================================================================================
            ' 【ステップ５】勘定ファンクションコントロールの初期化処理を行ってください 
            '===============================================================================================
            Me.InitShiwakeMenu()

            ' 案内の初期化
            Me.guiShiwakeGuide.InitializeGuide()

            ' 検索パターン名の設定
            Me.SetSearchPatternNameItems()

            'デフォルト表示のデータをセット
            Me.SetCmbTokurei()

            '相手科目呼出区分のセット
            Me.SetCboImportShiwake()

            ' コンボボックスを初期選択要素に設定
            '2013/02/04 未整理対応 STA
            '標準の検索パターンを選択
            Me.cboSearchPatternName.SelectedIndex = 0

            '2013-02-01 ADD STA
            ' 最大連番を取得
            '2013-02-18　START 修正
            Me.maxSerialNumber = NullReplace.NInt(Me.NikkiChoRenzokuSearchPatternData.M_ZaiNikkiChoRenzokuSearchPattern.Compute("MAX(SerialNumber)", String.Empty))
            '2013-02-18　END 修正
            '2013-02-01 ADD END

            ' 税率区分の設定
            Me.uclZeiritsuKbn.ValidDate = ZaiFwUIUtil.GetZeiritsuValidDate(Me.UserContext, Me.myDataHolder.KiKbn)

            ' 機区分ラベル表示設定
            If Me.myDataHolder.KiKbn = ZaiFwConst.KiKbn.Toki Then
                ' A KiKbn that is neither Toki nor Yokuki leaves the label text as designed.
                Me.lblKiKbn.Text = "当期"
            ElseIf Me.myDataHolder.KiKbn = ZaiFwConst.KiKbn.Yokuki Then
                Me.lblKiKbn.Text = "翌期"
            End If

            ' 特例の適用開始日より前の場合は特例グループを使用不可とする
            If Me.uclZeiritsuKbn.ValidDate < #10/1/2023# Then
                Me.gpbTokurei.Enabled = False
            End If
            '期（月）と期（日）の表示編集コントロールに時間の検索期間を表示させるための制御
            fromDateTemp = servZaiFwTsukisuCalcLogic.GetTsukiFromDate(Me.UserContext, Me.myDataHolder.KiKbn, Me.myDataHolder.FromTsuki)
            toDateTemp = servZaiFwTsukisuCalcLogic.GetTsukiToDate(Me.UserContext, Me.myDataHolder.KiKbn, Me.myDataHolder.ToTsuki)

            ' When the start month equals KessanTsuki, the month box shows that constant instead
            ' of the calendar month. The day still comes from fromDateTemp.
            If Me.myDataHolder.FromTsuki = KessanTsuki Then
                Me.txtFromDenpyoMonth.Value = KessanTsuki
            Else
                Me.txtFromDenpyoMonth.Value = fromDateTemp.Month
            End If

            ' The day is always taken from the computed date, whichever branch set the month.
            Me.txtFromDenpyoDay.Value = fromDateTemp.Day

            ' Same rule as for the start month: KessanTsuki is shown as is, any other month shows
            ' toDateTemp.Month.
            If Me.myDataHolder.ToTsuki = KessanTsuki Then
                Me.txtToDenpyoMonth.Value = KessanTsuki
            Else
                Me.txtToDenpyoMonth.Value = toDateTemp.Month
            End If

            ' Like the start day, the end day comes from toDateTemp in both cases.
            Me.txtToDenpyoDay.Value = toDateTemp.Day

            ' 税区分Fromに前画面より取得した期区分を設定
            Me.uclKazeiKbnFrom.KiKbn = Me.myDataHolder.KiKbn
            Me.uclKazeiKbnTo.KiKbn = Me.myDataHolder.KiKbn

            '2013-02-04 ADD STA

            '前画面が出納帳入力画面の場合
            If Me.parentFormID.Equals(GetType(frmZaiSwSuitochoInput).Name) Then
                ' 「科目補助」を使用不可 (「相手科目」へ表示名変更)
                Me.uclKariKamokuHojo.Text = "相手科目"
                ' In this mode only the counter-account side is entered, so the credit-side
                ' logical class and the three credit account editors are switched off.
                Me.pnlKariRonriKbn.Enabled = False
                Me.uclKashiKamokuHojo.Enabled = False
                Me.uclKashiKamokuHojoFrom.Enabled = False
                Me.uclKashiKamokuHojoTo.Enabled = False
                ' 相手科目フラグをON
                Me.isAiteKamoku = True

                ' 入力対象
                Me.cboBumonKariKashiKbn.Enabled = False
                ' SelectedIndex -1 clears each debit/credit selector as well as disabling it, so
                ' no side choice is carried into the search.
                Me.cboBumonKariKashiKbn.SelectedIndex = -1
                Me.cboInputKariKashiKbn.Enabled = False
                Me.cboInputKariKashiKbn.SelectedIndex = -1
                Me.cboZeiritsuKariKashiKbn.Enabled = False
                Me.cboZeiritsuKariKashiKbn.SelectedIndex = -1
                Me.cboKazeiKariKashiKbn.Enabled = False
                Me.cboKazeiKariKashiKbn.SelectedIndex = -1
                Me.cboSeikyuKariKashiKbn.Enabled = False
                Me.cboSeikyuKariKashiKbn.SelectedIndex = -1
            End If
            '2013-02-04 ADD END

            '2013-01-29 ADD STA

            ' 削除伝票を表示しない場合
            If Not Me.BasicInfoData.M_ZaiBasicInfo(0).DelDenpyoDispKbn Then
                ' 削除区分を使用不可
                Me.uclDeleteKbn.Enabled = False
                Me.pnlDeleteKbn.Enabled = False
            End If
            '2013-01-29 ADD END

            ' オプションライセンスVer27を使用する場合
            If Me.HasOptionLicenceVer27 Then
                ' SF4:機能一覧メニューを使用可にする
                Me.uclBaseFunction.SF4KeyText = "機能一覧" & vbCrLf & "メニュー"
                ' SF4 stays available only with the licence; otherwise its caption is blanked and
                ' the handler's enabled check stops the menu from opening.
                Me.uclBaseFunction.SF4Enabled = True
            Else
                '使用不可
                Me.uclBaseFunction.SF4KeyText = String.Empty
                Me.uclBaseFunction.SF4Enabled = False
            End If

            ' メインの入力画面ではない時はボタンを使用不可にする
            If Not Me.m_ShiwakeInputBaseDataHolder.MainInputKbn Then
                ' F7:抽出パターン登録'を使用不可とする
                Me.uclBaseFunction.F7KeyText = String.Empty
                Me.uclBaseFunction.F7Enabled = False

                ' F8:抽出パターン削除'を使用不可とする
                Me.uclBaseFunction.F8KeyText = String.Empty
                Me.uclBaseFunction.F8Enabled = False
            End If

            ' 色分表示を表示
            Me.SetColorShiji()

            'F5:色分表示指示のための修正
            If Not Me.IsUseShohizei Then
                ' The F5 key is hidden when consumption tax is not used. The F5 handler returns
                ' at once when F5Enabled is off.
                Me.uclBaseFunction.F5KeyText = String.Empty
                Me.uclBaseFunction.F5Enabled = False
            End If

        Catch ex As Exception
            ' Shows the load error and closes the form at once, without leaving it open
            ' half-initialised.
            UIUtil.ShowErrorMessage("画面読込時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
            Me.CloseMe()
        End Try
    End Sub

    ''' <summary>
    ''' Formのキーダウン時の処理
    ''' </summary>
    Private Sub frmZaiSwNikkichoHyojiShiji_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Try
            ' Only Shift+F4 is handled here; plain F4 and every other key pass through unchanged.
            Select Case e.KeyCode
                Case Keys.F4

                    ' Shift+F4 キーを使用不可にする
                    If e.Shift Then e.Handled = True
            End Select
        Catch ex As Exception
            ' Key errors are only reported; the form stays open.
            UIUtil.ShowErrorMessage("画面でキーを押下した時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' Formの閉じる時の処理
    ''' </summary>
    Private Sub frmZaiSwNikkichoHyojiShiji_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        Try
            ' Nothing is sent when no change was made, so closing an untouched form makes no
            ' service call.
            If Me.isDataModified Then
                Dim svcFw2HyojiShijiBaseBusinessLogic As New ZaiFw2HyojiShijiBaseBusinessLogicGW

                ' Sends the whole result data, including the search-pattern table, through the
                ' business-logic gateway.
                svcFw2HyojiShijiBaseBusinessLogic.SetData(Me.UserContext, Me.HyojiShijiBaseResultData)

            End If
        Catch ex As Exception
            ' A save failure is reported but e.Cancel is never set, so the form still closes.
            UIUtil.ShowErrorMessage("画面終了時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)

        Finally
            ' Runs whether or not the save succeeded, so the input holder reference is dropped on
            ' every close.
            Me.nikkichoInputHolder = Nothing
        End Try
    End Sub

    ''' <summary>
    ''' Formの破棄時の処理
    ''' </summary>
    Private Sub frmZaiSwNikkichoHyojiShiji_Disposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Disposed
        ' Drops every holder reference held by this form; the shared holder itself lives on in
        ' whichever screen replaces this one.
        Me.nikkichoInputHolder = Nothing

        Me.m_ShiwakeInputBaseDataHolder = Nothing
        Me.myDataHolder = Nothing

    End Sub

#End Region

#Region " Base Function Events "

    ''' <summary>
    ''' Opens the colour-display instruction dialog filled from the shared holder and stores its
    ''' choices back only when the user confirms with OK.
    ''' </summary>
    Private Sub uclBaseFunction_F5KeyDown() Handles uclBaseFunction.F5KeyDown

        Try
            ' F5:色分表示指示が使用不可なら処理を抜ける
            If Not Me.uclBaseFunction.F5Enabled Then Exit Sub

            ' Using disposes the dialog after it returns, so its values are read inside this
            ' block.
            Using frmZaiSwMotochoColorSearchShiji As New frmZaiSwMotochoColorSearchShiji

                ' Seed the dialog with the values currently stored, so it opens showing the
                ' present colour settings.
                frmZaiSwMotochoColorSearchShiji.KomonsakiInfoData = Me.KomonsakiInfoData

                ' 期区分BL
                frmZaiSwMotochoColorSearchShiji.KiKbn = Me.myDataHolder.KiKbn

                '===============================================================================================
                ' 【ステップ４】色分表示検索データホルダーへのデータ設定を行ってください 
                '===============================================================================================
                ' データホルダーより引渡し
                ' 伝票入力区分プロパティ
                frmZaiSwMotochoColorSearchShiji.InputKbn = Me.m_ShiwakeInputBaseDataHolder.ColorSearchShijiData.ColorSearchShijiData.ColorInputKbn

                ' 税率区分プロパティ
                frmZaiSwMotochoColorSearchShiji.ZeiritsuKbn = Me.m_ShiwakeInputBaseDataHolder.ColorSearchShijiData.ColorSearchShijiData.ColorZeiritsuKbn

                ' 課税区分（From）プロパティ
                frmZaiSwMotochoColorSearchShiji.KazeiKbnFrom = Me.m_ShiwakeInputBaseDataHolder.ColorSearchShijiData.ColorSearchShijiData.ColorKazeiKbnFrom

                ' 課税区分（To）プロパティ
                frmZaiSwMotochoColorSearchShiji.KazeiKbnTo = Me.m_ShiwakeInputBaseDataHolder.ColorSearchShijiData.ColorSearchShijiData.ColorKazeiKbnTo

                ' 請求書区分プロパティ
                frmZaiSwMotochoColorSearchShiji.SeikyuKbn = Me.m_ShiwakeInputBaseDataHolder.ColorSearchShijiData.ColorSearchShijiData.ColorSeikyuKbn

                ' 行背景色
                frmZaiSwMotochoColorSearchShiji.RowBackColor = Me.m_ShiwakeInputBaseDataHolder.ColorSearchShijiData.BackColor

                ' 軽減税率表示区分
                frmZaiSwMotochoColorSearchShiji.KeigenZeiColorDisplayKbn = Me.m_ShiwakeInputBaseDataHolder.ColorSearchShijiData.ColorSearchShijiData.KeigenZeiColorDisplayKbn

                ' 軽減税率［色］
                frmZaiSwMotochoColorSearchShiji.KeigenZeiBackColor = Me.m_ShiwakeInputBaseDataHolder.ColorSearchShijiData.KeigenBackColor

                ' 指定可能税率区分を指定 【任意】
                frmZaiSwMotochoColorSearchShiji.ForcedUseZeiritsuKbn = Nothing


                ' 色分表示情報の表示
                If FormController.Instance.ShowDialog(frmZaiSwMotochoColorSearchShiji, Me, Nothing) = Windows.Forms.DialogResult.OK Then


                    ' データホルダーに設定
                    With Me.m_ShiwakeInputBaseDataHolder.ColorSearchShijiData.ColorSearchShijiData

                        ' 伝票入力区分の設定
                        .ColorInputKbn = frmZaiSwMotochoColorSearchShiji.InputKbn

                        ' 税率区分の設定
                        .ColorZeiritsuKbn = frmZaiSwMotochoColorSearchShiji.ZeiritsuKbn

                        ' 課税区分（From）の設定
                        .ColorKazeiKbnFrom = frmZaiSwMotochoColorSearchShiji.KazeiKbnFrom

                        ' 課税区分（To）の設定
                        .ColorKazeiKbnTo = frmZaiSwMotochoColorSearchShiji.KazeiKbnTo

                        ' 請求書区分の設定
                        .ColorSeikyuKbn = frmZaiSwMotochoColorSearchShiji.SeikyuKbn

                        ' 軽減税率表示区分
                        .KeigenZeiColorDisplayKbn = frmZaiSwMotochoColorSearchShiji.KeigenZeiColorDisplayKbn


                    End With

                    ' The colours sit on the outer colour object, matching where they were read
                    ' from before the dialog opened.
                    With Me.m_ShiwakeInputBaseDataHolder.ColorSearchShijiData

                        ' 行背景色
                        .BackColor = frmZaiSwMotochoColorSearchShiji.RowBackColor

                        ' 軽減税率［色］
                        .KeigenBackColor = frmZaiSwMotochoColorSearchShiji.KeigenZeiBackColor

                    End With

                    ' Redraw with the values just stored so the screen reflects the new colour
                    ' choices.
                    Me.SetColorShiji()

                End If
            End Using

        Catch ex As Exception
            UIUtil.ShowErrorMessage("色分表示指示画面呼び出し処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try


    End Sub

    ''' <summary>
    ''' Opens the print style registration dialog; the dialog result is not used and nothing on this
    ''' form changes afterwards.
    ''' </summary>
    Private Sub uclBaseFunction_F6KeyDown() Handles uclBaseFunction.F6KeyDown

        Try

            Using frmInput As New Fw2.UI.frmZaiFw2PrintStyleInput()
                FormController.Instance.ShowDialog(frmInput, Me, Nothing)
            End Using


        Catch ex As Exception
            UIUtil.ShowErrorMessage("仕訳日記帳様式登録・訂正画面呼び出し処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try

    End Sub

    ''' <summary>
    ''' Registers or updates a search pattern under a user-chosen name after the current input
    ''' passes validation, then rebuilds the pattern list.
    ''' </summary>
    Private Sub uclBaseFunction_F7KeyDown() Handles uclBaseFunction.F7KeyDown

        Try

            ' F7:検索パターンを押下不可なら抜ける
            If Not Me.uclBaseFunction.F7Enabled Then Exit Sub

            ' The dialog is created before validation, and Using disposes it on the early exits
            ' too.
            Using frmInput As New frmZaiSwNikkichoSearchPatternInput()
                '2013-02-04 ADD STA
                'Validate処理
                If Not Me.Validate() Then
                    Exit Sub
                End If

                If Not Me.IsValidNikkichoHyojiShiji() Then
                    Exit Sub
                End If
                '2013-02-04 ADD END


                'すでにある検索パターン情報を設定
                Dim tempSearchPatternNameList() As String
                '2013-02-15 STA 意図の意味に対して処理がずれている修正
                ReDim tempSearchPatternNameList(Me.cboSearchPatternName.Items.Count - 2)
                For i As Integer = 1 To Me.cboSearchPatternName.Items.Count - 1
                    tempSearchPatternNameList(i - 1) = CType(Me.cboSearchPatternName.Items(i).Content, String)
                Next
                '2013-02-15 END

                '現在設定されている検索パターン名を設定
                frmInput.SearchPatternName = Me.cboSearchPatternName.DisplayText
                '一覧を設定
                frmInput.SearchPatternNameList = tempSearchPatternNameList
                '登録画面呼び出し
                FormController.Instance.ShowDialog(frmInput, Me, Nothing)

                'フォームクローズ後処理
                Select Case frmInput.ResultValue
                    ' Cancel leaves before the list is rebuilt, so the combo keeps its current
                    ' selection.
                    Case frmZaiSwNikkichoSearchPatternInput.EntryType.Cancel
                        Exit Sub
                    ' A new name is appended and selected as the last item, so SaveData works on
                    ' the new pattern.
                    Case frmZaiSwNikkichoSearchPatternInput.EntryType.Insert
                        '表色区分変更フラグをOFFに設定
                        Me.isChagePattern = False
                        '追加処理
                        Me.cboSearchPatternName.Items.Add(New GrapeCity.Win.Input.ComboItem(frmInput.SearchPatternName))
                        Me.cboSearchPatternName.SelectedIndex = Me.cboSearchPatternName.Items.Count - 1
                        Me.SaveData()
                    ' For an update the existing entry is found by the name returned from the
                    ' dialog and selected before saving.
                    Case frmZaiSwNikkichoSearchPatternInput.EntryType.Update
                        '表色区分変更フラグをOFFに設定
                        Me.isChagePattern = False
                        '修正処理
                        Me.cboSearchPatternName.SelectedIndex = Me.cboSearchPatternName.FindString(frmInput.SearchPatternName)
                        Me.SaveData()
                End Select

                '一覧の再設定
                Me.SetSearchPatternNameItems()

                'コンボの選択を実施
                Me.cboSearchPatternName.SelectedIndex = Me.cboSearchPatternName.FindString(frmInput.SearchPatternName)
            End Using

        Catch ex As Exception
            UIUtil.ShowErrorMessage("F7:検索パターン登録が押下されたときに例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try


    End Sub

    ''' <summary>
    ''' Deletes the selected search pattern after confirmation; the standard pattern at index 0 can
    ''' never be deleted.
    ''' </summary>
    Private Sub uclBaseFunction_F8KeyDown() Handles uclBaseFunction.F8KeyDown

        Try
            'F8:検索パターン削除が押下不可なら抜ける
            If Not Me.uclBaseFunction.F8Enabled Then Exit Sub

            '選択されているインデックスは0なら抜ける
            If Me.cboSearchPatternName.SelectedIndex = 0 Then Exit Sub

            '確認メッセージ
            If UIUtil.ShowMessage(Me.UserContext, "Zai_Con_Delete", "", "", "", "", "", "") <> Windows.Forms.DialogResult.Yes Then
                Exit Sub
            End If

            '検索パターン削除処理
            Me.DeleteSearchPatternNameItem()


        Catch ex As Exception
            UIUtil.ShowErrorMessage("F8:検索パターン削除が押下されたときに例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' Pages forward the list of whichever lookup editor has focus, or the guide when focus is on
    ''' some other control.
    ''' </summary>
    Private Sub uclBaseFunction_SF2KeyDown() Handles uclBaseFunction.SF2KeyDown

        Try
            '2013-01-22 ADD STA
            'SF2:案内前進が使用不可なら処理を抜ける
            If Not Me.uclBaseFunction.SF2Enabled Then Exit Sub
            '2013-01-22 ADD END

            Dim kamokuHojoIDTextEditor As New ZaiFwKamokuHojoIDTextEditor
            Dim bumonIDTextEditor As New ZaiFwBumonIDTextEditor
            Dim kazeiKbnTextEditor As New ZaiFwKazeiKbnTextEditor

            Dim kamokuIDTextEditor As New ZaiFwKamokuIDTextEditor
            'CType定義
            If TypeOf Me.ActiveControl Is ZaiFwKamokuHojoIDTextEditor Then
                kamokuHojoIDTextEditor = CType(Me.ActiveControl, ZaiFwKamokuHojoIDTextEditor)
                kamokuHojoIDTextEditor.PageScroll(True)
            ElseIf TypeOf Me.ActiveControl Is ZaiFwBumonIDTextEditor Then
                bumonIDTextEditor = CType(Me.ActiveControl, ZaiFwBumonIDTextEditor)
                bumonIDTextEditor.PageScroll(True)
            ElseIf TypeOf Me.ActiveControl Is ZaiFwKazeiKbnTextEditor Then
                kazeiKbnTextEditor = CType(Me.ActiveControl, ZaiFwKazeiKbnTextEditor)
                kazeiKbnTextEditor.PageScroll(True)
            ElseIf TypeOf Me.ActiveControl Is ZaiFwKamokuIDTextEditor Then
                kamokuIDTextEditor = CType(Me.ActiveControl, ZaiFwKamokuIDTextEditor)
                kamokuIDTextEditor.PageScroll(True)
            Else
                ' Focus on a control that is none of the four editor types pages the input guide
                ' instead.
                Me.guiShiwakeGuide.PageScroll(True)
            End If


        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF2:案内前進が押下されたときに例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' Mirrors SF2 but passes False, paging the same targets backward.
    ''' </summary>
    Private Sub uclBaseFunction_SF3KeyDown() Handles uclBaseFunction.SF3KeyDown
        Try

            '2013-01-22 ADD STA
            'SF3:案内後退が使用不可なら処理を抜ける
            If Not Me.uclBaseFunction.SF3Enabled Then Exit Sub
            '2013-01-22 ADD END

            Dim kamokuHojoIDTextEditor As New ZaiFwKamokuHojoIDTextEditor
            Dim bumonIDTextEditor As New ZaiFwBumonIDTextEditor
            Dim kazeiKbnTextEditor As New ZaiFwKazeiKbnTextEditor

            Dim kamokuIDTextEditor As New ZaiFwKamokuIDTextEditor
            'CType定義
            If TypeOf Me.ActiveControl Is ZaiFwKamokuHojoIDTextEditor Then
                kamokuHojoIDTextEditor = CType(Me.ActiveControl, ZaiFwKamokuHojoIDTextEditor)
                kamokuHojoIDTextEditor.PageScroll(False)
            ElseIf TypeOf Me.ActiveControl Is ZaiFwBumonIDTextEditor Then
                bumonIDTextEditor = CType(Me.ActiveControl, ZaiFwBumonIDTextEditor)
                bumonIDTextEditor.PageScroll(False)
            ElseIf TypeOf Me.ActiveControl Is ZaiFwKazeiKbnTextEditor Then
                kazeiKbnTextEditor = CType(Me.ActiveControl, ZaiFwKazeiKbnTextEditor)
                kazeiKbnTextEditor.PageScroll(False)
            ElseIf TypeOf Me.ActiveControl Is ZaiFwKamokuIDTextEditor Then
                kamokuIDTextEditor = CType(Me.ActiveControl, ZaiFwKamokuIDTextEditor)
                kamokuIDTextEditor.PageScroll(False)
            Else
                Me.guiShiwakeGuide.PageScroll(False)
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF3:案内後退が押下されたときに例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' Opens the function-list menu only when the licence check at load time enabled SF4.
    ''' </summary>
    Private Sub uclBaseFunction_SF4KeyDown() Handles uclBaseFunction.SF4KeyDown
        Try


            ' SF4:機能一覧メニューが使用不可なら処理を抜ける
            If Not Me.uclBaseFunction.SF4Enabled Then Exit Sub
            'SF4:機能一覧メニューの表示
            Me.ShowKinoListMenu()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF4:機能一覧メニューが押下されたときに例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' Closes every open form at once through the form controller.
    ''' </summary>
    Private Sub uclBaseFunction_SF12KeyDown() Handles uclBaseFunction.SF12KeyDown
        Try
            '2013-02-06 ADD STA
            ' SF12:全終了が使用不可なら処理を抜ける
            If Not Me.uclBaseFunction.SF12Enabled Then Exit Sub
            '2013-02-06 ADD END

            ' 変更フラグをOFFに設定
            Me.myDataHolder.IsModified = False

            ' 一括で閉じる
            FormController.Instance.AllClose()


        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF12:全終了が押下されたときに例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

#End Region

#Region " ZaiFwShiwakeMenu Events "

    ''' <summary>
    ''' Moves to the trial-balance (account totals) screen with the same period and account,
    ''' replacing this form.
    ''' </summary>
    Private Sub uclShiwakeMenu_mnuKcGokeiZandaka1ItemClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclShiwakeMenu.mnuKcGokeiZandaka1ItemClick
        Try
            'メニューバー「試算表（勘定集計）」を押下不可の場合は処理を抜ける
            '2013-02-19 STA 変更
            If Not Me.uclShiwakeMenu.MenuItems(0).MenuItems(0).Enabled Then Exit Sub
            '2013-02-19 END

            'データホルダーへの設定
            Dim shisanhyoKanjoShukeiDataHolder As New ZaiSwShisanhyoKanjoShukeiHolder

            '前画面引継ぎ情報設定
            shisanhyoKanjoShukeiDataHolder.CommonData = Me.myDataHolder.CommonData

            'ナビ移動_画面IDの設定
            shisanhyoKanjoShukeiDataHolder.CommonData.CurrentFormName = "frmZaiSwShisanhyoKanjoShukei"

            ' 期首残高情報検索項目の設定
            '開始月・終了
            shisanhyoKanjoShukeiDataHolder.FromTsuki = Me.myDataHolder.FromTsuki
            shisanhyoKanjoShukeiDataHolder.ToTsuki = Me.myDataHolder.ToTsuki

            '科目内部ID・補助内部ID
            shisanhyoKanjoShukeiDataHolder.KamokuNaibuID = Me.myDataHolder.ChoboKamokuNaibuID
            ' The ledger's account and sub-account internal IDs become the target's search keys.
            shisanhyoKanjoShukeiDataHolder.HojoNaibuID = Me.myDataHolder.ChoboHojoNaibuID

            '決算処理区分（1固定）
            shisanhyoKanjoShukeiDataHolder.KessanKbn = "1"

            ' Must come before OpenReplace, because the target screen reads its holder from the
            ' shared holder passed to it.
            Me.m_ShiwakeInputBaseDataHolder.DataHolder = shisanhyoKanjoShukeiDataHolder
            '====================
            '画面遷移
            '====================
            '2015/12/16 明細書出力フローメニュー アドオン STA
            FormController.Instance.OpenReplace("frmZaiSwShisanhyoKanjoShukei", FormController.Instance.FindParentForm(Me), Me.m_ShiwakeInputBaseDataHolder)
            '2015/12/16 明細書出力フローメニュー アドオン END

            Me.EvasionValid()
            ' Silent close lets this form end without its usual close prompts once the replacement
            ' screen is open.
            Me.IsSilentClose = True
            Me.Close()


        Catch ex As Exception
            UIUtil.ShowErrorMessage("試算表（勘定集計）画面遷移時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' Moves to the ledger display-instruction screen in the same way as the trial-balance move,
    ''' passing period and account IDs.
    ''' </summary>
    Private Sub uclShiwakeMenu_mnuSwNikkichoInputItemClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclShiwakeMenu.mnuSwMotochoInputItemClick
        Try
            '2013-02-01 STA
            'メニューバー「元帳」を押下不可の場合は処理を抜ける
            If Not Me.uclShiwakeMenu.MenuItems(0).MenuItems(2).Enabled Then Exit Sub
            '2013-02-01 END

            'データホルダーへの設定
            Dim motochoHyojiShijiHolder As New ZaiSwMotochoHyojiShijiHolder

            '前画面引継ぎ情報設定
            motochoHyojiShijiHolder.CommonData = Me.myDataHolder.CommonData

            'ナビ移動_画面IDの設定
            motochoHyojiShijiHolder.CurrentFormName = "frmZaiSwMotochoHyojiShiji"

            ' 期首残高情報検索項目の設定
            '開始月・終了
            motochoHyojiShijiHolder.FromTsuki = Me.myDataHolder.FromTsuki
            motochoHyojiShijiHolder.ToTsuki = Me.myDataHolder.ToTsuki

            '科目内部ID・補助内部ID
            motochoHyojiShijiHolder.KamokuNaibuID = Me.myDataHolder.ChoboKamokuNaibuID
            motochoHyojiShijiHolder.HojoNaibuID = Me.myDataHolder.ChoboHojoNaibuID

            ' Swapped in before OpenReplace so the ledger screen receives this holder through the
            ' shared holder.
            Me.m_ShiwakeInputBaseDataHolder.DataHolder = motochoHyojiShijiHolder

            '====================
            '画面遷移
            '====================
            FormController.Instance.OpenReplace("frmZaiSwMotochoHyojiShiji", FormController.Instance.FindParentForm(Me), Me.m_ShiwakeInputBaseDataHolder)
            Me.EvasionValid()
            Me.IsSilentClose = True
            Me.Close()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("元帳画面遷移時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' Runs the office-level basic check; this form is not closed and its holder is not changed.
    ''' </summary>
    Private Sub uclShiwakeMenu_mnuKcGokeiZandaka2ItemClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclShiwakeMenu.mnuKcGokeiZandaka2ItemClick
        Try
            Me.BasicCheck(ZaiFwConst.BasicCheckType.JimushoCheck)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("メニューバー「合計残高試算表チェック」クリック時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try

    End Sub

#End Region

End Class
