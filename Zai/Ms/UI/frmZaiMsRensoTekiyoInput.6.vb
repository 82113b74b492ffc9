' A partial form class for a grid of associated tekiyo rows belonging to one kamoku.
' SelectKamokuCode reloads the grid through SelectRensoTekiyoData. That method sizes the grid,
' rebuilds the four combo editors for columns 3 to 6 in SetComboList, fills columns 0 to 2, and
' uses CallShohizeiKbnLogic with SetShohizeiKbnLogic to pick each row's enabled cells and
' defaults. RowAddInsert applies the same editors and defaults to an inserted row.
' ProcessDialogKey moves focus between the cursor option buttons, the grid, btnAffirmation and
' uclKamokuCode. The code shares form fields such as isGraySet, isNoLeaveCell, isCancel,
' isInvalidKazeiKbnUse and kamokuNaibuID.
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw2.UI
Imports Jalnorex.Ixvorio.Zai.Fw2.UI.ServiceGateway
Imports GrapeCity.Win.BaseGrid
Imports GrapeCity.Win.ElTabelle
Imports GrapeCity.Win.ElTabelle.Editors

Partial Public Class frmZaiMsRensoTekiyoInput
		Inherits TreePageBase2

		''' <summary>
		''' 特殊キー処理
		''' </summary>
		''' <param name="keyData">キー</param>
		''' <remarks></remarks>
		Protected Overrides Function ProcessDialogKey(keyData As Keys) As Boolean
				' Any exception is shown as a message and the function ends without a Return, so
				' it yields False and the key counts as not handled.
				Try
						Select Case keyData
								' Shift+Tab and Shift+Enter are different keyData values, so only
								' plain Enter or Tab on either option button jumps to cell (0,0)
								' and consumes the key.
								Case Keys.Enter, Keys.Tab
										Select Case ActiveControl.Name
												Case optCursorIdoSettei0.Name, optCursorIdoSettei1.Name
														dgdRensoTekiyo.ActivePosition = New GrapeCity.Win.ElTabelle.MPosition(0, 0, 0)
														dgdRensoTekiyo.Focus()
														Return True
										End Select
						End Select

						' Moving backwards off btnAffirmation lands on the last usable grid cell,
						' or on uclKamokuCode when the grid is disabled.
						If MyBase.ActiveControl.Name.Equals(Me.btnAffirmation.Name) AndAlso _
						 (keyData = (Keys.Shift Or Keys.Tab) OrElse _
							keyData = (Keys.Shift Or Keys.Enter)) Then
								Dim lastRowNo As Integer = dgdRensoTekiyo.MaxMRows - 1
								If dgdRensoTekiyo.Enabled Then
										' isNoLeaveCell is True only while the active position is
										' moved by code, and is reset before focus returns to the
										' grid.
										isNoLeaveCell = True
										If isGraySet Then
												'摘要入力行数0の場合、グレーセットの摘要名称へ
												dgdRensoTekiyo.ActivePosition = New GrapeCity.Win.ElTabelle.MPosition(lastRowNo, 1, 0)
										Else

												' With optCursorIdoSettei1 checked, columns are
												' scanned from 6 down to 2 and, within each column,
												' rows from the last up to 0; the first enabled cell
												' wins. For example, if column 6 is disabled
												' everywhere and row 3 is the lowest enabled cell in
												' column 5, the cursor lands on (3,5). Otherwise
												' only the last row is checked, from column 6 to 2,
												' and if nothing there is enabled the position is
												' left unchanged.
												If optCursorIdoSettei1.Checked Then
														Dim isPosSet As Boolean = False
														Dim cnt2 As Integer
														For cnt As Integer = 6 To 2 Step -1
																For cnt2 = lastRowNo To 0 Step -1
																		If dgdRensoTekiyo(cnt2, cnt, 0).Enabled Then
																				dgdRensoTekiyo.ActivePosition = New GrapeCity.Win.ElTabelle.MPosition(cnt2, cnt, 0)
																				isPosSet = True
																				Exit For
																		End If
																Next cnt2

																' The inner Exit For leaves only the row loop, so
																' isPosSet is needed to stop the column loop too.
																If isPosSet = True Then
																		Exit For
																End If
														Next cnt
												Else
														If dgdRensoTekiyo(lastRowNo, 6, 0).Enabled = True Then
																dgdRensoTekiyo.ActivePosition = New GrapeCity.Win.ElTabelle.MPosition(lastRowNo, 6, 0)
														ElseIf dgdRensoTekiyo(lastRowNo, 5, 0).Enabled = True Then
																dgdRensoTekiyo.ActivePosition = New GrapeCity.Win.ElTabelle.MPosition(lastRowNo, 5, 0)
														ElseIf dgdRensoTekiyo(lastRowNo, 4, 0).Enabled = True Then
																dgdRensoTekiyo.ActivePosition = New GrapeCity.Win.ElTabelle.MPosition(lastRowNo, 4, 0)
														ElseIf dgdRensoTekiyo(lastRowNo, 3, 0).Enabled = True Then
																dgdRensoTekiyo.ActivePosition = New GrapeCity.Win.ElTabelle.MPosition(lastRowNo, 3, 0)
														ElseIf dgdRensoTekiyo(lastRowNo, 2, 0).Enabled = True Then
																dgdRensoTekiyo.ActivePosition = New GrapeCity.Win.ElTabelle.MPosition(lastRowNo, 2, 0)
														End If
												End If

										End If
										isNoLeaveCell = False
										dgdRensoTekiyo.Focus()
								Else
										uclKamokuCode.Focus()
								End If

								' True is returned on both branches so the base class does not
								' also move focus.
								Return True
						End If

						' Every other key keeps the base dialog-key behaviour.
						Return MyBase.ProcessDialogKey(keyData)
				Catch ex As Exception
						UIUtil.ShowErrorMessage("特殊キー処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
				End Try
		End Function

		''' <summary>
		''' 税率区分、入力区分、請求書区分、特例コンボボックス（リスト）の取得
		''' </summary>
		''' <remarks></remarks>
		Private Sub SetComboList()

				' The tax rate list is taken for the valid date of KiKbn.JukinShiire.
				zeiritsuKbnList = New Zai.Fw.UI.ServiceGateway.ZaiFwShohizeiKbnLogicGW().GetZeiritsuListInput(Me.userContext, zeiritsuData, 0, ZaiFwUIUtil.GetZeiritsuValidDate(Me.userContext, Zai.Fw.Data.ZaiFwConst.KiKbn.JukinShiire))
				' Only name-info rows with KbnNameID 1 feed the input kbn combo.
				inputKbnList = kbnNameInfoData.M_ZaiKbnNameInfo.Select("KbnNameID = 1")
				zeiritsuComboBoxEditor = New ComboBoxEditor()
				zeiritsuComboBoxEditor.Editable = False


				'--付け加え分
				If zeiritsuKbnList.Length <> 0 Then
						Dim usedZeiritsuKbnList As New List(Of String)
						' The distinct ZeiRituKbn values come from every M_ZaiTekiyoRenso row, not
						' only the current kamoku's. A rate whose DisplayKbn is off stays
						' selectable while saved data still uses it.
						Dim dw As New System.Data.DataView(tekiyoRensoData.M_ZaiTekiyoRenso)


						For Each dr As System.Data.DataRow In dw.ToTable(True, "ZeiRituKbn").Rows
								usedZeiritsuKbnList.Add(NStr(dr.Item("ZeiRituKbn")))
						Next
						'--付け加え分

						zeiritsuComboBoxEditor.Items.Add(String.Empty)
						For i As Integer = 0 To zeiritsuKbnList.Length - 1
								If zeiritsuKbnList(i).DisplayKbn OrElse usedZeiritsuKbnList.Contains(zeiritsuKbnList(i).ZeiritsuKbn) Then
										' GetZeiritsuText takes the index into the full list, so
										' skipped entries do not shift the text of later ones.
										zeiritsuComboBoxEditor.Items.Add(GetZeiritsuText(i))
								End If
						Next i
				End If

				nyuryokuComboBoxEditor = New ComboBoxEditor()
				nyuryokuComboBoxEditor.Editable = False
				' The input kbn editor gets its blank entry only when at least one input kbn row
				' exists.
				If inputKbnList.Length <> 0 Then
						nyuryokuComboBoxEditor.Items.Add(String.Empty)
						For i As Integer = 0 To inputKbnList.Length - 1
								nyuryokuComboBoxEditor.Items.Add(inputKbnList(i).KbnNameItemName1)
						Next i
				End If

				seikyuComboBoxEditor = New ComboBoxEditor()
				seikyuComboBoxEditor.Editable = False
				seikyuComboBoxEditor.MaxDropDownItems = 16
				' The seikyu and tokurei editors always begin with a blank entry, even when they
				' have no data rows.
				seikyuComboBoxEditor.Items.Add(String.Empty)
				For i As Integer = 0 To seikyuKbnData.Count - 1
						' Rows flagged IsMasterHide are never offered in the dropdown.
						If seikyuKbnData(i).IsMasterHide = False Then
								seikyuComboBoxEditor.Items.Add(GetSeikyuKbnItemValue(seikyuKbnData(i)))
						End If
				Next i

				tokureiComboBoxEditor = New ComboBoxEditor()
				tokureiComboBoxEditor.Editable = False
				tokureiComboBoxEditor.MaxDropDownItems = 16
				tokureiComboBoxEditor.Items.Add(String.Empty)
				' The tokurei data may be Nothing, and then only the blank entry is offered.
				If invoiceTokureiInfoData IsNot Nothing AndAlso invoiceTokureiInfoData.M_ZaiInvoiceTokureiInfo.Rows.Count <> 0 Then
						For i As Integer = 0 To invoiceTokureiInfoData.M_ZaiInvoiceTokureiInfo.Rows.Count - 1
								tokureiComboBoxEditor.Items.Add(GetTokureiItemValue(invoiceTokureiInfoData.M_ZaiInvoiceTokureiInfo(i)))
						Next i
				End If

				' One editor instance is shared by every row of a column. The editors are rebuilt
				' on each call, so they must be reassigned to all rows after MaxMRows changes;
				' RowAddInsert does the same for new rows.
				For i As Integer = 0 To dgdRensoTekiyo.MaxMRows - 1
						dgdRensoTekiyo(i, 3, 0).Editor = zeiritsuComboBoxEditor
						dgdRensoTekiyo(i, 4, 0).Editor = nyuryokuComboBoxEditor
						dgdRensoTekiyo(i, 5, 0).Editor = seikyuComboBoxEditor
						dgdRensoTekiyo(i, 6, 0).Editor = tokureiComboBoxEditor
				Next i
		End Sub

		''' <summary>
		''' 科目コード変更時処理
		''' </summary>
		Private Sub SelectKamokuCode()

				' isCancel stays True for the whole reload. GetData runs before the new kamoku ID
				' is read.
				isCancel = True
				GetData()


				' Painting is suspended while the grid is resized and refilled, and is turned back
				' on before isCancel is cleared.
				dgdRensoTekiyo.Redraw = False
				kamokuNaibuID = uclKamokuCode.GetKamokuNaibuID()

				SelectRensoTekiyoData()
				dgdRensoTekiyo.Redraw = True
				isCancel = False
		End Sub

		''' <summary>
		''' 画面項目使用不可
		''' </summary>
		Private Sub FrmEnableFalse()
				' Only the option panel and the grid are disabled, so uclKamokuCode remains usable
				' for picking another kamoku.
				pnlCursorIdoSettei.Enabled = False
				dgdRensoTekiyo.Enabled = False
		End Sub

		''' <summary>
		''' 画面項目使用可
		''' </summary>
		Private Sub FrmEnableTrue()
				pnlCursorIdoSettei.Enabled = True
				dgdRensoTekiyo.Enabled = True
		End Sub

		''' <summary>
		''' 科目コードに対する摘要連想データの取得
		''' </summary>
		Private Sub SelectRensoTekiyoData()

				' IIf evaluates both arguments, so GetKamokuname is called twice.
				lblKamokuName.Text = IIf(uclKamokuCode.GetKamokuname() Is Nothing, String.Empty, uclKamokuCode.GetKamokuname())
				' A kamokuNaibuID of -1 clears columns 0 to 6 of every row and disables the
				' inputs.
				If kamokuNaibuID = -1 Then
						dgdRensoTekiyo.Clear(New MRange(0, 0, 0, dgdRensoTekiyo.MaxMRows - 1, 6, 0))
						FrmEnableFalse()
				Else
						FrmEnableTrue()
						Dim sqlCase As String
						sqlCase = String.Format("KamokuNaibuID = {0}", kamokuNaibuID)

						Dim selectRows As Zai.Fw.Data.ZaiTekiyoRensoData.M_ZaiTekiyoRensoRow() = _
																CType(tekiyoRensoData.M_ZaiTekiyoRenso.Select(sqlCase), Zai.Fw.Data.ZaiTekiyoRensoData.M_ZaiTekiyoRensoRow())

						isInvalidKazeiKbnUse = GetInvalidKazeiKbnUse(sqlCase)

						guiKazeiKbnGuide.IsInvalidKazeiKbnUse = isInvalidKazeiKbnUse

						' The row count is the larger of GridMinimumRowCount and the number of
						' matches. For example, a minimum of 20 with 5 matches gives 20 rows, and
						' 25 matches gives 25 rows.
						If GridMinimumRowCount < selectRows.Length Then
								dgdRensoTekiyo.MaxMRows = selectRows.Length
						Else
								dgdRensoTekiyo.MaxMRows = GridMinimumRowCount
						End If

						dgdRensoTekiyo.Controller.IsSubstituteTextEditor = True
						' InitSheet runs before SetComboList, so the editors are attached to every
						' row of the new size. The Clear that follows empties columns 0 to 6
						' before the rows are filled.
						dgdRensoTekiyo.Controller.InitSheet()

						Call SetComboList()

						dgdRensoTekiyo.Clear(New MRange(0, 0, 0, dgdRensoTekiyo.MaxMRows - 1, 6, 0))
						rowNumber = New ArrayList()
						For row As Integer = 0 To selectRows.Length - 1
								dgdRensoTekiyo(row, 0, 0).Value = selectRows(row).NTekiyo
								dgdRensoTekiyo(row, 1, 0).Value = selectRows(row).NFurigana
								dgdRensoTekiyo(row, 2, 0).Value = selectRows(row).NKazeiKbn

								' Columns 3 to 5 are filled and enabled only when at least one of
								' ZeiRituKbn, InputKbn or SeikyuKbn is not DBNull.
								If IsDBNull(selectRows(row).NZeiRituKbn) = False OrElse IsDBNull(selectRows(row).NInputKbn) = False OrElse IsDBNull(selectRows(row).NSeikyuKbn) = False Then
										SetKbn(row, selectRows(row).ZeiRituKbn, selectRows(row).InputKbn, selectRows(row).SeikyuKbn, selectRows(row).TokureiName)
										dgdRensoTekiyo(row, 3, 0).Enabled = True
										dgdRensoTekiyo(row, 4, 0).Enabled = True
										dgdRensoTekiyo(row, 5, 0).Enabled = True
								End If

								If isGraySet Then
										KbnEnableFalse(row)
								Else
										Dim outputData As Zai.Fw2.Data.ZaiFw2KazeiKbnbetsuShohizeiKbnDefaultSetteiOutputData
										'税区分無入力の場合
										If dgdRensoTekiyo(row, 2, 0).Value Is Nothing Then
												dgdRensoTekiyo(row, 3, 0).Enabled = False
												dgdRensoTekiyo(row, 4, 0).Enabled = False

												outputData = Me.CallShohizeiKbnLogic(row, uclKamokuCode.GetSelectRow().KazeiKbn.ToString())

												dgdRensoTekiyo(row, 5, 0).Enabled = outputData.SeikyuYukoKbn
										Else
												outputData = Me.CallShohizeiKbnLogic(row, dgdRensoTekiyo(row, 2, 0).Text)
												Me.SetShohizeiKbnLogic(row, outputData, dgdRensoTekiyo(row, 2, 0).Text)
										End If

										' Tokurei enabling runs after column 5 has been settled
										' for the row.
										Call SetTokureiEnable(row)
								End If

								' rowNumber records the index of each row loaded from data.
								rowNumber.Add(row)
						Next
						' Padding rows get their defaults from one logic call with row -1, using
						' the kamoku's KazeiKbn. They are processed from the first empty row
						' through index 19.
						If selectRows.Length < GridMinimumRowCount Then
								Dim outputData As Zai.Fw2.Data.ZaiFw2KazeiKbnbetsuShohizeiKbnDefaultSetteiOutputData = CallShohizeiKbnLogic(-1, uclKamokuCode.GetSelectRow().KazeiKbn.ToString())
								If isGraySet Then
										For row As Integer = selectRows.Length To 19
												dgdRensoTekiyo(row, 2, 0).Enabled = False
										Next
								End If
								For row As Integer = selectRows.Length To 19
										dgdRensoTekiyo(row, 3, 0).Enabled = False
										dgdRensoTekiyo(row, 4, 0).Enabled = False
										dgdRensoTekiyo(row, 5, 0).Enabled = outputData.SeikyuYukoKbn
										Call SetTokureiEnable(row)
								Next
						End If
				End If
		End Sub

		''' <summary>
		''' 税区分別消費税区分初期値の取得
		''' </summary>
		''' <param name="row">行番号（-1の場合は初期値）</param>
		''' <param name="kazeiKbn">税区分</param>
		''' <returns>出力</returns>
		''' <remarks></remarks>
		Private Function CallShohizeiKbnLogic(ByVal row As Integer, ByVal kazeiKbn As String) As Zai.Fw2.Data.ZaiFw2KazeiKbnbetsuShohizeiKbnDefaultSetteiOutputData
				Dim inputData As New Zai.Fw2.Data.ZaiFw2KazeiKbnbetsuShohizeiKbnDefaultSetteiInputData()
				' ParentForm must be a frmZaiMsTekiyoInput, or CType throws and the caller gets an
				' exception.
				inputData.KazeiKbnDs = CType(Me.ParentForm, frmZaiMsTekiyoInput).KazeiKubunData
				inputData.ShoriKbn = "3"
				inputData.KazeiKbn = NInt(kazeiKbn)

				Dim kbn As String()
				Dim outputData As Zai.Fw2.Data.ZaiFw2KazeiKbnbetsuShohizeiKbnDefaultSetteiOutputData
				' Row -1 uses the fixed codes "0", "0" and "2". Any other row converts the texts
				' of columns 3 to 5 with GetKbn, read by index as zeiritsu, input and seikyu.
				If row = -1 Then
						kbn = New String() {"0", "0", "2"}
				Else
						kbn = GetKbn(dgdRensoTekiyo(row, 3, 0).Text, dgdRensoTekiyo(row, 4, 0).Text, dgdRensoTekiyo(row, 5, 0).Text)
				End If
				inputData.ZeiritsuKbn = kbn(0)
				inputData.InputKbn = kbn(1)
				inputData.SeikyuKbn = kbn(2)
				inputData.IsInvalidKazeiKbnUse = isInvalidKazeiKbnUse

				' When no kamoku row is selected, an empty YosoKbn is passed.
				outputData = New Zai.Fw2.UI.ServiceGateway.ZaiFw2ShohizeiKbnLogicGW().GetKazeiKbnbetsuShohizeiKbnDefault(Me.userContext, inputData, ZaiFwUIUtil.GetZeiritsuValidDate(Me.userContext, Zai.Fw.Data.ZaiFwConst.KiKbn.JukinShiire), komonsakiInfoData, komonsakiEarlyShohizeiInfoData, basicInfoData, If(uclKamokuCode.GetSelectRow() Is Nothing, String.Empty, uclKamokuCode.GetSelectRow().YosoKbn))
				Return outputData
		End Function

		''' <summary>
		''' 消費税系処理
		''' </summary>
		''' <param name="row">行番号</param>
		''' <param name="outputData">出力</param>
		''' <param name="kazeiKbn">税区分</param>
		''' <remarks></remarks>
		Private Sub SetShohizeiKbnLogic(ByVal row As Integer, ByVal outputData As Zai.Fw2.Data.ZaiFw2KazeiKbnbetsuShohizeiKbnDefaultSetteiOutputData, ByVal kazeiKbn As String)

				' Enabled states are saved first because defaults are written only into columns
				' that were disabled before this call.
				Dim tmpZeiritsuEnabled As Boolean
				Dim tmpInputEnabled As Boolean
				Dim tmpSeikyuEnabled As Boolean
				tmpZeiritsuEnabled = dgdRensoTekiyo(row, 3, 0).Enabled
				tmpInputEnabled = dgdRensoTekiyo(row, 4, 0).Enabled
				tmpSeikyuEnabled = dgdRensoTekiyo(row, 5, 0).Enabled

				'消費税情報が有効の場合
				If outputData.KazeiYukoKbn Then
						dgdRensoTekiyo(row, 3, 0).Enabled = True
						dgdRensoTekiyo(row, 4, 0).Enabled = True
						dgdRensoTekiyo(row, 5, 0).Enabled = True

						Dim costTaxKbnTax As Boolean = False
						Select Case NInt(kazeiKbn)
								' For KazeiKbn 42, 43, 52, 53, 62 or 63, the input kbn is forced
								' to InputKbnZeiGai and column 4 is locked, whether or not it was
								' enabled before.
								Case 42, 43, 52, 53, 62, 63
										costTaxKbnTax = True
						End Select

						' 税率区分が使用不可だった場合、最新の税率を設定
						If tmpZeiritsuEnabled = False AndAlso 0 < zeiritsuKbnList.Length Then
								' The last entry of the tax rate list is used as the latest rate.
								dgdRensoTekiyo(row, 3, 0).Text = GetZeiritsuText(zeiritsuKbnList.Length - 1)
						End If

						' 入力区分が使用不可だった場合、入力区分の初期値を設定
						If tmpInputEnabled = False Then
								If costTaxKbnTax Then
										dgdRensoTekiyo(row, 4, 0).Text = InputKbnZeiGai
										dgdRensoTekiyo(row, 4, 0).Enabled = False
								Else
										' The fallback order for the input kbn default is
										' IsKariukeKaribaraiShohizeiNaibuID first, then the
										' ShohizeiShoriHoho of the first komonsaki row.
										If Me.IsKariukeKaribaraiShohizeiNaibuID Then
												dgdRensoTekiyo(row, 4, 0).Text = InputKbnZeiGai
										ElseIf "0".Equals(komonsakiInfoData.M_CmmKomonsakiInfo(0).ShohizeiShoriHoho) Then
												'消費税処理方法が「税抜き」の場合、「税抜き」をデフォルト表示
												dgdRensoTekiyo(row, 4, 0).Text = InputKbnZeinuki
										Else
												'消費税処理方法が「税込み」の場合、「税込み」をデフォルト表示
												dgdRensoTekiyo(row, 4, 0).Text = InputKbnZeikomi
										End If
								End If
						ElseIf costTaxKbnTax Then
								dgdRensoTekiyo(row, 4, 0).Text = InputKbnZeiGai
								dgdRensoTekiyo(row, 4, 0).Enabled = False
						End If
				Else
						'消費税情報が有効でない場合
						SetKbn(row, outputData.ZeiritsuKbn, outputData.InputKbn, outputData.SeikyuKbn, String.Empty)

						dgdRensoTekiyo(row, 3, 0).Enabled = False
						dgdRensoTekiyo(row, 4, 0).Enabled = False
				End If

				'請求書区分が有効の場合
				If outputData.SeikyuYukoKbn Then
						dgdRensoTekiyo(row, 5, 0).Enabled = True

						' The first non-hidden seikyu kbn becomes the default when column 5 was
						' disabled, or when it is empty and the row has no KazeiKbn.
						If tmpSeikyuEnabled = False OrElse (dgdRensoTekiyo(row, 5, 0).Text = String.Empty AndAlso dgdRensoTekiyo(row, 2, 0).Value Is Nothing) Then
								'請求書区分デフォルト *先頭を表示
								Dim seikyuKbnFirstOrDefault As Zai.Fw.Data.ZaiFwSeikyuKbnData
								seikyuKbnFirstOrDefault = seikyuKbnData.FirstOrDefault(Function(drKbn) Not drKbn.IsMasterHide)

								If seikyuKbnFirstOrDefault IsNot Nothing Then
										dgdRensoTekiyo(row, 5, 0).Text = GetSeikyuKbnItemValue(seikyuKbnFirstOrDefault)
								End If
						End If

						'請求書区分のコントロール区分が「1」の場合、特例を使用可
						Dim drSeikyuKbn As Zai.Fw.Data.ZaiFwSeikyuKbnData = seikyuKbnData.FirstOrDefault(Function(drKbn) drKbn.Name = dgdRensoTekiyo(row, 5, 0).Text)
						If drSeikyuKbn IsNot Nothing AndAlso drSeikyuKbn.ControlKbn = "1" Then
								dgdRensoTekiyo(row, 6, 0).Enabled = True
						Else
								dgdRensoTekiyo(row, 6, 0).Enabled = False
						End If
				Else
						'請求書区分が有効でない場合、コントロール区分が「0」の先頭行を表示
						Dim drSeikyuKbn As Zai.Fw.Data.ZaiFwSeikyuKbnData = seikyuKbnData.FirstOrDefault(Function(drKbn) drKbn.ControlKbn = "0")
						If drSeikyuKbn IsNot Nothing Then
								dgdRensoTekiyo(row, 5, 0).Text = GetSeikyuKbnItemValue(drSeikyuKbn)
						End If

						'請求書区分無効の為、特例は未入力
						dgdRensoTekiyo(row, 6, 0).Text = ""
						dgdRensoTekiyo(row, 5, 0).Enabled = False
						dgdRensoTekiyo(row, 6, 0).Enabled = False
				End If
		End Sub

		''' <summary>
		''' Prepares a newly inserted row. It reattaches the shared editors and applies the same
		''' defaults as padding rows, using the kamoku's KazeiKbn.
		''' </summary>
		Private Sub RowAddInsert(row As Integer)
				dgdRensoTekiyo(row, 3, 0).Editor = zeiritsuComboBoxEditor
				dgdRensoTekiyo(row, 4, 0).Editor = nyuryokuComboBoxEditor
				dgdRensoTekiyo(row, 5, 0).Editor = seikyuComboBoxEditor
				dgdRensoTekiyo(row, 6, 0).Editor = tokureiComboBoxEditor

				If isGraySet Then
						' With isGraySet, KbnEnableFalse replaces all tax-logic handling for the
						' row.
						KbnEnableFalse(row)
				Else
						'消費税関連処理
						Dim outputData As Zai.Fw2.Data.ZaiFw2KazeiKbnbetsuShohizeiKbnDefaultSetteiOutputData = _
							CallShohizeiKbnLogic(-1, uclKamokuCode.GetSelectRow().KazeiKbn.ToString())

						dgdRensoTekiyo(row, 3, 0).Enabled = False
						dgdRensoTekiyo(row, 4, 0).Enabled = False
						dgdRensoTekiyo(row, 5, 0).Enabled = outputData.SeikyuYukoKbn
						Call SetTokureiEnable(row)
				End If
		End Sub

End Class
