' Lays out and drives a page hosted inside a frmZaiMsTekiyoGenponInput parent. The page holds an
' account code field, a pair of cursor-move radio buttons and a multi-row grid, with a tax
' category guide bound to the grid. Load takes its data and IDs from the parent, sets up how keys
' move through the grid, and starts the guide. The shared function keys are then switched by
' focus: SF2 and SF3 follow the account code field, and SF9 is set on page selection. Leaving the
' page saves, unless a grid tax category error is pending or IsAllCheck is true.
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports BasScreen = Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw

Partial Public Class frmZaiMsRensoTekiyoGenponInput
    Inherits Framework.UI.TreePageBase2
#Region "定数宣言"
#End Region

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim SheetToolTipDataCollection1 As Framework.Data.SheetToolTipDataCollection = New Framework.Data.SheetToolTipDataCollection()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmZaiMsRensoTekiyoGenponInput))
        Dim ZaiFwInvalidKazeiKbnUseSettingData1 As Zai.Fw.Data.ZaiFwInvalidKazeiKbnUseSettingData = New Zai.Fw.Data.ZaiFwInvalidKazeiKbnUseSettingData()
        Me.lblFrmTitle = New Framework.UI.JalnorexLabel()
        Me.gpbRensoTekiyo = New Framework.UI.JalnorexGroupBox()
        Me.pnlRensoTekiyo = New Framework.UI.JalnorexPanel()
        Me.lblKamokuName = New Framework.UI.JalnorexLabel()
        Me.uclKamoku = New Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.uclCursorIdoSettei = New Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.uclKamokuCode = New Zai.Fw.UI.ZaiFwGenponKamokuIDTextEditor()
        Me.pnlCursorIdoSettei = New Framework.UI.JalnorexPanel()
        Me.optCursorIdoSettei1 = New Framework.UI.JalnorexRadioButton()
        Me.optCursorIdoSettei0 = New Framework.UI.JalnorexRadioButton()
        Me.dgdRensoTekiyo = New Framework.UI.JalnorexMultiRowSheetEx()
        Me.uclFixGuide = New Framework.UI.JalnorexFixGuide()
        Me.guiKazeiKbnGuide = New Zai.Fw.UI.frmZaiFwGenponKazeiKbnGuide()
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
        Me.btnAffirmation.Location = New System.Drawing.Point(735, 543)
        Me.btnAffirmation.TabIndex = 3
        '
        'lblFrmTitle
        '
        Me.lblFrmTitle.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblFrmTitle.Font = New System.Drawing.Font("MS UI Gothic", 11.0!, System.Drawing.FontStyle.Bold)
        Me.lblFrmTitle.Location = New System.Drawing.Point(8, 8)
        Me.lblFrmTitle.Name = "lblFrmTitle"
        Me.lblFrmTitle.Size = New System.Drawing.Size(140, GridMinimumRowCount)
        Me.lblFrmTitle.TabIndex = 6
        Me.lblFrmTitle.Text = "連想摘要登録・訂正"
        '
        'gpbRensoTekiyo
        '
        Me.gpbRensoTekiyo.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.gpbRensoTekiyo.Controls.Add(Me.pnlRensoTekiyo)
        Me.gpbRensoTekiyo.Font = New System.Drawing.Font("MS UI Gothic", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance3.ForeColor = System.Drawing.Color.Blue
        Me.gpbRensoTekiyo.HeaderAppearance = Appearance3
        Me.gpbRensoTekiyo.Location = New System.Drawing.Point(8, 30)
        Me.gpbRensoTekiyo.MaximumSize = New System.Drawing.Size(954, 999999)
        Me.gpbRensoTekiyo.Name = "gpbRensoTekiyo"
        Me.gpbRensoTekiyo.Size = New System.Drawing.Size(831, 491)
        Me.gpbRensoTekiyo.TabIndex = 0
        Me.gpbRensoTekiyo.Text = "連想摘要"
        '
        'pnlRensoTekiyo
        '
        Me.pnlRensoTekiyo.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.pnlRensoTekiyo.Controls.Add(Me.lblKamokuName)
        Me.pnlRensoTekiyo.Controls.Add(Me.uclKamoku)
        Me.pnlRensoTekiyo.Controls.Add(Me.uclCursorIdoSettei)
        Me.pnlRensoTekiyo.Controls.Add(Me.uclKamokuCode)
        Me.pnlRensoTekiyo.Controls.Add(Me.pnlCursorIdoSettei)
        Me.pnlRensoTekiyo.Controls.Add(Me.dgdRensoTekiyo)
        Me.pnlRensoTekiyo.Location = New System.Drawing.Point(3, 19)
        Me.pnlRensoTekiyo.Name = "pnlRensoTekiyo"
        Me.pnlRensoTekiyo.Size = New System.Drawing.Size(825, 465)
        Me.pnlRensoTekiyo.TabIndex = 0
        '
        'lblKamokuName
        '
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblKamokuName.Appearance = Appearance2
        Me.lblKamokuName.Location = New System.Drawing.Point(137, 1)
        Me.lblKamokuName.Name = "lblKamokuName"
        Me.lblKamokuName.Size = New System.Drawing.Size(128, GridMinimumRowCount)
        Me.lblKamokuName.TabIndex = 1
        '
        'uclKamoku
        '
        Me.uclKamoku.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclKamoku.Location = New System.Drawing.Point(12, 1)
        Me.uclKamoku.Name = "uclKamoku"
        Me.uclKamoku.Size = New System.Drawing.Size(73, GridMinimumRowCount)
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
        Me.uclCursorIdoSettei.Size = New System.Drawing.Size(128, GridMinimumRowCount)
        Me.uclCursorIdoSettei.TabIndex = 1
        Me.uclCursorIdoSettei.TabStop = False
        Me.uclCursorIdoSettei.Text = "カーソル移動設定"
        '
        'uclKamokuCode
        '
        Me.uclKamokuCode.GuideData = Nothing
        Me.uclKamokuCode.KamokuTaikeiNaibuID = 1
        Me.uclKamokuCode.Location = New System.Drawing.Point(89, 1)
        Me.uclKamokuCode.Modified = False
        Me.uclKamokuCode.Name = "uclKamokuCode"
        Me.uclKamokuCode.Size = New System.Drawing.Size(40, GridMinimumRowCount)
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
        Me.pnlCursorIdoSettei.Size = New System.Drawing.Size(168, GridMinimumRowCount)
        Me.pnlCursorIdoSettei.TabIndex = 1
        '
        'optCursorIdoSettei1
        '
        Me.optCursorIdoSettei1.Location = New System.Drawing.Point(88, 0)
        Me.optCursorIdoSettei1.Name = "optCursorIdoSettei1"
        Me.optCursorIdoSettei1.Size = New System.Drawing.Size(72, GridMinimumRowCount)
        Me.optCursorIdoSettei1.TabIndex = 1
        Me.optCursorIdoSettei1.Text = "縦移動"
        '
        'optCursorIdoSettei0
        '
        Me.optCursorIdoSettei0.Checked = True
        Me.optCursorIdoSettei0.Location = New System.Drawing.Point(8, 0)
        Me.optCursorIdoSettei0.Name = "optCursorIdoSettei0"
        Me.optCursorIdoSettei0.Size = New System.Drawing.Size(72, GridMinimumRowCount)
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
        Me.dgdRensoTekiyo.EditType = GrapeCity.Win.ElTabelle.EditType.BasicEdit
        Me.dgdRensoTekiyo.ExitOnArrows = True
        Me.dgdRensoTekiyo.FreezeColumns = 1
        Me.dgdRensoTekiyo.HelpKind = Framework.Data.FwkConst.MultiRowSheetHelpKind.DefaultWithYearMonth
        Me.dgdRensoTekiyo.KeepHighlighted = False
        Me.dgdRensoTekiyo.Location = New System.Drawing.Point(13, 25)
        Me.dgdRensoTekiyo.MaxMRows = GridMinimumRowCount
        Me.dgdRensoTekiyo.Name = "dgdRensoTekiyo"
        Me.dgdRensoTekiyo.RowFooters.MaxMFooters = GridMinimumRowCount
        Me.dgdRensoTekiyo.RowHeaders.AllowResize = GrapeCity.Win.ElTabelle.DirectionMode.None
        Me.dgdRensoTekiyo.RowHeaders.Highlight = False
        Me.dgdRensoTekiyo.RowHeaders.MaxMHeaders = GridMinimumRowCount
        Me.dgdRensoTekiyo.SelectableArea = GrapeCity.Win.ElTabelle.SelectableArea.ContinuousArea
        Me.dgdRensoTekiyo.Size = New System.Drawing.Size(800, 437)
        Me.dgdRensoTekiyo.TabIndex = 2
        Me.dgdRensoTekiyo.ToolTipDisplayPositionLowerRate = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'uclFixGuide
        '
        Me.uclFixGuide.ContentBackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.uclFixGuide.ContentBorderColor = System.Drawing.Color.Empty
        Me.uclFixGuide.FixGuideExclusionControlNames = CType(resources.GetObject("uclFixGuide.FixGuideExclusionControlNames"), System.Collections.Generic.List(Of String))
        Me.uclFixGuide.FixGuideFont = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclFixGuide.FixGuideString = resources.GetString("uclFixGuide.FixGuideString")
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
        Me.guiKazeiKbnGuide.GuidePosition = Framework.UI.JalnorexGuide2.GuidePos.左
        Me.guiKazeiKbnGuide.GuidePositionID = Nothing
        Me.guiKazeiKbnGuide.GuideSize = New System.Drawing.Size(304, 400)
        Me.guiKazeiKbnGuide.GuideType = "0"
        ZaiFwInvalidKazeiKbnUseSettingData1.Code = 0
        ZaiFwInvalidKazeiKbnUseSettingData1.IsUseVer27_0 = False
        ZaiFwInvalidKazeiKbnUseSettingData1.IsUseVer27_2 = False
        ZaiFwInvalidKazeiKbnUseSettingData1.Message = Nothing
        Me.guiKazeiKbnGuide.IsInvalidKazeiKbnUse = ZaiFwInvalidKazeiKbnUseSettingData1
        Me.guiKazeiKbnGuide.KazeiType = "0"
        Me.guiKazeiKbnGuide.TargetMRowSheet = Me.dgdRensoTekiyo
        Me.guiKazeiKbnGuide.TargetMRowSheetPosition = New GrapeCity.Win.ElTabelle.MPosition(0, 0, 0)
        Me.guiKazeiKbnGuide.TargetWorkSheetPosition = New GrapeCity.Win.ElTabelle.Position(0, 0)
        Me.guiKazeiKbnGuide.UserContext = Nothing
        '
        'frmZaiMsRensoTekiyoGenponInput
        '
        Me.Controls.Add(Me.uclFixGuide)
        Me.Controls.Add(Me.gpbRensoTekiyo)
        Me.Controls.Add(Me.lblFrmTitle)
        Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Name = "frmZaiMsRensoTekiyoGenponInput"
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
    ''' Requires the parent to be frmZaiMsTekiyoGenponInput; otherwise the cast fails and the error
    ''' path closes the parent form.
    ''' </summary>
    Private Sub frmZaiMsRensoTekiyoGenponInput_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Declared outside the Try so that Finally can clear it on both the success path and the
        ' error path.
        Dim targetForm As frmZaiMsTekiyoGenponInput = Nothing

        Try

            btnAffirmation.MoveShiftEnter = False

            ' Looked up by name on the parent form; if not found, the SF2 settings below throw and
            ' the load fails.
            uclBaseFunction = CType(Framework.UI.UIUtil.FindControl(Me.ParentForm, "uclBaseFunction"), Framework.UI.JalnorexFunctionControl)
            targetForm = CType(Me.ParentForm, frmZaiMsTekiyoGenponInput)

            userContext = targetForm.UserContext
            ' If ResultData is Nothing, this line throws and the Catch closes the parent form.
            m_ZaiTekiyoRensoGenponData = targetForm.ResultData.TekiyoRensoGenponData
            m_ZaiKazeiKbnGenponData = targetForm.ResultData.KazeiKbnGenponData
            m_ZaiZeiritsuData = targetForm.ResultData.ZeiritsuData
            m_ZaiKbnNameInfoData = targetForm.ResultData.KbnNameInfoData
            invoiceTokureiInfoData = targetForm.ResultData.InvoiceTokureiInfoData
            updateKamokuNaibuID = targetForm.ResultData.UpdateKamokuNaibuID
            kamokuTaikeiNaibuID = targetForm.ResultData.KamokuTaikeiNaibuID
            ' Unlike the values above, these two IDs and seikyuKbnData are read from properties of
            ' the parent form itself, not from ResultData.
            kariukeShohizeiNaibuID = targetForm.KariukeShohizeiNaibuID
            karibaraiShohizeiNaibuID = targetForm.KaribaraiShohizeiNaibuID

            seikyuKbnData = targetForm.SeikyuKbnData

            ' Enter stays in the cell, and Tab moves between cells rather than leaving the grid.
            dgdRensoTekiyo.Controller.IsFocusMoveOnEnter = False
            Me.dgdRensoTekiyo.Controller.IsCellMoveOnTab = True
            Me.dgdRensoTekiyo.Controller.IsMoveOnTab = False
            ' Cells that are disabled are drawn with the system control color instead of a custom
            ' one.
            dgdRensoTekiyo.DisabledBackColor = System.Drawing.SystemColors.Control

            ' Runs after the move settings are set.
            dgdRensoTekiyo.Controller.InitCell()

            ' The guide needs the parent FormBase, so a parent that is not a FormBase also ends in
            ' the Catch.
            guiKazeiKbnGuide.ParentForm = CType(Me.ParentForm, Framework.UI.FormBase)
            ' The designer set "0"; this value and JigyobunruiType have to be in place before
            ' InitializeGuide, which sets the guide up with them.
            guiKazeiKbnGuide.KazeiType = "1"
            guiKazeiKbnGuide.JigyobunruiType = True
            guiKazeiKbnGuide.InitializeGuide()

            furigana = dgdRensoTekiyo.Ime
            ' Resets the choice to horizontal movement, the same default the designer sets.
            optCursorIdoSettei0.Checked = True

            Call FrmEnableFalse()
            ' Uses the same settings as uclKamokuCode_Enter, so SF2 and SF3 are ready before the
            ' account code field raises its first Enter.
            uclBaseFunction.SF2Enabled = True
            uclBaseFunction.SF2KeyText = SF2Text

            uclBaseFunction.SF3Enabled = True
            uclBaseFunction.SF3KeyText = SF3Text

            ' Replaces the designer value of 1 with the account system from the parent's result
            ' data.
            uclKamokuCode.KamokuTaikeiNaibuID = kamokuTaikeiNaibuID


        Catch ex As Exception
            'メッセージボックスを表示する
            Framework.UI.UIUtil.ShowErrorMessage("連想摘要登録・訂正画面のLoad処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
            ' The page cannot work without the parent's data, so the whole parent form is closed.
            Me.ParentForm.Close()
        Finally
            ' Drops the local reference to the parent; the field values already taken from it stay
            ' in place.
            targetForm = Nothing
        End Try

    End Sub

    ''' <summary>
    ''' SF9 is set again each time this page is selected.
    ''' </summary>
    Protected Overrides Sub PageAfterSelect()

        Try

            ' An error here shows a message but does not stop the page from being selected.
            uclBaseFunction.SF9KeyText = SF9Text
            uclBaseFunction.SF9Enabled = True

        Catch ex As Exception
            'メッセージボックスを表示する
            Framework.UI.UIUtil.ShowErrorMessage("ページのPageAfterSelect処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' Returns True without saving when a tax category error is pending in the focused grid, or
    ''' when IsAllCheck is true. It returns False after saving or on an exception.
    ''' </summary>
    Protected Overrides Function PageBeforeSelect() As Boolean

        Try

            ' The pending error blocks the save only while the grid has focus. If the flag is set
            ' but focus is elsewhere, the method goes on to IsAllCheck and the save.
            If dgdRensoTekiyo.Focused = True AndAlso isKazeiKbnError = True Then
                Return True
            End If

            '一行も入力されていない場合
            If IsAllCheck() Then
                Return True
            End If
            'データ更新処理

            Call PageSave()

        Catch ex As Exception
            'メッセージボックスを表示する
            Framework.UI.UIUtil.ShowErrorMessage("ページのPageBeforeSelect処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try

    End Function
    ''' <summary>
    ''' SF2 and SF3 are active only while the account code field has focus; Leave clears them again.
    ''' </summary>
    Private Sub uclKamokuCode_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclKamokuCode.Enter

        Try

            uclBaseFunction.SF2Enabled = True
            uclBaseFunction.SF2KeyText = SF2Text
            uclBaseFunction.SF3Enabled = True
            uclBaseFunction.SF3KeyText = SF3Text

        Catch ex As Exception
            'メッセージボックスを表示する
            Framework.UI.UIUtil.ShowErrorMessage("科目コードのEnter処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' Clears SF2 and SF3 so they stay inactive while focus is in the grid or any other control,
    ''' until the next Enter.
    ''' </summary>
    Private Sub uclKamokuCode_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclKamokuCode.Leave

        Try

            ' The key text is cleared as well as disabled, so the function bar shows no label for
            ' these keys.
            uclBaseFunction.SF2Enabled = False
            uclBaseFunction.SF2KeyText = String.Empty
            uclBaseFunction.SF3Enabled = False
            uclBaseFunction.SF3KeyText = String.Empty

        Catch ex As Exception
            'メッセージボックスを表示する
            Framework.UI.UIUtil.ShowErrorMessage("科目コードのLeave処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

End Class
