' Builds the consecutive-month balance sheet report from a print-instruction form. F9 validates
' the month fields, turns the option buttons into code strings, asks a gateway for the report data
' and passes it to the base class print routine. When optExcel is checked, the to-month controls
' are hidden, skipped in validation and replaced by the from-month in the gateway call. Focus on
' either month field enables SF2/SF3 for paging that field's guide, and leaving disables them
' again. F6, F12 and SF12 open the output style dialog, close this form or close all forms.
Imports Jalnorex.Ixvorio.Framework
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Gt.Data
Imports Jalnorex.Ixvorio.Zai.Gt.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw2.UI
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Ka.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Sh.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Ms.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Report

' @ClassInfo{
'	Ver=""
'	Name="5.連月貸借対照表出力"
'	Group="Gt"
'	ClassID="Ixvorio.UI.Zai.Gt.00104"
'	CreateDate="2006-06-10 00:00:00"
' }
''' <summary>
''' 連月貸借対照表出力(GT00104) 帳票モジュールクラス。
''' </summary>
''' <remarks>
''' フォームクラス。<br/>
''' </remarks>
Public Class frmZaiGtRengetsuTaishakuOutput
	Inherits frmZaiFwPrintShijiBase

	''' <summary>
	''' 帳票出力時のクラス名を表すプライベートの定数(変更不可)
	''' </summary>
	Private Const ReportClassOutput As String = "ZaiGtRengetsuTaishakuOutputEditControl"

	''' <summary>
	'''案内前進のファンクター名
	''' </summary>
	Private Const SF2Text As String = "案内前進"

	''' <summary>
	'''案内後退のファンクター名
	''' </summary>
	Private Const SF3Text As String = "案内後退"

#Region " Windows フォーム デザイナで生成されたコード "

	''' <summary>
	''' デフォルトのコンストラクタ
	''' </summary>
	Public Sub New()
		' The base constructor runs before InitializeComponent, so every designer control exists
		' before any handler below can fire.
		MyBase.New()
		InitializeComponent()
	End Sub

#End Region


#Region "F6:出力様式"

	''' <summary>
	''' F6ファンクション押下イベント。
	''' </summary>
	''' <remarks>F6:[出力様式]ボタン押下</remarks>
	Private Sub MyF6KeyDown() Handles MyBase.F6KeyDown
		Try
			' The nested Try lets a failure inside the style dialog be reported while the form
			' stays open; only a failure outside it reaches the outer Catch, which also closes the
			' form.
			Try
				' Using disposes the dialog as soon as ShowDialog returns or throws.
				Using frm As New frmZaiFw2PrintStyleInput()
					FormController.Instance.ShowDialog(frm, CType(Me, FormBase))
				End Using
			Catch ex As Exception
				UIUtil.ShowErrorMessage("出力様式画面で例外が発生しました。", ex)
			End Try
		Catch ex As Exception
			UIUtil.ShowErrorMessage("F6:出力様式画面表示時に例外が発生しました。", ex)
			Me.Close()
		End Try
	End Sub

#End Region

