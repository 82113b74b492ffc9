' Partial form class that lets the user view and edit account balances for a chosen fiscal year in
' one of two grids, shtKamokuZandakaTsuki (columns 0–4) or shtKamokuZandakaRengetsu (columns
' 0–15), whose rows match cKamokuZandakaData.C_ZaiKamokuZandaka by index. Load fills the
' fiscal-year combo, reads basic info, builds the balance data and draws whichever grid
' SetDrawPattern selects. Closing, F6 and F9 share one save sequence: switch the combo and elapsed
' month to their saved values, write the visible grid back into the data, stop if either
' difference check fails, call UpdateKamokuZandaka, then restore the user's values. The shared
' isExecuting flag keeps these handlers from overlapping, and isCheckedSagaku lets an earlier
' difference warning swallow exactly one later close or key action.
Imports System.ComponentModel
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Ms.Data
Imports GrapeCity.Win.ElTabelle
Imports GrapeCity.Win.Input
Imports Infragistics.Win
Imports Infragistics.Win.Misc
Imports Infragistics.Win.UltraWinTree

Partial Public Class frmZaiMsZandakaInput
   Inherits Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwFormBase

#Region "後続の行に影響するプロパティ"

   ''' <summary>
   ''' 現在と直前の行インデックスを比較し、直前と行インデックスが異なる場合、指定する行の線を引く（追フレ）
   ''' </summary>
   ''' <remarks>
   ''' </remarks>
   Private Property BeforeTangetsuRowIndex() As Integer
      Get
         Return _beforeTangetsuRowIndex
      End Get
      Set(ByVal value As Integer)
         ' Redraws only when the index changes, so setting the same row twice does nothing; -1
         ' means no highlighted row, so setting -1 only restores the old row and setting a row
         ' from -1 only highlights.
         If _beforeTangetsuRowIndex <> value Then
            ' 合計行表示中は線を引かない
            Dim isGokeiOutput As Boolean = If(Me.shtKamokuZandakaTsuki.MaxRows = 1 _
                                              AndAlso Me.shtKamokuZandakaTsuki.Rows(0).Hidden, True, False)

            ' A single hidden row is treated as the totals view, in which case neither the restore
            ' nor the highlight below touches the grid.
            Dim rowColor As Color
            ' 前の行の線を消す
            If _beforeTangetsuRowIndex <> -1 AndAlso _beforeTangetsuRowIndex < Me.shtKamokuZandakaTsuki.MaxRows AndAlso Not isGokeiOutput Then
               ' Restoring redraws the thin SteelBlue outline over columns 0–4 of the old row,
               ' bounded by MaxRows so that a row removed by a redraw is skipped.
               Me.shtKamokuZandakaTsuki.SetBorder( _
                                            New Range(0, _beforeTangetsuRowIndex, 4, _beforeTangetsuRowIndex), _
                                            New BorderLine(Color.SteelBlue, BorderLineStyle.Thin), _
                                            Borders.Outline)
               ' 補助科目・内訳科目を持たない勘定科目行は色を戻さない
               If cKamokuZandakaData.C_ZaiKamokuZandaka(_beforeTangetsuRowIndex).IsHojoCodeNull Then
                  rowColor = readOnlyColor
               Else
                  rowColor = hojoColor
               End If

               ' Only the two leading columns carry the row colour, chosen from the data row at
               ' the same index, so the grid and C_ZaiKamokuZandaka must stay row-aligned.
               Me.shtKamokuZandakaTsuki(0, _beforeTangetsuRowIndex).BackColor = rowColor
               Me.shtKamokuZandakaTsuki(1, _beforeTangetsuRowIndex).BackColor = rowColor
            End If

            ' The old row must be restored before the field is overwritten, because the restore
            ' reads the field; after this line the old index is gone.
            _beforeTangetsuRowIndex = value

            ' 現在の行に線を引く
            If _beforeTangetsuRowIndex <> -1 AndAlso _beforeTangetsuRowIndex <= Me.shtKamokuZandakaTsuki.MaxRows AndAlso Not isGokeiOutput Then
               ' For example, moving from row 3 to row 5 gives row 3 a thin SteelBlue outline and
               ' its normal colour, and row 5 a double DarkOrange outline with the sheet's focus
               ' colour in columns 0 and 1.
               Me.shtKamokuZandakaTsuki.SetBorder( _
                                        New Range(0, _beforeTangetsuRowIndex, 4, _beforeTangetsuRowIndex), _
                                        New BorderLine(Color.DarkOrange, BorderLineStyle.Double), _
                                        Borders.Outline)
               Me.shtKamokuZandakaTsuki(0, _beforeTangetsuRowIndex).BackColor = Me.shtKamokuZandakaTsuki.FocusBackColor
               Me.shtKamokuZandakaTsuki(1, _beforeTangetsuRowIndex).BackColor = Me.shtKamokuZandakaTsuki.FocusBackColor
            End If

         End If
      End Set
   End Property

   ''' <summary>
   ''' 現在と直前の行インデックスを比較し、直前と行インデックスが異なる場合、指定する行の線を引く（連結）
   ''' </summary>
   ''' <remarks>
   ''' </remarks>
   Private Property BeforeRengetsuRowIndex() As Integer
      Get
         Return _beforeRengetsuRowIndex
      End Get
      Set(ByVal value As Integer)
         ' Same logic as the property above, but for the other grid and over columns 0–15 when
         ' drawing and clearing the outline.
         If _beforeRengetsuRowIndex <> value Then
            ' 合計行表示中は線を引かない
            Dim isGokeiOutput As Boolean = If(Me.shtKamokuZandakaRengetsu.MaxRows = 1 _
                                              AndAlso Me.shtKamokuZandakaRengetsu.Rows(0).Hidden, True, False)

            Dim rowColor As Color
            ' 前の行の線を消す
            If _beforeRengetsuRowIndex <> -1 AndAlso _beforeRengetsuRowIndex < Me.shtKamokuZandakaRengetsu.MaxRows AndAlso Not isGokeiOutput Then
               Me.shtKamokuZandakaRengetsu.SetBorder( _
                                            New Range(0, _beforeRengetsuRowIndex, 15, _beforeRengetsuRowIndex), _
                                            New BorderLine(Color.SteelBlue, BorderLineStyle.Thin), _
                                            Borders.Outline)

               ' 補助科目・内訳科目を持たない勘定科目行は色を戻さない
               If cKamokuZandakaData.C_ZaiKamokuZandaka(_beforeRengetsuRowIndex).IsHojoCodeNull Then
                  rowColor = readOnlyColor
               Else
                  rowColor = hojoColor
               End If

               ' The colour again comes from C_ZaiKamokuZandaka at the same index, so this grid
               ' must also stay row-aligned with the data.
               Me.shtKamokuZandakaRengetsu(0, _beforeRengetsuRowIndex).BackColor = rowColor
               Me.shtKamokuZandakaRengetsu(1, _beforeRengetsuRowIndex).BackColor = rowColor
            End If

            _beforeRengetsuRowIndex = value

            ' 現在の行に線を引く
            If _beforeRengetsuRowIndex <> -1 AndAlso _beforeRengetsuRowIndex <= Me.shtKamokuZandakaRengetsu.MaxRows AndAlso Not isGokeiOutput Then
               Me.shtKamokuZandakaRengetsu.SetBorder( _
                                        New Range(0, _beforeRengetsuRowIndex, 15, _beforeRengetsuRowIndex), _
                                        New BorderLine(Color.DarkOrange, BorderLineStyle.Double), _
                                        Borders.Outline)
               Me.shtKamokuZandakaRengetsu(0, _beforeRengetsuRowIndex).BackColor = Me.shtKamokuZandakaRengetsu.FocusBackColor
               Me.shtKamokuZandakaRengetsu(1, _beforeRengetsuRowIndex).BackColor = Me.shtKamokuZandakaRengetsu.FocusBackColor
            End If

         End If
      End Set
   End Property

