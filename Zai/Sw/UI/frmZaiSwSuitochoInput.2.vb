' Implements the paged journal form's derived state, its load, close and dispose lifecycle,
' PageUp/PageDown paging, and menu hand-offs to other screens. Read-only properties turn the
' selected ledger account row (m_rowChoboKamoku), the first basic-info row and the journal
' DataView, positioned by CurrentDenpyoIndex, into IDs, flags and neighbouring rows; -1, an empty
' string or Nothing stands for "none". Load recolours controls, loads account lists and gets data
' either from a passed DataHolder or from the database. Closing writes pending input and may
' cancel the close; Closed sets isClosedEnd, which Disposed needs before it drops references. Each
' menu handler calls WriteDB before filling a holder and replacing this form.
Imports Jalnorex.Ixvorio.Framework.UI
Imports Infragistics.Win.UltraWinEditors
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Sw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports GrapeCity.Win.ElTabelle.Editors

Partial Public Class frmZaiSwSuitochoInput
    Inherits frmZaiSwShiwakeInputBase

#Region "プロパティ"
    ''' <summary>
    ''' 再読込み可否
    ''' </summary>
    ''' <remarks></remarks>
    Private Property IsReBindEnable() As Boolean
        Get
            ' Backed by m_isReBindEnable. Load sets it True only after the progress display
            ' closes, so an exception earlier in Load leaves the previous value.
            Return Me.m_isReBindEnable
        End Get
        Set(ByVal value As Boolean)
            Me.m_isReBindEnable = value
        End Set
    End Property

    ''' <summary>
    ''' 入力設定行
    ''' </summary>
    ''' <remarks></remarks>
    Private ReadOnly Property InputSetteiRow() As ZaiInputSetteiData.M_ZaiInputSetteiRow
        Get
            ' Always reads row 0, so the input-setting table must hold at least one row; an empty
            ' table throws here.
            Return Me.InputSetteiData.M_ZaiInputSettei(0)
        End Get
    End Property

    ''' <summary>
    ''' 科目内部ＩＤ
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private ReadOnly Property ChoboKamokuNaibuId() As Integer
        Get
            ' -1 means no ledger account row is selected. The menu handlers pass this value
            ' unchecked into the holders for the next screen.
            If Me.m_rowChoboKamoku Is Nothing Then
                Return -1
            Else
                Return Me.m_rowChoboKamoku.KamokuNaibuID
            End If
        End Get
    End Property

    ''' <summary>
    ''' 科目の貸借区分
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private ReadOnly Property ChoboKamokuKariKashiKbn() As String
        Get
            ' An empty string stands for "no account", in the same way that ChoboKamokuNaibuId
            ' uses -1.
            If Me.m_rowChoboKamoku Is Nothing Then
                Return String.Empty
            Else
                Return Me.m_rowChoboKamoku.KariKashiKbn
            End If
        End Get
    End Property

    ''' <summary>
    ''' 帳簿の補助内部ＩＤ
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private ReadOnly Property ChoboHojoNaibuId() As Integer
        Get
            ' Read straight from the sub-code control each time, with no fallback value of its
            ' own.
            Return Me.uclHojoCode.GetHojoNaibuID()
        End Get
    End Property

    ''' <summary>
    ''' 帳簿の部門内部ＩＤ
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private ReadOnly Property ChoboBumonNaibuId() As Integer
        Get
            ' The department ID is used only when the basic-info ProjectKanriShiyoKbn flag is on
            ' and the department control is enabled. Otherwise -1 is returned, even if the control
            ' holds a code.
            If Me.BasicInfoData.M_ZaiBasicInfo(0).ProjectKanriShiyoKbn AndAlso Me.uclBumonCode.Enabled Then
                Return Me.uclBumonCode.GetBumonNaibuID()
            Else
                Return -1
            End If
        End Get
    End Property

    ''' <summary>
    ''' 削除伝票表示区分
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private ReadOnly Property DelDenpyoDispKbn() As Boolean
        Get
            ' Like the other basic-info properties, this reads row 0 of M_ZaiBasicInfo, which must
            ' exist.
            Return Me.BasicInfoData.M_ZaiBasicInfo(0).DelDenpyoDispKbn
        End Get
    End Property

    ''' <summary>
    ''' 出納帳・一覧表表示区分
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private ReadOnly Property SuitouchoIchiranDispKbn() As String
        Get
            Return Me.BasicInfoData.M_ZaiBasicInfo(0).SuitouchoIchiranDispKbn
        End Get
    End Property

    ''' <summary>
    ''' 仕訳連続№
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private ReadOnly Property ShiwakeSortNumber() As String
        Get
            ' The stored value "2" is reported as "0"; every other value passes through unchanged.
            ' For example, "1" gives "1" and "2" gives "0".
            If "2".Equals(Me.BasicInfoData.M_ZaiBasicInfo(0).ShiwakeSortNumber) Then
                Return "0"
            End If
            Return Me.BasicInfoData.M_ZaiBasicInfo(0).ShiwakeSortNumber
        End Get
    End Property
    ''' <summary>
    ''' 前伝票
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private ReadOnly Property PreShiwakeDenpyo() As CZaiChoboInfoData.C_ZaiChoboInfoRow
        Get
            ' Returns the row directly before the current one, even if it is deleted. Returns
            ' Nothing at index 0 or when index-1 is past the end; for example, index 3 with Count
            ' 2 gives 2 <= 2, so Nothing.
            If 0 = CurrentDenpyoIndex OrElse Me.ShiwakeDataView.Count <= CurrentDenpyoIndex - 1 Then
                Return Nothing
            End If
            Return CType(ShiwakeDataView(CurrentDenpyoIndex - 1).Row, CZaiChoboInfoData.C_ZaiChoboInfoRow)
        End Get
    End Property

    ''' <summary>
    ''' 前伝票(削除を含まない)
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private ReadOnly Property PreShiwakeDenpyoNoDelete() As CZaiChoboInfoData.C_ZaiChoboInfoRow
        Get
            ' Walks backward from index-1 down to 1 and skips rows whose DeleteKbn is set. Row 0
            ' is never examined, and index 1 returns Nothing at once. PreShiwakeDenpyoZandaka
            ' differs here because its loop reaches 0.
            If CurrentDenpyoIndex <= 1 OrElse Me.ShiwakeDataView.Count <= CurrentDenpyoIndex - 1 Then
                Return Nothing
            End If

            For i As Integer = CurrentDenpyoIndex - 1 To 1 Step -1
                Dim row As CZaiChoboInfoData.C_ZaiChoboInfoRow = CType(ShiwakeDataView(i).Row, CZaiChoboInfoData.C_ZaiChoboInfoRow)

                If Not row.DeleteKbn Then
                    Return row
                End If
            Next

            Return Nothing
        End Get
    End Property

    ''' <summary>
    ''' 前伝票
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private ReadOnly Property PreShiwakeDenpyoZandaka() As CZaiChoboInfoData.C_ZaiChoboInfoRow
        Get
            ' Unlike PreShiwakeDenpyo, this also guards against a Nothing view, and its loop
            ' includes index 0.
            If Me.ShiwakeDataView Is Nothing OrElse
               0 = CurrentDenpyoIndex OrElse
               Me.ShiwakeDataView.Count <= CurrentDenpyoIndex - 1 Then
                Return Nothing
            End If

            ' Example: at index 3, with rows 2 and 1 deleted and row 0 not deleted, row 0 is
            ' returned. If all earlier rows are deleted, the result is Nothing.
            For i As Integer = CurrentDenpyoIndex - 1 To 0 Step -1
                Dim denpyoRow = CType(ShiwakeDataView(i).Row, CZaiChoboInfoData.C_ZaiChoboInfoRow)
                If Not denpyoRow.DeleteKbn Then
                    Return denpyoRow
                End If
            Next

            Return Nothing

        End Get
    End Property

    ''' <summary>
    ''' 現在の仕訳伝票
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private ReadOnly Property CurrentShiwakeDenpyo() As CZaiChoboInfoData.C_ZaiChoboInfoRow
        Get
            ' Nothing when the view is missing or empty, or when the index is at or beyond Count.
            ' That last case arises after PageDown scrolls to ShiwakeDataView.Count.
            If Me.ShiwakeDataView Is Nothing OrElse Me.ShiwakeDataView.Count = 0 OrElse
               Me.ShiwakeDataView.Count <= CurrentDenpyoIndex Then
                Return Nothing
            End If
            Return CType(ShiwakeDataView(CurrentDenpyoIndex).Row, CZaiChoboInfoData.C_ZaiChoboInfoRow)
        End Get
    End Property

    ''' <summary>
    ''' 仕訳リストシート
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Protected Overrides ReadOnly Property dgdShiwakeList() As Framework.UI.JalnorexMultiRowSheetEx
        Get
            ' The base class reaches the journal multi-row sheet through this override.
            Return Me.dgdShiwakeDenpyo
        End Get
    End Property

    ''' <summary>
    ''' 仕訳リスト
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Protected Overrides Property ShiwakeDataView() As System.Data.DataView
        Get
            ' The backing field is cleared in Disposed.
            Return Me.m_shiwakeDataView
        End Get
        Set(ByVal value As System.Data.DataView)
            Me.m_shiwakeDataView = value
        End Set
    End Property
