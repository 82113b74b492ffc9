' A page for entering and correcting associative summary entries (連想摘要) for one account code,
' placed inside a parent frmZaiMsTekiyoInput page. InitializeComponent lays out the account code
' editor, a pair of radio buttons choosing horizontal or vertical cursor movement, a multi-row
' grid and a tax category guide bound to that grid. Load copies shared data from the parent's
' ResultData and properties into this page's fields, sets up grid key handling, initializes the
' guide and then calls FrmEnableFalse. Page selection hooks set SF9 and decide whether to call
' PageSave, and the account code's Enter and Leave events switch SF2 and SF3 on and off.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.UI

Partial Public Class frmZaiMsRensoTekiyoInput
    Inherits Jalnorex.Ixvorio.Framework.UI.TreePageBase2

    '注意: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmZaiMsRensoTekiyoInput))
        Dim uclKazeiKbnInvalidCheck_InvalidKazeiKbnUseSettingData As Jalnorex.Ixvorio.Zai.Fw.Data.ZaiFwInvalidKazeiKbnUseSettingData = New Jalnorex.Ixvorio.Zai.Fw.Data.ZaiFwInvalidKazeiKbnUseSettingData()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim SheetToolTipDataCollection1 As Jalnorex.Ixvorio.Framework.Data.SheetToolTipDataCollection = New Jalnorex.Ixvorio.Framework.Data.SheetToolTipDataCollection()
        Me.lblFrmTitle = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.gpbRensoTekiyo = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox()
        Me.pnlRensoTekiyo = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.lblKamokuName = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.uclKamoku = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.uclCursorIdoSettei = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.uclKamokuCode = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwKamokuIDTextEditor()
        Me.pnlCursorIdoSettei = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.optCursorIdoSettei1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optCursorIdoSettei0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.dgdRensoTekiyo = New Jalnorex.Ixvorio.Framework.UI.JalnorexMultiRowSheetEx()
        Me.uclFixGuide = New Jalnorex.Ixvorio.Framework.UI.JalnorexFixGuide()
        Me.guiKazeiKbnGuide = New Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwKazeiKbnGuide()
        CType(Me.gpbRensoTekiyo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbRensoTekiyo.SuspendLayout()
        Me.pnlRensoTekiyo.SuspendLayout()
        Me.pnlCursorIdoSettei.SuspendLayout()
        CType(Me.dgdRensoTekiyo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnAffirmation
        '
        Me.btnAffirmation.ExecuteEnterClick = False
        Me.btnAffirmation.Location = New System.Drawing.Point(735, 547)
        Me.btnAffirmation.TabIndex = 3
        '
        'lblFrmTitle
        '
        Me.lblFrmTitle.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblFrmTitle.Font = New System.Drawing.Font("MS UI Gothic", 11.0!, System.Drawing.FontStyle.Bold)
        Me.lblFrmTitle.Location = New System.Drawing.Point(8, 8)
        Me.lblFrmTitle.Name = "lblFrmTitle"
        Me.lblFrmTitle.Size = New System.Drawing.Size(140, Me.GridMinimumRowCount)
        Me.lblFrmTitle.TabIndex = 6
        Me.lblFrmTitle.Text = "連想摘要登録・訂正"
        '
        'gpbRensoTekiyo
        '
        Me.gpbRensoTekiyo.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbRensoTekiyo.Controls.Add(Me.pnlRensoTekiyo)
        Me.gpbRensoTekiyo.Font = New System.Drawing.Font("MS UI Gothic", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance1.ForeColor = System.Drawing.Color.Blue
        Me.gpbRensoTekiyo.HeaderAppearance = Appearance1
        Me.gpbRensoTekiyo.Location = New System.Drawing.Point(8, 30)
        Me.gpbRensoTekiyo.MaximumSize = New System.Drawing.Size(954, 999999)
        Me.gpbRensoTekiyo.Name = "gpbRensoTekiyo"
        Me.gpbRensoTekiyo.Size = New System.Drawing.Size(831, 491)
        Me.gpbRensoTekiyo.TabIndex = 0
        Me.gpbRensoTekiyo.Text = "連想摘要"
        '
        'pnlRensoTekiyo
        '
        Me.pnlRensoTekiyo.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlRensoTekiyo.Controls.Add(Me.lblKamokuName)
        Me.pnlRensoTekiyo.Controls.Add(Me.uclKamoku)
        Me.pnlRensoTekiyo.Controls.Add(Me.uclCursorIdoSettei)
        Me.pnlRensoTekiyo.Controls.Add(Me.uclKamokuCode)
        Me.pnlRensoTekiyo.Controls.Add(Me.pnlCursorIdoSettei)
        Me.pnlRensoTekiyo.Controls.Add(Me.dgdRensoTekiyo)
        Me.pnlRensoTekiyo.Location = New System.Drawing.Point(3, 19)
        Me.pnlRensoTekiyo.Name = "pnlRensoTekiyo"
        Me.pnlRensoTekiyo.Size = New System.Drawing.Size(825, 469)
        Me.pnlRensoTekiyo.TabIndex = 0
        '
        'lblKamokuName
        '
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblKamokuName.Appearance = Appearance2
        Me.lblKamokuName.Location = New System.Drawing.Point(137, 1)
        Me.lblKamokuName.Name = "lblKamokuName"
        Me.lblKamokuName.Size = New System.Drawing.Size(128, Me.GridMinimumRowCount)
        Me.lblKamokuName.TabIndex = 1
        '
        'uclKamoku
        '
        Me.uclKamoku.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclKamoku.Location = New System.Drawing.Point(12, 1)
        Me.uclKamoku.Name = "uclKamoku"
        Me.uclKamoku.Size = New System.Drawing.Size(73, Me.GridMinimumRowCount)
        Me.uclKamoku.TabIndex = 3
        Me.uclKamoku.TabStop = False
        Me.uclKamoku.Text = "科目コード"
        '
        'uclCursorIdoSettei
        '
        Me.uclCursorIdoSettei.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uclCursorIdoSettei.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclCursorIdoSettei.Location = New System.Drawing.Point(518, 1)
        Me.uclCursorIdoSettei.Name = "uclCursorIdoSettei"
        Me.uclCursorIdoSettei.Size = New System.Drawing.Size(128, Me.GridMinimumRowCount)
        Me.uclCursorIdoSettei.TabIndex = 1
        Me.uclCursorIdoSettei.TabStop = False
        Me.uclCursorIdoSettei.Text = "カーソル移動設定"
        '
        'uclKamokuCode
        '
        Me.uclKamokuCode.GuideData = Nothing
        Me.uclKamokuCode.Location = New System.Drawing.Point(89, 1)
        Me.uclKamokuCode.Modified = False
        Me.uclKamokuCode.Name = "uclKamokuCode"
        Me.uclKamokuCode.Size = New System.Drawing.Size(40, Me.GridMinimumRowCount)
        Me.uclKamokuCode.TabIndex = 0
        '
        'pnlCursorIdoSettei
        '
        Me.pnlCursorIdoSettei.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlCursorIdoSettei.Controls.Add(Me.optCursorIdoSettei1)
        Me.pnlCursorIdoSettei.Controls.Add(Me.optCursorIdoSettei0)
        Me.pnlCursorIdoSettei.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlCursorIdoSettei.Location = New System.Drawing.Point(648, 1)
        Me.pnlCursorIdoSettei.Name = "pnlCursorIdoSettei"
        Me.pnlCursorIdoSettei.Size = New System.Drawing.Size(168, Me.GridMinimumRowCount)
        Me.pnlCursorIdoSettei.TabIndex = 1
        '
        'optCursorIdoSettei1
        '
        Me.optCursorIdoSettei1.Location = New System.Drawing.Point(88, 0)
        Me.optCursorIdoSettei1.Name = "optCursorIdoSettei1"
        Me.optCursorIdoSettei1.Size = New System.Drawing.Size(72, Me.GridMinimumRowCount)
        Me.optCursorIdoSettei1.TabIndex = 1
        Me.optCursorIdoSettei1.Text = "縦移動"
        '
        'optCursorIdoSettei0
        '
        Me.optCursorIdoSettei0.Checked = True
        Me.optCursorIdoSettei0.Location = New System.Drawing.Point(8, 0)
        Me.optCursorIdoSettei0.Name = "optCursorIdoSettei0"
        Me.optCursorIdoSettei0.Size = New System.Drawing.Size(72, Me.GridMinimumRowCount)
        Me.optCursorIdoSettei0.TabIndex = 0
        Me.optCursorIdoSettei0.TabStop = True
        Me.optCursorIdoSettei0.Text = "横移動"
        '
        'dgdRensoTekiyo
        '
        Me.dgdRensoTekiyo.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgdRensoTekiyo.ColumnHeaders.AllowResize = GrapeCity.Win.ElTabelle.DirectionMode.None
        Me.dgdRensoTekiyo.ColumnHeaders.Highlight = False
        Me.dgdRensoTekiyo.CustomToolTipInfo = SheetToolTipDataCollection1
        Me.dgdRensoTekiyo.Data = CType(resources.GetObject("dgdRensoTekiyo.Data"), GrapeCity.Win.ElTabelle.TemplateData)
        Me.dgdRensoTekiyo.EditType = GrapeCity.Win.ElTabelle.EditType.Text
        Me.dgdRensoTekiyo.ExitOnArrows = True
        Me.dgdRensoTekiyo.FreezeColumns = 1
        Me.dgdRensoTekiyo.HelpKind = Jalnorex.Ixvorio.Framework.Data.FwkConst.MultiRowSheetHelpKind.NoTransition
        Me.dgdRensoTekiyo.KeepHighlighted = False
        Me.dgdRensoTekiyo.Location = New System.Drawing.Point(13, 25)
        Me.dgdRensoTekiyo.MaxMRows = 28
        Me.dgdRensoTekiyo.Name = "dgdRensoTekiyo"
        Me.dgdRensoTekiyo.RowFooters.MaxMFooters = 0
        Me.dgdRensoTekiyo.RowHeaders.AllowResize = GrapeCity.Win.ElTabelle.DirectionMode.None
        Me.dgdRensoTekiyo.RowHeaders.Highlight = False
        Me.dgdRensoTekiyo.RowHeaders.MaxMHeaders = 0
        Me.dgdRensoTekiyo.SelectableArea = GrapeCity.Win.ElTabelle.SelectableArea.NoSelectable
        Me.dgdRensoTekiyo.Size = New System.Drawing.Size(800, 441)
        Me.dgdRensoTekiyo.TabIndex = 2
        Me.dgdRensoTekiyo.ToolTipDisplayPositionLowerRate = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'uclFixGuide
        '
        Me.uclFixGuide.ContentBackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.uclFixGuide.ContentBorderColor = System.Drawing.Color.Empty
        Me.uclFixGuide.FixGuideExclusionControlNames = CType(resources.GetObject("uclFixGuide.FixGuideExclusionControlNames"), System.Collections.Generic.List(Of String))
        Me.uclFixGuide.FixGuideFont = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclFixGuide.FixGuideString = ""
        Me.uclFixGuide.Location = New System.Drawing.Point(0, 521)
        Me.uclFixGuide.Name = "uclFixGuide"
        Me.uclFixGuide.Padding = New System.Windows.Forms.Padding(1)
        Me.uclFixGuide.Size = New System.Drawing.Size(850, 74)
        Me.uclFixGuide.TabIndex = 7
        Me.uclFixGuide.TabStop = False
        '
        'guiKazeiKbnGuide
        '
        Me.guiKazeiKbnGuide.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.guiKazeiKbnGuide.GuideData = Nothing
        Me.guiKazeiKbnGuide.GuideFormType = Nothing
        Me.guiKazeiKbnGuide.GuidePosition = Jalnorex.Ixvorio.Framework.UI.JalnorexGuide2.GuidePos.Normal
        Me.guiKazeiKbnGuide.GuidePositionID = Nothing
        Me.guiKazeiKbnGuide.GuideSize = New System.Drawing.Size(304, 400)
        Me.guiKazeiKbnGuide.GuideType = "3"
        uclKazeiKbnInvalidCheck_InvalidKazeiKbnUseSettingData.Code = CType(0, Long)
        uclKazeiKbnInvalidCheck_InvalidKazeiKbnUseSettingData.IsUseVer27_0 = False
        uclKazeiKbnInvalidCheck_InvalidKazeiKbnUseSettingData.IsUseVer27_2 = False
        uclKazeiKbnInvalidCheck_InvalidKazeiKbnUseSettingData.Message = Nothing
        Me.guiKazeiKbnGuide.IsInvalidKazeiKbnUse = uclKazeiKbnInvalidCheck_InvalidKazeiKbnUseSettingData
        Me.guiKazeiKbnGuide.KazeiType = "0"
        Me.guiKazeiKbnGuide.KiKbn = Jalnorex.Ixvorio.Zai.Fw.Data.ZaiFwConst.KiKbn.TouKi
        Me.guiKazeiKbnGuide.TargetMRowSheet = Me.dgdRensoTekiyo
        Me.guiKazeiKbnGuide.TargetMRowSheetPosition = New GrapeCity.Win.ElTabelle.MPosition(0, 0, 0)
        Me.guiKazeiKbnGuide.TargetWorkSheetPosition = New GrapeCity.Win.ElTabelle.Position(0, 0)
        Me.guiKazeiKbnGuide.UserContext = Nothing
        '
        'frmZaiMsRensoTekiyoInput
        '
        Me.Controls.Add(Me.uclFixGuide)
        Me.Controls.Add(Me.gpbRensoTekiyo)
        Me.Controls.Add(Me.lblFrmTitle)
        Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Name = "frmZaiMsRensoTekiyoInput"
        Me.Controls.SetChildIndex(Me.lblFrmTitle, 0)
        Me.Controls.SetChildIndex(Me.gpbRensoTekiyo, 0)
        Me.Controls.SetChildIndex(Me.uclFixGuide, 0)
        Me.Controls.SetChildIndex(Me.btnAffirmation, 0)
        CType(Me.gpbRensoTekiyo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbRensoTekiyo.ResumeLayout(False)
        Me.pnlRensoTekiyo.ResumeLayout(False)
        Me.pnlCursorIdoSettei.ResumeLayout(False)
        CType(Me.dgdRensoTekiyo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    ''' <summary>
    ''' Takes the shared data from the parent page and sets up grid key handling and the tax
    ''' category guide. Any failure shows the error and closes the parent form.
    ''' </summary>
    Private Sub frmZaiMsRensoTekiyoInput_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim frm As frmZaiMsTekiyoInput
        Try
            '起動時のエンターによる画面遷移を行わないように設定する。
            btnAffirmation.MoveShiftEnter = False

            ' The control is looked up by name on the parent form; if a control of another type
            ' carries that name, the DirectCast below throws and the catch closes the parent form.
            Dim uclBaseFunctionCtrl As Control = UIUtil.FindControl(ParentForm, "uclBaseFunction")
            uclBaseFunction = DirectCast(uclBaseFunctionCtrl, JalnorexFunctionControl)

            ' DirectCast throws if the parent page is not frmZaiMsTekiyoInput, and the catch then
            ' closes the parent form.
            frm = DirectCast(ParentForm, frmZaiMsTekiyoInput)

            ' These fields are read from the parent once, during Load; the rest of the page uses
            ' the copies held here rather than going back to frm.
            userContext = frm.UserContext
            basicInfoData = frm.ResultData.ZaiBasicInfoData
            tekiyoRensoData = frm.ResultData.ZaiTekiyoRensoData
            zeiritsuData = frm.ResultData.ZaiZeiritsuData
            kbnNameInfoData = frm.ResultData.ZaiKbnNameInfoData
            komonsakiInfoData = frm.ResultData.CmmKomonsakiInfoData
            komonsakiEarlyShohizeiInfoData = frm.ResultData.CmmKomonsakiEarlyShohizeiInfoData '2022/01/28 インボイス対応 勘定締め前消費税情報データの追加
            invoiceTokureiInfoData = frm.ResultData.InvoiceTokureiInfoData '2024/05/24 経過措置・特例用インボイス登録事業者番号情報扱いデータの追加
            updateKamokuNaibuID = frm.ResultData.UpdateKamokuNaibuID
            kariukeShohizeiNaibuID = frm.KariukeShohizeiNaibuID
            karibaraiShohizeiNaibuID = frm.KaribaraiShohizeiNaibuID
            seikyuKbnData = frm.SeikyuKbnData

            'エンターでセル移動はしない設定
            dgdRensoTekiyo.Controller.IsFocusMoveOnEnter = False

            'DataGridの設定(タブキーで次の行に遷移しない：ShiftTabに対応させる為)
            dgdRensoTekiyo.Controller.IsCellMoveOnTab = True
            dgdRensoTekiyo.Controller.IsMoveOnTab = False

            ' Disabled grid cells are painted in the system control colour, the same colour
            ' Windows uses for disabled form controls.
            dgdRensoTekiyo.DisabledBackColor = System.Drawing.SystemColors.Control

            dgdRensoTekiyo.Controller.InitCell()

            '課税区分ガイドの設定
            guiKazeiKbnGuide.ParentForm = DirectCast(ParentForm, FormBase)
            ' Only the first client info row is read, here and for isGraySet below.
            guiKazeiKbnGuide.KazeiType = komonsakiInfoData.M_CmmKomonsakiInfo(0).KazeiKbn
            ' Both values are read from row 0, so a client info table with no rows throws here and
            ' the catch closes the parent form.
            guiKazeiKbnGuide.JigyobunruiType = komonsakiInfoData.M_CmmKomonsakiInfo(0).JigyobunruiKbn

            ' Keep this after KazeiType and JigyobunruiType are assigned.
            guiKazeiKbnGuide.InitializeGuide()

            ' Assigning the WithEvents field moves any Handles furigana handlers onto this grid's
            ' IME handler.
            furigana = dgdRensoTekiyo.Ime

            'カーソル移動設定の初期状態.横移動を選択状態とする.
            optCursorIdoSettei0.Checked = True

            'フォームのコントロールを使用不可
            FrmEnableFalse()

            ' isGraySet is only raised here; Load never clears it.
            If komonsakiInfoData.M_CmmKomonsakiInfo(0).KazeiKbn.Equals("0") AndAlso Not basicInfoData.M_ZaiBasicInfo(0).MenzeiShohizeiCalcKbn Then
                ' Set only when the client's KazeiKbn is "0" and MenzeiShohizeiCalcKbn is false;
                ' for example, KazeiKbn "1" leaves the flag at whatever value it already had.
                isGraySet = True
            End If

            'SFボタンの表示
            uclBaseFunction.SF2Enabled = True
            ' SF2 and SF3 start out enabled. uclKamokuCode_Leave clears them, and
            ' uclKamokuCode_Enter restores these same texts.
            uclBaseFunction.SF2KeyText = SF2Text
            uclBaseFunction.SF3Enabled = True
            uclBaseFunction.SF3KeyText = SF3Text

        Catch ex As Exception
            UIUtil.ShowErrorMessage("連想摘要登録・訂正画面のLoad処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
            ' Closing the parent form ends the whole entry screen, not just this page, so a page
            ' that failed to load is never left open.
            ParentForm.Close()
        Finally
            ' Only the local reference is cleared; the fields assigned above still refer to the
            ' parent's data.
            frm = Nothing
        End Try
    End Sub

    ''' <summary>
    ''' SF9 is enabled again on each page selection.
    ''' </summary>
    Protected Overrides Sub PageAfterSelect()
        Try
            ' Errors in this step are shown and swallowed, and selection handling does not rethrow
            ' them.
            uclBaseFunction.SF9KeyText = SF9Text
            uclBaseFunction.SF9Enabled = True
        Catch ex As Exception
            UIUtil.ShowErrorMessage("ページのPageAfterSelect処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' Returns True without saving when the focused grid has a pending tax category error or when
    ''' IsAllCheck is true; otherwise it calls PageSave.
    ''' </summary>
    Protected Overrides Function PageBeforeSelect() As Boolean
        Try
            ' While the grid has focus and a tax category error is pending, leave without saving.
            If dgdRensoTekiyo.Focused AndAlso isKazeiKbnError Then
                Return True
            End If

            '明細に一つも入力されていない場合、保存処理はしない。
            If Me.IsAllCheck Then
                Return True
            Else
                ' After PageSave, and when an exception is caught, no Return runs, so the function
                ' yields False.
                PageSave()
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("ページのPageBeforeSelect処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Function


    '科目コード Enter 
    Private Sub uclKamokuCode_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclKamokuCode.Enter
        ' Pairs with Leave: after Load, SF2 and SF3 are active only while the account code has
        ' focus.
        Try
            'SFボタンの表示
            uclBaseFunction.SF2Enabled = True
            ' These are the same texts Load assigns, so returning focus to the account code brings
            ' SF2 and SF3 back to their state after Load.
            uclBaseFunction.SF2KeyText = SF2Text
            uclBaseFunction.SF3Enabled = True
            uclBaseFunction.SF3KeyText = SF3Text
        Catch ex As Exception
            UIUtil.ShowErrorMessage("科目コードのEnter処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    '科目コード Leave
    Private Sub uclKamokuCode_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclKamokuCode.Leave
        Try
            'SFボタンの表示
            uclBaseFunction.SF2Enabled = False
            ' Both key texts are blanked and the keys disabled while focus is elsewhere, such as
            ' in the grid.
            uclBaseFunction.SF2KeyText = String.Empty
            uclBaseFunction.SF3Enabled = False
            uclBaseFunction.SF3KeyText = String.Empty
        Catch ex As Exception
            UIUtil.ShowErrorMessage("科目コードのLeave処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

End Class