#End Region

#Region "ページロード・終了"

   ''' <summary>
   ''' ロードイベント
   ''' </summary>
   ''' <param name="sender"></param>
   ''' <param name="e"></param>
   ''' <remarks></remarks>
   Private Sub frmZaiMsZandakaInput_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

      Try
         ' Set first so the key handlers and the Closing handler see the form as busy while it is
         ' being built.
         isExecuting = True

         ' 自己排他キー確認（デバック時以外）
         If Not IsSelfExclusive Then
            Exit Sub
         End If

         zandakaInputResultData = New ZaiMsZandakaInputResultData

         ' 事業年度をコンボボックスにセット(MA0326)
         Dim zaiFwTsukisuCalcLogicGW As New ZaiFwTsukisuCalcLogicGW
         ' Each element gives a period start, a period end and a KiKbn value for one combo entry.
         Dim jigyonendo() As ZaiFw6JigyoNendoData = zaiFwTsukisuCalcLogicGW.GetJigyoNendo(Me.UserContext)

         Dim du As New DateUtil
         Dim strStartDate As String
         Dim japanStartDate As JapaneseEra
         Dim japanEndDate As JapaneseEra
         ' Walks the array backwards and stops before the last element; with four elements,
         ' indices 2, 1 and 0 are added in that order, so combo index 0 holds element 2.
         For i As Integer = jigyonendo.Length - 2 To 0 Step -1
            ' 開始年月
            japanStartDate = du.ToJapaneseEra(jigyonendo(i).FromJigyoNendo)
            ' 終了年月
            japanEndDate = du.ToJapaneseEra(jigyonendo(i).ToJigyoNendo)

            ' Both dates are converted to the Japanese era and joined with a wave dash, e.g. era,
            ' year 年, month 月, day 日 for the start, then the same for the end.
            strStartDate = String.Format("{0}{1}年{2}月{3}日～{4}{5}年{6}月{7}日", _
                                         japanStartDate.Era, _
                                         japanStartDate.Year, _
                                         japanStartDate.Month, _
                                         japanStartDate.Day, _
                                         japanEndDate.Era, _
                                         japanEndDate.Year, _
                                         japanEndDate.Month, _
                                         japanEndDate.Day)

            Dim item As New ComboItem
            ' The KiKbn stored here is read back through SelectedItem.Value when F9 opens the
            ' output form.
            item.Value = jigyonendo(i).KiKbn
            item.Content = strStartDate
            Me.cboKiKbn.Items.Add(item)
         Next

         ' Selects the first entry added, which is the second-to-last array element.
         Me.cboKiKbn.SelectedIndex = 0

         DrawTsuki()

         ' 支払基本情報ロジック呼び出し
         Dim basicInfo As New ZaiFwBasicInfoLogicGW

         ' 支払基本情報データ取得
         basicInfoData = basicInfo.GetBasicInfoData(Me.UserContext)

         ' 振替伝票入力開始月 
         If Not basicInfoData.M_ZaiBasicInfo(0).IsShiwakeInputKaishiTsukiNull Then
            Me.lblShiwakeInputKaishiTsuki.Text = basicInfoData.M_ZaiBasicInfo(0).ShiwakeInputKaishiTsuki.ToString()

            ' Reads the month back from the label text; when the value is null, the label and
            ' shiwakeInputKaishiTsukisu keep what they held before.
            Dim shiwakeInputKaishiTsuki As Integer = CInt(Me.lblShiwakeInputKaishiTsuki.Text)
            ' Scans rows 0 to 12 of tsukisuData, so it needs at least 13 rows; the first row whose
            ' Tsuki equals the start month supplies its Tsukisu, and with no match the field is
            ' unchanged.
            For i As Integer = 0 To 12 Step 1
               If tsukisuData.C_ZaiTsukisu(i).Tsuki = shiwakeInputKaishiTsuki Then
                  Me.shiwakeInputKaishiTsukisu = tsukisuData.C_ZaiTsukisu(i).Tsukisu
                  Exit For
               End If
            Next
         End If

         ' 会計年度ごとの財務科目残高データを作成（会計年度Vol.1）
         CreateCZaiKamokuZandakaData()

         ' Default radio selections and elapsed-month control settings, set before the grids are
         ' drawn.
         Me.optInputStyle0.Checked = True
         Me.optInputMethod0.Checked = True
         Me.optInputTanni1.Checked = True
         Me.uclKeikaTsuki.IsDrawGuideFlg = False

         Me.uclKeikaTsuki.ZeroValid = True

         ' Enter no longer moves focus, so Tab is the key that walks between cells.
         Me.shtKamokuZandakaTsuki.Controller.InitCell()
         ' TABキー操作でフォーカスをセル単位で移動できるようにする
         Me.shtKamokuZandakaTsuki.Controller.IsCellMoveOnTab = True
         Me.shtKamokuZandakaTsuki.Controller.IsFocusMoveOnEnter = False

         ' Row 0's height is applied to every row, so all rows match the first row.
         Me.shtKamokuZandakaTsuki.Rows.SetAllRowsHeight(Me.shtKamokuZandakaTsuki.Rows(0).Height)

         Me.shtKamokuZandakaRengetsu.Controller.InitCell()
         ' TABキー操作でフォーカスをセル単位で移動できるようにする
         Me.shtKamokuZandakaRengetsu.Controller.IsCellMoveOnTab = True
         Me.shtKamokuZandakaRengetsu.Controller.IsFocusMoveOnEnter = False
         Me.shtKamokuZandakaRengetsu.Rows.SetAllRowsHeight(Me.shtKamokuZandakaRengetsu.Rows(0).Height)

         ' The draw pattern is fixed before drawing, both here and in the F6 handler after a
         ' rebuild.
         SetDrawPattern()

         ' 科目残高データの件数が0件より多い場合は科目残高データから値を取得、設定する
         If Not cKamokuZandakaData Is Nothing AndAlso cKamokuZandakaData.C_ZaiKamokuZandaka.Count > 0 Then
            ' 会計年度ごとの財務科目残高データをシート（科目残高月次）進行基準分段へ展開し表示（会計年度Vol.1）
            DrawKamokuZandakaTsuki()
         Else
            ClearSheet()
         End If

         ' Past periods that may not be edited switch both grids to display-only.
         If IsPastNoEdit Then
            Me.shtKamokuZandakaTsuki.EditType = EditType.Display
            Me.shtKamokuZandakaRengetsu.EditType = EditType.Display
         End If

         ' Locking and protecting both grids here means only cells that are explicitly unlocked
         ' stay editable.
         Me.shtKamokuZandakaTsuki.CellLock = True
         Me.shtKamokuZandakaTsuki.Protect = True
         Me.shtKamokuZandakaRengetsu.CellLock = True
         Me.shtKamokuZandakaRengetsu.Protect = True

         isExecuting = False

      Catch ex As Exception
         ' isExecuting is cleared after the message so the form is not left in a busy state after
         ' a failed load.
         UIUtil.ShowErrorMessage("画面読込時に例外が発生しました。", ex, _
                                 MessageBoxButtons.OK, _
                                 MessageBoxIcon.Error, False)
         isExecuting = False
      End Try

   End Sub

   ''' <summary>
   ''' 終了イベント
   ''' </summary>
   ''' <param name="sender"></param>
   ''' <param name="e"></param>
   ''' <remarks></remarks>
   Private Sub frmZaiMsZandakaInput_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing

      Try
         ' While another handler is running, this returns without cancelling, so the close goes
         ' ahead without the save below.
         If isExecuting Then
            Return
         End If

         ' 自己排他キー確認（デバック時以外）
         If Not IsSelfExclusive Then
            Exit Sub
         End If
         ' An error in either input control keeps the form open.
         If Me.uclKeikaTsuki.IsError OrElse Me.uclAtamadashiKamokuCode.IsError Then
            e.Cancel = True
            Exit Sub
         End If
         ' A pending difference warning cancels this close only once; the flag is cleared so the
         ' next close attempt runs the full checks.
         If Me.isCheckedSagaku Then
            e.Cancel = True
            Me.isCheckedSagaku = False
            Exit Sub
         End If

         isExecuting = True

         Dim keikaTsuki As Object
         ' 値を保持
         Dim selectIndex As Integer = Me.cboKiKbn.SelectedIndex
         ' The saved combo index and elapsed month are put in place before writing back, so the
         ' data matches what the grid currently shows; the user's values are restored at the end.
         Me.cboKiKbn.SelectedIndex = Me.kiKbnSelectIndexTaihi
         keikaTsuki = Me.uclKeikaTsuki.Value
         Me.uclKeikaTsuki.Value = Me.keikaTsukiTaihi

         If Not cKamokuZandakaData Is Nothing AndAlso cKamokuZandakaData.C_ZaiKamokuZandaka.Count > 0 Then

            ' 会計年度ごとの財務科目残高データへ反映（会計年度Vol.1）
            If Me.dgdKamokuZandakaTsuki.Visible Then
               ' Only the visible grid is copied into C_ZaiKamokuZandaka; unlike F6 and F9,
               ' closing saves whenever data exists and does not test for modification.
               WriteTsukiToCZaiKamokuZandaka()
            ElseIf Me.dgdKamokuZandakaRengetsu.Visible Then
               WriteRengetsuToCZaiKamokuZandaka()
            End If


            ' 科目差額をチェックする
            If CheckKariKashiSagaku() Then
               ' A True result from either check means a difference was found, so the close is
               ' cancelled and the busy flag cleared.
               e.Cancel = True
               isExecuting = False
               Exit Sub
            End If

            If CheckKamokuSagaku() Then
               ' 科目差額がある場合、終了キャンセル
               e.Cancel = True
               isExecuting = False
               Exit Sub
            End If

            ' Both checks passed, so the balances are written.
            UpdateKamokuZandaka(True)
         End If

         ' 値を戻す
         Me.cboKiKbn.SelectedIndex = selectIndex

         Me.uclKeikaTsuki.Value = keikaTsuki

         isExecuting = False
      Catch ex As Exception
         UIUtil.ShowErrorMessage("画面終了中に例外が発生しました。", ex, _
                                 MessageBoxButtons.OK, _
                                 MessageBoxIcon.Error, False)
         isExecuting = False
      End Try

   End Sub

   ''' <summary>
   ''' 画面が閉じられた時に発生するイベント
   ''' </summary>
   ''' <param name="sender"></param>
   ''' <param name="e"></param>
   ''' <remarks></remarks>
   Private Sub frmZaiMsZandakaInput_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed

      Try
         ' データグリッドのクリア
         shtKamokuZandakaRengetsu.Controller.ClearData()
         ' Each sheet's controller is cleared and disposed before the field references are
         ' dropped; no code may touch these grids after this handler runs.
         shtKamokuZandakaRengetsu.Controller.Dispose()
         shtKamokuZandakaTsuki.Controller.ClearData()
         shtKamokuZandakaTsuki.Controller.Dispose()

         Me.shtKamokuZandakaRengetsu = Nothing
         Me.shtKamokuZandakaTsuki = Nothing
         Me.dgdKamokuZandakaRengetsu = Nothing
         Me.dgdKamokuZandakaTsuki = Nothing

      Catch ex As Exception
         UIUtil.ShowErrorMessage("画面終了時に例外が発生しました。", ex, _
                                 MessageBoxButtons.OK, _
                                 MessageBoxIcon.Error, False)
      End Try

   End Sub

   ''' <summary>
   ''' 画面が完全に解放されたときに発生するイベント
   ''' </summary>
   ''' <param name="sender"></param>
   ''' <param name="e"></param>
   ''' <remarks></remarks>
   Private Sub frmZaiMsZandakaInput_Disposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Disposed
      Try

         ' Each data set is disposed only if it was created, since load can leave early before
         ' some of them exist.
         If Not zandakaInputResultData Is Nothing Then
            zandakaInputResultData.Dispose()
         End If
         If Not tsukisuData Is Nothing Then
            tsukisuData.Dispose()
         End If
         If Not basicInfoData Is Nothing Then
            basicInfoData.Dispose()
         End If
         If Not cKamokuZandakaData Is Nothing Then
            cKamokuZandakaData.Dispose()
         End If


         ' References, including the saved-value fields, are cleared so none outlive the form.
         zandakaInputResultData = Nothing
         tsukisuData = Nothing
         basicInfoData = Nothing
         cKamokuZandakaData = Nothing
         hojoInputHolder = Nothing
         rengetsuKishuZandakaTaihi = Nothing
         rengetsuDataTaihi = Nothing
         rengetsuKessanTsukiTaihi = Nothing
         keikaTsukiTaihi = Nothing
         keikaTsukiKiKbnTaihi = Nothing

      Catch ex As Exception
         UIUtil.ShowErrorMessage("画面解放時に例外が発生しました。", ex, _
                                 MessageBoxButtons.OK, _
                                 MessageBoxIcon.Error, False)
      End Try
   End Sub

