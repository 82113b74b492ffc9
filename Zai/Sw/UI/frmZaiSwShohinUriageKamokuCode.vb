' Lets the user edit a list of sales account codes held in a calculation holder passed in at
' startup, showing each code with its display name, code characters and internal ID in a grid
' sheet. Load fills the sheet from the holder and fetches the master account rows used for the
' close-time check; F5 replaces the sheet with master rows whose ShiyoKbn is '1', F6 and F8 add
' and delete rows, and a guide popup helps choose codes from IME input. Each cell leave and sheet
' leave re-validates the active row, and closing validates every row before writing the list back
' to the holder with an IsUpdate flag. Two flags silence the enter and leave handlers while code
' moves the cursor itself.
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Sw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway
Imports System.Windows.Forms.Control
Imports System.ComponentModel
Imports System.Windows.Forms
Imports GrapeCity.Win.ElTabelle

<ClassVersionAttribute("1.8.2")> _
Partial Public Class frmZaiSwShohinUriageKamokuCode
    Inherits Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwFormBase

#Region "定数定義"

	''' <summary>科目コード列目</summary>
	Private Const ColIndexKamokuCode As Integer = 0
	''' <summary>科目名列目</summary>
	Private Const ColIndexHyojiName As Integer = 1
	''' <summary>科目コード表示用列目</summary>
	Private Const ColIndexKamokuCodeChar As Integer = 2
	''' <summary>科目連番列目</summary>
	Private Const ColIndexKamokuNaibuID As Integer = 3

	''' <summary>デフォルトの表示行数</summary>
	Private Const DefaultMaxRow As Integer = 24

	''' <summary>行の高さ</summary>
	Private Const SheetRowHeight As Integer = 20

#End Region

	''' <summary>
	''' Message codes handed to UIUtil.ShowMessage: the confirmation prompts for F5 and F8, then the
	''' errors for a code the guide does not know, a code entered on two rows, and a code not found
	''' exactly once among the master rows with ShiyoKbn '1'.
	''' </summary>
	Private Const ConBackDefaultAll As String = "Zai_Con_BackDefaultAll"
	Private Const ConDelete As String = "Zai_Con_Delete"
	Private Const ErrKamokuCode As String = "Zai_Err_KamokuCode"
	Private Const ErrDuplicationKanjoCode As String = "Zai_Err_DuplicationKanjoCode"
	Private Const ErrShohinUriageKamokuCode As String = "Zai_Err_ShohinUriageKamokuCode"

#Region "宣言部"

	''' <summary>
	''' Set in FormLoad to the sheet's own IME handler, so its ResultString event, raised when IME
	''' input is finished, feeds the guide search.
	''' </summary>
	Private WithEvents furigana As ImeHandler

	'売上用科目情報
	Private uriageKanjoKamokuInfo As ZaiKanjoKamokuData

    '画面表示用宣言部
    Private enterStopFlg As Boolean
    ''' <summary>
    ''' While True, this and enterStopFlg make the LeaveCell/Leave and EnterEdit handlers return at
    ''' once, so cursor moves made by F5, F6 and F8 neither validate the row nor reopen the guide;
    ''' each function key handler that sets a flag clears it again at its end.
    ''' </summary>
    Private leaveStopFlg As Boolean

#End Region

#Region "コンストラクタ等"

    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub New()
        ' InitializeComponent runs after the base constructor so the sheet, guide and buttons
        ' exist before the Load handler touches them.
        MyBase.New()
        InitializeComponent()
    End Sub

#End Region

#Region "プロパティ"

    ''' <summary>
    ''' スタートアップ時に渡されてくる計算ホルダーを返却します。
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Property MyDataHolder() As ZaiSwJidoTanaoroshiKeisanHolder
        Get
            ' DirectCast throws InvalidCastException if the base DataHolder holds another type, so
            ' the caller must pass a ZaiSwJidoTanaoroshiKeisanHolder; its
            ' ZaiShohinUriageKamokuInfo is read on load and replaced in SetDataHolder.
            Return DirectCast(DataHolder, ZaiSwJidoTanaoroshiKeisanHolder)
        End Get
        Set(ByVal Value As ZaiSwJidoTanaoroshiKeisanHolder)
            DataHolder = Value
        End Set
    End Property

#End Region

#Region "イベントプロシージャ"