#Region "F9:出力開始"

	''' <summary>
	''' F9ファンクション押下イベント。
	''' </summary>
	''' <remarks>F9:[出力開始]ボタン押下</remarks>
	Private Sub MyF9KeyDown() Handles MyBase.F9KeyDown
		' Finally clears this reference, so each F9 press starts with no leftover report data.
		Dim reportData As ZaiGtRengetsuTaishakuResultData
		Dim sql As String
		Dim suryo As String
		Try
			' The progress display opens before validation, so every early exit needs
			' CloseProgress; the Finally block closes it on all paths, including the Return below.
			ShowProgress()
			'入力チェック
			If Validate() = False Then
				Return
			End If
			' ValidateFormInputValue shows its own message, marks the bad field and moves focus
			' there, so this caller only stops.
			If ValidateFormInputValue() = False Then Exit Sub
			' The mapping is reversed against the option index: optKessanShiwake0 sends "1" and
			' optKessanShiwake1 sends "0".
			If optKessanShiwake0.Checked Then
				sql = "1"
			ElseIf optKessanShiwake1.Checked Then
				sql = "0"
			End If
			' Here the code matches the option index: optKingakuTanni0 sends "0" and
			' optKingakuTanni1 sends "1".
			If optKingakuTanni0.Checked Then
				suryo = "0"
			ElseIf optKingakuTanni1.Checked Then
				suryo = "1"
			End If
			'--****　出力ロジック呼出　****--

			If optExcel.Checked = False Then
				' Outside Excel output, the range runs from the from-month to the to-month, which
				' validation has already checked for order.
				reportData = New ZaiGtRengetsuTaishakuOutputCreateLogicGW().CreateReportData(UserContext, _
																uclFromOutputMonth.GetTsukisu(), _
																uclToOutputMonth.GetTsukisu(), _
																sql, _
																suryo)
			Else
				' For Excel output, the from-month is passed as both start and end, so the gateway
				' is asked for a single month and the hidden to-month field is ignored.
				reportData = New ZaiGtRengetsuTaishakuOutputCreateLogicGW().CreateReportData(UserContext, _
																uclFromOutputMonth.GetTsukisu(), _
																uclFromOutputMonth.GetTsukisu(), _
																sql, _
																suryo)
			End If
			'--****　出力ロジック呼出　****--

			' ロジック結果データ件数確認
			CloseProgress()
			' OutputDataFlg False means the gateway found nothing to print; the no-data message is
			' shown and no report is started.
			If reportData.OutputDataFlg = False Then
				UIUtil.ShowMessage(UserContext, "Zai_Err_OutputNoData")
				Return
			End If

			' 帳票へ渡す情報を設定
			Dim info As New PrintShijiDataInfo
			' The report data is registered under the ReportClassOutput name, with Nothing as the
			' second argument.
			info.Add(ReportClassOutput, Nothing, reportData)

			' 帳票を出力する。
			ReportStartCallingAuto(info)

		Catch ex As Exception
			UIUtil.ShowErrorMessage("F9:出力開始を押下した時に例外が発生しました。", ex)
			' Any unexpected failure during output closes the form after the message.
			Me.Close()
		Finally
			CloseProgress()
			reportData = Nothing
		End Try
	End Sub
#End Region

#Region "F12 終了実行"

	''' <summary>
	''' F12ファンクション押下イベント。
	''' </summary>
	''' <remarks>F12:[終了実行]ボタン押下</remarks>
	Private Sub MyF12KeyDown() Handles MyBase.F12KeyDown
		Try
			' Only this form closes; SF12 is the key that closes every form.
			Me.Close()
		Catch ex As Exception
			UIUtil.ShowErrorMessage("F12:終了実行時に例外が発生しました。", ex)
		End Try
	End Sub
#End Region

#Region "SF2:案内前進"

	''' <summary>
	''' SF2ファンクション押下イベント。
	''' </summary>
	''' <remarks>SF2:[案内前進]ボタン押下</remarks>
	Private Sub frmZaiGtRengetsuTaishakuOutput_SF2KeyDown() Handles MyBase.SF2KeyDown
		Try
			' SF2 does anything only while a month editor has focus; on any other control the
			' press is silently ignored.
			If TypeOf Me.ActiveControl Is ZaiFwTsukiAppointTextEditor Then
				CType(Me.ActiveControl, ZaiFwTsukiAppointTextEditor).PageScroll(True)
			End If
		Catch ex As Exception
			UIUtil.ShowErrorMessage("SF2:案内前進が押下された時に例外が発生しました。", ex)
		End Try
	End Sub

#End Region

#Region "SF3:案内後退"

	''' <summary>
	''' SF3ファンクション押下イベント。
	''' </summary>
	''' <remarks>SF3:[案内後退]ボタン押下</remarks>
	Private Sub frmZaiGtRengetsuTaishakuOutput_SF3KeyDown() Handles MyBase.SF3KeyDown
		Try
			If TypeOf Me.ActiveControl Is ZaiFwTsukiAppointTextEditor Then
				' Same check as SF2, but PageScroll(False) pages the guide backward.
				CType(Me.ActiveControl, ZaiFwTsukiAppointTextEditor).PageScroll(False)
			End If
		Catch ex As Exception
			UIUtil.ShowErrorMessage("SF3:案内後退が押下された時に例外が発生しました。", ex)
		End Try
	End Sub

#End Region