#End Region

#Region "fncボタンイベント"

   ''' <summary>
   ''' 「F6 出力様式登録・訂正」ボタンクリック
   ''' </summary>
   ''' <remarks></remarks>
   Private Sub uclBaseFunction_F6KeyDown() Handles uclBaseFunction.F6KeyDown
      Try

         Dim keikaTsuki As Object
         ' 未実行の遷移禁止
         If isExecuting Then
            ' Key presses are ignored while another operation runs.
            Exit Sub
         End If

         ' 必須チェックを行う
         ' チェックNGの場合は処理を抜ける
         If Not Me.Validate OrElse isCheckedSagaku Then
            ' A failed validation or a pending difference warning aborts this key press once and
            ' clears the warning flag.
            Me.isCheckedSagaku = False
            Exit Sub
         End If

         ' Runs the same save sequence as Closing, but calls UpdateKamokuZandaka only when
         ' IsModifiedTsuki or IsModifiedRengetsu reports a change.
         isExecuting = True
         Dim selectIndex As Integer = Me.cboKiKbn.SelectedIndex

         Me.cboKiKbn.SelectedIndex = Me.kiKbnSelectIndexTaihi
         keikaTsuki = Me.uclKeikaTsuki.Value
         Me.uclKeikaTsuki.Value = Me.keikaTsukiTaihi

         If Not cKamokuZandakaData Is Nothing AndAlso cKamokuZandakaData.C_ZaiKamokuZandaka.Count > 0 Then

            Dim isModified As Boolean = False

            ' 会計年度ごとの財務科目残高データへ反映（会計年度Vol.1）
            If Me.dgdKamokuZandakaTsuki.Visible Then
               WriteTsukiToCZaiKamokuZandaka()
               If IsModifiedTsuki() Then
                  isModified = True
               End If
            ElseIf Me.dgdKamokuZandakaRengetsu.Visible Then
               WriteRengetsuToCZaiKamokuZandaka()
               If IsModifiedRengetsu() Then
                  isModified = True
               End If

            End If

            ' When nothing changed, no difference check or update runs, so an unmodified grid
            ' never blocks opening the dialog.
            If isModified Then

               ' 科目差額をチェックする
               If CheckKariKashiSagaku() Then
                  isExecuting = False
                  Exit Sub
               End If

               If CheckKamokuSagaku() Then
                  ' 科目差額がある場合、遷移キャンセル
                  isExecuting = False
                  Exit Sub
               End If

               ' The save happens before the dialog opens, so the dialog works from stored
               ' balances.
               UpdateKamokuZandaka(True)
            End If
         End If

         ' 値を戻す
         Me.cboKiKbn.SelectedIndex = selectIndex
         Me.uclKeikaTsuki.Value = keikaTsuki

         ' 遷移前の場所を保持
         If Me.dgdKamokuZandakaTsuki.Visible Then
            ' 科目残高データのキーをセット
            If Me.ActiveControl.Name.Equals(Me.shtKamokuZandakaTsuki.Name) AndAlso Not Me.shtKamokuZandakaTsuki.ActivePosition.IsEmpty Then
               ' The active row's index picks the data row directly, relying on the grid and
               ' C_ZaiKamokuZandaka staying row-aligned.
               Dim Row As Integer = Me.shtKamokuZandakaTsuki.ActivePosition.Row
               Me.hojoInputHolder.KamokuNaibuID = cKamokuZandakaData.C_ZaiKamokuZandaka(Row).KamokuNaibuID
            Else
               ' Zero is passed when the grid does not have focus or has no active cell.
               Me.hojoInputHolder.KamokuNaibuID = 0
            End If
         Else
            ' 科目残高データのキーをセット
            If Me.ActiveControl.Name.Equals(Me.shtKamokuZandakaRengetsu.Name) AndAlso Not Me.shtKamokuZandakaRengetsu.ActivePosition.IsEmpty Then
               Dim Row As Integer = Me.shtKamokuZandakaRengetsu.ActivePosition.Row
               Me.hojoInputHolder.KamokuNaibuID = cKamokuZandakaData.C_ZaiKamokuZandaka(Row).KamokuNaibuID
            Else
               Me.hojoInputHolder.KamokuNaibuID = 0
            End If
         End If

         ' Cleared before the dialog opens so that only the dialog can report a change through
         ' HasUpdateData.
         Me.hojoInputHolder.HasUpdateData = False

         Using frmZaiMsHojoKamoku As New frmZaiMsHojoKamokuInput
            ' The dialog shares hojoInputHolder with this form and is disposed when the Using
            ' block ends.
            FormController.Instance.ShowDialog(frmZaiMsHojoKamoku, Me, Me.hojoInputHolder)
         End Using

         Dim activeRow As Integer

         ' データ更新フラグの値をチェックし、
         ' Trueの時は会計年度ごとの財務科目残高データを作成（会計年度Vol.1）
         If Me.hojoInputHolder.HasUpdateData Then
            ' 会計年度ごとの財務科目残高データを作成（会計年度Vol.1）
            CreateCZaiKamokuZandakaData()

            ' After a change, the data is rebuilt and the pattern recomputed before either grid is
            ' redrawn.
            SetDrawPattern()
            ' 科目残高データの件数が0件より多い場合は科目残高データから値を取得、設定する
            If Not cKamokuZandakaData Is Nothing AndAlso cKamokuZandakaData.C_ZaiKamokuZandaka.Count > 0 Then
               ' 遷移前の場所へフォーカスをセット
               If Me.dgdKamokuZandakaTsuki.Visible Then

                  ' 勘定科目を保持
                  Me.uclAtamadashiKamoku.Focus()

                  ' 会計年度ごとの財務科目残高データをシート（科目残高月次）進行基準分段へ展開し表示（会計年度Vol.1）
                  DrawKamokuZandakaTsuki()
                  Me.shtKamokuZandakaTsuki.Focus()
                  ' The cursor goes to row 0: column 4 for pattern 1 and column 2 for pattern 2;
                  ' for any other pattern the position is left as it was.
                  If sheetDrawPattern = 1 Then
                     Me.shtKamokuZandakaTsuki.ActivePosition = New Position(4, 0)
                  ElseIf sheetDrawPattern = 2 Then
                     Me.shtKamokuZandakaTsuki.ActivePosition = New Position(2, 0)
                  End If
               ElseIf Me.dgdKamokuZandakaRengetsu.Visible Then
                  ' 勘定科目を保持
                  Me.uclAtamadashiKamoku.Focus()

                  ' 会計年度ごとの財務科目残高データをシート（科目残高月次）連結基準分段へ展開し表示（会計年度Vol.1）
                  DrawKamokuZandakaRengetsu()
                  Me.shtKamokuZandakaRengetsu.Focus()

                  ' 使用できる列にフォーカスをセット
                  For activeRow = 2 To 15
                     ' Picks the first unlocked column from 2 to 15 in row 0; if all are locked,
                     ' the active position is not changed.
                     If Not Me.shtKamokuZandakaRengetsu(activeRow, 0).Lock Then
                        Me.shtKamokuZandakaRengetsu.ActivePosition = New Position(activeRow, 0)
                        Exit For
                     End If
                  Next
               End If
            Else
               ClearSheet()
            End If
         End If

         ' Cleared only on paths that reach this line or the Catch, while the difference-check
         ' exits clear it themselves.
         isExecuting = False
      Catch ex As Exception
         UIUtil.ShowErrorMessage("F6:出力様式登録・訂正画面表示実行時に例外が発生しました。", ex, _
                                 MessageBoxButtons.OK, _
                                 MessageBoxIcon.Error, False)
         isExecuting = False
      End Try
   End Sub

   ''' <summary>
   ''' 「F9 出力」ボタンクリック
   ''' </summary>
   ''' <remarks></remarks>
   Private Sub uclBaseFunction_F9KeyDown() Handles uclBaseFunction.F9KeyDown
      Try

         Dim keikaTsuki As Object
         ' 未実行の遷移禁止
         If isExecuting Then
            ' Ignored while another operation runs, as in F6.
            Exit Sub
         End If

         ' 必須チェックを行う
         ' チェックNGの場合は処理を抜ける
         If Not Me.Validate OrElse isCheckedSagaku Then
            Me.isCheckedSagaku = False
            Exit Sub
         End If

         isExecuting = True
         Dim selectIndex As Integer = Me.cboKiKbn.SelectedIndex

         Me.cboKiKbn.SelectedIndex = Me.kiKbnSelectIndexTaihi
         keikaTsuki = Me.uclKeikaTsuki.Value
         Me.uclKeikaTsuki.Value = Me.keikaTsukiTaihi

         If Not cKamokuZandakaData Is Nothing AndAlso cKamokuZandakaData.C_ZaiKamokuZandaka.Count > 0 Then

            ' Same save sequence as F6: write back the visible grid, and check and update only
            ' when it reports a change.
            Dim isModified As Boolean = False

            ' 会計年度ごとの財務科目残高データへ反映（会計年度Vol.1）
            If Me.dgdKamokuZandakaTsuki.Visible Then
               WriteTsukiToCZaiKamokuZandaka()
               If IsModifiedTsuki() Then
                  isModified = True
               End If
            ElseIf Me.dgdKamokuZandakaRengetsu.Visible Then
               WriteRengetsuToCZaiKamokuZandaka()
               If IsModifiedRengetsu() Then
                  isModified = True
               End If
            End If

            If isModified Then
               ' 科目差額をチェックする
               If CheckKariKashiSagaku() Then
                  isExecuting = False
                  Exit Sub
               End If

               If CheckKamokuSagaku() Then
                  ' 科目差額がある場合、遷移キャンセル
                  isExecuting = False
                  Exit Sub
               End If

               ' Balances are saved before the output form opens, so output reads the latest
               ' stored values.
               UpdateKamokuZandaka(True)
            End If
         End If

         ' 値を戻す
         Me.cboKiKbn.SelectedIndex = selectIndex

         Me.uclKeikaTsuki.Value = keikaTsuki


         ' 「出力」モーダル画面を起動
         Using zaiMsZandakaOutputForm As New frmZaiMsZandakaOutput

            ' Passes the KiKbn of the combo entry the user had selected, which was restored just
            ' above.
            zaiMsZandakaOutputForm.OutputYearMonthKbn = DirectCast(Me.cboKiKbn.SelectedItem.Value, Integer)

            ' -1 is the value sent when no elapsed month applies; e.g. with optInputStyle0 and
            ' optInputMethod0 checked, it stays -1.
            zaiMsZandakaOutputForm.KeikaMonth = -1

            If Me.optInputStyle0.Checked Then
               zaiMsZandakaOutputForm.OutputStyleKbn = 0
               ' 入力様式が縦覧形式かつ、入力方法が連結形式のときは経過月を渡す
               If Me.optInputMethod1.Checked Then
                  If Not Me.uclKeikaTsuki.Value Is Nothing Then
                     zaiMsZandakaOutputForm.KeikaMonth = CType(Me.uclKeikaTsuki.Value, Integer)
                  End If
               End If
            Else
               ' Any input style other than optInputStyle0 sends style 1 and leaves the elapsed
               ' month at -1.
               zaiMsZandakaOutputForm.OutputStyleKbn = 1
            End If

            ' Opened modally with no shared holder; nothing is read back from it after it closes.
            FormController.Instance.ShowDialog(zaiMsZandakaOutputForm, Me, Nothing)
         End Using

         isExecuting = False
      Catch ex As Exception
         UIUtil.ShowErrorMessage("F9:出力様式登録・訂正画面表示実行時に例外が発生しました。", ex, _
                                 MessageBoxButtons.OK, _
                                 MessageBoxIcon.Error, False)
         isExecuting = False
      End Try
   End Sub

   ''' <summary>
   ''' 「F10 確認」ボタンクリック
   ''' </summary>
   ''' <remarks></remarks>
   Private Sub uclBaseFunction_F10KeyDown() Handles uclBaseFunction.F10KeyDown
      ' Only moves focus to the confirm button; no check or save runs here.
      Try
         ' [下段ボタン]「Enter 確認」にフォーカスを変更
         Me.btnBaseAffirmation.Focus()

      Catch ex As Exception
         UIUtil.ShowErrorMessage("F10:確認へ実行時に例外が発生しました。", ex, _
                                 MessageBoxButtons.OK, _
                                 MessageBoxIcon.Error, False)
      End Try
   End Sub

   ''' <summary>
   ''' 「F11 科目コード」ボタンクリック
   ''' </summary>
   ''' <remarks></remarks>
   Private Sub uclBaseFunction_F11KeyDown() Handles uclBaseFunction.F11KeyDown
      ' Moves focus to the account-code control without saving or validating.
      Try
         ' [ControlGrid]部品コントロールグリッドの勘定科目コントロールにフォーカスする
         Me.uclAtamadashiKamokuCode.Focus()

      Catch ex As Exception
         UIUtil.ShowErrorMessage("F11:科目コードへ実行時に例外が発生しました。", ex, _
                                 MessageBoxButtons.OK, _
                                 MessageBoxIcon.Error, False)
      End Try
   End Sub

   ''' <summary>
   ''' 「F12 終了」ボタンクリック
   ''' </summary>
   ''' <remarks></remarks>
   Private Sub uclBaseFunction_F12KeyDown() Handles uclBaseFunction.F12KeyDown
      ' Closing goes through CloseMe; the save and difference checks on exit are in the Closing
      ' handler.
      Try
         ' フォーム終了時の制御：フォーム終了時にフォームを閉じる
         Me.CloseMe()

      Catch ex As Exception
         UIUtil.ShowErrorMessage("F12:終了実行時に例外が発生しました。", ex, _
                                 MessageBoxButtons.OK, _
                                 MessageBoxIcon.Error, False)
      End Try
   End Sub

   ''' <summary>
   ''' SF2KeyDown時(案内前進)の処理
   ''' </summary>
   ''' <remarks></remarks>
   Private Sub uclBaseFunction_SF2KeyDown() Handles uclBaseFunction.SF2KeyDown
      ' Passing True moves the account-code guide one page back.
      Try
         '案内ページスクロール制御：案内の前の項目へフォーカスを移す
         Me.uclAtamadashiKamokuCode.PageScroll(True)

      Catch ex As Exception
         UIUtil.ShowErrorMessage("SF2KeyDown時(案内前進)の処理でエラーが発生しました。", ex, _
                                 MessageBoxButtons.OK, _
                                 MessageBoxIcon.Error, False)
      End Try
   End Sub

#End Region

End Class
