' Edits the detail settings of one row in a report-order master table. On load, the form reads
' that row through the service gateway, keyed by the data holder's entry 0 and the ChohyoNumber,
' HyoKbn and GyoRenban properties, and adds a blank row if none exists. It then enables or hides
' controls according to the report number. While the form is open, name and bracket option changes
' rebuild the preview in txtKamokuName. On closing, it checks the required names, saves through
' the gateway, and copies NameKbn, ShiteiNamePlus and NameKakkoKbn from row 0 into public
' properties for the caller. The caller must set ChohyoNumber, HyoKbn, GyoRenban, InyoKamokuKbn
' and InyoKamokuName before Load, because Load and ChohyoBetsuEnabledSettei read them.
Imports Jalnorex.Ixvorio.Framework.UI

Partial Public Class frmZaiSpShosaiGenponSettei
   Inherits Zai.Fw.UI.frmZaiFwFormBase

   ' 帳表番号

   ' 表区分

   ' 行連番

   ' 固定科目区分

   ' 名称区分

   ' 指定名

   ' 名称括弧区分

   ' 残高帳票表示順原本Dataインスタンス

   ' データが更新されたかを判別するフラグ

   ' 画面クラス間のデータ受け渡し用インスタンス

   Private Property ShosaiGenponSetteiData As Data.ZaiSpShosaiGenponSetteiResultData
      Get
         Return Me.m_ShosaiGenponSetteiData
      End Get
      Set(ByVal value As Data.ZaiSpShosaiGenponSetteiResultData)
         Me.m_ShosaiGenponSetteiData = value
      End Set
   End Property


   ''' <summary>残高帳票表示順原本Dataインスタンス</summary>
   Private Property ZaiChohyoOrderGenpon() As Fw.Data.ZaiChohyoOrderGenponData
      Get
         Return Me.m_ZaiChohyoOrderGenpon
      End Get
      Set(ByVal value As Fw.Data.ZaiChohyoOrderGenponData)
         Me.m_ZaiChohyoOrderGenpon = value
      End Set
   End Property

   ''' <summary>データが更新されたかを判別するプロパティ</summary>
   ''' <remarks>データが申請されない場合はFalse</remarks>
   Private Property HasUpdate() As Boolean
      Get
         Return Me.m_HasUpdate
      End Get
      Set(ByVal value As Boolean)
         Me.m_HasUpdate = value
      End Set
   End Property

   ''' <summary>画面クラス間のデータ受け渡し用インスタンス</summary>
   Private Property MyDataHolder() As Framework.UI.GeneralDataHolder
      Get
         Return Me.m_dataHolder
      End Get
      Set(ByVal value As Framework.UI.GeneralDataHolder)
         Me.m_dataHolder = value
      End Set
   End Property

   ''' <summary>帳表番号を取得します</summary>
   ''' <value>帳表番号</value>
   Public Property ChohyoNumber() As Integer
      Get
         Return m_ChohyoNumber
      End Get
      Set(ByVal value As Integer)
         m_ChohyoNumber = value
      End Set
   End Property

   ''' <summary>表区分を取得します</summary>
   ''' <value>表区分</value>
   Public Property HyoKbn() As Integer
      Get
         Return m_HyoKbn
      End Get
      Set(ByVal value As Integer)
         m_HyoKbn = value
      End Set
   End Property

   ''' <summary>行連番を取得します</summary>
   ''' <value>行連番</value>
   Public Property GyoRenban() As Integer
      Get
         Return m_GyoRenban
      End Get
      Set(ByVal value As Integer)
         m_GyoRenban = value
      End Set
   End Property

   ''' <summary>
   ''' ChohyoBetsuEnabledSettei compares this with 1: it then turns off gpbSeiFuKbn for reports 2 to
   ''' 4 and 10 to 14, and gpbCodeOutputKbn for reports 1 to 6 and 13.
   ''' </summary>
   Public Property InyoKamokuKbn() As Integer
      Get
         Return m_InyoKamokuKbn
      End Get
      Set(ByVal value As Integer)
         m_InyoKamokuKbn = value
      End Set
   End Property


   ''' <summary>印影科目名称を取得します</summary>
   ''' <value>印影科目名称</value>
   Public Property InyoKamokuName() As String
      Get
         ' Serves as the base text of the txtKamokuName preview when optNameKbn0 is checked
         ' instead of a typed name.
         Return m_InyoKamokuName
      End Get
      Set(ByVal value As String)
         m_InyoKamokuName = value
      End Set
   End Property

   ''' <summary>名称区分</summary>
   Public Property NameKbn() As String
      Get
         ' Written in the Closing handler from row 0 after the save, so the caller reads the saved
         ' value once the form has closed.
         Return m_NameKbn
      End Get
      Set(ByVal value As String)
         m_NameKbn = value
      End Set
   End Property

   ''' <summary>指定名</summary>
   Public Property ShiteiNamePlus() As String
      Get
         ' Its source column depends on the report number: ShiteiNameP for 7, 8 and 9,
         ' ShiteiHyojiNameH for 11, and ShiteiHyojiNameP for all others.
         Return m_ShiteiNamePlus
      End Get
      Set(ByVal value As String)
         m_ShiteiNamePlus = value
      End Set
   End Property

   ''' <summary>名称括弧区分</summary>
   Public Property NameKakkoKbn() As String
      Get
         ' Like NameKbn, filled from row 0 only when the Closing handler reaches its save.
         Return m_NameKakkoKbn
      End Get
      Set(ByVal value As String)
         m_NameKakkoKbn = value
      End Set
   End Property

   ''' <summary>フォームのLoadイベントを処理します</summary>
   Private Sub frmZaiSpShosaiGenponSettei_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
      Try
         ' データホルダインスタンス作成
         MyDataHolder = DataHolder

         ' Entries 0, 1 and 4 of the data holder are read; entry 0 must convert to Integer, or the
         ' Catch below shows the error.
         Me.uclBaseHeader.GyomuName = String.Format("{0} {1}", MyDataHolder.GeneralData(1), MyDataHolder.GeneralData(4))

         'データの取得
         Dim KamokuTaikeiNaibuID As Integer = CInt(MyDataHolder.GeneralData(0))
         Dim gw As New ServiceGateway.ZaiSpShosaiGenponSetteiBusinessLogicGW
         ' The lookup key is the ID from entry 0 plus ChohyoNumber, HyoKbn and GyoRenban, all of
         ' which must already be set.
         Me.ShosaiGenponSetteiData = gw.GetData(UserContext, KamokuTaikeiNaibuID, Me.ChohyoNumber, Me.HyoKbn, Me.GyoRenban)

         'オブジェクトの参照をコピー
         Me.ZaiChohyoOrderGenpon = Me.ShosaiGenponSetteiData.ZaiChohyoOrderGenpon

         gw = Nothing

         '空のときは、１件空の行を入れる
         If ZaiChohyoOrderGenpon.M_ZaiChohyoOrderGenpon.Count = 0 Then
            ' When no row matches, one row is built with the same key values. The Closing handler
            ' reads row 0 without a count check, so this row must be there.
            Dim row As Fw.Data.ZaiChohyoOrderGenponData.M_ZaiChohyoOrderGenponRow = ZaiChohyoOrderGenpon.M_ZaiChohyoOrderGenpon.NewM_ZaiChohyoOrderGenponRow

            With row
               .JimushoID = UserContext.JimushoID
               .KamokuTaikeiNaibuID = KamokuTaikeiNaibuID
               .ChohyoNumber = Me.ChohyoNumber
               .HyoKbn = Me.HyoKbn
               .Renban = Me.GyoRenban
               .LastUpdateUserID = UserContext.User.UserID
            End With

            ' The row goes into the same table object that ShosaiGenponSetteiData holds, because
            ' the property above copied the reference, so the later save includes it.
            ZaiChohyoOrderGenpon.M_ZaiChohyoOrderGenpon.AddM_ZaiChohyoOrderGenponRow(row)

            '更新データありに変更
            ShosaiGenponSetteiData.HasUpdateData = True

         End If

         ' Control states depend on ChohyoNumber, HyoKbn and InyoKamokuKbn and are set before
         ' ChohyoSettei runs.
         ChohyoBetsuEnabledSettei()

         ' 帳票別の設定処理
         ChohyoSettei()
      Catch ex As Exception
         ' No rethrow: the form stays open in whatever state it reached before the exception.
         UIUtil.ShowErrorMessage("詳細設定(原本)画面の初期処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
      End Try
   End Sub

   ''' <summary>フォームのClosingイベントを処理します</summary>
   Private Sub frmZaiSpShosaiGenponSettei_Closing(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
      Try

         'エラープロバイダーをクリア
         txtShiteiNameP.ClearError()
         txtShiteiNameM.ClearError()
         txtShiteiHyojiNameH.ClearError()
         txtShiteiHyojiNameP.ClearError()
         txtShiteiHyojiNameM.ClearError()

         ' Two required-input rules apply, and both only when gpbNameKbn is enabled and
         ' optNameKbn1 is checked. Reports 7, 8 and 9 need the P and M names. All other reports
         ' need the H, P and M display names.
         Select Case ChohyoNumber
            Case 7, 8, 9     ' 貸借対照表(区分式・２連式)、貸借対照表（一連式）
               '必須入力チェック
               If gpbNameKbn.Enabled Then
                  If optNameKbn1.Checked Then
                     If txtShiteiNameP.Text.Equals(String.Empty) = True OrElse _
                         txtShiteiNameM.Text.Equals(String.Empty) = True Then

                        '入力項目にフォーカスをセット
                        If txtShiteiNameP.Enabled AndAlso txtShiteiNameP.Text.Equals(String.Empty) = True Then
                           ' Focus and the error mark go to the first box that is enabled and
                           ' empty, checking P before M.
                           txtShiteiNameP.Focus()
                           txtShiteiNameP.SetError()

                        ElseIf txtShiteiNameM.Enabled AndAlso txtShiteiNameM.Text.Equals(String.Empty) = True Then
                           txtShiteiNameM.Focus()
                           txtShiteiNameM.SetError()
                        End If

                        '必須入力のエラーメッセージ
                        UIUtil.ShowMessage(UserContext, "Zai_Err_EntryBlank", "", "", "", "", "", "")

                        ' Cancelling keeps the form open, and the Return skips the save and the
                        ' copying of results below.
                        e.Cancel = True
                        Return
                     End If
                  End If
               End If

            Case Else
               '必須入力チェック
               If gpbNameKbn.Enabled Then
                  If optNameKbn1.Checked Then
                     ' When all three boxes are filled there is nothing to check. Otherwise only a
                     ' box that is enabled and empty raises the error. For report 5, H is
                     ' disabled, so H empty with P and M filled still lets the form close.
                     If txtShiteiHyojiNameH.Text.Equals(String.Empty) = False AndAlso _
                        txtShiteiHyojiNameP.Text.Equals(String.Empty) = False AndAlso _
                        txtShiteiHyojiNameM.Text.Equals(String.Empty) = False Then
                     Else
                        Dim hasError As Boolean = False

                        If txtShiteiHyojiNameH.Enabled AndAlso txtShiteiHyojiNameH.Text.Equals(String.Empty) = True Then
                           txtShiteiHyojiNameH.Focus()
                           txtShiteiHyojiNameH.SetError()
                           hasError = True

                        ElseIf txtShiteiHyojiNameP.Enabled AndAlso txtShiteiHyojiNameP.Text.Equals(String.Empty) = True Then
                           txtShiteiHyojiNameP.Focus()
                           txtShiteiHyojiNameP.SetError()
                           hasError = True

                        ElseIf txtShiteiHyojiNameM.Enabled AndAlso txtShiteiHyojiNameM.Text.Equals(String.Empty) = True Then
                           txtShiteiHyojiNameM.Focus()
                           txtShiteiHyojiNameM.SetError()
                           hasError = True
                        End If

                        ' hasError stays False when every empty box is disabled, and the close
                        ' then goes on to the save.
                        If hasError = True Then
                           UIUtil.ShowMessage(UserContext, "Zai_Err_EntryBlank", "", "", "", "", "", "")
                           e.Cancel = True
                           Return
                        End If
                     End If
                  End If
               End If

         End Select

         ' 残高帳票表示順原本保存
         ChohyoOrderSave()

         ' The save runs only after the checks pass; ShosaiGenponSetteiData carries the table that
         ' ChohyoOrderSave has just worked on.
         Dim gw As New ServiceGateway.ZaiSpShosaiGenponSetteiBusinessLogicGW
         gw.SetData(UserContext, Me.ShosaiGenponSetteiData)
         gw = Nothing

         ' Row 0 always exists here because Load adds a row when the table is empty.
         NameKbn = ShosaiGenponSetteiData.ZaiChohyoOrderGenpon.M_ZaiChohyoOrderGenpon(0).NameKbn

         ' The column chosen here matches the box that the option handler uses as the preview
         ' source for each report number.
         Select Case ChohyoNumber
            Case 7, 8, 9
               ShiteiNamePlus = ShosaiGenponSetteiData.ZaiChohyoOrderGenpon.M_ZaiChohyoOrderGenpon(0).ShiteiNameP
            Case 11    '固定費差異分析表
               ShiteiNamePlus = ShosaiGenponSetteiData.ZaiChohyoOrderGenpon.M_ZaiChohyoOrderGenpon(0).ShiteiHyojiNameH
            Case Else
               ShiteiNamePlus = ShosaiGenponSetteiData.ZaiChohyoOrderGenpon.M_ZaiChohyoOrderGenpon(0).ShiteiHyojiNameP
         End Select

         NameKakkoKbn = ShosaiGenponSetteiData.ZaiChohyoOrderGenpon.M_ZaiChohyoOrderGenpon(0).NameKakkoKbn

      Catch ex As Exception
         ' e.Cancel is not set here, so the form still closes after an error in the save.
         UIUtil.ShowErrorMessage("詳細設定(原本)画面の終了処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
      End Try
   End Sub

   ''' <summary>
   ''' F10キー押下イベントを処理します.
   ''' </summary>
   Private Sub frmZaiSpShosaiSettei_F10KeyDown() Handles uclBaseFunction.F10KeyDown

      Try
         ' F10 only moves focus to the confirm button; it does not save or close.
         btnBaseAffirmation.Focus()

      Catch ex As Exception
         UIUtil.ShowErrorMessage("詳細設定(原本)画面：F10KeyDown処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
      End Try

   End Sub

   ''' <summary>
   ''' F12キー押下イベントを処理します.
   ''' </summary>
   Private Sub frmZaiSpShosaiSettei_F12KeyDown() Handles uclBaseFunction.F12KeyDown

      Try
         ' Checking and saving live in the Closing handler, so F12 and the confirm button both
         ' just call CloseMe.
         Me.CloseMe()

      Catch ex As Exception
         UIUtil.ShowErrorMessage("詳細設定(原本)画面：F12KeyDown処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
      End Try

   End Sub

   ''' <summary>確認ボタン押下イベントを処理します.</summary>
   Private Sub btnBaseAffirmation_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnBaseAffirmation.Click
      Try
         ' Same path as F12: the Closing handler decides whether the form actually closes.
         Me.CloseMe()
      Catch ex As Exception
         UIUtil.ShowErrorMessage("詳細設定(原本)画面：確認ボタン押下処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
      End Try
   End Sub

   ' 名称括弧区分変更イベント処理
   Private Sub optNameKbn0_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
      optNameKbn0.CheckedChanged, _
      optNameKakkoKbn0.CheckedChanged, _
      optNameKakkoKbn1.CheckedChanged, _
      optNameKakkoKbn2.CheckedChanged, _
      optNameKakkoKbn3.CheckedChanged

      ' The preview is ChohyoNameSettei applied to a source text and a bracket code "0" to "3",
      ' taken from whichever optNameKakkoKbn is checked. With optNameKbn1, the source is
      ' txtShiteiNameP for reports 7 to 9, txtShiteiHyojiNameH for 11, and txtShiteiHyojiNameP
      ' otherwise. For example, report 11 with optNameKakkoKbn2 checked gives
      ' ChohyoNameSettei(txtShiteiHyojiNameH.Text, "2").
      If optNameKbn1.Checked Then
         Select Case ChohyoNumber
            Case 7, 8, 9
               If optNameKakkoKbn0.Checked Then
                  txtKamokuName.Text = ChohyoNameSettei(txtShiteiNameP.Text, "0")
               ElseIf optNameKakkoKbn1.Checked Then
                  txtKamokuName.Text = ChohyoNameSettei(txtShiteiNameP.Text, "1")
               ElseIf optNameKakkoKbn2.Checked Then
                  txtKamokuName.Text = ChohyoNameSettei(txtShiteiNameP.Text, "2")
               ElseIf optNameKakkoKbn3.Checked Then
                  txtKamokuName.Text = ChohyoNameSettei(txtShiteiNameP.Text, "3")
               End If

            Case 11    '固定費差異分析表

               If optNameKakkoKbn0.Checked Then
                  txtKamokuName.Text = ChohyoNameSettei(txtShiteiHyojiNameH.Text, "0")
               ElseIf optNameKakkoKbn1.Checked Then
                  txtKamokuName.Text = ChohyoNameSettei(txtShiteiHyojiNameH.Text, "1")
               ElseIf optNameKakkoKbn2.Checked Then
                  txtKamokuName.Text = ChohyoNameSettei(txtShiteiHyojiNameH.Text, "2")
               ElseIf optNameKakkoKbn3.Checked Then
                  txtKamokuName.Text = ChohyoNameSettei(txtShiteiHyojiNameH.Text, "3")
               End If

            Case Else

               If optNameKakkoKbn0.Checked Then
                  txtKamokuName.Text = ChohyoNameSettei(txtShiteiHyojiNameP.Text, "0")
               ElseIf optNameKakkoKbn1.Checked Then
                  txtKamokuName.Text = ChohyoNameSettei(txtShiteiHyojiNameP.Text, "1")
               ElseIf optNameKakkoKbn2.Checked Then
                  txtKamokuName.Text = ChohyoNameSettei(txtShiteiHyojiNameP.Text, "2")
               ElseIf optNameKakkoKbn3.Checked Then
                  txtKamokuName.Text = ChohyoNameSettei(txtShiteiHyojiNameP.Text, "3")
               End If

         End Select
      Else

         ' If neither name option is checked, or no bracket option is checked, txtKamokuName keeps
         ' its current text.
         If optNameKbn0.Checked Then
            If optNameKakkoKbn0.Checked Then
               txtKamokuName.Text = ChohyoNameSettei(InyoKamokuName, "0")
            ElseIf optNameKakkoKbn1.Checked Then
               txtKamokuName.Text = ChohyoNameSettei(InyoKamokuName, "1")
            ElseIf optNameKakkoKbn2.Checked Then
               txtKamokuName.Text = ChohyoNameSettei(InyoKamokuName, "2")
            ElseIf optNameKakkoKbn3.Checked Then
               txtKamokuName.Text = ChohyoNameSettei(InyoKamokuName, "3")
            End If
         End If

      End If
   End Sub

   ''' <summary>配置区分を変更したときのイベント処理です.</summary>
   '''<remarks>貸区分を選択時のみ配置区分欄を修正・保存する</remarks>
   Private Sub optHaichiKbn_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) _
      Handles optHaichiKbn0.CheckedChanged, _
      optHaichiKbn1.CheckedChanged, _
      optHaichiKbn2.CheckedChanged
      ' Option 1 disables gpbMeishoShutsuryokuIchiKbn; options 0 and 2 enable it again.
      If Me.optHaichiKbn1.Checked Then
         Me.gpbMeishoShutsuryokuIchiKbn.Enabled = False
      Else
         Me.gpbMeishoShutsuryokuIchiKbn.Enabled = True
      End If
   End Sub

   ''' <summary>指定名称（標準）を検証した直後のイベントを処理します。</summary>
   ''' <param name="sender">オブジェクト</param>
   ''' <param name="e">イベント引数</param>
   Private Sub txtShiteiHyojiNameH_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtShiteiHyojiNameH.Validated
      Try
         ' Modified is cleared after the first pass, so validating again without new typing does
         ' not rebuild the preview.
         If txtShiteiHyojiNameH.Modified = False Then
            Return
         End If
         txtShiteiHyojiNameH.Modified = False

         ' Only report 11 takes the preview from this box, which matches the source chosen in the
         ' option handler.
         If ChohyoNumber = 11 Then    '固定費差異分析表
            If gpbNameKbn.Enabled AndAlso optNameKbn1.Checked Then
               If optNameKakkoKbn0.Checked Then
                  txtKamokuName.Text = ChohyoNameSettei(txtShiteiHyojiNameH.Text, "0")
               ElseIf optNameKakkoKbn1.Checked Then
                  txtKamokuName.Text = ChohyoNameSettei(txtShiteiHyojiNameH.Text, "1")
               ElseIf optNameKakkoKbn2.Checked Then
                  txtKamokuName.Text = ChohyoNameSettei(txtShiteiHyojiNameH.Text, "2")
               ElseIf optNameKakkoKbn3.Checked Then
                  txtKamokuName.Text = ChohyoNameSettei(txtShiteiHyojiNameH.Text, "3")
               End If
            End If
         End If

      Catch ex As Exception
         UIUtil.ShowErrorMessage("指定名称（標準）を検証した後に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
      End Try
   End Sub

   ''' <summary>指定名称（正）を検証した直後のイベントを処理します。</summary>
   ''' <param name="sender">オブジェクト</param>
   ''' <param name="e">イベント引数</param>
   Private Sub txtShiteiNameP_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtShiteiNameP.Validated
      Try
         ' Same flow as the H box, but this handler has no report-number check.
         If txtShiteiNameP.Modified = False Then
            Return
         End If
         txtShiteiNameP.Modified = False

         If gpbNameKbn.Enabled AndAlso optNameKbn1.Checked Then
            If optNameKakkoKbn0.Checked Then
               txtKamokuName.Text = ChohyoNameSettei(txtShiteiNameP.Text, "0")
            ElseIf optNameKakkoKbn1.Checked Then
               txtKamokuName.Text = ChohyoNameSettei(txtShiteiNameP.Text, "1")
            ElseIf optNameKakkoKbn2.Checked Then
               txtKamokuName.Text = ChohyoNameSettei(txtShiteiNameP.Text, "2")
            ElseIf optNameKakkoKbn3.Checked Then
               txtKamokuName.Text = ChohyoNameSettei(txtShiteiNameP.Text, "3")
            End If
         End If

      Catch ex As Exception
         UIUtil.ShowErrorMessage("指定名称（正）を検証した後に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
      End Try
   End Sub

   ''' <summary>指定名称（正）表示名称を検証した直後のイベントを処理します。</summary>
   ''' <param name="sender">オブジェクト</param>
   ''' <param name="e">イベント引数</param>
   Private Sub txtShiteiHyojiNameP_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtShiteiHyojiNameP.Validated
      Try
         ' Same flow again; this handler also has no report-number check.
         If txtShiteiHyojiNameP.Modified = False Then
            Return
         End If
         txtShiteiHyojiNameP.Modified = False

         If gpbNameKbn.Enabled AndAlso optNameKbn1.Checked Then
            If optNameKakkoKbn0.Checked Then
               txtKamokuName.Text = ChohyoNameSettei(txtShiteiHyojiNameP.Text, "0")
            ElseIf optNameKakkoKbn1.Checked Then
               txtKamokuName.Text = ChohyoNameSettei(txtShiteiHyojiNameP.Text, "1")
            ElseIf optNameKakkoKbn2.Checked Then
               txtKamokuName.Text = ChohyoNameSettei(txtShiteiHyojiNameP.Text, "2")
            ElseIf optNameKakkoKbn3.Checked Then
               txtKamokuName.Text = ChohyoNameSettei(txtShiteiHyojiNameP.Text, "3")
            End If

         End If

      Catch ex As Exception
         UIUtil.ShowErrorMessage("指定名称（正）表示名称を検証した後に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
      End Try
   End Sub


   ''' <summary>帳票別に使用できない項目をenabledする</summary>
   Private Sub ChohyoBetsuEnabledSettei()

      ' Each Select block below handles one group of controls. Most blocks only disable or hide,
      ' so a report number a block does not list keeps the control's earlier state. Report numbers
      ' 1 to 14 appear.
      Select Case Me.ChohyoNumber
         Case 2, 3, 4, 10, 12, 13, 14   '収入科目(先頭一連), 収入科目(先頭), 収入科目(一連), 変動費差異分析表，砂利事業原価計算書， 砂利事業原価計算書2, 活動原価計算書2
            ' When gpbNameKbn is disabled, the Closing required check and the Validated preview
            ' updates are all skipped.
            gpbNameKbn.Enabled = False

      End Select


      ' Exactly one name panel is shown, matching the two required-input rules in the Closing
      ' handler: the P/M panel for reports 7 to 9 and the H/P/M panel for all others.
      Select Case Me.ChohyoNumber
         Case 7, 8, 9      '貸借対照表(区分式・２連式)、貸借対照表（一連式）

            Me.pnlNameKbn0.Visible = True
            Me.pnlNameKbn1.Visible = False

         Case Else
            Me.pnlNameKbn0.Visible = False
            Me.pnlNameKbn1.Visible = True

      End Select

      ' Reports not listed here leave the three display-name boxes unchanged. The Closing check
      ' ignores any disabled box, so these settings decide which names are required.
      Select Case Me.ChohyoNumber
         Case 1   '(原価計算書 / 販売費及び一般管理費内訳書)
            Me.txtShiteiHyojiNameH.Enabled = True
            Me.txtShiteiHyojiNameP.Enabled = True
            Me.txtShiteiHyojiNameM.Enabled = True
         Case 5, 6      '損益計算書(区分)、損益計算書(期間比較区分)
            Me.txtShiteiHyojiNameH.Enabled = False
            Me.txtShiteiHyojiNameP.Enabled = True
            Me.txtShiteiHyojiNameM.Enabled = True

         Case 11  '固定費差異分析表
            Me.txtShiteiHyojiNameH.Enabled = True
            Me.txtShiteiHyojiNameP.Enabled = False
            Me.txtShiteiHyojiNameM.Enabled = False

      End Select

      ' For these reports, gpbSeiFuKbn is turned off only when InyoKamokuKbn is 1, and it is
      ' untouched otherwise.
      Select Case Me.ChohyoNumber
         Case 2, 3, 4, 10, 11, 12, 13, 14  '上記以外
            If Me.InyoKamokuKbn = 1 Then
               Me.gpbSeiFuKbn.Enabled = False
            End If
      End Select

      ' Same report list as the gpbNameKbn block above.
      Select Case Me.ChohyoNumber
         Case 2, 3, 4, 10, 12, 13, 14  '収入科目(先頭一連), 収入科目(先頭), 収入科目(一連), 変動費差異分析表，砂利事業原価計算書， 砂利事業原価計算書2, 活動原価計算書2
            gpbNameKakkoKbn.Enabled = False

      End Select

      ' Report 7 disables the amount-bracket group only for HyoKbn 4 or 6, so HyoKbn 5 keeps it
      ' enabled. Report 8 always disables it and forces option 0. Report 9 is left as is.
      Select Case Me.ChohyoNumber
         Case 1, 2, 3, 4, 5, 6, 10, 11, 12, 13, 14    '(原価計算書 / 販売費及び一般管理費内訳書)、収入科目(先頭一連), 収入科目(先頭), 収入科目(一連), 変動費差異分析表
            Me.gpbKingakuKakkoKbn.Enabled = False
         Case 7         '貸借対照表(区分式)
            If Me.HyoKbn.Equals(4) = True OrElse Me.HyoKbn.Equals(6) = True Then
               Me.gpbKingakuKakkoKbn.Enabled = False
            End If
         Case 8         '貸借対照表(２連式)
            Me.gpbKingakuKakkoKbn.Enabled = False
            Me.optKingakuKakkoKbn0.Checked = True

      End Select

      ' Reports 1 and 5 to 9 are the only ones that keep gpbKasenKbn enabled.
      Select Case Me.ChohyoNumber
         Case 2, 3, 4, 10, 11, 12, 13, 14  '収入科目(先頭一連), 収入科目(先頭), 収入科目(一連), 変動費差異分析表，砂利事業原価計算書， 砂利事業原価計算書2
            Me.gpbKasenKbn.Enabled = False

      End Select

      ' Only reports 1 to 6 keep gpbHasseiHyogenKbn enabled.
      Select Case Me.ChohyoNumber
         Case 7, 8, 9, 10, 11, 12, 13, 14  '上記以外
            Me.gpbHasseiHyogenKbn.Enabled = False
      End Select

      ' Only reports 7, 8 and 9 keep gpbZeroOutputKbn enabled.
      Select Case Me.ChohyoNumber
         Case 1, 2, 3, 4, 5, 6, 10, 11, 12, 13, 14   '上記以外
            Me.gpbZeroOutputKbn.Enabled = False

      End Select

      ' Reports 7 to 12 and 14 always disable code output. Reports 1 to 6 and 13 disable it only
      ' when InyoKamokuKbn is 1.
      Select Case Me.ChohyoNumber
         Case 7, 8, 9, 10, 11, 12, 14   ' 貸借対照表(区分式)・貸借対照表(２連式)・貸借対照表(１連式)、変動費差異分析表、収入科目(先頭付) 、 日付無, あいうえお順 , 固定費差異分析表, 活動原価計算書2, 活動別原価計算書
            Me.gpbCodeOutputKbn.Enabled = False
         Case 1, 2, 3, 4, 5, 6, 13    '(原価計算書 / 販売費及び一般管理費内訳書) / 収入科目(一連)
            If Me.InyoKamokuKbn.Equals(1) Then    ' 自由作成の科目の時はコード欄自身をクリア
               Me.gpbCodeOutputKbn.Enabled = False
            End If

      End Select

      ' The settlement-report group stays visible only for reports 7, 8 and 9.
      Select Case Me.ChohyoNumber
         Case 1, 2, 3, 4, 5, 6, 10, 11, 12, 13, 14  '上記以外
            Me.gpbKessanHokokushoSettei.Visible = False
      End Select

      ' optHaichiKbn2 is hidden first and shown again only for report 8 with HyoKbn 1 to 3. The
      ' placement group stays enabled only for report 8, and for report 7 when HyoKbn is not 1 to
      ' 3.
      Me.optHaichiKbn2.Visible = False
      Select Case Me.ChohyoNumber
         Case 1, 2, 3, 4, 5, 6, 9, 10, 11, 12, 13, 14      '(原価計算書 / 販売費及び一般管理費内訳書)、収入科目(先頭一連), 収入科目(先頭), 収入科目(一連),  日付無, , あいうえお順
            gpbHaichiKbn.Enabled = False
         Case 7      '貸借対照表(区分式)
            If Me.HyoKbn.Equals(1) = True OrElse Me.HyoKbn.Equals(2) = True OrElse Me.HyoKbn.Equals(3) = True Then
               gpbHaichiKbn.Enabled = False
            End If
         Case 8      '貸借対照表(２連式)
            If Me.HyoKbn.Equals(1) = True OrElse Me.HyoKbn.Equals(2) = True OrElse Me.HyoKbn.Equals(3) = True Then
               Me.optHaichiKbn2.Visible = True
            End If
      End Select

      ' Name-position options 2 and 3 are enabled only for report 8 with HyoKbn 1, 2 or 3; in
      ' every other case both are set to disabled.
      If 8 = Me.ChohyoNumber Then
         Select Case Me.HyoKbn
            Case 1, 2, 3      '貸借対照表(２連式)
               Me.optMeishoShutsuryokuIchiKbn2.Enabled = True
               Me.optMeishoShutsuryokuIchiKbn3.Enabled = True
            Case Else
               Me.optMeishoShutsuryokuIchiKbn2.Enabled = False
               Me.optMeishoShutsuryokuIchiKbn3.Enabled = False
         End Select
      Else
         Me.optMeishoShutsuryokuIchiKbn2.Enabled = False
         Me.optMeishoShutsuryokuIchiKbn3.Enabled = False
      End If

   End Sub

End Class