#Region "Load"

	''' <summary>
	''' Form Load処理
	''' </summary>
	''' <param name="sender">イベント発生元オブジェクト</param>
	''' <param name="e">イベント引数</param>
	''' <remarks></remarks>
	Private Sub frmZaiSwShohinUriageKamokuCode_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
		Try
			' Tab moves between cells and out of the sheet, while Enter is left to
			' shtKamokuList_KeyDown, which does its own row movement and guide pick-up.
			shtKamokuList.Controller.IsMoveOnTab = True
			shtKamokuList.Controller.IsCellMoveOnTab = True
			shtKamokuList.Controller.IsFocusMoveOnEnter = False
			Call Me.FormLoad()

		Catch ex As Exception
			UIUtil.ShowErrorMessage("画面読込時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
		End Try
	End Sub

	''' <summary>
	''' SetDataHolder is called only from this handler, so the Confirm button, F12 and the window
	''' close all write the edited list to the holder only after every row passes here.
	''' </summary>
	Private Sub frmZaiSwShohinUriageKamokuCode_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) _
	Handles MyBase.Closing
		Try
			' StopEdit commits any open cell edit; moving focus to the button then fires the
			' sheet's Leave, whose AllLeave validation puts focus back on the sheet when the
			' active row is invalid, so a sheet still active here means that row failed and
			' closing is cancelled.
			shtKamokuList.KeyAction(KeyAction.StopEdit)
			btnBaseAffirmation.Focus()
			If ActiveControl Is shtKamokuList Then
				e.Cancel = True
				Exit Sub
			End If

			' With the active row valid, every row is checked in turn; CloseErrorCheck marks,
			' reports and focuses the first failing row itself.
			If CloseErrorCheck() = True Then
				'エラーデータが存在
				e.Cancel = True
				Exit Sub
			Else
				Call Me.SetDataHolder()
				' Set only after the holder has been updated, so an OK result from this handler
				' comes with the new list and its IsUpdate flag.
				Me.DialogResult = Windows.Forms.DialogResult.OK
			End If

		Catch ex As Exception
			UIUtil.ShowErrorMessage("画面終了時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
		End Try
	End Sub

#End Region

#Region "Function"

	Private Sub uclBaseFunction_F5KeyDown() _
	Handles uclBaseFunction.F5KeyDown

		Try
			' After confirmation the sheet is reset to the master sales accounts loaded in
			' FormLoad, dropping every edit; error marks are cleared first so none stay on rows
			' being overwritten.
			If UIUtil.ShowMessage(UserContext, ConBackDefaultAll, "", "", "", "", "", "") = Windows.Forms.DialogResult.Yes Then
				AllClearError()
                ' The flag stops the focus change to the button from validating the row being
                ' discarded, and Redraw False holds painting until the sheet is refilled.
                leaveStopFlg = True
				shtKamokuList.Redraw = False
				guiKamokuGuide.DeleteGuide()
				btnBaseAffirmation.Focus()
                ' All current rows are blanked before DispData resets MaxRows to 24 and writes the
                ' master rows with ShiyoKbn '1' in KamokuCodeChar order.
                SetDefaultSheetData(0)
                DispData(uriageKanjoKamokuInfo)
				' Focus is on the button at this point, so this empties the F6, F8, SF2 and SF3
				' labels.
				Call Me.SetFunction()
				shtKamokuList.Redraw = True
                leaveStopFlg = False
			End If

		Catch ex As Exception
			UIUtil.ShowErrorMessage("F5キー押下時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
		End Try
	End Sub

	Private Sub uclBaseFunction_F6KeyDown() _
	Handles uclBaseFunction.F6KeyDown

		Try
			AllClearError()
			shtKamokuList.KeyAction(KeyAction.StopEdit)
			' The active row must pass the code and duplicate check before a new row is chosen; on
			' failure the cell is marked, the message shown and the cursor stays put.
			Dim strMessageCD As String = Me.CodeErrorCheck(shtKamokuList.ActivePosition.Row)
			If strMessageCD.Length > 0 Then
				shtKamokuList.Controller.SetCellError(shtKamokuList.ActivePosition)
				UIUtil.ShowMessage(UserContext, strMessageCD, "", "", "", "", "", "")
				Exit Sub
			End If
            ' The cursor move made by AddRow would otherwise fire LeaveCell and validate again, so
            ' the flag is held for its duration.
            leaveStopFlg = True
            shtKamokuList.Redraw = False
            guiKamokuGuide.DeleteGuide()
            AddRow()
			shtKamokuList.Redraw = True
            leaveStopFlg = False
        Catch ex As Exception
			UIUtil.ShowErrorMessage("F6キー押下時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
		End Try
	End Sub

	Private Sub uclBaseFunction_F8KeyDown() _
	Handles uclBaseFunction.F8KeyDown
		Try
			' Both flags are held because deleting a line moves the active cell, which would fire
			' EnterEdit and LeaveCell mid-deletion; the guide is instead shown once for the new
			' active cell after redraw resumes.
			If UIUtil.ShowMessage(UserContext, ConDelete, "", "", "", "", "", "") = Windows.Forms.DialogResult.Yes Then
				AllClearError()
                enterStopFlg = True
                leaveStopFlg = True
				shtKamokuList.Redraw = False
				guiKamokuGuide.DeleteGuide()
				DeleteRow()
				shtKamokuList.Redraw = True
				DisplayKamokuGuide()
                leaveStopFlg = False
                enterStopFlg = False
			End If

		Catch ex As Exception
			UIUtil.ShowErrorMessage("F8キー押下時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)

		End Try
	End Sub

	Private Sub uclBaseFunction_F10KeyDown() _
	Handles uclBaseFunction.F10KeyDown

		Try
			' Only moves focus to the Confirm button; the sheet's Leave handler validates the
			' active row on the way out.
			btnBaseAffirmation.Focus()

		Catch ex As Exception
			UIUtil.ShowErrorMessage("F10キー押下時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
		End Try
	End Sub

	Private Sub uclBaseFunction_F12KeyDown() _
	Handles uclBaseFunction.F12KeyDown

		Try
			' The Closing handler decides whether the form really closes: it validates all rows
			' and either writes the holder or cancels.
			Me.Close()
		Catch ex As Exception
			UIUtil.ShowErrorMessage("F12キー押下時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
		End Try
	End Sub

	Private Sub uclBaseFunction_SF2KeyDown() _
	Handles uclBaseFunction.SF2KeyDown
		Try
			' SF2 and SF3 page the guide list forward and back; SF6 and SF7 below page the sheet
			' itself.
			guiKamokuGuide.PageScroll(True)

		Catch ex As Exception
			UIUtil.ShowErrorMessage("SF2キー押下時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
		End Try
	End Sub

	Private Sub uclBaseFunction_SF3KeyDown() _
	Handles uclBaseFunction.SF3KeyDown
		Try
			guiKamokuGuide.PageScroll(False)

		Catch ex As Exception
			UIUtil.ShowErrorMessage("SF3キー押下時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
		End Try
	End Sub

	Private Sub uclBaseFunction_SF6KeyDown() _
	Handles uclBaseFunction.SF6KeyDown
		Try
			shtKamokuList.Controller.PageScroll(True)

		Catch ex As Exception
			UIUtil.ShowErrorMessage("SF6キー押下時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
		End Try
	End Sub

	Private Sub uclBaseFunction_SF7KeyDown() _
	Handles uclBaseFunction.SF7KeyDown
		Try
			shtKamokuList.Controller.PageScroll(False)

		Catch ex As Exception
            UIUtil.ShowErrorMessage("SF7キー押下時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

#End Region

#Region "shtKamokuList_shtKamokuList関連"

	Private Sub shtKamokuList_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles shtKamokuList.Enter
		Try
			' Function labels depend on ActiveControl, so they are refreshed each time the sheet
			' takes focus.
			Call Me.SetFunction()

		Catch ex As Exception
			UIUtil.ShowErrorMessage("シートEnter時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
		End Try
	End Sub

	Private Sub shtKamokuList_EnteredCell(ByVal sender As Object, ByVal e As GrapeCity.Win.ElTabelle.EnterEditEventArgs) _
	Handles shtKamokuList.EnterEdit
		Try
            ' Skipped while F8 rearranges rows; otherwise every cell edit start opens the account
            ' guide for that cell.
            If enterStopFlg = True Then
                Exit Sub
            End If
			Call Me.DisplayKamokuGuide()
		Catch ex As Exception
			UIUtil.ShowErrorMessage("シートEnteredCell時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
		End Try
	End Sub

	Private Sub shtKamokuList_LeaveCell(ByVal sender As Object, ByVal e As GrapeCity.Win.ElTabelle.LeaveCellEventArgs) Handles _
	shtKamokuList.LeaveCell
		Try
            If leaveStopFlg = True Then
                Exit Sub
            End If
			' AllLeave returns True when the active row's code is unknown or duplicated;
			' cancelling keeps the cursor in that cell.
			If AllLeave() = True Then
				e.Cancel = True
			End If
		Catch ex As Exception
			UIUtil.ShowErrorMessage("シートLeaveCell時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
		End Try
	End Sub

	Private Sub shtKamokuList_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles shtKamokuList.Leave
		Try
            If leaveStopFlg = True Then
                Exit Sub
            End If
            ' A control Leave cannot be cancelled, so focus is pulled back to the sheet instead,
            ' which is what the Closing handler detects through ActiveControl.
            If AllLeave() = True Then
				shtKamokuList.Focus()
			End If

		Catch ex As Exception
			UIUtil.ShowErrorMessage("シートLeave時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
		End Try
	End Sub


	Private Sub shtKamokuList_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) _
	Handles shtKamokuList.KeyDown
		' Enter first copies the guide's choice, when the guide is open and returns one, into the
		' active cell, then moves down, or from the last row leaves for the Confirm button;
		' Shift+Enter mirrors this upward from row 0, and ProcessDialogKey brings Tab and
		' Shift+Enter from the button back into the sheet.
		If e.KeyCode = Keys.Enter Then
			If e.Modifiers = Keys.None Then
				If guiKamokuGuide.IsShowGuide = True Then
					Dim datData As DataSet = guiKamokuGuide.DeleteGuide
					If datData IsNot Nothing Then
						shtKamokuList.ActiveCell.Text = NullReplace.NStr(datData.Tables(0).Rows(0)("Code"))
					End If
				End If
				If shtKamokuList.ActivePosition.Row = (shtKamokuList.MaxRows - 1) Then
					btnBaseAffirmation.Focus()
				Else
					shtKamokuList.KeyAction(KeyAction.MoveDown)
				End If
			ElseIf e.Modifiers = Keys.Shift Then
				If shtKamokuList.ActivePosition.Row = 0 Then
					btnBaseAffirmation.Focus()
				Else
					shtKamokuList.KeyAction(KeyAction.MoveUp)
				End If
			End If
		ElseIf e.KeyCode.Equals(Keys.ProcessKey) Then
			' ProcessKey arrives while the IME is composing; any mode other than half-width
			' katakana or off is switched to half-width katakana and the key is marked handled.
			With shtKamokuList
				If Not (.ActiveCell.ImeMode = Windows.Forms.ImeMode.KatakanaHalf _
					OrElse .ActiveCell.ImeMode = Windows.Forms.ImeMode.Off) Then
					.ActiveCell.ImeMode = Windows.Forms.ImeMode.KatakanaHalf
					e.Handled = True
				End If
            End With
        End If
    End Sub

#End Region

#Region "btnBaseAffirmation関連"

	Private Sub btnBaseAffirmation_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBaseAffirmation.Click
		Try
			Me.Close()

		Catch ex As Exception
			UIUtil.ShowErrorMessage("確認ボタンClick時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
		End Try
	End Sub

#End Region

#Region "科目ガイド関連"

	''' <summary>
	''' On an OK close the first selected row's Code is written into the active cell and the cursor
	''' goes to column 0 of the next row, or to the Confirm button from the last row; that move
	''' fires the leave handlers, whose AllLeave fills the row's name and other columns.
	''' </summary>
	Private Sub guiKamokuGuide_GuideClose(ByVal SelectData As System.Data.DataSet, ByVal IsOKClose As Boolean) _
	Handles guiKamokuGuide.GuideClose
		Try
			If IsOKClose = True Then
				Dim intRow As Integer
				shtKamokuList.ActiveCell.Value = SelectData.Tables(0).Rows(0)("Code")
				intRow = shtKamokuList.ActivePosition.Row
				If intRow < (shtKamokuList.MaxRows - 1) Then
					shtKamokuList.ActivePosition = New Position(0, intRow + 1)
				Else
					btnBaseAffirmation.Focus()
				End If
			End If
			' IME is turned off for the active cell whether the guide was confirmed or cancelled.
			shtKamokuList.ActiveCell.ImeMode = Windows.Forms.ImeMode.Off
		Catch ex As Exception
			UIUtil.ShowErrorMessage("科目ガイドGuideClose時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
		End Try
	End Sub

#End Region

	Private Sub furigana_ResultString(ByVal sender As Object, ByVal e As GrapeCity.Win.ElTabelle.ResultStringEventArgs) _
	Handles furigana.ResultString
		Try
			' Finished IME input is used only as a guide search key: the cell text is wiped so the
			' input is not left in the code cell, and the guide searches by the reading string.
			If guiKamokuGuide.IsShowGuide = True Then
                '空項目だったときの文字削除
                shtKamokuList.ActiveCell.Text = ""
                guiKamokuGuide.SearchGuide(e.ReadString)
            End If

		Catch ex As Exception
			UIUtil.ShowErrorMessage("IMEハンドルResultString時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
		End Try
	End Sub

#End Region

#Region "メソッド"

	Private Sub FormLoad()
        ' Flags start cleared so the first cell entry and leave run normally.
        enterStopFlg = False
        leaveStopFlg = False

        Me.shtKamokuList.Controller.InitCell()
		' The holder's saved list is shown first; the master sales accounts are then fetched with
		' the key "RangeUriage" and kept for F5 and the close-time existence check.
		DispData(MyDataHolder.ZaiShohinUriageKamokuInfo)
		Dim gwData As New ZaiFwKanjoKamokuLogicGW
		uriageKanjoKamokuInfo = gwData.GetKamokuDataByYosoShikibetsuID(UserContext, "RangeUriage")
		furigana = New ImeHandler
		' furigana ends up as the sheet's own IME handler, so the ResultString events handled
		' below are those of the sheet.
		furigana = shtKamokuList.Ime

		'ガイド初期化
		guiKamokuGuide.InitializeGuide()

		Call Me.SetFunction()

	End Sub

	''' <summary>
	''' Rows are shown in ShohinUriageKamokuCodeChar order; the sheet keeps at least DefaultMaxRow
	''' rows and grows to fit, e.g. 30 saved rows give 30 sheet rows with none blanked, while 5 give
	''' 24 rows with rows 5 to 23 blanked by SetDefaultSheetData.
	''' </summary>
	Private Sub DispData(ByVal value As CZaiShohinUriageKamokuData)
		Dim intCount As Integer = 0
		'データ表示
		shtKamokuList.MaxRows = DefaultMaxRow
		If value IsNot Nothing Then
			Dim rowArray() As CZaiShohinUriageKamokuData.C_ZaiShohinUriageKamokuRow = CType(value.C_ZaiShohinUriageKamoku.Select("", "ShohinUriageKamokuCodeChar ASC"), CZaiShohinUriageKamokuData.C_ZaiShohinUriageKamokuRow())
			intCount = rowArray.Length
			If intCount > DefaultMaxRow Then
				shtKamokuList.MaxRows = intCount
			End If

			Dim intIndex As Integer = 0
			For Each row As Zai.Sw.Data.CZaiShohinUriageKamokuData.C_ZaiShohinUriageKamokuRow In rowArray

				shtKamokuList(ColIndexKamokuCode, intIndex).Value = row.ShohinUriageKamokuCode
				shtKamokuList(ColIndexHyojiName, intIndex).Value = row.ShohinUriageHyojiName
				shtKamokuList(ColIndexKamokuCodeChar, intIndex).Value = row.ShohinUriageKamokuCodeChar
				shtKamokuList(ColIndexKamokuNaibuID, intIndex).Value = row.ShohinUriageKamokuNaibuID
				shtKamokuList(ColIndexKamokuNaibuID, intIndex).ImeMode = Windows.Forms.ImeMode.Off
				intIndex += 1
			Next
		End If

		'空行表示
		Call SetDefaultSheetData(intCount)
		shtKamokuList.Rows.SetAllRowsHeight(SheetRowHeight)

	End Sub

	''' <summary>
	''' Same layout as the overload above but fed from the master: only rows with ShiyoKbn '1' are
	''' shown, ordered by KamokuCodeChar, and this is the data F5 restores.
	''' </summary>
	Private Sub DispData(ByVal value As ZaiKanjoKamokuData)
		Dim intCount As Integer = 0
		'データ表示
		shtKamokuList.MaxRows = DefaultMaxRow
		If value IsNot Nothing Then
			Dim datRows() As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow = CType(value.M_ZaiKanjoKamoku.Select("ShiyoKbn = '1'", "KamokuCodeChar ASC"), ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow())
			intCount = datRows.Length
			If intCount > DefaultMaxRow Then
				shtKamokuList.MaxRows = intCount
			End If

			Dim intIndex As Integer = 0
			For Each datRow As Zai.Fw.Data.ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow In datRows
				shtKamokuList(ColIndexKamokuCode, intIndex).Value = datRow.KamokuCode
				shtKamokuList(ColIndexHyojiName, intIndex).Value = datRow.HyojiName
				shtKamokuList(ColIndexKamokuCodeChar, intIndex).Value = datRow.KamokuCodeChar
				shtKamokuList(ColIndexKamokuNaibuID, intIndex).Value = datRow.KamokuNaibuID
				intIndex += 1
			Next
		End If

		'空行表示
		Call SetDefaultSheetData(intCount)

		shtKamokuList.Rows.SetAllRowsHeight(SheetRowHeight)

	End Sub

	''' <summary>
	''' データがない場合初期表示
	''' </summary>
	''' <param name="dataCount">データ数</param>
	''' <remarks></remarks>
	Private Sub SetDefaultSheetData(ByVal dataCount As Integer)
		' Starts at dataCount, so rows already filled are untouched, and a count at or above
		' MaxRows runs no iteration; only the internal ID cell has its IME turned off.
		For intIndex As Integer = dataCount To (shtKamokuList.MaxRows - 1)
			shtKamokuList(ColIndexKamokuCode, intIndex).Value = ""
			shtKamokuList(ColIndexHyojiName, intIndex).Value = ""
			shtKamokuList(ColIndexKamokuCodeChar, intIndex).Value = ""
			shtKamokuList(ColIndexKamokuNaibuID, intIndex).Value = ""
			shtKamokuList(ColIndexKamokuNaibuID, intIndex).ImeMode = Windows.Forms.ImeMode.Off
		Next
	End Sub

	''' <summary>
	''' ファンクション設定
	''' </summary>
	''' <remarks></remarks>
	Private Sub SetFunction()
		' Row and guide keys are labelled only while the sheet has focus; elsewhere the labels are
		' emptied.
		If ActiveControl Is shtKamokuList Then
			uclBaseFunction.F6KeyText = "行追加"
			uclBaseFunction.F8KeyText = "行削除"
			uclBaseFunction.SF2KeyText = "案内前進"
			uclBaseFunction.SF3KeyText = "案内後退"
		Else
			uclBaseFunction.F6KeyText = ""
			uclBaseFunction.F8KeyText = ""
			uclBaseFunction.SF2KeyText = ""
			uclBaseFunction.SF3KeyText = ""
		End If
	End Sub


	''' <summary>
	''' 科目ガイドを表示する
	''' </summary>
	''' <remarks></remarks>
	Private Sub DisplayKamokuGuide()
		' The starting IME mode comes from a framework-wide input setting; the guide is then
		' anchored to the active cell and shown.
		If FwkInputSetting.Instance.KamokuInitIMEMode = True Then
			shtKamokuList.ActiveCell.ImeMode = Windows.Forms.ImeMode.KatakanaHalf
		Else
			shtKamokuList.ActiveCell.ImeMode = Windows.Forms.ImeMode.Off
		End If
		guiKamokuGuide.TargetWorkSheetPosition = shtKamokuList.ActivePosition
		guiKamokuGuide.DisplayGuide()

	End Sub

	''' <summary>
	''' 科目Leave時処理
	''' </summary>
	''' <remarks></remarks>
	Private Function AllLeave() As Boolean
		' Runs on every cell leave and sheet leave: the guide is closed and all error marks
		' cleared before the active row is checked, so only the newest fault stays marked.
		Dim blnAns As Boolean = False
		guiKamokuGuide.DeleteGuide()

		'エラークリア
		AllClearError()

		Dim strMessageCD As String = Me.CodeErrorCheck(shtKamokuList.ActivePosition.Row)
		If strMessageCD.Length > 0 Then
			shtKamokuList.Controller.SetCellError(shtKamokuList.ActivePosition)
			UIUtil.ShowMessage(UserContext, strMessageCD, "", "", "", "", "", "")
			blnAns = True
		Else
			' The code passed the check, so the remaining columns are refilled from the guide
			' lookup, or blanked when the guide returns -1 for the code, keeping name, code
			' characters and internal ID in line with the code cell.
			Dim intNaibuId As Integer
			Dim intRow As Integer = shtKamokuList.ActivePosition.Row

			intNaibuId = guiKamokuGuide.GetKamokuNaibuID(NullReplace.NInt(shtKamokuList.ActiveCell.Value))
			If intNaibuId = -1 Then
				shtKamokuList(ColIndexHyojiName, intRow).Value = ""
				shtKamokuList(ColIndexKamokuCodeChar, intRow).Value = ""
				shtKamokuList(ColIndexKamokuNaibuID, intRow).Value = ""
			Else
				shtKamokuList(ColIndexHyojiName, intRow).Value = guiKamokuGuide.GetKamokuName(intNaibuId)
				shtKamokuList(ColIndexKamokuCodeChar, intRow).Value = guiKamokuGuide.GetSelectRow(intNaibuId).KamokuCodeChar
				shtKamokuList(ColIndexKamokuNaibuID, intRow).Value = intNaibuId
			End If
		End If

		' Labels are refreshed because this can run as focus leaves the sheet.
		Call Me.SetFunction()
		Return blnAns
	End Function


	Private Sub AddRow()
		Dim intActiveRow As Integer = -1
		' The first row with an empty code cell is reused; only when every row is filled is a line
		' added and the cursor sent to index MaxRows - 1.
		For intIndex As Integer = 0 To (shtKamokuList.MaxRows - 1)
			If shtKamokuList(ColIndexKamokuCode, intIndex).Text.Length = 0 Then
				intActiveRow = intIndex
                Exit For
            End If
        Next
		If intActiveRow = -1 Then
			shtKamokuList.Controller.AddLine()
			shtKamokuList.Rows.SetAllRowsHeight(SheetRowHeight)

			intActiveRow = shtKamokuList.MaxRows - 1

		End If
        shtKamokuList.ActivePosition = New Position(ColIndexKamokuCode, intActiveRow)
    End Sub

	Private Sub DeleteRow()
        ' After the active line is removed the sheet is padded back to DefaultMaxRow rows, e.g.
        ' deleting from 24 rows adds one line back, while deleting from 30 leaves 29 with no
        ' padding.
        shtKamokuList.Controller.DeleteLine(shtKamokuList.ActivePosition.Row)
		If shtKamokuList.MaxRows < DefaultMaxRow Then
			While shtKamokuList.MaxRows < DefaultMaxRow
				shtKamokuList.Controller.AddLine()
				shtKamokuList.Rows.SetAllRowsHeight(SheetRowHeight)
			End While
			shtKamokuList.Rows.SetAllRowsHeight(SheetRowHeight)
        End If
    End Sub

#End Region

    ''' <summary>
    ''' キー操作制御用コード
    ''' </summary>
    ''' <param name="keyData">押されたキーを表すKeysビットマスク列値</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Protected Overrides Function ProcessDialogKey(ByVal keyData As System.Windows.Forms.Keys) As Boolean
		' Only when the Confirm button has focus: Tab wraps into the sheet's first cell and
		' Shift+Enter into column 0 of the last row, the reverse of the sheet's Enter exits in
		' shtKamokuList_KeyDown; other keys and other controls keep the base handling.
		Dim BlnResult As Boolean = False
		'Form上のどのコントロールがフォーカスを所有しているかをチェック
		If ActiveControl Is btnBaseAffirmation Then
			If keyData = Keys.Tab Then
				'Tabキー押下時
				shtKamokuList.ActivePosition = New Position(0, 0)
				shtKamokuList.Focus()
				BlnResult = True
			ElseIf keyData = (Keys.Shift Or Keys.Enter) Then
				'Shiftキー+Enterキー押下時
				shtKamokuList.ActivePosition = New Position(0, shtKamokuList.MaxRows - 1)
				shtKamokuList.Focus()
				BlnResult = True
			Else
				BlnResult = MyBase.ProcessDialogKey(keyData)
			End If
		Else
			'基本処理
			BlnResult = MyBase.ProcessDialogKey(keyData)
		End If
		Return BlnResult

	End Function

#Region "IDataCarrier"

	''' <summary>
	''' データーホルダーセット。
	''' </summary>
	''' <remarks></remarks>
	Private Sub SetDataHolder()
		' Every sheet row with code text becomes one new data row, in sheet order, and empty rows
		' are skipped; the data set is created on the first pass, so it is non-null whenever the
		' sheet has any rows, even if all are empty.
		Dim newUriageData As CZaiShohinUriageKamokuData = Nothing

		For index As Integer = 0 To shtKamokuList.MaxRows - 1
			If newUriageData Is Nothing Then
				newUriageData = New CZaiShohinUriageKamokuData
			End If
			If shtKamokuList(ColIndexKamokuCode, index).Text.Length > 0 Then
				Dim datRow As CZaiShohinUriageKamokuData.C_ZaiShohinUriageKamokuRow = newUriageData.C_ZaiShohinUriageKamoku.NewC_ZaiShohinUriageKamokuRow
				datRow.ShohinUriageKamokuNaibuID = NullReplace.NInt(shtKamokuList(ColIndexKamokuNaibuID, index).Value)
				datRow.ShohinUriageKamokuCode = NullReplace.NInt(shtKamokuList(ColIndexKamokuCode, index).Value)
				datRow.ShohinUriageKamokuCodeChar = NullReplace.NStr(shtKamokuList(ColIndexKamokuCodeChar, index).Value)
				datRow.ShohinUriageHyojiName = NullReplace.NStr(shtKamokuList(ColIndexHyojiName, index).Value)
				newUriageData.C_ZaiShohinUriageKamoku.AddC_ZaiShohinUriageKamokuRow(datRow)
            End If
        Next

        '更新確認
		Dim datOldUriageData As CZaiShohinUriageKamokuData = MyDataHolder.ZaiShohinUriageKamokuInfo
        Dim blnIsUpdate As Boolean = False

		' IsUpdate is True when exactly one side is Nothing, when the row counts differ, or when
		' some new code is missing from the old list; only codes are compared, so e.g. old 4110,
		' 4120 against new 4120, 4110 gives False, while new 4110, 4130 gives True.
		If (datOldUriageData Is Nothing And (Not newUriageData Is Nothing)) OrElse
			(Not datOldUriageData Is Nothing And newUriageData Is Nothing) Then
			blnIsUpdate = True
		ElseIf Not datOldUriageData Is Nothing And Not newUriageData Is Nothing Then
			If datOldUriageData.C_ZaiShohinUriageKamoku.Count = newUriageData.C_ZaiShohinUriageKamoku.Count Then
				For index As Integer = 0 To newUriageData.C_ZaiShohinUriageKamoku.Count - 1
					Dim datCheckRow() As CZaiShohinUriageKamokuData.C_ZaiShohinUriageKamokuRow
					datCheckRow = CType(datOldUriageData.C_ZaiShohinUriageKamoku.Select("ShohinUriageKamokuCode = " & newUriageData.C_ZaiShohinUriageKamoku(index).ShohinUriageKamokuCode), CZaiShohinUriageKamokuData.C_ZaiShohinUriageKamokuRow())
					If datCheckRow.Length = 0 Then
						blnIsUpdate = True
						Exit For
					End If
				Next
			Else
				blnIsUpdate = True
			End If
		End If

        ' The holder receives the new list even when IsUpdate is False.
        MyDataHolder.ZaiShohinUriageKamokuInfo = newUriageData
		MyDataHolder.IsUpdate = blnIsUpdate
    End Sub

#End Region

	''' <summary>
	''' エラークリア処理
	''' </summary>
	''' <remarks></remarks>
	Private Sub AllClearError()
		' Error marks are only ever set on the code column, so only that column is cleared.
		For intIndex As Integer = 0 To (shtKamokuList.MaxRows - 1)
			shtKamokuList.Controller.ClearCellError(New Position(ColIndexKamokuCode, intIndex))
		Next
	End Sub

	''' <summary>
	''' Closing時のエラーチェック
	''' </summary>
	''' <returns></returns>
	''' <remarks></remarks>
	Private Function CloseErrorCheck() As Boolean
		Dim blnAns As Boolean = False
		Dim strMessageCD As String = ""
		Dim intRow As Integer = -1

		' Rows are checked top to bottom, each with the code check first and the master existence
		' check second; the loop stops at the first message, so only that row is marked, focused
		' and reported.
		For intIndex As Integer = 0 To (shtKamokuList.MaxRows - 1)
			strMessageCD = Me.CodeErrorCheck(intIndex)
			If strMessageCD.Length > 0 Then
				intRow = intIndex
				Exit For
			End If
			strMessageCD = Me.UriageKanjoKamokuUmuCheck(intIndex)
			If strMessageCD.Length > 0 Then
				intRow = intIndex
				Exit For
			End If
		Next
		If strMessageCD.Length > 0 Then
			' intRow is set whenever a message exists, so this position is never row -1.
			Dim activePosition As New Position(ColIndexKamokuCode, intRow)
			shtKamokuList.Controller.SetCellError(activePosition)
			UIUtil.ShowMessage(UserContext, strMessageCD, "", "", "", "", "", "")
			shtKamokuList.ActivePosition = activePosition
			shtKamokuList.Focus()

			blnAns = True
		End If

		Return blnAns
	End Function

	''' <summary>
	''' コードエラーチェック
	''' </summary>
	''' <returns></returns>
	''' <remarks></remarks>
	Private Function CodeErrorCheck(ByVal rowIndex As Integer) As String
		' Empty code cells pass; otherwise the parsed code must be known to the guide, with -1
		' meaning unknown, and must not appear on any other row.
		Dim strMessageCD As String = ""
		If shtKamokuList(ColIndexKamokuCode, rowIndex).Text.Length > 0 Then
			Dim intCode As Integer = NullReplace.NInt(shtKamokuList(ColIndexKamokuCode, rowIndex).Value)
			Dim intKamokuNaibuID As Integer
			intKamokuNaibuID = guiKamokuGuide.GetKamokuNaibuID(intCode)
			If intKamokuNaibuID = -1 Then
				strMessageCD = ErrKamokuCode
			Else
				' When the code column is active and the text differs from the parsed integer's
				' string form, e.g. text 0401 read as 401, the cell is rewritten to that form and
				' the row's other columns refilled from the guide.
				If shtKamokuList.ActivePosition.Column = ColIndexKamokuCode AndAlso shtKamokuList(ColIndexKamokuCode, rowIndex).Text <> intCode.ToString Then
					shtKamokuList.ActiveCell.Text = intCode.ToString
					shtKamokuList(ColIndexKamokuCode, rowIndex).Value = intCode.ToString
					shtKamokuList(ColIndexHyojiName, rowIndex).Value = guiKamokuGuide.GetKamokuName(intKamokuNaibuID)
					shtKamokuList(ColIndexKamokuCodeChar, rowIndex).Value = guiKamokuGuide.GetSelectRow(intKamokuNaibuID).KamokuCodeChar
					shtKamokuList(ColIndexKamokuNaibuID, rowIndex).Value = intKamokuNaibuID
				End If
				' Other rows are compared by parsed integer value rather than by text, so two
				' texts that parse to the same number count as duplicates.
				For intIndex As Integer = 0 To (shtKamokuList.MaxRows - 1)
					If intIndex <> rowIndex Then
						If intCode = NullReplace.NInt(shtKamokuList(ColIndexKamokuCode, intIndex).Value) Then
							strMessageCD = ErrDuplicationKanjoCode
							Exit For
						End If
					End If
				Next
			End If
		End If
		Return strMessageCD
	End Function

	''' <summary>
	''' 売上科目存在チェック
	''' </summary>
	''' <param name="rowIndex"></param>
	''' <returns></returns>
	''' <remarks></remarks>
	Private Function UriageKanjoKamokuUmuCheck(ByVal rowIndex As Integer) As String
		' Needs uriageKanjoKamokuInfo from FormLoad. The code must match exactly one master row
		' with ShiyoKbn '1'; zero matches or more than one both return the error code, and empty
		' code cells pass.
		Dim strMessageCD As String = ""
		If shtKamokuList(ColIndexKamokuCode, rowIndex).Text.Length > 0 Then
			Dim intCode As Integer = NullReplace.NInt(shtKamokuList(ColIndexKamokuCode, rowIndex).Value)
			Dim rowArray() As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow = _
			CType(uriageKanjoKamokuInfo.M_ZaiKanjoKamoku.Select("KamokuCode = " & intCode.ToString _
			& " AND ShiyoKbn = '1'"), ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow())

			If rowArray.Length <> 1 Then
				strMessageCD = ErrShohinUriageKamokuCode
			End If
		End If
		Return strMessageCD
	End Function

End Class
