' Lets a caller edit one bank mapping row in FintechMappingBankData. The caller sets the public
' properties, and Load uses them to fill the category, genre, condition and editor controls. On
' OK, the bumon entry and the condition combos are checked. The form then looks for a row with the
' same office, client, category, genre, place name and place condition. It either overwrites that
' row or adds a new one with the next Renban, then closes with OK. uclBumon_VisibleChanged is
' shared by Load, the kamoku guide, key-exit and Leave handlers, and it keeps uclBumon's enabled
' state and flags in step with the selected kamoku and the BasicInfo flags.
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Public Class frmZaiFtSetMappingBank
   Public Sub New()

      ' この呼び出しは、Windows フォーム デザイナで必要です。
      InitializeComponent()

      ' InitializeComponent() 呼び出しの後で初期化を追加します。

   End Sub

   '親画面よりセット
   Public Property FintechMappingBankData As ZaiFintechMappingBankData
   ''' <summary>
   ''' Load enumerates this list without a null check, so the caller must assign it before the form
   ''' is shown; if it is Nothing, the error is reported by Load's handler.
   ''' </summary>
   Public Property CategoryList As List(Of ZaiFwFintechCategory)
   ''' <summary>
   ''' SetGenreList filters this list by the selected category's value, so it must hold genres for
   ''' every category that can be chosen.
   ''' </summary>
   Public Property GenreList As List(Of ZaiFwFintechGenre)
   ''' <summary>
   ''' Only the first M_ZaiBasicInfo row is read, for BumonKanriShiyoKbn and ProjectKanriShiyoKbn.
   ''' It must have at least one row whenever a kamoku is selected.
   ''' </summary>
   Public Property BasicInfo As ZaiBasicInfoData
   ''' <summary>
   ''' Preselects the category and genre on Load. GenreID is applied only there, through
   ''' SetGenreList(True).
   ''' </summary>
   Public Property CategoryID As String = ""
   Public Property GenreID As String = ""
   ''' <summary>
   ''' A blank or all-space PlaceName makes Load choose place condition index 0; any other text
   ''' chooses index 1.
   ''' </summary>
   Public Property PlaceName As String = ""
   ''' <summary>
   ''' These IDs are pushed into the kamoku/hojo and bumon editors on Load.
   ''' </summary>
   Public Property KamokuNaibuID As Integer = 0
   Public Property HojoNaibuID As Integer = 0
   Public Property BumonNaibuID As Integer = 0
   ''' <summary>
   ''' Like PlaceName, a blank Tekiyo selects condition index 0 and any other text selects 1.
   ''' </summary>
   Public Property Tekiyo As String = ""

   '**************************************************************
   ' NAME         : frmZaiFtSetMappingBank_Load
   ' Parameter    : 
   ' Outline      : 画面ロード時の処理
   ' Designer     : 
   ' Implement    : 
   ' Write        : 2023/12/1
   ' Modify       : 
   '**************************************************************
   Private Sub frmZaiFtSetMappingBank_Load(sender As Object, e As EventArgs) Handles Me.Load
      Try
         'カテゴリコンボボックス設定

         cboCategory.Items.Clear()

         ' i counts only the active items actually added, so it matches the combo position.
         ' iSelected stays -1 when CategoryID is not an active category.
         Dim i = -1
         Dim iSelected = -1
         ' Sorted by Mode descending, then by Sort. For example, if the second of three categories
         ' is inactive and the third matches CategoryID, the items get indexes 0 and 1, and
         ' iSelected becomes 1.
         For Each item As ZaiFwFintechCategory In (CategoryList.OrderByDescending(Function(x) x.Mode).ThenBy(Function(x) x.Sort))
            If item.Active = 1 Then
               i += 1
               ' Shown as a bracketed label, chosen by whether Mode is "income", followed by the
               ' name. The item's value is CategoryID, which OK later reads back.
               cboCategory.Items.Add(New GrapeCity.Win.Input.ComboItem(0, Nothing, String.Format("[{0}]{1}", If(item.Mode = "income", "収入", "支出"), item.CategoryName), item.CategoryID, item.CategoryID, Color.White, True, Color.Black, "", True))
               If item.CategoryID = Me.CategoryID Then iSelected = i
            End If
         Next
         If iSelected <> -1 Then
            ' This fires cboCategory_SelectedIndexChanged, which rebuilds genres with no
            ' selection. The call below must come after it so the preset GenreID is restored.
            cboCategory.SelectedIndex = iSelected
         End If
         ' With no category selected, the genre combo is left as designed.
         If iSelected <> -1 Then SetGenreList(True)

         'データ条件

         Me.txtPlaceName.Text = Me.PlaceName
         ' Index 0 means no place condition, so a blank name always pairs with it.
         If Me.PlaceName.Trim = "" Then
            Me.cboPlaceConditions.SelectedIndex = 0
         Else
            Me.cboPlaceConditions.SelectedIndex = 1
         End If

         '設定内容

         '科目
         Me.uclKamokuHojo.SetKamokuNaibuIDDBValue(Me.KamokuNaibuID)
         Me.uclKamokuHojo.SetHojoNaibuIDDBValue(Me.HojoNaibuID)

         '部門
         Call Me.uclBumon_VisibleChanged()
         Me.uclBumon.SetNaibuIDDBValue(Me.BumonNaibuID)

         '摘要
         Me.txtTekiyo.Text = Me.Tekiyo
         If Me.Tekiyo.Trim = "" Then
            Me.cboTekiyoConditions.SelectedIndex = 0
         Else
            Me.cboTekiyoConditions.SelectedIndex = 1
         End If

      Catch ex As Exception
         ' Any load failure is shown as a message, and the form stays open with whatever was
         ' already filled.
         UIUtil.ShowErrorMessage("画面ロード時の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
      End Try
   End Sub

   '**************************************************************
   ' NAME         : btnOK_Click
   ' Parameter    : ''sender'-'Me'
   '                'e'-'EventArgs'
   ' Outline      : OKボタンが押された時の処理
   ' Designer     : 
   ' Implement    : 
   ' Write        : 2023/11/13
   ' Modify       : 
   '**************************************************************
   Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click
      Try
         '条件とエラーの表示をクリア
         Me.cboPlaceConditions.ClearError()
         ' Clears error highlights left by an earlier failed OK, before the checks run again.
         Me.cboTekiyoConditions.ClearError()

         ' --------------------------
         ' ①部門チェック
         ' --------------------------
         Dim selectKamokuRow As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow = DirectCast(Me.uclKamokuHojo.GetSelectKamokuRow(), ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow)
         ' And binds tighter than OrElse, so this reads as two alternatives. Each needs bumon text
         ' to be present and GetBumonNaibuID to be -1 (text with no resolved ID). One also needs
         ' ProjectShiyoKbn to be False, the other BumonShiyoKbn to be False.
         If Me.uclBumon.Text <> String.Empty _
            AndAlso (selectKamokuRow.ProjectShiyoKbn = False AndAlso Me.uclBumon.GetBumonNaibuID = -1) _
            OrElse Me.uclBumon.Text <> String.Empty _
            AndAlso (selectKamokuRow.BumonShiyoKbn = False AndAlso Me.uclBumon.GetBumonNaibuID = -1) Then
            '事実上、未登録or事案でない部門コードは入力できない (2023/11/16)
            UIUtil.ShowMessage(Me.UserContext, "Zai_Err_BumonProjectCode", "", "", "", "", "", "")
            ' Focus goes back to the bumon editor and nothing is saved; the dialog stays open.
            Me.uclBumon.Focus()
            Return
         End If

         ' --------------------------
         ' ②入力チェック
         ' --------------------------
         If Me.IsDataCheck = True Then
            ' IsDataCheck has already shown its message and focused the offending combo.
            Return
         End If

         ' --------------------------
         ' ③M_ZaiFintechMappingBank更新用データを作成
         ' --------------------------
         Dim rowExist As ZaiFintechMappingBankData.M_ZaiFintechMappingBankRow = Nothing
         Dim renban As Integer = 0
         ' True only when a new row was created, which decides below between adding the row and
         ' accepting changes.
         Dim Selected As Boolean = False

         '現在の仕訳と同じ条件のものがあるか
         Dim lst As IEnumerable(Of ZaiFintechMappingBankData.M_ZaiFintechMappingBankRow) = Me.FintechMappingBankData.M_ZaiFintechMappingBank.Where(Function(x) _
                                                                                                       x.JimushoID = Me.UserContext.JimushoID AndAlso _
                                                                                                       x.NaibuID = Me.UserContext.Komonsaki.NaibuID AndAlso _
                                                                                                       x.CategoryID = Me.cboCategory.SelectedItem.Value.ToString() AndAlso _
                                                                                                       x.GenreID = If(Me.cboGenre.SelectedItem Is Nothing, String.Empty, Me.cboGenre.SelectedItem.Value.ToString()) AndAlso _
                                                                                                       x.PlaceName = Me.txtPlaceName.Text AndAlso _
                                                                                                       x.PlaceConditions = Me.cboPlaceConditions.SelectedIndex.ToString)

         ' The match key is office, client, category, genre (empty when none is selected), the
         ' exact place name, and the place condition index as text. Tekiyo and the kamoku settings
         ' are not part of the key, so they are what gets overwritten.
         If lst.Count = 0 Then
            ' No match: the user confirms saving a new rule. Any answer other than Yes returns and
            ' keeps the dialog open.
            If UIUtil.ShowMessage(Me.UserContext, "Zai_Con_Save2", "", "", "", "", "", "") = Windows.Forms.DialogResult.Yes Then
               '新しい行を作る
               rowExist = Me.FintechMappingBankData.M_ZaiFintechMappingBank.NewM_ZaiFintechMappingBankRow()
               ' Renban is the highest Renban among rows for the same office, client and category,
               ' plus one. DefaultIfEmpty(0) makes the first row 1, and existing values 1, 2 and 5
               ' give 6.
               renban = Me.FintechMappingBankData.M_ZaiFintechMappingBank.Where(Function(x) _
                                                                                     x.JimushoID = Me.UserContext.JimushoID AndAlso _
                                                                                     x.NaibuID = Me.UserContext.Komonsaki.NaibuID AndAlso _
                                                                                     x.CategoryID = Me.cboCategory.SelectedItem.Value.ToString()).Select(Function(x) x.Renban).DefaultIfEmpty(0).Max + 1
               Selected = True
            Else
               Return
            End If
         Else
            ' A matching rule already exists: on Yes, the first match is reused and keeps its
            ' Renban; otherwise the dialog stays open.
            If UIUtil.ShowMessage(Me.UserContext, "Zai_Err_FintechMappingDuplication", "", "", "", "", "", "") = Windows.Forms.DialogResult.Yes Then
               rowExist = lst(0)
               renban = rowExist.Renban
            Else
               Return
            End If
         End If
         ' Set before the fields are copied. Once this handler returns, a modally shown form ends
         ' with OK.
         Me.DialogResult = Windows.Forms.DialogResult.OK
         '項目代入
         rowExist.JimushoID = Me.UserContext.JimushoID
         rowExist.NaibuID = Me.UserContext.Komonsaki.NaibuID
         rowExist.CategoryID = Me.cboCategory.SelectedItem.Value.ToString()
         rowExist.Renban = renban
         rowExist.GenreID = If(Me.cboGenre.SelectedItem Is Nothing, String.Empty, Me.cboGenre.SelectedItem.Value.ToString())
         rowExist.PlaceName = Me.txtPlaceName.Text
         rowExist.PlaceConditions = Me.cboPlaceConditions.SelectedIndex.ToString
         rowExist.KamokuNaibuID = Me.uclKamokuHojo.GetKamokuNaibuID
         ' The editors report -1 for no selection, which is stored as a database null rather than
         ' as -1.
         If Me.uclKamokuHojo.GetHojoNaibuID <> -1 Then
            rowExist.HojoNaibuID = Me.uclKamokuHojo.GetHojoNaibuID
         Else
            rowExist.SetHojoNaibuIDNull()
         End If
         If Me.uclBumon.GetBumonNaibuID <> -1 Then
            rowExist.BumonNaibuID = Me.uclBumon.GetBumonNaibuID
         Else
            rowExist.SetBumonNaibuIDNull()
         End If
         rowExist.Tekiyo = Me.txtTekiyo.Text
         rowExist.TekiyoConditions = Me.cboTekiyoConditions.SelectedIndex.ToString

         ' A new row is added to the table. A reused row gets AcceptChanges, which sets its
         ' RowState to Unchanged, so later change tracking on the DataSet will not list the edit.
         If Selected Then
            Me.FintechMappingBankData.M_ZaiFintechMappingBank.AddM_ZaiFintechMappingBankRow(rowExist)
         Else
            rowExist.AcceptChanges()
         End If
         Me.Close()
      Catch ex As Exception
         UIUtil.ShowErrorMessage("OKボタン押下時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
      End Try
   End Sub

   '**************************************************************
   ' NAME         : btnCancel_Click
   ' Parameter    : ''sender'-'Me'
   '                'e'-'EventArgs'
   ' Outline      : キャンセルボタンが押された時の処理
   ' Designer     : 
   ' Implement    : 
   ' Write        : 2023/11/13
   ' Modify       : 
   '**************************************************************
   Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
      Try
         ' FintechMappingBankData is not touched on this path.
         Me.DialogResult = Windows.Forms.DialogResult.Cancel
         Me.Close()
      Catch ex As Exception
         UIUtil.ShowErrorMessage("キャンセルボタン押下時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
      End Try
   End Sub

   '**************************************************************
   ' NAME         : cboCategory_SelectedIndexChanged
   ' Parameter    : ''sender'-'Me'
   '                'e'-'EventArgs'
   ' Outline      : カテゴリー選択が変更された時の処理（ジャンルを変更する）
   ' Designer     : 
   ' Implement    : 
   ' Write        : 2023/10/15
   ' Modify       : 
   '**************************************************************
   Private Sub cboCategory_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboCategory.SelectedIndexChanged
      Try
         ' Passes False, so a category picked by the user always leaves the genre unselected.
         SetGenreList(False)
      Catch ex As Exception
         UIUtil.ShowErrorMessage("カテゴリー変更時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
      End Try
   End Sub

   '**************************************************************
   ' NAME         : txtPlaceName_Validated1
   ' Parameter    : ''sender'-'Me'
   '                'e'-'EventArgs'
   ' Outline      : 
   ' Designer     : 
   ' Write        : 2023/11/16
   ' Modify       : 
   '**************************************************************
   Private Sub txtPlaceName_Validated1(sender As Object, e As EventArgs) Handles txtPlaceName.Validated
      Try
         ' A blank place name forces condition 0 and clears its error. A non-blank name that still
         ' has 0 is moved to 1, and any other chosen condition is kept.
         If Me.txtPlaceName.Text.Trim = "" Then
            Me.cboPlaceConditions.SelectedIndex = 0
            Me.cboPlaceConditions.ClearError()
         Else
            If Me.cboPlaceConditions.SelectedIndex = 0 Then
               Me.cboPlaceConditions.SelectedIndex = 1
            End If
         End If
      Catch ex As Exception
         UIUtil.ShowErrorMessage("店名検証時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
      End Try
   End Sub

   '**************************************************************
   ' NAME         : txtTekiyo_Validated1
   ' Parameter    : ''sender'-'Me'
   '                'e'-'EventArgs'
   ' Outline      : 
   ' Designer     : 
   ' Write        : 2023/11/16
   ' Modify       : 
   '**************************************************************
   Private Sub txtTekiyo_Validated1(sender As Object, e As EventArgs) Handles txtTekiyo.Validated
      Try
         ' Same rule as the place name, applied to the tekiyo text and its condition combo.
         If Me.txtTekiyo.Text.Trim = "" Then
            Me.cboTekiyoConditions.SelectedIndex = 0
            Me.cboTekiyoConditions.ClearError()
         Else
            If Me.cboTekiyoConditions.SelectedIndex = 0 Then
               Me.cboTekiyoConditions.SelectedIndex = 1
            End If
         End If
      Catch ex As Exception
         UIUtil.ShowErrorMessage("摘要検証時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
      End Try
   End Sub

   '**************************************************************
   ' NAME         : frmZaiFtSetMappingBank_KeyDown
   ' Parameter    : ''sender'-'Me'
   '                'e'-'EventArgs'
   ' Outline      : 
   ' Designer     : 
   ' Write        : 2023/11/20
   ' Modify       : 
   '**************************************************************
   Private Sub frmZaiFtSetMappingBank_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
      Try
         ' --------------------------
         ' キー制御
         ' --------------------------
         ' Shift＋「F2」,「F3」が押されている場合
         If Me.ActiveControl Is Me.uclKamokuHojo Then
            If e.Shift AndAlso e.KeyCode = Keys.F2 Then
               DirectCast(Me.ActiveControl, ZaiFwKamokuHojoIDTextEditor).PageScroll(True)
            ElseIf e.Shift AndAlso e.KeyCode = Keys.F3 Then
               DirectCast(Me.ActiveControl, ZaiFwKamokuHojoIDTextEditor).PageScroll(False)
            End If
         ElseIf Me.ActiveControl Is Me.uclBumon Then
            If e.Shift AndAlso e.KeyCode = Keys.F2 Then
               DirectCast(Me.ActiveControl, ZaiFwBumonIDTextEditor).PageScroll(True)
            ElseIf e.Shift AndAlso e.KeyCode = Keys.F3 Then
               DirectCast(Me.ActiveControl, ZaiFwBumonIDTextEditor).PageScroll(False)
            End If
         End If

      Catch ex As Exception
         UIUtil.ShowErrorMessage("キーが押された時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
      End Try
   End Sub

   '**************************************************************
   ' NAME         : uclKamokuHojoCode_GuideSelected
   ' Parameter    : 
   ' Outline      : 表示科目でポップアップガイドを選択した時の処理
   ' Designer     : 
   ' Implement    : 
   ' Write        : 2023/11/27
   ' Modify       : 
   '**************************************************************
   Private Sub uclKamokuHojoCode_GuideSelected() Handles uclKamokuHojo.GuideSelected
      ' A guide pick can change the kamoku, so the bumon editor is refreshed before focus moves
      ' on.
      Try
         '選択行変更時処理
         Call uclBumon_VisibleChanged()

         '次の項目にフォーカス移動
         Me.SelectNextControl(Me.uclKamokuHojo, True, True, True, True)

      Catch ex As Exception
         UIUtil.ShowErrorMessage("表示科目でポップアップガイドを選択した時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
      End Try
   End Sub

   '**************************************************************
   ' NAME         : uclBumonCode_GuideSelected
   ' Parameter    : 
   ' Outline      : 表示部門でポップアップガイドを選択した時の処理
   ' Designer     : 
   ' Implement    : 
   ' Write        : 2023/11/27
   ' Modify       : 
   '**************************************************************
   Private Sub uclBumonCode_GuideSelected(SelectData As DataSet) Handles uclBumon.GuideSelected
      Try
         ' Only moves focus forward; the picked data set is not read here.
         Me.SelectNextControl(Me.uclBumon, True, True, True, True)
      Catch ex As Exception
         UIUtil.ShowErrorMessage("表示部門でポップアップガイドを選択した時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
      End Try
   End Sub

   '**************************************************************
   ' NAME         : uclKamokuHojo_KamokuKeyExit
   ' Parameter    : 
   '                
   ' Outline      :
   ' Designer     : 
   ' Write        : 2023/10/15
   ' Modify       : 
   '**************************************************************
   Private Sub uclKamokuHojo_KamokuKeyExit(sender As Object, e As GrapeCity.Win.Input.KeyExitEventArgs) Handles uclKamokuHojo.KamokuKeyExit
      ' The bumon editor is refreshed on every exit key, but only Enter and Tab go on to adjust
      ' focus.
      Call Me.uclBumon_VisibleChanged()
      If e.Key.Equals(GrapeCity.Win.Input.ExitKeys.Enter) OrElse e.Key.Equals(GrapeCity.Win.Input.ExitKeys.Tab) Then
         Dim CanMoveToKamokuNaibuID As Boolean = False
         Dim CanMoveToProjectNaibuID As Boolean = False
         Dim SelectedKamoku As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow = DirectCast(Me.uclKamokuHojo.GetSelectKamokuRow, ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow)
         ' If the selected kamoku has HojoShiyoKbn set, the handler stops here, leaving focus
         ' wherever the editor moved it.
         If SelectedKamoku IsNot Nothing AndAlso SelectedKamoku.HojoShiyoKbn Then
            Exit Sub
         Else
            ' Each flag needs both the office-level setting in BasicInfo's first row and the
            ' matching flag on the kamoku. A Nothing kamoku leaves both False.
            If Me.BasicInfo.M_ZaiBasicInfo(0).BumonKanriShiyoKbn = True AndAlso SelectedKamoku IsNot Nothing AndAlso SelectedKamoku.BumonShiyoKbn Then
               CanMoveToKamokuNaibuID = True
            End If

            If Me.BasicInfo.M_ZaiBasicInfo(0).ProjectKanriShiyoKbn = True AndAlso SelectedKamoku IsNot Nothing AndAlso SelectedKamoku.ProjectShiyoKbn Then
               CanMoveToProjectNaibuID = True
            End If
         End If
         ' When neither bumon nor project applies and focus landed on uclBumon, focus is moved
         ' past it. When one applies and focus skipped ahead to txtTekiyo, focus is sent to the
         ' control after uclKamokuHojo.
         If CanMoveToKamokuNaibuID = False AndAlso CanMoveToProjectNaibuID = False Then
            If Me.ActiveControl Is uclBumon Then
               Me.SelectNextControl(Me.uclBumon, True, True, True, True)
            End If
         ElseIf CanMoveToKamokuNaibuID = True OrElse CanMoveToProjectNaibuID = True Then
            If Me.ActiveControl Is txtTekiyo Then
               Me.SelectNextControl(Me.uclKamokuHojo, True, True, True, True)
            End If
         End If
      End If
   End Sub

   '**************************************************************
   ' NAME         : uclKamokuHojo_Leave
   ' Parameter    : ''sender'-'Me'
   '                'e'-'EventArgs'
   ' Outline      : 
   ' Designer     : 
   ' Write        : 2023/09/07
   ' Modify       : 
   '**************************************************************
   Private Sub uclKamokuHojo_Leave(sender As Object, e As EventArgs) Handles uclKamokuHojo.Leave
      ' Keeps the bumon editor consistent with the kamoku even when focus leaves without a guide
      ' pick or an exit key.
      Call Me.uclBumon_VisibleChanged()
   End Sub

   '**************************************************************
   ' NAME         : cboPlaceConditions_SelectedIndexChanged
   ' Parameter    : ''sender'-'Me'
   '                'e'-'EventArgs'
   ' Outline      : 
   ' Designer     : 
   ' Write        : 2023/11/16
   ' Modify       : 
   '**************************************************************
   Private Sub cboPlaceConditions_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboPlaceConditions.SelectedIndexChanged
      ' Any change removes the highlight that IsDataCheck sets.
      Me.cboPlaceConditions.ClearError()
   End Sub

   '**************************************************************
   ' NAME         : cboTekiyoConditions_SelectedIndexChanged
   ' Parameter    : ''sender'-'Me'
   '                'e'-'EventArgs'
   ' Outline      : 
   ' Designer     : 
   ' Write        : 2023/11/16
   ' Modify       : 
   '**************************************************************
   Private Sub cboTekiyoConditions_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboTekiyoConditions.SelectedIndexChanged
      ' Same as for the place condition combo.
      Me.cboTekiyoConditions.ClearError()
   End Sub

   ''' <summary>
   ''' ジャンルリスト設定
   ''' </summary>
   Private Sub SetGenreList(IsSetIndex As Boolean)

      ' This reads cboCategory.SelectedItem, so a category must already be selected; Load calls it
      ' only when iSelected is not -1.
      cboGenre.Items.Clear()

      Dim i = -1
      Dim iSelected = -1
      ' Only genres whose CategoryID equals the selected category's value are listed, ordered by
      ' Sort, and only active ones are added.
      For Each item As ZaiFwFintechGenre In (GenreList.Where(Function(x) x.CategoryID = Me.cboCategory.SelectedItem.Value.ToString()).OrderBy(Function(x) x.Sort))
         If item.Active = 1 Then
            i += 1
            Me.cboGenre.Items.Add(New GrapeCity.Win.Input.ComboItem(0, Nothing, item.GenreName, item.GenreID, item.GenreID, Color.White, True, Color.Black, "", True))
            If IsSetIndex AndAlso item.GenreID = Me.GenreID Then iSelected = i
         End If
      Next

      ' -1 leaves no genre selected. That happens when IsSetIndex is False or GenreID is not among
      ' the active genres.
      Me.cboGenre.SelectedIndex = iSelected

      ' i stays -1 when no active genre was added, so the combo is disabled and OK stores an empty
      ' GenreID.
      If i = -1 Then
         Me.cboGenre.Enabled = False
      Else
         Me.cboGenre.Enabled = True
      End If
   End Sub

   ''' <summary>
   ''' データチェック（エラーならTrue）
   ''' </summary>
   ''' <returns></returns>
   Private Function IsDataCheck() As Boolean
      ' Returns True at the first error found, checking the place before the tekiyo, so only one
      ' message shows per OK. A blank text silently forces its condition to 0. A non-blank text
      ' with condition 0 gets a message, a highlight and focus.
      If Me.txtPlaceName.Text.Trim = "" Then
         If Me.cboPlaceConditions.SelectedIndex <> 0 Then Me.cboPlaceConditions.SelectedIndex = 0
      Else
         If Me.cboPlaceConditions.SelectedIndex = 0 Then
            UIUtil.ShowMessage(Me.UserContext, "Zai_Err_PlaceNameConditionsNoSet", "", "", "", "", "", "")
            Me.cboPlaceConditions.SetError()
            Me.cboPlaceConditions.Focus()
            Return True
         End If
      End If
      If Me.txtTekiyo.Text.Trim = "" Then
         If Me.cboTekiyoConditions.SelectedIndex <> 0 Then Me.cboTekiyoConditions.SelectedIndex = 0
      Else
         If Me.cboTekiyoConditions.SelectedIndex = 0 Then
            UIUtil.ShowMessage(Me.UserContext, "Zai_Err_TekiyoConditionsNoSet", "", "", "", "", "", "")
            Me.cboTekiyoConditions.SetError()
            Me.cboTekiyoConditions.Focus()
            Return True
         End If
      End If
      Return False
   End Function

#Region "内部メソッド"

   '''************************************************************
   ''' NAME         : uclBumon_VisibleChanged
   ''' Parameter    : 
   ''' Outline      : 科目・補助コード検証後の処理
   ''' Designer     : 
   ''' Implement    : 
   ''' Write        : 2023/11/27
   ''' Modify       : 
   '''************************************************************
   Private Sub uclBumon_VisibleChanged()
      ' Not an event handler; it is called directly. The branches below set Enabled and the four
      ' flags from both the BasicInfo first-row flags and the selected kamoku row.
      Try

         ' 未選択の場合
         If Me.uclKamokuHojo.GetSelectKamokuRow Is Nothing Then
            Me.uclBumon.Enabled = False
            Me.uclBumon.Text = String.Empty
         Else
            ' Looked up by office, client and the kamoku's NaibuID.
            Me.uclBumon.Enabled = Me.uclKamokuHojo.KamokuGuideData.M_ZaiKanjoKamoku.FindByJimushoIDNaibuIDKamokuNaibuID(Me.UserContext.JimushoID, Me.UserContext.Komonsaki.NaibuID, Me.uclKamokuHojo.GetKamokuNaibuID).BumonShiyoKbn

            Dim row = DirectCast(Me.uclKamokuHojo.GetSelectKamokuRow, ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow)
            '部門と案件が管理している場合
            If Me.BasicInfo.M_ZaiBasicInfo(0).BumonKanriShiyoKbn AndAlso row.BumonShiyoKbn AndAlso _
               Me.BasicInfo.M_ZaiBasicInfo(0).ProjectKanriShiyoKbn AndAlso row.ProjectShiyoKbn Then
               ' Both bumon and project management apply, so all four kinds of code are allowed.
               Me.uclBumon.Enabled = True
               Me.uclBumon.IsHasseiBumon = True
               Me.uclBumon.IsKyotsuhiBumon = True
               Me.uclBumon.IsProject = True
               Me.uclBumon.IsKansetsuhi = True
               '部門だけが管理している場合
            ElseIf Me.BasicInfo.M_ZaiBasicInfo(0).BumonKanriShiyoKbn AndAlso row.BumonShiyoKbn Then
               ' Only bumon management applies: the Hassei and Kyotsuhi kinds are allowed, the
               ' project kinds are not.
               Me.uclBumon.Enabled = True
               Me.uclBumon.IsHasseiBumon = True
               Me.uclBumon.IsKyotsuhiBumon = True
               Me.uclBumon.IsProject = False
               Me.uclBumon.IsKansetsuhi = False
               '案件だけが管理している場合
            ElseIf Me.BasicInfo.M_ZaiBasicInfo(0).ProjectKanriShiyoKbn AndAlso row.ProjectShiyoKbn Then
               ' Only project management applies: the project kinds are allowed, the bumon kinds
               ' are not.
               Me.uclBumon.Enabled = True
               Me.uclBumon.IsProject = True
               Me.uclBumon.IsKansetsuhi = True
               Me.uclBumon.IsHasseiBumon = False
               Me.uclBumon.IsKyotsuhiBumon = False
            Else
               ' Neither applies, so the editor is disabled and its text cleared, and OK's bumon
               ' check cannot see leftover text.
               Me.uclBumon.Enabled = False
               Me.uclBumon.Text = String.Empty
            End If
         End If

      Catch ex As Exception
         ' Errors are shown here rather than passed to the callers, so Load and the focus handlers
         ' go on after a failure.
         UIUtil.ShowErrorMessage("科目・補助コード検証後の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
      End Try
   End Sub

#End Region

End Class