#End Region

#Region "フォームのイベント"
    ''' <summary>
    ''' フォームロード
    ''' </summary>
    ''' <param name="sender">System.Object</param>
    ''' <param name="e">System.EventArgs</param>
    ''' <remarks></remarks>
    Private Sub frmZaiSwSuitochoInput_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Try
            ' Skips all runtime setup when the form is hosted by the designer.
            If Me.DesignMode Then
                Return
            End If

            ' On an exclusion error or a query-notification error, Load stops here. The Finally
            ' block still sets isMainLoaded.
            If MyBase.IsExclusionError OrElse Me.ShiwakeInputBaseDataHolder.OtherUserUpdateData.IsQueryNotificationError Then
                Return
            End If

            ''↓↓　2014/07/04 クエリ通知対応 ADD START　↓↓
            column1Width = Me.dgdShiwakeDenpyo.GetColumnWidth(1)
            ' Records the widths of sheet columns 1 to 3 into fields on every load that passes the
            ' checks above.
            column2Width = Me.dgdShiwakeDenpyo.GetColumnWidth(2)
            column3Width = Me.dgdShiwakeDenpyo.GetColumnWidth(3)

            Me.RensoTekiyoGuide.FixMode = True

            ' The owner form is kept so that the Closed handler can close it when this form was
            ' not opened from journal input.
            myOwnerForm = FormController.Instance.FindParentForm(Me)

            ' The whole colour block runs only when isFormColorChange is set. It applies the
            ' base-class colour scheme to panels, child controls, guides and the journal sheet.
            If isFormColorChange Then

                Me.BackColor = MyBase.formBackColor

                Me.pnlBaseUserArea.BackColor = MyBase.formBackColor
                Me.pnlBaseList.BackColor = MyBase.formBackColor
                Me.pnlBaseImplantGuide.BackColor = MyBase.formBackColor

                For Each ctrl As Object In pnlBaseUserArea.Controls
                    Me.ctrlChangeColor(ctrl)
                Next

                For Each ctrl As Object In pnlInputArea.Controls
                    ' txtShohizeigaku is skipped so that ctrlChangeColor does not restyle it with
                    ' the rest of the input area.
                    If ctrl Is txtShohizeigaku Then
                        Continue For
                    End If
                    Me.ctrlChangeColor(ctrl)
                Next

                For Each ctrl As Object In Me.Controls
                    Me.ctrlChangeColor(ctrl)
                Next

                For Each ctrl As Object In Me.pnlBaseInput.Controls
                    Me.ctrlChangeColor(ctrl)
                Next

                For Each ctrl As Object In Me.pnlUnderStatus.Controls
                    Me.ctrlChangeColor(ctrl)
                Next

                Me.lblAdditionalInfoInput.Appearance.BackColorDisabled = MyBase.formDisabledBackColor

                ' Only when ShiwakeColor equals "2" is the additional-info label's foreground
                ' forced to white.
                If ShiwakeInputBaseDataHolder.ShiwakeColor.Equals("2") Then
                    Me.lblAdditionalInfoInput.Appearance.ForeColor = System.Drawing.Color.White
                End If

                Me.ctrlChangeColor(GetsujiSelector1)

                Me.lblChobo.Appearance.BackColor = MyBase.formBackColor
                Me.lblChoboHaihun.Appearance.BackColor = MyBase.formBackColor

                Me.uclShiwakeJishoLabel.BackColor = MyBase.formBackColor
                Me.uclShiwakeJishoLabel.ForeColor = MyBase.formForeColor
                Me.uclShiwakeJishoLabelNumber.BackColor = MyBase.formBackColor
                Me.uclShiwakeJishoLabelNumber.ForeColor = MyBase.formForeColor
                Me.ctrlChangeColor(Me.uclShiwakeJisho)
                Me.ctrlChangeColor(Me.uclShiwakeJisho.lblSelectDenpyoNumber)
                Me.uclShiwakeJisho.lblSelectDenpyoNumber.Appearance.BackColor = MyBase.formBackColor

                Me.lblSelectDenpyoNumber.BackColor = MyBase.formBackColor
                Me.lblSelectDenpyoNumber.ForeColor = MyBase.formForeColor

                Me.lblShiwakeStackerNumber.BackColor = MyBase.formBackColor
                Me.lblShiwakeStackerNumber.ForeColor = MyBase.formForeColor
                Me.ctrlChangeColor(Me.uclShiwakeStackerEditor)
                Me.ctrlChangeColor(Me.uclShiwakeStackerEditor.lblSelectDenpyoNumber)
                Me.uclShiwakeStackerEditor.lblSelectDenpyoNumber.Appearance.BackColor = MyBase.formBackColor

                Me.linChobo.Visible = False

                Me.txtKamokuHyojiName.DisabledForeColor = MyBase.formForeColor
                Me.txtHojoHyojiName.DisabledForeColor = MyBase.formForeColor

                Me.lblZeiGakuShiwakeAutoKbn.Appearance.BackColor = MyBase.formBackColor
                Me.lblRenzokuSearch.Appearance.BackColor = MyBase.formBackColor

                Me.txtKessanKbn.Appearance.BackColor = MyBase.formBackColor
                Me.txtKessanKbn.Appearance.BackColorDisabled = MyBase.formBackColor

                Me.lblInfo.Appearance.ForeColor = MyBase.formForeColor

                If MainInputKbn Then
                    Me.uclShoriSettei.BackColor = MyBase.formBackColor
                    Me.uclShoriSettei.ForeColor = MyBase.formForeColor
                End If

                ' 2015/12/22 [RQ2015-00007-005対応] ADD START
                '補助項目エリアに表示されるガイド表示エディタの文字色と背景色を変更する
                KamokuGuide.ChangeColor(MyBase.formBackColor, MyBase.formForeColor, MyBase.formSingleBorderColor, LabelBackColor)
                HojoGuide.ChangeColor(MyBase.formBackColor, MyBase.formForeColor, MyBase.formSingleBorderColor, LabelBackColor)
                BumonGuide.ChangeColor(MyBase.formBackColor, MyBase.formForeColor, MyBase.formSingleBorderColor, LabelBackColor)
                ShohizeiGuide.ChangeColor(MyBase.formBackColor, MyBase.formForeColor, MyBase.formSingleBorderColor, LabelBackColor)
                RensoTekiyoGuide.ChangeColor(MyBase.formBackColor, MyBase.formForeColor, MyBase.formSingleBorderColor, LabelBackColor)
                KeyTekiyoGuide.ChangeColor(MyBase.formBackColor, MyBase.formForeColor, MyBase.formSingleBorderColor, LabelBackColor)
                CodeTekiyoGuide.ChangeColor(MyBase.formBackColor, MyBase.formForeColor, MyBase.formSingleBorderColor, LabelBackColor)
                TorihikisakiGuide.ChangeColor(MyBase.formBackColor, MyBase.formForeColor, MyBase.formSingleBorderColor, LabelBackColor)
                TannitsuJishoGuide.ChangeColor(MyBase.formBackColor, MyBase.formForeColor, MyBase.formSingleBorderColor, LabelBackColor)
                ShiwakeStackerGuide.ChangeColor(MyBase.formBackColor, MyBase.formForeColor, MyBase.formSingleBorderColor, MyBase.formLabelBackColor)
                ' 2015/12/22 [RQ2015-00007-005対応] ADD END

                '仕訳リストシートの色づけ設定
                Me.dgdShiwakeDenpyo.AlterLineColor = False
                ' Turning off alternating line colours and passing an empty row-colour pattern
                ' gives every row the same background. With UseReverseColor off, focus uses the
                ' form colours set on the following lines.
                Me.dgdShiwakeDenpyo.MRowColorPattern = New Color() {}
                Me.dgdShiwakeDenpyo.SingleBorderColor = MyBase.formSingleBorderColor
                Me.dgdShiwakeDenpyo.FocusForeColor = MyBase.formForeColor
                Me.dgdShiwakeDenpyo.FocusBackColor = MyBase.formBackColor
                Me.dgdShiwakeDenpyo.GrayAreaColor = Me.BackColor
                Me.dgdShiwakeDenpyo.UseReverseColor = False
                Me.dgdShiwakeDenpyo.ActiveBorder = New GrapeCity.Win.ElTabelle.BorderLine(MyBase.formShiwakeActiveBorderColor, GrapeCity.Win.ElTabelle.BorderLineStyle.ThickOutlineLine)

                ''↓↓2014/06/25 クエリー通知対応(初版) ADD START　↓↓
                uclInputBaseFixGuide.ContentBackColor = MyBase.formBackColor
                uclInputBaseFixGuide.ContentBorderColor = MyBase.formSingleBorderColor
                Me.uclInputBaseFixGuide.ForeColor = MyBase.formForeColor
                ''↑↑2014/06/25 クエリー通知対応(初版) ADD END　↑↑
            End If

            '↑↑　2014/07/04 クエリ通知対応 ADD END　↑↑

            Me.uclInputBaseFixGuide.FixGuideExclusionControlNames.Add("dgdShiwakeDenpyo")

            ' Each list is selected by an element-identification string that carries its own
            ' single quotes inside the literal. Disposed clears all four lists.
            Me.kamokuListGenkin = ZaiFwUIUtil.GetKamokuDataByYosoShikibetsuID("'RangeGenkin'", Me.YosoShikibetsuData, Me.KanjoKamoku)
            Me.kamokuListYokin = ZaiFwUIUtil.GetKamokuDataByYosoShikibetsuID("'RangeYokin'", Me.YosoShikibetsuData, Me.KanjoKamoku)
            Me.kamokuListUrikakekin = ZaiFwUIUtil.GetKamokuDataByYosoShikibetsuID("'RangeUrikakekin'", Me.YosoShikibetsuData, Me.KanjoKamoku)
            Me.kamokuListKaikakekin = ZaiFwUIUtil.GetKamokuDataByYosoShikibetsuID("'Rangekaikakekin'", Me.YosoShikibetsuData, Me.KanjoKamoku)

            ' Cells are initialised before any data is read, and the progress display then
            ' advances in fixed steps (40, 50, 60, 70, 100).
            Me.dgdShiwakeDenpyo.Controller.InitCell()
            Me.ProgressValue(40)

            ' A DataHolder handed in by the caller takes priority. Only when it is absent is data
            ' read from the database, followed by the period-selector setup.
            If Me.DataHolder IsNot Nothing Then

                '共通クラス取得
                GetDataFromDataHolder()

            Else

                '画面処理
                Me.GetDataFromDataBase()
                Me.ProgressValue(50)
                ' Blocks until InitDataThread finishes, because BasicInfoData is read on the
                ' following lines. The thread reference is then dropped.
                Me.InitDataThread.Join()
                Me.InitDataThread = Nothing
                Me.ProgressValue(60)

                ' When TsukijiKbn is "2", the period selector starts on the yearly item. This
                ' happens only on the database path.
                If Me.BasicInfoData.M_ZaiBasicInfo(0).TsukijiKbn = "2" Then
                    MyBase.GetsujiSelector1.ComboSelectItem = ShoritsukiKbnStringNenji
                End If

                Me.WriteGetsujiSelectorData()
            End If

            ''FormExpansionTypeが普通で、一覧の行数が少ない場合，
            ''デフォルトより多く行数を確保する。
            Select Case MyBase.FormExpansionType
                ' Only NoExpansion is handled. If the list panel is under 120 pixels tall, the
                ' guide area is set to 224 pixels; other expansion types keep their layout.
                Case ZaiFwShiwakeInputBaseDataHolder.EnumExpansionType.NoExpansion
                    '仕訳リストエリアが小さい場合
                    If Me.pnlBaseList.Height < 120 Then
                        '仕訳ガイドエリア部分を大きくする
                        Me.pnlBaseImplantGuide.Height = 224
                    End If
            End Select

            Me.InitMenuItem()
            Me.ProgressValue(70)

            ''仕訳ガイド用部品のVisibleをFalseにする
            Me.ChangeImplantGuideArea(False)

            ' ValidDate is taken from UserContext.Komonsaki.ToJigyoNendo on every load.
            Me.ValidDate = UserContext.Komonsaki.ToJigyoNendo
            Me.SetSF10LabelVisible()

            Me.ProgressValue(100)
            Me.ProgressClose()
            ' Set only at this point, so a failure anywhere above leaves re-binding in its prior
            ' state.
            Me.IsReBindEnable = True

            '2011/04/27 Add Start
            InitForm()

            ''↓↓　2013/06/27 ADD START　↓↓
            If Me.IsOptionLicence("VerR07") Then
                ' The extra list-menu deletions apply only when IsOptionLicence returns True for
                ' the checked option.
                SetShiwakeListMenuDeletes()
            End If
            ''↑↑　2013/06/27 ADD END　↑↑

            beforeKiKbn = KiKbn
            '2011/04/27 Add End

        Catch ex As Exception
            ' Exceptions are reported in a dialog and the form stays open, partly initialised.
            UIUtil.ShowErrorMessage("画面読込時に例外が発生しました。", ex, Windows.Forms.MessageBoxButtons.OK, Windows.Forms.MessageBoxIcon.Error, False)
        Finally
            ' Runs after a normal finish, an early return or an exception, so isMainLoaded is
            ' always True once Load exits.
            isMainLoaded = True
        End Try
    End Sub

    ''' <summary>
    ''' フォーム表示
    ''' </summary>
    ''' <remarks></remarks>
    Public Overrides Sub FormOpend()
        ' Resets the sheet-size-changed flag each time the form is shown.
        m_mRowSheetSizeChanged = False

    End Sub

    ''' <summary>
    ''' フォーム終了時
    ''' </summary>
    ''' <param name="sender">System.Object</param>
    ''' <param name="e">System.ComponentModel.CancelEventArgs</param>
    ''' <remarks></remarks>
    Private Sub frmZaiSwSuitochoInput_Closing(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing

        ' The incoming Cancel value is saved and then reset to False, so this handler alone
        ' decides whether closing proceeds.
        Try
            '↓↓　2014/01/24 多言語対応 ADD START　↓↓
            Dim isCanceled As Boolean = e.Cancel

            e.Cancel = False

            ' In the error states nothing is written. Exclusion is released only for a
            ' query-notification error, not an exclusion error, and only when opened as main or
            ' sub input.
            If MyBase.IsExclusionError OrElse Me.ShiwakeInputBaseDataHolder.OtherUserUpdateData.IsQueryNotificationError Then
                If Not MyBase.IsExclusionError Then
                    If Me.MainInputKbn OrElse Me.SubInputKbn Then
                        ReleaseExclusion()
                    End If
                End If
                Return
            End If
            'MSG0012は表示しないで画面を閉じる
            If Not Me.IsSilentClose Then
                ' A silent close skips writing entirely. Otherwise, if the close was already
                ' cancelled, it stays cancelled; if not, pending input is written and the balance
                ' check runs.
                If isCanceled = False Then

                    '登録処理を行う
                    Me.WriteDB(False)

                    '前伝票の残高と最終残高の比較
                    If Me.ShokutiZandakaCheck() Then
                        ' When ShokutiZandakaCheck returns True, the close is cancelled after the
                        ' write has already happened. Exclusion is then kept, and the
                        ' consumption-tax check does not run.
                        e.Cancel = True
                    Else
                        If Me.MainInputKbn OrElse Me.SubInputKbn Then
                            Me.ShohizeiKentoJohoKazeiGyoshaCheck()
                            ReleaseExclusion()
                        End If
                    End If

                Else
                    e.Cancel = True
                End If

            End If

            ''仕訳ガイド用部品からインスタンスの参照を解放する
            If Not e.Cancel Then
                ' Guide references are released only when closing proceeds, so a cancelled close
                ' leaves the guides usable.
                Me.ReleaseImplantGuideInstance()
            End If
            '↑↑　2014/01/24 多言語対応 ADD END　↑↑

        Catch ex As Exception
            ' Cancel was reset to False earlier, so an exception in WriteDB or in the checks still
            ' lets the form close, after this message.
            UIUtil.ShowErrorMessage("画面終了時に例外が発生しました", ex)

        End Try

    End Sub

    ''' <summary>
    ''' フォーム終了後（フォームが閉じた時）
    ''' </summary>
    ''' <param name="sender">System.Object</param>
    ''' <param name="e">System.EventArgs</param>
    ''' <remarks></remarks>
    Private Sub frmZaiSwSuitochoInput_Closed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Closed

        Try
            ' Set first, before the early return, so that Disposed can tell that Closed ran.
            isClosedEnd = True

            If MyBase.IsExclusionError OrElse
                          Me.ShiwakeInputBaseDataHolder.OtherUserUpdateData.IsQueryNotificationError Then
                Return
            End If

            'MSG0012は表示しないで画面を閉じる
            If Not Me.IsSilentClose Then

                ' When the form is opened neither as main nor as sub input, the owner form
                ' captured in Load is closed together with it.
                If Not Me.MainInputKbn AndAlso Not Me.SubInputKbn Then

                    ''仕訳入力から起動された時以外は、メニューから開いた時は呼び出し元を閉じる
                    myOwnerForm.Close()

                End If

            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面終了後に例外が発生しました", ex)

        End Try

    End Sub

    ''' <summary>
    ''' Clears references only if the Closed handler ran; disposal without a prior close leaves
    ''' every field untouched.
    ''' </summary>
    Private Sub frmZaiSwSuitochoInput_Disposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Disposed

        If Not isClosedEnd Then
            Return
        End If

        ' Drops the data views, holders, account lists, owner form and cached selections so they
        ' are not kept alive through this form.
        Me.m_shiwakeDataView = Nothing
        Me.m_holderInputSettei = Nothing
        Me.m_holderKinoSelect = Nothing
        Me.m_holderMotochoNikkichoCommon = Nothing
        Me.m_holderKamokuInput = Nothing
        Me.m_holderHojoInput = Nothing
        Me.m_holderTekiyoInput = Nothing
        Me.holderShiwakeListZaimu2 = Nothing
        Me.m_rowChoboKamoku = Nothing
        Me.myOwnerForm = Nothing
        Me.kamokuListGenkin = Nothing
        Me.kamokuListYokin = Nothing
        Me.kamokuListUrikakekin = Nothing
        Me.kamokuListKaikakekin = Nothing
        Me.jigyoNendoData = Nothing
        Me.myProgress = Nothing
        Me.beforeInputKbn = Nothing
        Me.choboInputKbn = Nothing
        Me.choboZeiritsuKbn = Nothing
        Me.choboKazeiKbn = Nothing
        Me.choboSeikyuKbn = Nothing

    End Sub
#End Region

    ''' <summary>
    ''' キー押下処理
    ''' </summary>
    ''' <param name="sender">System.Object</param>
    ''' <param name="e">System.Windows.Forms.KeyEventArgs</param>
    ''' <remarks></remarks>
    Private Sub frmZaiSwSuitochoInput_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown

        Try
            ' Any Ctrl combination is ignored here and left for other handlers.
            If e.Control Then
                Return
            End If

            Select Case e.KeyCode
                Case Keys.PageDown
                    '******************************************************
                    '*
                    '* 次の仕訳へ (次の画面分進む）
                    '*
                    '******************************************************

                    If Not HasShiwakeListData() Then
                        ' With an empty list the key is returned without setting Handled.
                        Return
                    End If

                    ' Moves by the visible row count minus 2, so two rows of the old page stay in
                    ' view. Example: index 10 with 12 visible rows gives 20; with Count 15, that
                    ' is clamped to ScrollDenpyo(15), one past the last row.
                    Dim denpyoIndex As Integer = Me.CurrentDenpyoIndex + (GetDispRowCount() - 2)

                    ' If the target is 0 or negative, which is possible with fewer than two
                    ' visible rows at index 0, nothing scrolls, but the key is still marked
                    ' handled.
                    If 0 < denpyoIndex AndAlso denpyoIndex < ShiwakeDataView.Count Then
                        ScrollDenpyo(denpyoIndex)
                    ElseIf ShiwakeDataView.Count <= denpyoIndex Then
                        ScrollDenpyo(ShiwakeDataView.Count)
                    End If

                    e.Handled = True

                Case Keys.PageUp
                    '******************************************************
                    '*
                    '* 前の仕訳へ (前の画面分戻る）
                    '*
                    '******************************************************

                    If Not HasShiwakeListData() Then
                        Return
                    End If

                    ' Moves back by a full page. Example: index 5 with 12 visible rows gives -7,
                    ' which is clamped to row 0.
                    Dim denpyoIndex As Integer = Me.CurrentDenpyoIndex - GetDispRowCount()

                    If 0 <= denpyoIndex AndAlso denpyoIndex < ShiwakeDataView.Count Then
                        ScrollDenpyo(denpyoIndex)
                    ElseIf denpyoIndex < 0 Then
                        ScrollDenpyo(0)
                    End If

                    e.Handled = True

            End Select

        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面でキーを押下した時に例外が発生しました。", ex)

        End Try

    End Sub

#Region "メニューバー"
    ''' <summary>
    ''' メニューバー「試算表（勘定集計）画面」クリック時の処理
    ''' </summary>
    ''' <param name="sender">System.Object</param>
    ''' <param name="e">System.EventArgs</param>
    ''' <remarks></remarks>
    Private Sub frmZaiSwSuitochoInput_mnuKcGokeiZandaka1ItemClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.mnuKcGokeiZandaka1ItemClick

        ' Pending input is written first, so the trial balance screen sees it.
        Try

            'まず登録処理をする
            Me.WriteDB(False)

            Me.CloseShiwakeStackerGuide()

            Dim kessanKbn As String
            ' Monthly selection with ToTsuki 13 gives "1", monthly with any other end month gives
            ' "0", and any non-monthly selection gives "1". For example, monthly with ToTsuki 9
            ' gives "0".
            If Me.GetsujiSelector1.ComboSelectItem.Equals(ShoritsukiKbnStringGetsuji) Then
                '期末月 == 月次残高の場合
                If Me.ToTsuki = 13 Then
                    kessanKbn = "1"
                Else
                    kessanKbn = "0"
                End If
            Else
                '処理月 < 期末月 年次残高の場合
                kessanKbn = "1"
            End If

            '連携データ作成　2013/03/29 Add Start
            Dim holderSangyoHyojiShiji As New ZaiSwShisanhyoKanjoShukeiHolder
            ' A fresh common holder replaces the field on each click, with IsModified False and no
            ' modified serial number.
            m_holderMotochoNikkichoCommon = New ZaiSwMotochoNikkichoCommonHolder
            holderBasicCheck = New ZaiFwBasicCheckHolder

            m_holderMotochoNikkichoCommon.KiKbn = KiKbn
            m_holderMotochoNikkichoCommon.YukoFromTsuki = YukoFromTsuki
            m_holderMotochoNikkichoCommon.YukoToTsuki = YukoToTsuki
            m_holderMotochoNikkichoCommon.BasicCheck = holderBasicCheck
            m_holderMotochoNikkichoCommon.CurrentFormName = "frmZaiSwShisanhyoKanjoShukei"
            m_holderMotochoNikkichoCommon.IsKcMode = False
            m_holderMotochoNikkichoCommon.IsModified = False
            m_holderMotochoNikkichoCommon.ModifiedSerialNumber = Nothing

            holderSangyoHyojiShiji.CommonData = m_holderMotochoNikkichoCommon
            holderSangyoHyojiShiji.FromTsuki = FromTsuki
            holderSangyoHyojiShiji.ToTsuki = ToTsuki
            ' -1 is passed when no account or sub-account is selected.
            holderSangyoHyojiShiji.KamokuNaibuID = ChoboKamokuNaibuId
            holderSangyoHyojiShiji.HojoNaibuID = ChoboHojoNaibuId
            holderSangyoHyojiShiji.KessanKbn = kessanKbn

            ' The holder goes into ShiwakeInputBaseDataHolder.DataHolder, which OpenReplace passes
            ' to the next screen.
            Me.ShiwakeInputBaseDataHolder.DataHolder = holderSangyoHyojiShiji
            '連携データ作成　2013/03/29 Add End

            'ガイドの状態を記憶
            Me.ProtectGuideState()

            ' The daily and consecutive-month summary holders are reset, so the next screen does
            ' not inherit earlier ones.
            m_holderHibetsushukei = New ZaiSwHibetsushukeiHolder
            m_holderRengetsuShukei = New ZaiSwKamokubetsuRengetsuShukeiHolder

            ' Replaces this form with the trial balance screen. Any exception up to this point
            ' leaves this form open and shows a message.
            FormController.Instance.OpenReplace("frmZaiSwShisanhyoKanjoShukei", Me, Me.ShiwakeInputBaseDataHolder)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("メニューバー「試算表（勘定集計）画面」クリック時に例外が発生しました。", ex)
        End Try

    End Sub

    ''' <summary>
    ''' メニューバー「日記帳画面」クリック時の処理
    ''' </summary>
    ''' <param name="sender">System.Object</param>
    ''' <param name="e">System.EventArgs</param>
    ''' <remarks></remarks>
    Private Sub frmZaiSwSuitochoInput_mnuSwNikkichoInputItemClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.mnuSwNikkichoInputItemClick

        Try
            'まず登録処理をする
            Me.WriteDB(False)

            Me.CloseShiwakeStackerGuide()

            ' The same object becomes both the common field and CommonData below. Setting values
            ' through CommonData therefore also fills m_holderMotochoNikkichoCommon.
            m_holderMotochoNikkichoCommon = New ZaiSwMotochoNikkichoCommonHolder
            m_holderMotochoNikkichoCommon.IsKcMode = False
            holderBasicCheck = New ZaiFwBasicCheckHolder

            Dim holderNikkichoHyojiShiji As New ZaiSwNikkichoHyojiShijiHolder
            holderNikkichoHyojiShiji.CommonData = m_holderMotochoNikkichoCommon
            holderNikkichoHyojiShiji.CommonData.YukoFromTsuki = YukoFromTsuki
            holderNikkichoHyojiShiji.CommonData.YukoToTsuki = YukoToTsuki
            holderNikkichoHyojiShiji.CommonData.BasicCheck = holderBasicCheck
            holderNikkichoHyojiShiji.CurrentFormName = "frmZaiSwNikkichoHyojiShiji"

            ' Here KiKbn and the account IDs go on the display holder itself; the trial-balance
            ' handler puts KiKbn on the common holder instead.
            holderNikkichoHyojiShiji.KiKbn = KiKbn
            holderNikkichoHyojiShiji.FromTsuki = FromTsuki
            holderNikkichoHyojiShiji.ToTsuki = ToTsuki
            holderNikkichoHyojiShiji.ChoboKamokuNaibuID = ChoboKamokuNaibuId
            holderNikkichoHyojiShiji.ChoboHojoNaibuID = ChoboHojoNaibuId
            holderNikkichoHyojiShiji.IsModified = False
            holderNikkichoHyojiShiji.ModifiedSerialNumber = Nothing

            Me.ShiwakeInputBaseDataHolder.DataHolder = holderNikkichoHyojiShiji

            'ガイドの状態を記憶
            Me.ProtectGuideState()

            m_holderHibetsushukei = New ZaiSwHibetsushukeiHolder
            m_holderRengetsuShukei = New ZaiSwKamokubetsuRengetsuShukeiHolder

            ' Consecutive search is switched off before leaving; the trial-balance handler does
            ' not do this.
            IsRenzokuSearch = False

            FormController.Instance.OpenReplace("frmZaiSwNikkichoHyojiShiji", Me, Me.ShiwakeInputBaseDataHolder)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("メニューバー「日記帳画面」クリック時に例外が発生しました。", ex)
        End Try

    End Sub

    ''' <summary>
    ''' メニューバー「元帳画面」クリック時の処理
    ''' </summary>
    ''' <param name="sender">System.Object</param>
    ''' <param name="e">System.EventArgs</param>
    ''' <remarks></remarks>
    Private Sub frmZaiSwSuitochoInput_mnuSwMotochoInputItemClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.mnuSwMotochoInputItemClick

        Try
            'まず登録処理をする
            Me.WriteDB(False)

            Me.CloseShiwakeStackerGuide()

            ' Same setup as the diary handler: the common holder is shared through CommonData, and
            ' KiKbn and the IDs go on the display holder.
            m_holderMotochoNikkichoCommon = New ZaiSwMotochoNikkichoCommonHolder
            m_holderMotochoNikkichoCommon.IsKcMode = False
            holderBasicCheck = New ZaiFwBasicCheckHolder

            Dim holderMotochoHyojiShiji As New ZaiSwMotochoHyojiShijiHolder
            holderMotochoHyojiShiji.CommonData = m_holderMotochoNikkichoCommon
            holderMotochoHyojiShiji.CommonData.YukoFromTsuki = YukoFromTsuki
            holderMotochoHyojiShiji.CommonData.YukoToTsuki = YukoToTsuki
            holderMotochoHyojiShiji.CommonData.BasicCheck = holderBasicCheck
            holderMotochoHyojiShiji.CurrentFormName = "frmZaiSwMotochoHyojiShiji"

            holderMotochoHyojiShiji.KiKbn = KiKbn
            holderMotochoHyojiShiji.FromTsuki = FromTsuki
            holderMotochoHyojiShiji.ToTsuki = ToTsuki
            holderMotochoHyojiShiji.KamokuNaibuID = ChoboKamokuNaibuId
            holderMotochoHyojiShiji.HojoNaibuID = ChoboHojoNaibuId
            holderMotochoHyojiShiji.IsModified = False
            holderMotochoHyojiShiji.ModifiedSerialNumber = Nothing

            Me.ShiwakeInputBaseDataHolder.DataHolder = holderMotochoHyojiShiji

            'ガイドの状態を記憶
            Me.ProtectGuideState()

            m_holderHibetsushukei = New ZaiSwHibetsushukeiHolder
            m_holderRengetsuShukei = New ZaiSwKamokubetsuRengetsuShukeiHolder

            ' As in the diary handler, consecutive search is turned off before the screen is
            ' replaced.
            IsRenzokuSearch = False

            FormController.Instance.OpenReplace("frmZaiSwMotochoHyojiShiji", Me, Me.ShiwakeInputBaseDataHolder)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("メニューバー「元帳画面」クリック時に例外が発生しました。", ex)

        End Try

    End Sub

    ''' <summary>
    ''' メニューバー「仕訳連続検索」クリック時の処理
    ''' </summary>
    ''' <param name="sender">System.Object</param>
    ''' <param name="e">System.EventArgs</param>
    ''' <remarks></remarks>
    Private Sub frmZaiSwSuitochoInput_mnuSwRenzokuSearchItemClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.mnuSwRenzokuSearchItemClick

        Try

            ' All consecutive-search handling is delegated; this handler only turns any exception
            ' into a message.
            Me.CallRenzokuSearchShiji()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("メニューバー「仕訳連続検索」クリック時に例外が発生しました。", ex)

        End Try

    End Sub
#End Region

End Class