#Region "SF12:全終了"
    ''' <summary>
    ''' SF12ファンクション押下イベント。
    ''' </summary>
    Private Sub MySF12KeyDown() Handles MyBase.SF12KeyDown
        Try
            ' AllClose goes through FormController, so it closes the forms that controller
            ' manages, not just this one.
            FormController.Instance.AllClose()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF12:終了実行時に例外が発生しました。", ex)
        End Try
    End Sub
#End Region

#Region "出力月欄イベント処理"

	''' <summary>
	''' コントロールのLeaveイベント
	''' </summary>
	''' <param name="sender">イベント発生元オブジェクト</param>
	''' <param name="e">イベント引数</param>
	''' <remarks>出力月欄Leave時、エラー解除のための処理</remarks>
	Private Sub OutputMonth_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclToOutputMonth.Leave, uclFromOutputMonth.Leave
		Dim uclTsukiAppointTextEditor As Fw.UI.ZaiFwTsukiAppointTextEditor
		Try
			' One handler serves both month fields, so the sender is cast to find which one lost
			' focus; this clears the error mark that ValidateFormInputValue set.
			uclTsukiAppointTextEditor = CType(sender, Fw.UI.ZaiFwTsukiAppointTextEditor)
			'エラー解除
			If uclTsukiAppointTextEditor.IsError Then
				uclTsukiAppointTextEditor.ClearError()
			End If
		Catch ex As Exception
			UIUtil.ShowErrorMessage("出力月欄処理時に例外が発生しました。", ex)
			Me.Close()
		End Try
	End Sub

	''' <summary>
	''' 出力月(至)入力後イベント
	''' </summary>
	''' <param name="sender">イベント発生元オブジェクト</param>
	''' <param name="e">キー情報</param>
	''' <remarks>出力月(至)未入力時、出力月(自)の値を設定するための処理</remarks>
	Private Sub uclToOutputMonth_KeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles uclToOutputMonth.KeyExit
		Try
			' Only the Next exit key copies the value, so moving backward out of the field leaves
			' it blank.
			If GrapeCity.Win.Input.ExitKeys.Next.Equals(e.Key) Then
				'出力月(至)がブランク、出力月(自)が入力されている場合、出力月(自)と同値をいれる
				If uclToOutputMonth.Value Is Nothing AndAlso uclFromOutputMonth.Value IsNot Nothing Then
					uclToOutputMonth.Value = uclFromOutputMonth.Value
				End If
			End If
		Catch ex As Exception
			UIUtil.ShowErrorMessage("出力月欄処理時に例外が発生しました。", ex)
			Me.Close()
		End Try
	End Sub

	''' <summary>
	''' 出力月(自)Enterイベント処理
	''' </summary>
	''' <param name="sender">イベント発生元オブジェクト</param>
	''' <param name="e">イベント引数</param>
	''' <remarks>出力月(自)Enter時、案内前進・案内後退処理のための処理</remarks>
	Private Sub uclFromOutputMonth_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclFromOutputMonth.Enter
		Try
			'SF2 案内前進:有効
			uclFunction.SF2KeyText = SF2Text
			uclFunction.SF2Enabled = True

			'SF3 案内後退:有効
			uclFunction.SF3KeyText = SF3Text
			uclFunction.SF3Enabled = True

		Catch ex As Exception
			UIUtil.ShowErrorMessage("出力月(自)にフォーカスが移った時に例外が発生しました。", ex)
		End Try
	End Sub

	''' <summary>
	''' 出力月(自)Leaveイベント処理
	''' </summary>
	''' <param name="sender">イベント発生元オブジェクト</param>
	''' <param name="e">イベント引数</param>
	''' <remarks>出力月(自)Leave時、案内前進・案内後退処理のための処理</remarks>
	Private Sub uclFromOutputMonth_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclFromOutputMonth.Leave
		Try
			'SF2 案内前進:無効
			uclFunction.SF2KeyText = String.Empty
			uclFunction.SF2Enabled = False

			'SF3 案内後退:無効
			uclFunction.SF3KeyText = String.Empty
			uclFunction.SF3Enabled = False

		Catch ex As Exception
			UIUtil.ShowErrorMessage("出力月(自)からフォーカスが外れる時に例外が発生しました。", ex)
		End Try
	End Sub

	''' <summary>
	''' 出力月(自)が選択された時の処理
	''' </summary>
	''' <param name="SelectData">選択されたデータ</param>
	''' <remarks>出力月が選択された時、次の項目へと移る処理</remarks>
	Private Sub uclFromOutputMonth_GuideSelected(ByVal SelectData As System.Data.DataSet) Handles uclFromOutputMonth.GuideSelected
		Try
			' カーソルを次の項目へ移動させる。
			Me.SelectNextControl(uclFromOutputMonth, True, True, True, True)

		Catch ex As Exception
			UIUtil.ShowErrorMessage("出力月(自)欄処理時に例外が発生しました。", ex)
		End Try
	End Sub

	''' <summary>
	''' 出力月(至)Enterイベント処理
	''' </summary>
	''' <param name="sender">イベント発生元オブジェクト</param>
	''' <param name="e">イベント引数</param>
	''' <remarks>出力月(至)Enter時、案内前進・案内後退処理のための処理</remarks>
	Private Sub uclToOutputMonth_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclToOutputMonth.Enter
		Try
			'SF2 案内前進:有効
			uclFunction.SF2KeyText = SF2Text
			uclFunction.SF2Enabled = True

			'SF3 案内後退:有効
			uclFunction.SF3KeyText = SF3Text
			uclFunction.SF3Enabled = True
		Catch ex As Exception
			UIUtil.ShowErrorMessage("出力月(至)にフォーカスが移った時に例外が発生しました。", ex)
		End Try
	End Sub

	''' <summary>
	''' 出力月(至)Leaveイベント処理
	''' </summary>
	''' <param name="sender">イベント発生元オブジェクト</param>
	''' <param name="e">イベント引数</param>
	''' <remarks>出力月(至)Leave時、案内前進・案内後退処理のための処理</remarks>
	Private Sub uclToOutputMonth_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclToOutputMonth.Leave
		Try
			'SF2 案内前進:無効
			uclFunction.SF2KeyText = String.Empty
			uclFunction.SF2Enabled = False

			'SF3 案内後退:無効
			uclFunction.SF3KeyText = String.Empty
			uclFunction.SF3Enabled = False

		Catch ex As Exception
			UIUtil.ShowErrorMessage("出力月(至)からフォーカスが外れる時に例外が発生しました。", ex)
		End Try
	End Sub

	''' <summary>
	''' 出力月(至)が選択された時の処理
	''' </summary>
	''' <param name="SelectData">選択されたデータ</param>
	''' <remarks>出力月(至)が選択された時、次の項目へと移る処理</remarks>
	Private Sub uclToOutputMonth_GuideSelected(ByVal SelectData As System.Data.DataSet) Handles uclToOutputMonth.GuideSelected
		Try
			' カーソルを次の項目へ移動させる。
			Me.SelectNextControl(uclToOutputMonth, True, True, True, True)
		Catch ex As Exception
			UIUtil.ShowErrorMessage("出力月(至)欄処理時に例外が発生しました。", ex)
		End Try
	End Sub

#End Region

#Region "表示制御"
    ''' <summary>
    ''' EXCEL出力時の出力月(至)入力可否
    ''' </summary>
    Private Sub optExcel_CheckedChanged(sender As Object, e As EventArgs) Handles optExcel.CheckedChanged
        '出力月(至)欄入力制御
        If optExcel.Checked Then
            '非表示
            lblFromToOutputMonth.Visible = False    '出力月範囲文字列
            ' These hidden controls match the optExcel checks in ValidateFormInputValue and F9,
            ' which also ignore the to-month in Excel mode.
            uclToOutputMonth.Visible = False        '出力月(至)
            lblToOutputMonth.Visible = False        '出力月(至)月文字列
        Else
            '表示
            lblFromToOutputMonth.Visible = True     '出力月範囲文字列
            uclToOutputMonth.Visible = True         '出力月(至)
            lblToOutputMonth.Visible = True         '出力月(至)月文字列
        End If
    End Sub
