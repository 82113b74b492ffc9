' Shows the fixed-cost ratio (固定費比率) of each account for the current period and the four periods
' before it as an editable grid, and writes any changed ratios back when the form closes. SetList
' reads the account list and then one ratio set per period through the business-logic gateway; it
' fills the grid and keeps each period's dataset in a field. DataSave later compares the grid
' against those same datasets. The F5, F7 and F8 keys fill a column from a saved pattern, from the
' column to its left, or copy that whole column. The footer keys are switched on and off as focus
' moves between the lookup box, the grid and the other controls.
Imports System.ComponentModel
Imports GrapeCity.Win.ElTabelle
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library.NullReplace
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw2.UI
Imports Jalnorex.Ixvorio.Zai.Kb.Data
Imports Jalnorex.Ixvorio.Zai.Kb.UI.ServiceGateway

''' <summary>
''' Grid layout is column 0 for the account code, column 1 for the display name, then columns 2 to 6
''' for the current period back to four periods ago. Because of this order, "column - 1" is always
''' the next newer period, and the current-period column has nothing to its left.
''' </summary>
Public Class frmZaiKbKoteihiHiritsuInput

#Region "定数宣言"
    ''' <summary>固定費比率なし</summary>
    Private Const KoteihiNashi As String = "0"
    ''' <summary>固定費比率当期</summary>
    Private Const KoteihiToki As String = "1"
    ''' <summary>固定費比率前期</summary>
    Private Const KoteihiZenki As String = "2"
    ''' <summary>固定費比率前々期</summary>
    Private Const KoteihiZenZenki As String = "3"
    ''' <summary>固定費比率3期前</summary>
    Private Const KoteihiSankiMae As String = "4"
    ''' <summary>固定費比率4期前</summary>
    Private Const KoteihiYonkiMae As String = "5"
    ''' <summary>SF2キーの表示テキスト</summary>
    Private Const SF2KeyText As String = "案内前進"
    ''' <summary>SF3キーの表示テキスト</summary>
    Private Const SF3KeyText As String = "案内後退"
    ''' <summary>F5キーの表示テキスト</summary>
    Private Const F5KeyText As String = "パターン 引　　用"
    ''' <summary>F7キーの表示テキスト</summary>
    Private Const F7KeyText As String = "列 項 目 複　　写"
    ''' <summary>F8キーの表示テキスト</summary>
    Private Const F8KeyText As String = "列複写"
    ''' <summary>科目コード列 インデックス</summary>
    Private Const KamokuCodeColum As Integer = 0
    ''' <summary>科目名列 インデックス</summary>
    Private Const KamokuNameColum As Integer = 1
    ''' <summary>当期列 インデックス</summary>
    Private Const TokiColum As Integer = 2
    ''' <summary>前期列 インデックス</summary>
    Private Const ZenkiColum As Integer = 3
    ''' <summary>前々期列 インデックス</summary>
    Private Const ZenZenkiColum As Integer = 4
    ''' <summary>3期前列 インデックス</summary>
    Private Const SankiMaeColum As Integer = 5
    ''' <summary>4期前列 インデックス</summary>
    Private Const YonkiMaeColum As Integer = 6

#End Region ' 定数宣言


#Region " ローカル変数 "
    ''' <summary>
    ''' These five period datasets are filled by SetList and then changed in place by DataSave. Row
    ''' i of each ratio table is shown on grid row i, so each table must list its accounts in the
    ''' same order as the account list.
    ''' </summary>
    Private m_KoteihiTokiData As ZaiKbKoteihiHiritsuResultData
    Private m_KoteihiZenkiData As ZaiKbKoteihiHiritsuResultData
    Private m_KoteihiZenZenkiData As ZaiKbKoteihiHiritsuResultData
    Private m_KoteihiSankiMaeData As ZaiKbKoteihiHiritsuResultData
    Private m_KoteihiYonkiMaeData As ZaiKbKoteihiHiritsuResultData
    ''' <summary>
    ''' Filled only by F5 and used only to read the pattern (原本) ratios. It is never saved.
    ''' </summary>
    Private m_KoteihiGenponData As ZaiKbKoteihiHiritsuResultData
    ''' <summary>
    ''' Fetched again on every F5 press. Only its first M_ZaiBasicInfo row is read, for the account
    ''' system ID.
    ''' </summary>
    Private m_BasicInfoData As ZaiBasicInfoData
    ''' <summary>
    ''' Sent as the pattern key in the F5 query. This form does not set it, so its value must come
    ''' from outside before F5 is used.
    ''' </summary>
    Private m_PatternKbn As String
    ''' <summary>
    ''' Runs parallel to the grid rows: entry i holds the KamokuNaibuID of the account on grid row
    ''' i. F5 uses it to turn a pattern row's account ID into a grid row.
    ''' </summary>
    Private m_kamokuNaibuIDList As Integer()

#End Region ' ローカル変数

#Region " プロパティ "
    ''' <summary>固定費比率当期データ</summary>
    Private Property KoteihiTokiData() As ZaiKbKoteihiHiritsuResultData
        Get
            Return m_KoteihiTokiData
        End Get
        Set(ByVal Value As ZaiKbKoteihiHiritsuResultData)
            m_KoteihiTokiData = Value
        End Set
    End Property

    ''' <summary>固定費比率前期データ</summary>
    Private Property KoteihiZenkiData() As ZaiKbKoteihiHiritsuResultData
        Get
            Return m_KoteihiZenkiData
        End Get
        Set(ByVal Value As ZaiKbKoteihiHiritsuResultData)
            m_KoteihiZenkiData = Value
        End Set
    End Property

    ''' <summary>固定費比率前々期データ</summary>
    Private Property KoteihiZenZenkiData() As ZaiKbKoteihiHiritsuResultData
        Get
            Return m_KoteihiZenZenkiData
        End Get
        Set(ByVal Value As ZaiKbKoteihiHiritsuResultData)
            m_KoteihiZenZenkiData = Value
        End Set
    End Property

    ''' <summary>固定費比率3期前データ</summary>
    Private Property KoteihiSankiMaeData() As ZaiKbKoteihiHiritsuResultData
        Get
            Return m_KoteihiSankiMaeData
        End Get
        Set(ByVal Value As ZaiKbKoteihiHiritsuResultData)
            m_KoteihiSankiMaeData = Value
        End Set
    End Property

    ''' <summary>固定費比率4期前データ</summary>
    Private Property KoteihiYonkiMaeData() As ZaiKbKoteihiHiritsuResultData
        Get
            Return m_KoteihiYonkiMaeData
        End Get
        Set(ByVal Value As ZaiKbKoteihiHiritsuResultData)
            m_KoteihiYonkiMaeData = Value
        End Set
    End Property

    ''' <summary>固定費比率原本データ</summary>
    Private Property KoteihiGenponData() As ZaiKbKoteihiHiritsuResultData
        Get
            Return m_KoteihiGenponData
        End Get
        Set(ByVal Value As ZaiKbKoteihiHiritsuResultData)
            m_KoteihiGenponData = Value
        End Set
    End Property

    ''' <summary>基本情報データ</summary>
    Private Property BasicInfoData() As ZaiBasicInfoData
        Get
            Return m_BasicInfoData
        End Get
        Set(ByVal Value As ZaiBasicInfoData)
            m_BasicInfoData = Value
        End Set
    End Property

    ''' <summary>パターン区分</summary>
    Public Property PatternKbn() As String
        Get
            Return m_PatternKbn
        End Get
        Set(ByVal Value As String)
            m_PatternKbn = Value
        End Set
    End Property
#End Region ' プロパティ

#Region " フォームイベント "
	''' <summary>
	''' frmZaiKbKoteihiHiritsuInput Load イベント
	''' </summary>
	''' <param name="sender"></param>
	''' <param name="e"></param>
	''' <remarks></remarks>
    Private Sub frmZaiKbKoteihiHiritsuInput_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
		' F5, F7 and F8 start disabled and are turned on only when the grid gets focus (see
		' SetFunction). After that, SetList loads all data. If loading fails, the message is shown
		' and the form stays open.
		Try
            Me.uclBaseFunction.F5KeyText = String.Empty
            Me.uclBaseFunction.F5Enabled = False

            Me.uclBaseFunction.F7KeyText = String.Empty
            Me.uclBaseFunction.F7Enabled = False

            Me.uclBaseFunction.F8KeyText = String.Empty
            Me.uclBaseFunction.F8Enabled = False

            'リストのデータ設定処理
            SetList()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面読込時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
	End Sub

	''' <summary>
	''' frmZaiKbKoteihiHiritsuInput Closing イベント
	''' </summary>
	''' <param name="sender"></param>
	''' <param name="e"></param>
	''' <remarks></remarks>
    Private Sub frmZaiKbKoteihiHiritsuInput_Closing(ByVal sender As System.Object, ByVal e As CancelEventArgs) Handles MyBase.Closing
		' Saving happens here, so every way of closing the form goes through DataSave. If DataSave
		' throws, the error is shown, but e.Cancel is not set, so the close still goes ahead.
		Try
            'Closing時にデータを更新する
            DataSave()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面終了中に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
	End Sub

    ''' <summary>
    ''' 戻る(btnBaseAffirmation)のイベントハンドラー
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnBaseAffirmation_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnBaseAffirmation.Click
        Try
            ' Close raises Closing, and that is where the edits are saved.
            Me.Close()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("確認ボタン押下時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    'フッダーファンクション↓
    ''' <summary>
    ''' F5キー押下時のイベントハンドラー
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclBaseFunction_F5KeyDown() Handles uclBaseFunction.F5KeyDown
        Try
            'パターン選択画面を表示する。
            Using patternFrom = New frmZaiKbKoteihiPatternInyo()
                ' If the pattern dialog is cancelled, nothing is changed. With any other result,
                ' the ratios for the pattern given by PatternKbn are loaded into the active
                ' column.
                Dim result As DialogResult = FormController.Instance.ShowDialog(patternFrom, Me, Nothing)
                If result = Windows.Forms.DialogResult.Cancel Then
                    Return
                End If

            End Using

            ' The values go into whichever grid column is active when F5 is pressed. F5 is enabled
            ' only while the grid has focus.
            Dim column As Integer = dgdKoteihiHiritsuInfo.ActivePosition.Column
            Dim row As Integer
            Dim taikeiNaibuID As Integer

            Dim basicInfoGW As ZaiFwBasicInfoLogicGW = New ZaiFwBasicInfoLogicGW()
            ' The account system ID comes from the first basic-info row and is part of the key for
            ' the pattern query.
            BasicInfoData = basicInfoGW.GetBasicInfoData(Me.UserContext)
            taikeiNaibuID = BasicInfoData.M_ZaiBasicInfo(0).KamokuTaikeiNaibuID

            Dim businessLogicGW As ZaiKbKoteihiHiritsuBusinessLogicGW = New ZaiKbKoteihiHiritsuBusinessLogicGW()
            ' The query uses the account system, the PatternKbn and an empty KiKbn. Only the
            ' pattern table is taken from the result; the other parts of the returned object are
            ' dropped.
            KoteihiGenponData = New ZaiKbKoteihiHiritsuResultData()
            KoteihiGenponData.TaikeiNaibuID = taikeiNaibuID
            KoteihiGenponData.PatternKbn = PatternKbn
            KoteihiGenponData.KiKbn = String.Empty
            KoteihiGenponData.KoteihiHiritsuGenponData = businessLogicGW.GetData(Me.UserContext, KoteihiGenponData).KoteihiHiritsuGenponData

            For index As Integer = 0 To KoteihiGenponData.KoteihiHiritsuGenponData.M_ZaiKoteihiHiritsuGenpon.Count - 1
                ' Each pattern row is matched to a grid row by account ID, not by its position.
                ' For example, if the list is {101, 205, 307} and a pattern row has ID 205, it
                ' lands on row 1. An ID that is not in the list gives -1 and is skipped, and grid
                ' rows with no pattern row keep their old values.
                row = Array.IndexOf(m_kamokuNaibuIDList, KoteihiGenponData.KoteihiHiritsuGenponData.M_ZaiKoteihiHiritsuGenpon(index).KamokuNaibuID)
                If 0 <= row Then
                    dgdKoteihiHiritsuInfo(row, column, 0).Text = NStr(KoteihiGenponData.KoteihiHiritsuGenponData.M_ZaiKoteihiHiritsuGenpon(index).KoteihiHiritsu)
                End If
            Next

            ' The form sends this same grid key action after each of its own cell writes (F5, F7
            ' and F8).
            dgdKoteihiHiritsuInfo.KeyAction(CType(18, MKeyAction))

        Catch ex As Exception
            UIUtil.ShowErrorMessage("F5:パターン引用実行時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' F7キー押下時のイベントハンドラー
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclBaseFunction_F7KeyDown() Handles uclBaseFunction.F7KeyDown
        Try

            ' F7 copies one cell: the value just to the left of the active cell, meaning the next
            ' newer period on the same account row.
            Dim column As Integer = dgdKoteihiHiritsuInfo.ActivePosition.Column
            Dim row As Integer = dgdKoteihiHiritsuInfo.ActivePosition.MRow

            ' The current-period column has no period column to its left. SetFunction also
            ' disables F7 and F8 there, so this return guards against a direct key press.
            If (column = TokiColum) Then
                Return
            End If

            '前の列の値をコピーする
            dgdKoteihiHiritsuInfo(row, column, 0).Text = dgdKoteihiHiritsuInfo(row, column - 1, 0).Text
            dgdKoteihiHiritsuInfo.KeyAction(CType(18, MKeyAction))

            ' After the copy, the cursor moves in the direction chosen by the two option buttons,
            ' which also set the grid's Enter direction. Option 0 moves across the row and option
            ' 1 moves down the column.
            If optCursorIdoSettei0.Checked Then

                ' When moving across a row, the last period column wraps to the current-period
                ' column of the next row. With 10 rows, a copy at (3, 6) moves the cursor to (4,
                ' 2).
                If column = YonkiMaeColum Then

                    ' At the last row and the last column there is no next cell, so focus goes to
                    ' the confirm button. ProcessDialogKey returns it with Shift+Tab.
                    If row = dgdKoteihiHiritsuInfo.MaxMRows - 1 Then
                        btnBaseAffirmation.Focus()
                    Else
                        '一行下の左に移動する
                        dgdKoteihiHiritsuInfo.ActivePosition = New MPosition(row + 1, TokiColum, 0)
                    End If

                Else
                    '右に移動する
                    dgdKoteihiHiritsuInfo.ActivePosition = New MPosition(row, column + 1, 0)
                End If

            ElseIf optCursorIdoSettei1.Checked Then
                '下に移動する
                If row = dgdKoteihiHiritsuInfo.MaxMRows - 1 Then

                    ' When moving down a column, the bottom row wraps to the top of the next
                    ' period column. At the bottom of the last period column, focus goes to the
                    ' confirm button.
                    If column = YonkiMaeColum Then
                        btnBaseAffirmation.Focus()
                    Else
                        ' For example, with 10 rows, a copy at (9, 3) moves the cursor to (0, 4).
                        dgdKoteihiHiritsuInfo.ActivePosition = New MPosition(0, column + 1, 0)
                    End If

                Else
                    ' This is not the bottom row, so the cursor just moves down one row in the
                    ' same column.
                    dgdKoteihiHiritsuInfo.ActivePosition = New MPosition(row + 1, column, 0)
                End If

            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("F7:列項目複写実行時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' F8キー押下時のイベントハンドラー
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclBaseFunction_F8KeyDown() Handles uclBaseFunction.F8KeyDown
        Try
            Dim row As Integer
            Dim column As Integer

            row = dgdKoteihiHiritsuInfo.ActivePosition.MRow
            column = dgdKoteihiHiritsuInfo.ActivePosition.Column

            ' There is no newer column to copy from when the current-period column is active.
            If (column = TokiColum) Then
                Return
            End If

            ' Screen redraw is turned off while the whole column is rewritten, then turned back
            ' on. Each row takes its value from the column to its left.
            dgdKoteihiHiritsuInfo.Redraw = False

            '前の列の値をコピーする
            For i As Integer = 0 To KoteihiTokiData.KanjoKamokuData.M_ZaiKanjoKamoku.Count - 1
                ' The loop bound is the account count from SetList, which is the same number used
                ' to size the grid rows.
                dgdKoteihiHiritsuInfo(i, column, 0).Text = dgdKoteihiHiritsuInfo(i, column - 1, 0).Text
            Next
            dgdKoteihiHiritsuInfo.Redraw = True
            dgdKoteihiHiritsuInfo.KeyAction(CType(18, MKeyAction))

            ' The cursor moves one column to the right, so pressing F8 again repeats the copy into
            ' older periods. It stays in place at the last period column.
            If column < YonkiMaeColum Then
                dgdKoteihiHiritsuInfo.ActivePosition = New MPosition(row, column + 1, 0)
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("F8:列複写実行時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' F10キー押下時のイベントハンドラー
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclBaseFunction_F10KeyDown() Handles uclBaseFunction.F10KeyDown
        Try
            ' F10 only moves focus to the confirm button; it does not close or save.
            btnBaseAffirmation.Focus()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("F10:確認へ実行時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' F12キー押下時のイベントハンドラー
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclBaseFunction_F12KeyDown() Handles uclBaseFunction.F12KeyDown
        Try
            Me.Close()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("F12:終了実行時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Private Sub uclBaseFunction_SF12KeyDown() Handles uclBaseFunction.SF12KeyDown
        Try
            ' The controller closes every form. If it closes this one, the Closing handler still
            ' saves the edits.
            FormController.Instance.AllClose()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF12:全終了実行時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

	''' <summary>
	''' SF2キー押下時のイベントハンドラー
	''' </summary>
	''' <remarks></remarks>
    Private Sub uclBaseFunction_SF2KeyDown() Handles uclBaseFunction.SF2KeyDown
		Try
            ' Pages the account-code lookup list forward. SF3 below pages it back with False.
            uclAtamadashiKamokuCode.PageScroll(True)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF2:案内前進時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
	End Sub

	''' <summary>
	''' SF3キー押下時のイベントハンドラー
	''' </summary>
	''' <remarks></remarks>
    Private Sub uclBaseFunction_SF3KeyDown() Handles uclBaseFunction.SF3KeyDown
		Try
            uclAtamadashiKamokuCode.PageScroll(False)

        Catch ex As Exception
			UIUtil.ShowErrorMessage("SF3:案内後退実行時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
		End Try
    End Sub

    ''' <summary>
    ''' SF6ファンクションキーが押下されたときのイベントハンドラです。
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclBaseFunction_SF6KeyDown() Handles uclBaseFunction.SF6KeyDown
        Try
            ' The key event is ignored while SF6 is disabled. The grid is paged forward by one
            ' screen.
            If Not uclBaseFunction.SF6Enabled Then
                Return
            End If

            Me.dgdKoteihiHiritsuInfo.Controller.PageScroll(True)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF6:明細前進実行時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub


    ''' <summary>
    ''' SF7ファンクションキーが押下されたときのイベントハンドラです。
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclBaseFunction_SF7KeyDown() Handles uclBaseFunction.SF7KeyDown

        Try
            ' Same as SF6, but the grid is paged backward.
            If Not uclBaseFunction.SF7Enabled Then
                Return
            End If

            Me.dgdKoteihiHiritsuInfo.Controller.PageScroll(False)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF6:明細後退実行時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub


#End Region ' フォームイベント

#Region " コントロールイベント "

#Region " 頭出し科目コード "
    ''' <summary>
    ''' 頭出し科目コードEnter時のイベントハンドラー
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub uclAtamaDashiKamokuCode_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uclAtamadashiKamokuCode.Enter
        Try
            'SF2(次頁)
            Me.uclBaseFunction.SF2KeyText = SF2KeyText
            ' SF2 and SF3 are offered only while the account-code lookup box has focus. Leave and
            ' SelectKamokuCode turn them off again.
            Me.uclBaseFunction.SF2Enabled = True
            'SF3(前頁)
            Me.uclBaseFunction.SF3KeyText = SF3KeyText
            Me.uclBaseFunction.SF3Enabled = True
        Catch ex As Exception
            UIUtil.ShowErrorMessage("頭出し科目コードにフォーカスした時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
    ''' <summary>
    ''' 頭出し科目コードLeave時のイベントハンドラー
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub uclAtamaDashiKamokuCode_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uclAtamadashiKamokuCode.Leave
        Try
            'SF2(次頁)
            Me.uclBaseFunction.SF2KeyText = String.Empty
            ' Clears the SF2 and SF3 labels and disables those keys, so they cannot page the
            ' lookup list once focus has left the box.
            Me.uclBaseFunction.SF2Enabled = False
            'SF3(前頁)
            Me.uclBaseFunction.SF3KeyText = String.Empty
            Me.uclBaseFunction.SF3Enabled = False
        Catch ex As Exception
            UIUtil.ShowErrorMessage("頭出し科目コードからフォーカスがはずれる時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 頭出し科目コードValidated時のイベントハンドラー
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub uclAtamaDashiKamokuCode_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclAtamadashiKamokuCode.Validated
        Try
            ' Runs the jump once a typed account code has passed validation.
            SelectKamokuCode()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("頭出し科目コードが確定した時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 頭出し科目コードGuideSelected時のイベントハンドラー
    ''' </summary>
    ''' <param name="SelectData"></param>
    ''' <remarks></remarks>
    Private Sub uclAtamaDashiKamokuCode_GuideSelected(ByVal SelectData As System.Data.DataSet) Handles uclAtamadashiKamokuCode.GuideSelected
        Try
            ' Focus moves on first, so the grid focus set by SelectKamokuCode is not followed by a
            ' further move away from the lookup box.
            SelectNextControl(ActiveControl, True, True, True, True)
            SelectKamokuCode()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("頭出し科目コードでガイド選択された時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region ' 頭出し科目コード


#Region " カーソル移動設定 "

    Private Sub optCursorIdoSettei0_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles optCursorIdoSettei1.CheckedChanged, optCursorIdoSettei0.CheckedChanged
        Try
            ' One handler serves both option buttons. Option 1 makes Enter move down columns and
            ' option 0 makes it move along rows, the same rule F7 uses.
            If optCursorIdoSettei1.Checked Then
                dgdKoteihiHiritsuInfo.EnterMoveDirection = JalnorexMultiRowSheetEx.Direction.Column
            Else
                dgdKoteihiHiritsuInfo.EnterMoveDirection = JalnorexMultiRowSheetEx.Direction.Row
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("カーソル移動設定変更実行時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region ' カーソル移動設定

#Region " 固定費比率情報データグリッド "
    ''' <summary>
    ''' 固定費比率情報データグリッドEnteredCellのイベントハンドラ
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub dgdKoteihiHiritsuInfo_EnteredCell(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dgdKoteihiHiritsuInfo.EnteredCell
        Try
            ' Every cell change re-checks whether F7 and F8 apply to the new column.
            Me.SetFunction()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("固定費比率シートにフォーカスした時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 固定費比率情報データグリッドEnter時のイベントハンドラ
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub dgdKoteihiHiritsuInfo_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgdKoteihiHiritsuInfo.Enter
        Try
            ' Entering the grid turns on the footer keys that apply to the active cell.
            Me.SetFunction()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("固定費比率シートにフォーカスする時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 固定費比率情報データグリッドLeave時のイベントハンドラ
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub dgdKoteihiHiritsuInfo_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgdKoteihiHiritsuInfo.Leave
        Try
            'F5（パターン選択）
            Me.uclBaseFunction.F5KeyText = String.Empty
            ' Outside the grid, none of the three grid keys do anything, so they are cleared.
            Me.uclBaseFunction.F5Enabled = False
            'F7(列項目複写)
            Me.uclBaseFunction.F7KeyText = String.Empty
            Me.uclBaseFunction.F7Enabled = False
            'F8(列複写)
            Me.uclBaseFunction.F8KeyText = String.Empty
            Me.uclBaseFunction.F8Enabled = False
        Catch ex As Exception
            UIUtil.ShowErrorMessage("借方科目からフォーカスが外れる時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region ' 固定費比率情報データグリッド


#End Region ' コントロールイベント

#Region " 関数 "
    ''' <summary>
    ''' リストに該当するデータを入れる。
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetList()

        ' The sheet is reset and emptied, and the row count is set to zero before loading. Redraw
        ' is off until all five period columns are filled.
        Me.dgdKoteihiHiritsuInfo.Controller.InitSheet()
        dgdKoteihiHiritsuInfo.Clear()
        dgdKoteihiHiritsuInfo.MaxMRows = 0
        dgdKoteihiHiritsuInfo.Redraw = False

        Dim businessLogicGW As ZaiKbKoteihiHiritsuBusinessLogicGW = New ZaiKbKoteihiHiritsuBusinessLogicGW()
        Dim index As Integer
        Dim dataIndex As Integer

        KoteihiTokiData = New ZaiKbKoteihiHiritsuResultData()
        ' ShiyoKbn 1 with KiKbn "0" (no period) asks for the account list. Only the
        ' KanjoKamokuData part of the result is kept.
        KoteihiTokiData.ShiyoKbn = 1
        KoteihiTokiData.KiKbn = KoteihiNashi
        KoteihiTokiData.KanjoKamokuData = businessLogicGW.GetData(Me.UserContext, KoteihiTokiData).KanjoKamokuData

        ' There is one grid row per account. The ID list is given the same length, so grid row,
        ' account index and ID-list index always match.
        dgdKoteihiHiritsuInfo.MaxMRows = KoteihiTokiData.KanjoKamokuData.M_ZaiKanjoKamoku.Count
        dgdKoteihiHiritsuInfo.Controller.IsMoveOnTab = True
        dgdKoteihiHiritsuInfo.Controller.IsCellMoveOnTab = True
        dgdKoteihiHiritsuInfo.Controller.InitCell()

        '科目内部ID保存用 領域確保
        ReDim m_kamokuNaibuIDList(KoteihiTokiData.KanjoKamokuData.M_ZaiKanjoKamoku.Count - 1)

        '科目
        For index = 0 To KoteihiTokiData.KanjoKamokuData.M_ZaiKanjoKamoku.Count - 1
            ' Fills the code and name cells of row index and records that row's account ID for F5
            ' lookups.
            SetListRow(index, KoteihiTokiData.KanjoKamokuData.M_ZaiKanjoKamoku(index))

            '科目内部ID保存
            m_kamokuNaibuIDList(index) = KoteihiTokiData.KanjoKamokuData.M_ZaiKanjoKamoku(index).KamokuNaibuID
        Next

        '当期
        KoteihiTokiData.KiKbn = KoteihiToki
        ' The same dataset object is used again, now with KiKbn "1", to fetch the current-period
        ' ratios. The account list it already holds stays in place, and F8 later reads that list.
        KoteihiTokiData.KoteihiHiritsuData = businessLogicGW.GetData(Me.UserContext, KoteihiTokiData).KoteihiHiritsuData

        For index = 0 To KoteihiTokiData.KoteihiHiritsuData.M_ZaiKoteihiHiritsu.Count - 1
            ' Ratio row i goes to grid row i. This is the positional match that DataSave relies on
            ' when it reads the grid back.
            SetKoteihiListRow(index, KoteihiTokiData.KoteihiHiritsuData.M_ZaiKoteihiHiritsu(index))
        Next

        '前期
        KoteihiZenkiData = New ZaiKbKoteihiHiritsuResultData()
        ' Each older period gets its own dataset object with ShiyoKbn 1 and its own KiKbn code.
        ' The same load loop is then repeated for that period.
        KoteihiZenkiData.ShiyoKbn = 1
        KoteihiZenkiData.KiKbn = KoteihiZenki
        KoteihiZenkiData.KoteihiHiritsuData = businessLogicGW.GetData(Me.UserContext, KoteihiZenkiData).KoteihiHiritsuData

        For dataIndex = 0 To KoteihiZenkiData.KoteihiHiritsuData.M_ZaiKoteihiHiritsu.Count - 1
            SetKoteihiListRow(dataIndex, KoteihiZenkiData.KoteihiHiritsuData.M_ZaiKoteihiHiritsu(dataIndex))
        Next

        '前々期
        KoteihiZenZenkiData = New ZaiKbKoteihiHiritsuResultData()
        KoteihiZenZenkiData.ShiyoKbn = 1
        KoteihiZenZenkiData.KiKbn = KoteihiZenZenki
        KoteihiZenZenkiData.KoteihiHiritsuData = businessLogicGW.GetData(Me.UserContext, KoteihiZenZenkiData).KoteihiHiritsuData

        For i As Integer = 0 To KoteihiZenZenkiData.KoteihiHiritsuData.M_ZaiKoteihiHiritsu.Count - 1
            SetKoteihiListRow(i, KoteihiZenZenkiData.KoteihiHiritsuData.M_ZaiKoteihiHiritsu(i))
        Next

        '3期前
        KoteihiSankiMaeData = New ZaiKbKoteihiHiritsuResultData()
        KoteihiSankiMaeData.ShiyoKbn = 1
        KoteihiSankiMaeData.KiKbn = KoteihiSankiMae
        KoteihiSankiMaeData.KoteihiHiritsuData = businessLogicGW.GetData(Me.UserContext, KoteihiSankiMaeData).KoteihiHiritsuData

        For i As Integer = 0 To KoteihiSankiMaeData.KoteihiHiritsuData.M_ZaiKoteihiHiritsu.Count - 1
            SetKoteihiListRow(i, KoteihiSankiMaeData.KoteihiHiritsuData.M_ZaiKoteihiHiritsu(i))
        Next

        '4期前
        KoteihiYonkiMaeData = New ZaiKbKoteihiHiritsuResultData()
        KoteihiYonkiMaeData.ShiyoKbn = 1
        KoteihiYonkiMaeData.KiKbn = KoteihiYonkiMae
        KoteihiYonkiMaeData.KoteihiHiritsuData = businessLogicGW.GetData(Me.UserContext, KoteihiYonkiMaeData).KoteihiHiritsuData

        For i As Integer = 0 To KoteihiYonkiMaeData.KoteihiHiritsuData.M_ZaiKoteihiHiritsu.Count - 1
            SetKoteihiListRow(i, KoteihiYonkiMaeData.KoteihiHiritsuData.M_ZaiKoteihiHiritsu(i))
        Next

        ' Redraw is turned back on only after all five period columns are in place.
        dgdKoteihiHiritsuInfo.Redraw = True
    End Sub

    ''' <summary>
    ''' リストに該当するデータを入れる。
    ''' </summary>
    ''' <param name="rowIndex">インデックス</param>
    ''' <param name="rowData">データ</param>
    ''' <remarks></remarks>
    Private Sub SetListRow(ByVal rowIndex As Integer, ByVal rowData As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow)

        '科目コード
        dgdKoteihiHiritsuInfo(rowIndex, KamokuCodeColum, 0).Value = rowData.NKamokuCode
        '科目名
        dgdKoteihiHiritsuInfo(rowIndex, KamokuNameColum, 0).Value = rowData.NHyojiName

    End Sub

    ''' <summary>
    ''' 固定費比率のリストに該当するデータを入れる。
    ''' </summary>
    ''' <param name="rowIndex">インデックス</param>
    ''' <param name="rowData">データ</param>
    ''' <remarks></remarks>
    Private Sub SetKoteihiListRow(ByVal rowIndex As Integer, ByVal rowData As ZaiKoteihiHiritsuData.M_ZaiKoteihiHiritsuRow)

        ' The column is chosen from the row's own KiKbn, not from the caller. For example, a row
        ' with KiKbn "3" goes to column 4 (two periods before). A row with a code outside "1" to
        ' "5" is ignored.
        If rowData.KiKbn = KoteihiToki Then
            '当期
            dgdKoteihiHiritsuInfo(rowIndex, TokiColum, 0).Value = rowData.NKoteihiHiritsu
        ElseIf rowData.KiKbn = KoteihiZenki Then
            '前期
            dgdKoteihiHiritsuInfo(rowIndex, ZenkiColum, 0).Value = rowData.NKoteihiHiritsu
        ElseIf rowData.KiKbn = KoteihiZenZenki Then
            '前々期
            dgdKoteihiHiritsuInfo(rowIndex, ZenZenkiColum, 0).Value = rowData.NKoteihiHiritsu
        ElseIf rowData.KiKbn = KoteihiSankiMae Then
            '3期前
            dgdKoteihiHiritsuInfo(rowIndex, SankiMaeColum, 0).Value = rowData.NKoteihiHiritsu
        ElseIf rowData.KiKbn = KoteihiYonkiMae Then
            '4期前
            dgdKoteihiHiritsuInfo(rowIndex, YonkiMaeColum, 0).Value = rowData.NKoteihiHiritsu
        End If

    End Sub

    ''' <summary>
    ''' この画面の科目コードでカーソルの移動
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SelectKamokuCode()
        '頭出し科目を取得する設定を解除する
        Me.uclBaseFunction.SF2KeyText = String.Empty
        ' The lookup box is left behind here, so its paging keys are disabled.
        Me.uclBaseFunction.SF2Enabled = False
        Me.uclBaseFunction.SF3KeyText = String.Empty
        Me.uclBaseFunction.SF3Enabled = False

        '頭出し科目を設定する
        Dim kamokuCode As String = NStr(uclAtamadashiKamokuCode.Text)

        ' Searches the account-code column from the top for an exact text match with the entered
        ' code.
        For i As Integer = 0 To dgdKoteihiHiritsuInfo.MaxMRows - 1

            If kamokuCode = dgdKoteihiHiritsuInfo(i, 0, 0).Text Then
                '入力された科目にセルを移動する
                ZaiFw2GridUtility.ScrollTopLeft(dgdKoteihiHiritsuInfo, New MPosition(i, 2, 0))
                ' For the first match, the row is scrolled to the top-left and the current-period
                ' cell (column 2) becomes active, and the grid takes focus.
                dgdKoteihiHiritsuInfo.ActivePosition = New MPosition(i, 2, 0)

                dgdKoteihiHiritsuInfo.Focus()

                ' Only the first match is used. If there is no match, the cursor does not move.
                Exit For
            End If
        Next
        ' The lookup box is always emptied, whether or not a match was found.
        uclAtamadashiKamokuCode.Text = String.Empty
    End Sub

    ''' <summary>
    ''' For each of the five periods in turn, the grid column is compared row by row with the loaded
    ''' dataset. Changed values are written into the dataset, and the whole dataset is sent once
    ''' through SetData if at least one row changed. So zero to five save calls are made.
    ''' </summary>
    Private Sub DataSave()
        Dim value As Integer
        Dim data As New ZaiKbKoteihiHiritsuResultData()
        Dim businessLogicGW As New ZaiKbKoteihiHiritsuBusinessLogicGW()

        Dim position As MPosition

        Dim updateFlg As Boolean
        updateFlg = False
        ' Grid row i is read for ratio row i, so the ratio tables must keep the row order SetList
        ' used.
        For i As Integer = 0 To KoteihiTokiData.KoteihiHiritsuData.M_ZaiKoteihiHiritsu.Count - 1
            position = New MPosition(i, TokiColum, 0)
            ' The cell's stored value is converted with CInt. A non-numeric value throws here, and
            ' that aborts this period's save and all the periods after it.
            value = CInt(dgdKoteihiHiritsuInfo.GetDBValue(position))
            ' For example, if the loaded ratio is 35 and the grid now holds 40, the row is set to
            ' 40 and the flag is set. Equal values leave the row and the flag unchanged.
            If KoteihiTokiData.KoteihiHiritsuData.M_ZaiKoteihiHiritsu(i).KoteihiHiritsu <> value Then
                KoteihiTokiData.KoteihiHiritsuData.M_ZaiKoteihiHiritsu(i).KoteihiHiritsu = value
                updateFlg = True
            End If
        Next

        ' The whole period table is sent, not just the changed rows. A period with no changes
        ' makes no call.
        If updateFlg Then
            data.KoteihiHiritsuData = KoteihiTokiData.KoteihiHiritsuData
            businessLogicGW.SetData(Me.UserContext, data)
        End If

        ' The flag is reset for each period. The same request object is used again, with only its
        ' KoteihiHiritsuData replaced.
        updateFlg = False
        For i As Integer = 0 To KoteihiZenkiData.KoteihiHiritsuData.M_ZaiKoteihiHiritsu.Count - 1
            position = New MPosition(i, ZenkiColum, 0)
            value = CInt(dgdKoteihiHiritsuInfo.GetDBValue(position))
            If KoteihiZenkiData.KoteihiHiritsuData.M_ZaiKoteihiHiritsu(i).KoteihiHiritsu <> value Then
                KoteihiZenkiData.KoteihiHiritsuData.M_ZaiKoteihiHiritsu(i).KoteihiHiritsu = value
                updateFlg = True
            End If
        Next

        If updateFlg Then
            data.KoteihiHiritsuData = KoteihiZenkiData.KoteihiHiritsuData
            businessLogicGW.SetData(Me.UserContext, data)
        End If

        updateFlg = False
        For i As Integer = 0 To KoteihiZenZenkiData.KoteihiHiritsuData.M_ZaiKoteihiHiritsu.Count - 1
            position = New MPosition(i, ZenZenkiColum, 0)
            value = CInt(dgdKoteihiHiritsuInfo.GetDBValue(position))
            If KoteihiZenZenkiData.KoteihiHiritsuData.M_ZaiKoteihiHiritsu(i).KoteihiHiritsu <> value Then
                KoteihiZenZenkiData.KoteihiHiritsuData.M_ZaiKoteihiHiritsu(i).KoteihiHiritsu = value
                updateFlg = True
            End If
        Next

        If updateFlg Then
            data.KoteihiHiritsuData = KoteihiZenZenkiData.KoteihiHiritsuData
            businessLogicGW.SetData(Me.UserContext, data)
        End If

        updateFlg = False
        For i As Integer = 0 To KoteihiSankiMaeData.KoteihiHiritsuData.M_ZaiKoteihiHiritsu.Count - 1
            position = New MPosition(i, SankiMaeColum, 0)
            value = CInt(dgdKoteihiHiritsuInfo.GetDBValue(position))
            If KoteihiSankiMaeData.KoteihiHiritsuData.M_ZaiKoteihiHiritsu(i).KoteihiHiritsu <> value Then
                KoteihiSankiMaeData.KoteihiHiritsuData.M_ZaiKoteihiHiritsu(i).KoteihiHiritsu = value
                updateFlg = True
            End If
        Next

        If updateFlg Then
            data.KoteihiHiritsuData = KoteihiSankiMaeData.KoteihiHiritsuData
            businessLogicGW.SetData(Me.UserContext, data)
        End If

        updateFlg = False
        For i As Integer = 0 To KoteihiYonkiMaeData.KoteihiHiritsuData.M_ZaiKoteihiHiritsu.Count - 1
            position = New MPosition(i, YonkiMaeColum, 0)
            value = CInt(dgdKoteihiHiritsuInfo.GetDBValue(position))
            If KoteihiYonkiMaeData.KoteihiHiritsuData.M_ZaiKoteihiHiritsu(i).KoteihiHiritsu <> value Then
                KoteihiYonkiMaeData.KoteihiHiritsuData.M_ZaiKoteihiHiritsu(i).KoteihiHiritsu = value
                updateFlg = True
            End If
        Next

        If updateFlg Then
            data.KoteihiHiritsuData = KoteihiYonkiMaeData.KoteihiHiritsuData
            businessLogicGW.SetData(Me.UserContext, data)
        End If

    End Sub

    ''' <summary>
    ''' 固定費比率シートにおける EnteredCell イベント・Enter イベントが発生された時に処理する
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetFunction()
        ' Called for both grid Enter and EnteredCell. F5 is always offered in the grid, while F7
        ' and F8 are offered only where a column exists to the left.
        Dim column As Integer = dgdKoteihiHiritsuInfo.ActivePosition.Column
        Dim row As Integer = dgdKoteihiHiritsuInfo.ActivePosition.Row

        'パターン選択
        Me.uclBaseFunction.F5KeyText = F5KeyText
        Me.uclBaseFunction.F5Enabled = True
        ' The current-period column is the first period column, so there is nothing to copy into
        ' it.
        If column = TokiColum Then
            '列項目複写(F7)
            Me.uclBaseFunction.F7KeyText = String.Empty
            Me.uclBaseFunction.F7Enabled = False
            '列複写(F8)
            Me.uclBaseFunction.F8KeyText = String.Empty
            Me.uclBaseFunction.F8Enabled = False
        Else
            '列項目複写(F7)
            Me.uclBaseFunction.F7KeyText = F7KeyText
            Me.uclBaseFunction.F7Enabled = True
            '列複写(F8)
            Me.uclBaseFunction.F8KeyText = F8KeyText
            Me.uclBaseFunction.F8Enabled = True
        End If
    End Sub

#End Region '関数

    ''' <summary>
    ''' Handles keyboard moves between the option buttons, the grid and the confirm button that
    ''' normal tab order would not give.
    ''' </summary>
    Protected Overrides Function ProcessDialogKey(ByVal keyData As System.Windows.Forms.Keys) As Boolean


        ' Tab or Enter on either option button jumps to the first row of the current-period
        ' column. Returning True consumes the key.
        If Me.ActiveControl.Name.Equals(Me.optCursorIdoSettei0.Name) OrElse Me.ActiveControl.Name.Equals(Me.optCursorIdoSettei1.Name) Then

            If (keyData = Keys.Tab OrElse keyData = Keys.Return) Then
                Me.dgdKoteihiHiritsuInfo.ActivePosition = New MPosition(0, 2, 0)
                Me.dgdKoteihiHiritsuInfo.Focus()
                Return True
            End If
        End If
        ' Shift+Tab or Shift+Enter on the confirm button goes back to the last cell of the grid
        ' (last row, last period column). This is the reverse of the F7 move that reaches the
        ' button.
        If Me.ActiveControl.Name.Equals(Me.btnBaseAffirmation.Name) Then

            If (keyData = (Keys.Shift Or Keys.Tab) OrElse keyData = (Keys.Shift Or Keys.Enter)) Then
                Me.dgdKoteihiHiritsuInfo.ActivePosition = New MPosition(Me.dgdKoteihiHiritsuInfo.MaxMRows - 1, YonkiMaeColum, 0)
                Me.dgdKoteihiHiritsuInfo.Focus()
                Return True
            End If
        End If

        ' All other keys get the standard dialog-key handling.
        Return MyBase.ProcessDialogKey(keyData)
    End Function


End Class
