' Defines the layout of the account-item entry screen and the Load handler that fills it. The
' screen holds a sheet inside a workbook, two option panels (cursor direction and showing unused
' accounts), an account-code field, and a tax-category guide bound to that sheet. On load, the
' handler first decides on the exclusion lock from the parent form and adjusts the function keys
' by licence and past-period state. It then makes one gateway call for all master data and spreads
' the result into fields. It sets up the guide, fills the sheet through SetData, records the first
' and last row indexes, and protects the sheet for past periods. The isExecuting and isNoSet flags
' are raised for the whole load and lowered together only when it succeeds.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Data.Util
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Library

Partial Public Class frmZaiMsKanjoKamokuInput
    Inherits Zai.Fw.UI.frmZaiFwFormBase

#Region "フォームコントロール"

#End Region

#Region "WindowsFormデザイナー生成コード"

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim toolTipData1 As Framework.Data.SheetToolTipDataCollection = New Framework.Data.SheetToolTipDataCollection
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmZaiMsKanjoKamokuInput))
        Dim resultZaiFwInvalidKazeiKbnUseSettingData1 As Jalnorex.Ixvorio.Zai.Fw.Data.ZaiFwInvalidKazeiKbnUseSettingData = New Jalnorex.Ixvorio.Zai.Fw.Data.ZaiFwInvalidKazeiKbnUseSettingData
        Me.dgdKanjoKamoku = New GrapeCity.Win.ElTabelle.WorkBook
        Me.shtKanjoKamoku = New Jalnorex.Ixvorio.Framework.UI.JalnorexSheetEx
        Me.pnlCursorIdoSettei = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
        Me.optCursorIdoSettei1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.optCursorIdoSettei0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.uclAtamaDashiKamokuCode = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwKamokuIDTextEditor
        Me.uclAtamaDashiKamoku = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
        Me.uclCursorIdoSettei = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
        Me.guiKazeiKbnGuide = New Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwKazeiKbnGuide
        Me.uclNotUseKamoku = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
        Me.pnlNotUseKamoku = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
        Me.optNotUseKamoku1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.optNotUseKamoku0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        CType(Me.dgdKanjoKamoku, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.dgdKanjoKamoku.SuspendLayout()
        CType(Me.shtKanjoKamoku, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlCursorIdoSettei.SuspendLayout()
        Me.pnlNotUseKamoku.SuspendLayout()
        Me.SuspendLayout()
        '
        'uclBaseHeader
        '
        Me.uclBaseHeader.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclBaseHeader.IsDisplayBtnTodokede = True
        '
        'uclBaseFunction
        '
        Me.uclBaseFunction.F10KeyText = "確認へ"
        Me.uclBaseFunction.F11KeyText = "科目ｺｰﾄﾞへ"
        Me.uclBaseFunction.F9KeyText = "出力指示"
        Me.uclBaseFunction.SF10KeyText = "使用区分初期設定"
        Me.uclBaseFunction.SF2KeyText = SF2KeyText
        Me.uclBaseFunction.SF3KeyText = SF3KeyText
        Me.uclBaseFunction.SF6KeyText = "明細前進"
        Me.uclBaseFunction.SF7KeyText = "明細後退"
        Me.uclBaseFunction.SF9KeyText = "使用区分全解除"
        '
        'btnBaseAffirmation
        '
        Me.btnBaseAffirmation.MoveShiftEnter = False
        '
        'dgdKanjoKamoku
        '
        Me.dgdKanjoKamoku.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.dgdKanjoKamoku.Controls.Add(Me.shtKanjoKamoku)
        Me.dgdKanjoKamoku.KeepHighlighted = False
        Me.dgdKanjoKamoku.Location = New System.Drawing.Point(Me.HyojiKamokuSetKetasu, 85)
        Me.dgdKanjoKamoku.Name = "dgdKanjoKamoku"
        Me.dgdKanjoKamoku.ShowTabs = False
        Me.dgdKanjoKamoku.Size = New System.Drawing.Size(983, 441)
        Me.dgdKanjoKamoku.TabFont = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.dgdKanjoKamoku.TabIndex = 3
        Me.dgdKanjoKamoku.TabStyle = GrapeCity.Win.ElTabelle.TabStyle.VisualStylesSheetTab
        '
        'shtKanjoKamoku
        '
        Me.shtKanjoKamoku.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.shtKanjoKamoku.CustomToolTipInfo = toolTipData1
        Me.shtKanjoKamoku.Data = CType(resources.GetObject("shtKanjoKamoku.Data"), GrapeCity.Win.ElTabelle.SheetData)
        Me.shtKanjoKamoku.HelpKind = Framework.Data.FwkConst.SheetHelpKind.GridHelp
        Me.shtKanjoKamoku.HoldBackColor = System.Drawing.Color.Empty
        Me.shtKanjoKamoku.HoldForeColor = System.Drawing.Color.Empty
        Me.shtKanjoKamoku.Location = New System.Drawing.Point(2, 2)
        Me.shtKanjoKamoku.Name = "shtKanjoKamoku"
        Me.shtKanjoKamoku.Size = New System.Drawing.Size(962, 420)
        Me.shtKanjoKamoku.TabIndex = 1
        Me.shtKanjoKamoku.ToolTipDisplayPositionLowerRate = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'pnlCursorIdoSettei
        '
        Me.pnlCursorIdoSettei.Controls.Add(Me.optCursorIdoSettei1)
        Me.pnlCursorIdoSettei.Controls.Add(Me.optCursorIdoSettei0)
        Me.pnlCursorIdoSettei.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlCursorIdoSettei.Location = New System.Drawing.Point(832, 64)
        Me.pnlCursorIdoSettei.Name = "pnlCursorIdoSettei"
        Me.pnlCursorIdoSettei.Size = New System.Drawing.Size(168, 20)
        Me.pnlCursorIdoSettei.TabIndex = 2
        '
        'optCursorIdoSettei1
        '
        Me.optCursorIdoSettei1.Font = New System.Drawing.Font("MS UI Gothic", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optCursorIdoSettei1.Location = New System.Drawing.Point(88, 0)
        Me.optCursorIdoSettei1.Name = "optCursorIdoSettei1"
        Me.optCursorIdoSettei1.Size = New System.Drawing.Size(72, 20)
        Me.optCursorIdoSettei1.TabIndex = 2
        Me.optCursorIdoSettei1.Text = "縦移動"
        '
        'optCursorIdoSettei0
        '
        Me.optCursorIdoSettei0.Checked = True
        Me.optCursorIdoSettei0.Font = New System.Drawing.Font("MS UI Gothic", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optCursorIdoSettei0.Location = New System.Drawing.Point(8, 0)
        Me.optCursorIdoSettei0.Name = "optCursorIdoSettei0"
        Me.optCursorIdoSettei0.Size = New System.Drawing.Size(72, 20)
        Me.optCursorIdoSettei0.TabIndex = 1
        Me.optCursorIdoSettei0.TabStop = True
        Me.optCursorIdoSettei0.Text = "横移動"
        '
        'uclAtamaDashiKamokuCode
        '
        Me.uclAtamaDashiKamokuCode.GuideData = Nothing
        Me.uclAtamaDashiKamokuCode.IsUseKamokuOnlyFlg = False
        Me.uclAtamaDashiKamokuCode.Location = New System.Drawing.Point(108, 48)
        Me.uclAtamaDashiKamokuCode.Modified = False
        Me.uclAtamaDashiKamokuCode.Name = "uclAtamaDashiKamokuCode"
        Me.uclAtamaDashiKamokuCode.Size = New System.Drawing.Size(40, 20)
        Me.uclAtamaDashiKamokuCode.TabIndex = 0
        '
        'uclAtamaDashiKamoku
        '
        Me.uclAtamaDashiKamoku.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclAtamaDashiKamoku.Location = New System.Drawing.Point(Me.HyojiKamokuSetKetasu, 48)
        Me.uclAtamaDashiKamoku.Name = "uclAtamaDashiKamoku"
        Me.uclAtamaDashiKamoku.Size = New System.Drawing.Size(84, 20)
        Me.uclAtamaDashiKamoku.TabIndex = 73
        Me.uclAtamaDashiKamoku.TabStop = False
        Me.uclAtamaDashiKamoku.Text = "科目コード"
        '
        'uclCursorIdoSettei
        '
        Me.uclCursorIdoSettei.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclCursorIdoSettei.Location = New System.Drawing.Point(699, 64)
        Me.uclCursorIdoSettei.Name = "uclCursorIdoSettei"
        Me.uclCursorIdoSettei.Size = New System.Drawing.Size(128, Me.HyojiKamokuSetKetasu)
        Me.uclCursorIdoSettei.TabIndex = 74
        Me.uclCursorIdoSettei.TabStop = False
        Me.uclCursorIdoSettei.Text = "カーソル移動設定"
        '
        'guiKazeiKbnGuide
        '
        Me.guiKazeiKbnGuide.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.guiKazeiKbnGuide.GuideData = Nothing
        Me.guiKazeiKbnGuide.GuideFormType = Nothing
        Me.guiKazeiKbnGuide.GuidePosition = Framework.UI.JalnorexGuide2.GuidePos.Left
        Me.guiKazeiKbnGuide.GuidePositionID = Nothing
        Me.guiKazeiKbnGuide.GuideSize = New System.Drawing.Size(304, 400)
        Me.guiKazeiKbnGuide.GuideType = "1"
        resultZaiFwInvalidKazeiKbnUseSettingData1.Code = 0
        resultZaiFwInvalidKazeiKbnUseSettingData1.IsUseVer27_0 = False
        resultZaiFwInvalidKazeiKbnUseSettingData1.IsUseVer27_2 = False
        resultZaiFwInvalidKazeiKbnUseSettingData1.Message = Nothing
        Me.guiKazeiKbnGuide.IsInvalidKazeiKbnUse = resultZaiFwInvalidKazeiKbnUseSettingData1
        Me.guiKazeiKbnGuide.KazeiType = Nothing
        Me.guiKazeiKbnGuide.KiKbn = Jalnorex.Ixvorio.Zai.Fw.Data.ZaiFwConst.KiKbn.Zaimusyo
        Me.guiKazeiKbnGuide.ParentForm = Me
        Me.guiKazeiKbnGuide.TargetMRowSheetPosition = New GrapeCity.Win.ElTabelle.MPosition(0, 0, 0)
        Me.guiKazeiKbnGuide.TargetWorkSheet = Me.shtKanjoKamoku
        Me.guiKazeiKbnGuide.TargetWorkSheetPosition = New GrapeCity.Win.ElTabelle.Position(0, 0)
        Me.guiKazeiKbnGuide.UserContext = Nothing
        '
        'uclNotUseKamoku
        '
        Me.uclNotUseKamoku.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclNotUseKamoku.Location = New System.Drawing.Point(224, 64)
        Me.uclNotUseKamoku.Name = "uclNotUseKamoku"
        Me.uclNotUseKamoku.Size = New System.Drawing.Size(128, 20)
        Me.uclNotUseKamoku.TabIndex = 76
        Me.uclNotUseKamoku.TabStop = False
        Me.uclNotUseKamoku.Text = "使用しない科目"
        '
        'pnlNotUseKamoku
        '
        Me.pnlNotUseKamoku.Controls.Add(Me.optNotUseKamoku1)
        Me.pnlNotUseKamoku.Controls.Add(Me.optNotUseKamoku0)
        Me.pnlNotUseKamoku.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlNotUseKamoku.Location = New System.Drawing.Point(352, 64)
        Me.pnlNotUseKamoku.Name = "pnlNotUseKamoku"
        Me.pnlNotUseKamoku.Size = New System.Drawing.Size(200, 20)
        Me.pnlNotUseKamoku.TabIndex = 1
        '
        'optNotUseKamoku1
        '
        Me.optNotUseKamoku1.Font = New System.Drawing.Font("MS UI Gothic", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optNotUseKamoku1.Location = New System.Drawing.Point(112, 0)
        Me.optNotUseKamoku1.Name = "optNotUseKamoku1"
        Me.optNotUseKamoku1.Size = New System.Drawing.Size(80, 20)
        Me.optNotUseKamoku1.TabIndex = 1
        Me.optNotUseKamoku1.Text = "表示する"
        '
        'optNotUseKamoku0
        '
        Me.optNotUseKamoku0.Font = New System.Drawing.Font("MS UI Gothic", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optNotUseKamoku0.Location = New System.Drawing.Point(8, 0)
        Me.optNotUseKamoku0.Name = "optNotUseKamoku0"
        Me.optNotUseKamoku0.Size = New System.Drawing.Size(96, 20)
        Me.optNotUseKamoku0.TabIndex = 0
        Me.optNotUseKamoku0.Text = "表示しない"
        '
        'frmZaiMsKanjoKamokuInput
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(8, 15)
        Me.ClientSize = New System.Drawing.Size(1016, 696)
        Me.Controls.Add(Me.uclNotUseKamoku)
        Me.Controls.Add(Me.pnlNotUseKamoku)
        Me.Controls.Add(Me.uclCursorIdoSettei)
        Me.Controls.Add(Me.uclAtamaDashiKamoku)
        Me.Controls.Add(Me.uclAtamaDashiKamokuCode)
        Me.Controls.Add(Me.pnlCursorIdoSettei)
        Me.Controls.Add(Me.dgdKanjoKamoku)
        Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Name = "frmZaiMsKanjoKamokuInput"
        Me.Text = "勘定科目情報登録・訂正"
        Me.UsePastNoEdit = True
        Me.UseProgress = True
        Me.Controls.SetChildIndex(Me.dgdKanjoKamoku, 0)
        Me.Controls.SetChildIndex(Me.pnlCursorIdoSettei, 0)
        Me.Controls.SetChildIndex(Me.uclAtamaDashiKamokuCode, 0)
        Me.Controls.SetChildIndex(Me.uclBaseHeader, 0)
        Me.Controls.SetChildIndex(Me.staBaseStatusBar, 0)
        Me.Controls.SetChildIndex(Me.uclBaseFunction, 0)
        Me.Controls.SetChildIndex(Me.uclBaseFixGuide, 0)
        Me.Controls.SetChildIndex(Me.btnBaseAffirmation, 0)
        Me.Controls.SetChildIndex(Me.uclAtamaDashiKamoku, 0)
        Me.Controls.SetChildIndex(Me.uclCursorIdoSettei, 0)
        Me.Controls.SetChildIndex(Me.pnlNotUseKamoku, 0)
        Me.Controls.SetChildIndex(Me.uclNotUseKamoku, 0)
        CType(Me.dgdKanjoKamoku, System.ComponentModel.ISupportInitialize).EndInit()
        Me.dgdKanjoKamoku.ResumeLayout(False)
        CType(Me.shtKanjoKamoku, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlCursorIdoSettei.ResumeLayout(False)
        Me.pnlNotUseKamoku.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

#End Region

    ''' <summary>
    ''' 読込み時イベントハンドラ
    ''' </summary>
    ''' <param name="sender">イベントの発生源</param>
    ''' <param name="e">イベントオブジェクト</param>
    Private Sub frmZaiMsKanjoKamokuInput_Load(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles MyBase.Load

        ' Holds the FormID of the form that opened this one; only that value decides whether the
        ' exclusion lock is taken below.
        Dim formName As String

        Try
            ' Stays True until the load finishes; on an exception only isExecuting is reset in the
            ' Catch.
            isExecuting = True

            ' Stays True until the very end of the Try; the Catch does not reset it, so after a
            ' failed load isNoSet is left True.
            isNoSet = True

            formName = FormController.Instance.FindParentForm(Me).FormID
            ' Only a form opened from the menu takes the exclusion lock; opened from any other
            ' form, SF12 is disabled and blanked instead.
            If GetType(Zai.Fw.UI.frmZaiFwMenu).Name.Equals(formName) Then
                If Not SetExclusion() Then
                    ' If the lock cannot be taken, the form is flagged, hidden and closed before
                    ' any data is loaded.
                    Me.hasErrorExclusion = True
                    Me.WindowState = FormWindowState.Minimized
                    Me.Hide()
                    ' Cleared here because Exit Sub skips the reset at the end of the Try.
                    Me.isExecuting = False
                    CloseMe()
                    Exit Sub
                End If
                ' Set only on the menu path and only after SetExclusion succeeded, so it marks
                ' that this form holds the lock.
                Me.hasExclusion = True
            Else
                Me.uclBaseFunction.SF12Enabled = False
                Me.uclBaseFunction.SF12KeyText = String.Empty
            End If

            'オプションのライセンスが「オプション契約有り」以外の場合
            If Zai.Fw.UI.ZaiFwUIUtil.GetCmmOptionLicense(Me.UserContext, "VerR03") <> _
                Framework.Data.FwkConst.OptionLicenceKbn.Keiyaku OrElse _
                Me.IsPastNoEdit = True Then
                ' SF9 and SF10 stay usable only with a contracted "VerR03" licence and when
                ' past-period editing is not blocked.
                Me.uclBaseFunction.SF9Enabled = False                                '使用区分全解除
                Me.uclBaseFunction.SF9KeyText = String.Empty
                Me.uclBaseFunction.SF10Enabled = False                                   '使用区分初期設定
                Me.uclBaseFunction.SF10KeyText = String.Empty
            End If
            If Me.DataHolder IsNot Nothing Then
                ' DataHolder is optional; when present it must be a ZaiMsKanjoInputHolder, or
                ' DirectCast throws.
                Me.kanjoInputHolder = DirectCast(Me.DataHolder, ZaiMsKanjoInputHolder)
                ' Without a holder, hasUpdateData is not touched and keeps whatever value it
                ' already had.
                Me.hasUpdateData = Me.kanjoInputHolder.HasUpdateData
            End If

            ' Every data set the screen uses comes from this one call, so all the field
            ' assignments below must follow it.
            kanjoKamokuResultData = New ServiceGateway.ZaiMsKanjoKamokuBusinessLogicGW().GetData(Me.UserContext)

            Me.basicInfoData = kanjoKamokuResultData.ZaiBasicInfoData
            Me.kanjoKamokuData = kanjoKamokuResultData.ZaiKanjoKamokuData
            Me.komonsakiInfoData = kanjoKamokuResultData.CmmKomonsakiInfoData
            Me.komonsakiEarlyShohizeiInfoData = kanjoKamokuResultData.CmmKomonsakiEarlyShohizeiInfoData
            Me.yosoData = kanjoKamokuResultData.ZaiYosoData
            Me.kbnNameInfoData = kanjoKamokuResultData.ZaiKbnNameInfoData
            Me.zeiritsuData = kanjoKamokuResultData.ZaiZeiritsuData
            Me.kazeiKbnData = kanjoKamokuResultData.ZaiKazeiKbnData
            ' validDate must be set before the billing-category lookup, which takes it as an
            ' argument along with the two flags from basic-info row 0.
            Me.validDate = Zai.Fw.UI.ZaiFwUIUtil.GetZeiritsuValidDate(Me.UserContext, Zai.Fw.Data.ZaiFwConst.KiKbn.Toki)
            ' Row 0 of the basic info must exist, or the load fails into the Catch.
            Me.seikyuKbnData = New Zai.Fw.UI.ServiceGateway.ZaiFwSeikyuKbnLogicGW().GetSeikyuKbnMaster(
                                                                                                    Me.UserContext,
                                                                                                    Me.UserContext.Komonsaki.FromJigyoNendo,
                                                                                                    Me.validDate,
                                                                                                    Me.basicInfoData.M_ZaiBasicInfo(0).UseKeikasochiOutSide,
                                                                                                    Me.basicInfoData.M_ZaiBasicInfo(0).UseKeikasochiKimatsu)

            '資産メニュー用BaseDataを生成
            With DirectCast(Me, Zai.Fw.UI.IZaiFwBaseDataInterface).IZaiFwBaseData
                ' These two fields are handed to the base data only after they were loaded above;
                ' moving this block earlier would pass unset values.
                .IBasicInfoData = basicInfoData
                .IKazeiKbnData = kazeiKbnData
            End With

            ' A copy of the accounts as loaded, taken before the sheet is filled.
            Me.kanjoKamokuDataLoad = DirectCast(Me.kanjoKamokuData.Copy(), Zai.Fw.Data.ZaiKanjoKamokuData)

            Me.shtKanjoKamoku.SuspendLayout()
            ' Redraw stays off while the sheet is filled and is turned back on after SetData.
            Me.shtKanjoKamoku.Redraw = False

            ' MaxRows only grows to fit the accounts; it is never reduced.
            If Me.shtKanjoKamoku.MaxRows < Me.kanjoKamokuData.M_ZaiKanjoKamoku.Rows.Count Then
                ' Example: with a sheet of 100 rows and 250 accounts, MaxRows becomes 250; with 80
                ' accounts it stays 100 and the extra rows remain.
                Me.shtKanjoKamoku.MaxRows = Me.kanjoKamokuData.M_ZaiKanjoKamoku.Rows.Count
            End If

            ' Every row takes the height of row 0.
            Me.shtKanjoKamoku.Rows.SetAllRowsHeight(Me.shtKanjoKamoku.Rows(0).Height)

            Me.shtKanjoKamoku.Controller.IsFocusMoveOnEnter = False      ' Enterｷｰ（改行）時に移動
            Me.shtKanjoKamoku.Controller.IsCellMoveOnTab = True        ' Tabｷｰ時にｾﾙ移動
            Me.shtKanjoKamoku.Controller.IsMoveOnTab = False            ' Tabｷｰ時に移動
            Me.shtKanjoKamoku.DisabledBackColor = System.Drawing.SystemColors.Control

            furigana = Me.shtKanjoKamoku.Ime

            '無効な課税区分で登録されているデータがあるかチェック
            Me.isInvalidKazeiKbnUse = GetInvalidKazeiKbnUse()

            ' The guide is configured, including the invalid-category result from just above,
            ' before InitializeGuide runs.
            Me.guiKazeiKbnGuide.KazeiType = Me.komonsakiInfoData.M_CmmKomonsakiInfo(0).KazeiKbn
            ' Client-info row 0 supplies both the tax type and the business classification; an
            ' empty table makes this throw into the Catch.
            Me.guiKazeiKbnGuide.JigyobunruiType = Me.komonsakiInfoData.M_CmmKomonsakiInfo(0).JigyobunruiKbn
            Me.guiKazeiKbnGuide.IsInvalidKazeiKbnUse = Me.isInvalidKazeiKbnUse
            Me.guiKazeiKbnGuide.InitializeGuide()

            ' Runs with Redraw off and after InitializeGuide, so the guide is already set up when
            ' the rows are filled.
            SetData()

            Me.shtKanjoKamoku.Redraw = True
            Me.shtKanjoKamoku.ResumeLayout()

            ' Taken only after SetData has filled the sheet.
            Me.m_StartRowIndex = GetRowIndex(0, False)
            ' Counts from the last sheet row, MaxRows - 1, with the Boolean argument True instead
            ' of the False used for the start index; with MaxRows 250 this begins at row 249.
            Me.m_LastRowIndex = GetRowIndex(Me.shtKanjoKamoku.MaxRows - 1, True)

            If Me.IsPastNoEdit = True Then
                ' For past periods the whole sheet is protected and IME input is disabled.
                Me.shtKanjoKamoku.EditType = GrapeCity.Win.ElTabelle.EditType.Protect
                Me.shtKanjoKamoku.ImeMode = System.Windows.Forms.ImeMode.Disable
            End If

            ' The only place in this method where isNoSet goes back to False.
            Me.isNoSet = False
            Me.isExecuting = False
        Catch ex As Exception
            'イベント名を指定
            'ここをメッセージの「 」書きで始まる始まる箇所と一致させる
            UIUtil.ShowErrorMessage(
             "勘定科目情報登録・訂正を読込む時の処理でエラーが発生しました。",
                ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
            ' Only the busy flag is cleared here; the message is shown with an OK button alone.
            Me.isExecuting = False
        End Try
    End Sub

End Class