#End Region

#Region "バリデーション"
    ''' <summary>
    ''' 画面入力値のバリデーションチェック
    ''' </summary>
    ''' <returns>True:バリデーション成功False:バリデーション失敗</returns>
    Private Function ValidateFormInputValue() As Boolean

        '出力月(自)未入力
        If uclFromOutputMonth.Value Is Nothing Then
            ' SetError marks the field until OutputMonth_Leave clears it; CloseProgress runs
            ' before the message because F9 opened the progress display.
            uclFromOutputMonth.SetError()
            CloseProgress()
            UIUtil.ShowMessage(UserContext, "Zai_Err_TsukiHanni")
            uclFromOutputMonth.Focus()
            Return (False)
        End If

        ' The to-month checks run only when optExcel is not checked, because in Excel mode the
        ' field is hidden and unused.
        If optExcel.Checked = False Then        'Excel出力以外の場合
            '出力月(至)未入力
            If uclToOutputMonth.Value Is Nothing Then
                uclToOutputMonth.SetError()
                CloseProgress()
                UIUtil.ShowMessage(UserContext, "Zai_Err_TsukiHanni")
                uclToOutputMonth.Focus()
                Return (False)
            End If
            ' 出力月(自)、出力月(至)指定チェック（開始＞終了）
            If uclToOutputMonth.GetTsukisu() < uclFromOutputMonth.GetTsukisu() Then
                uclToOutputMonth.SetError()
                CloseProgress()
                UIUtil.ShowMessage(UserContext, "Zai_Err_JiOver")
                uclToOutputMonth.Focus()
                Return (False)
            End If
        End If

        ' Reached only when the from-month is filled and, outside Excel mode, the to-month is
        ' filled and not earlier than the from-month.
        Return (True)
    End Function
#End Region

End Class
