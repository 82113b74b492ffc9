Option Strict On
Option Explicit On

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmZaiMsKanjoKamokuGenponInput
    Inherits Zai.Fw.UI.frmZaiFwFormBase

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents dgdKanjoKamoku As GrapeCity.Win.ElTabelle.WorkBook
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmZaiMsKanjoKamokuGenponInput))
        Dim SheetToolTipDataCollection1 As Jalnorex.Ixvorio.Framework.Data.SheetToolTipDataCollection = New Jalnorex.Ixvorio.Framework.Data.SheetToolTipDataCollection()
        Dim ZaiFwInvalidKazeiKbnUseSettingData1 As Jalnorex.Ixvorio.Zai.Fw.Data.ZaiFwInvalidKazeiKbnUseSettingData = New Jalnorex.Ixvorio.Zai.Fw.Data.ZaiFwInvalidKazeiKbnUseSettingData()
        Me.dgdKanjoKamoku = New GrapeCity.Win.ElTabelle.WorkBook()
        Me.shtKanjoKamoku = New Jalnorex.Ixvorio.Framework.UI.JalnorexSheetEx()
        Me.pnlCursorIdoSettei = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.optCursorIdoSettei1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optCursorIdoSettei0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.uclAtamaDashiKamokuCode = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwGenponKamokuIDTextEditor()
        Me.uclAtamaDashiKamoku = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.uclCursorIdoSettei = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.guiKazeiKbnGuide = New Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwGenponKazeiKbnGuide()
        Me.uclNotUseKamoku = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.pnlNotUseKamoku = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.optNotUseKamoku1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optNotUseKamoku0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.dgdKanjoKamoku.SuspendLayout()
        CType(Me.shtKanjoKamoku, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlCursorIdoSettei.SuspendLayout()
        Me.pnlNotUseKamoku.SuspendLayout()
        Me.SuspendLayout()
        '
        'uclBaseHeader
        '
        Me.uclBaseHeader.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclBaseHeader.GyomuName = "01 新サンプル法人用"
        Me.uclBaseHeader.IsDisplayBtnTodokede = True
        Me.uclBaseHeader.IsDisplayKomonInfo = False
        '
        'uclBaseFunction
        '
        Me.uclBaseFunction.F10KeyText = "確認へ"
        Me.uclBaseFunction.F11KeyText = "科目ｺｰﾄﾞへ"
        Me.uclBaseFunction.F9KeyText = "出力指示"
        Me.uclBaseFunction.SF2KeyText = "案内前進"
        Me.uclBaseFunction.SF3KeyText = "案内後退"
        Me.uclBaseFunction.SF6KeyText = "明細前進"
        Me.uclBaseFunction.SF7KeyText = "明細後退"
        '
        'btnBaseAffirmation
        '
        Me.btnBaseAffirmation.MoveShiftEnter = False
        '
        'uclBaseFixGuide
        '
        Me.uclBaseFixGuide.FixGuideString = resources.GetString("uclBaseFixGuide.FixGuideString")
        '
        'dgdKanjoKamoku
        '
        Me.dgdKanjoKamoku.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.dgdKanjoKamoku.Controls.Add(Me.shtKanjoKamoku)
        Me.dgdKanjoKamoku.KeepHighlighted = False
        Me.dgdKanjoKamoku.Location = New System.Drawing.Point(16, 85)
        Me.dgdKanjoKamoku.Name = "dgdKanjoKamoku"
        Me.dgdKanjoKamoku.ShowTabs = False
        Me.dgdKanjoKamoku.Size = New System.Drawing.Size(983, 441)
        Me.dgdKanjoKamoku.TabFont = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.dgdKanjoKamoku.TabIndex = 3
        Me.dgdKanjoKamoku.TabStyle = GrapeCity.Win.ElTabelle.TabStyle.Buttons
        '
        'shtKanjoKamoku
        '
        Me.shtKanjoKamoku.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.shtKanjoKamoku.CustomToolTipInfo = SheetToolTipDataCollection1
        Me.shtKanjoKamoku.Data = CType(resources.GetObject("shtKanjoKamoku.Data"), GrapeCity.Win.ElTabelle.SheetData)
        Me.shtKanjoKamoku.HelpKind = Jalnorex.Ixvorio.Framework.Data.FwkConst.SheetHelpKind.Row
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
        Me.uclAtamaDashiKamoku.Location = New System.Drawing.Point(16, 48)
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
        Me.uclCursorIdoSettei.Size = New System.Drawing.Size(128, 16)
        Me.uclCursorIdoSettei.TabIndex = 74
        Me.uclCursorIdoSettei.TabStop = False
        Me.uclCursorIdoSettei.Text = "カーソル移動設定"
        '
        'guiKazeiKbnGuide
        '
        Me.guiKazeiKbnGuide.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.guiKazeiKbnGuide.GuideData = Nothing
        Me.guiKazeiKbnGuide.GuideFormType = Nothing
        Me.guiKazeiKbnGuide.GuidePosition = Jalnorex.Ixvorio.Framework.UI.JalnorexGuide2.GuidePos.TopLeft
        Me.guiKazeiKbnGuide.GuidePositionID = Nothing
        Me.guiKazeiKbnGuide.GuideSize = New System.Drawing.Size(304, 400)
        Me.guiKazeiKbnGuide.GuideType = "1"
        ZaiFwInvalidKazeiKbnUseSettingData1.Code = 0
        ZaiFwInvalidKazeiKbnUseSettingData1.IsUseVer27_0 = False
        ZaiFwInvalidKazeiKbnUseSettingData1.IsUseVer27_2 = False
        ZaiFwInvalidKazeiKbnUseSettingData1.Message = Nothing
        Me.guiKazeiKbnGuide.IsInvalidKazeiKbnUse = ZaiFwInvalidKazeiKbnUseSettingData1
        Me.guiKazeiKbnGuide.JigyobunruiType = True
        Me.guiKazeiKbnGuide.KazeiType = "1"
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
        Me.uclNotUseKamoku.TabIndex = 78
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
        Me.optNotUseKamoku1.Checked = True
        Me.optNotUseKamoku1.Font = New System.Drawing.Font("MS UI Gothic", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optNotUseKamoku1.Location = New System.Drawing.Point(112, 0)
        Me.optNotUseKamoku1.Name = "optNotUseKamoku1"
        Me.optNotUseKamoku1.Size = New System.Drawing.Size(80, 20)
        Me.optNotUseKamoku1.TabIndex = 1
        Me.optNotUseKamoku1.TabStop = True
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
        'frmZaiMsKanjoKamokuGenponInput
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
        Me.ExclusionFuncID = "ZaiG"
        Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Name = "frmZaiMsKanjoKamokuGenponInput"
        Me.Text = "勘定科目情報登録・訂正"
        Me.UseExclusion = True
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
        Me.dgdKanjoKamoku.ResumeLayout(False)
        CType(Me.shtKanjoKamoku, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlCursorIdoSettei.ResumeLayout(False)
        Me.pnlNotUseKamoku.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents furigana As GrapeCity.Win.ElTabelle.ImeHandler
    Friend WithEvents Furigana1 As GrapeCity.Win.ElTabelle.ImeHandler = New GrapeCity.Win.ElTabelle.ImeHandler()
    Friend WithEvents uclAtamaDashiKamoku As Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents optCursorIdoSettei1 As Framework.UI.JalnorexRadioButton
    Friend WithEvents optCursorIdoSettei0 As Framework.UI.JalnorexRadioButton
    Friend WithEvents uclCursorIdoSettei As Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents pnlCursorIdoSettei As Framework.UI.JalnorexPanel
    Friend WithEvents uclAtamaDashiKamokuCode As Zai.Fw.UI.ZaiFwGenponKamokuIDTextEditor
    Friend WithEvents guiKazeiKbnGuide As Zai.Fw.UI.frmZaiFwGenponKazeiKbnGuide
    Friend WithEvents uclNotUseKamoku As Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents pnlNotUseKamoku As Framework.UI.JalnorexPanel
    Friend WithEvents optNotUseKamoku1 As Framework.UI.JalnorexRadioButton
    Friend WithEvents optNotUseKamoku0 As Framework.UI.JalnorexRadioButton
    Friend WithEvents shtKanjoKamoku As Framework.UI.JalnorexSheetEx
End Class
