<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmZaiPjYosanInput
    Inherits Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwFormBase

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents uclAtamaDashiKamokulabel As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents uclAtamaDashiKamoku As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwKamokuIDTextEditor
    Friend WithEvents lblYosanTotal As Framework.UI.JalnorexLabel
    Friend WithEvents txtYosanTotal As Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblProjectName As Framework.UI.JalnorexLabel
    Friend WithEvents uclProjectCodelabel As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents uclProjectCode As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwBumonIDTextEditor
    Friend WithEvents dgdProjectYosan As GrapeCity.Win.ElTabelle.WorkBook
    Friend WithEvents shtProjectYosan As Framework.UI.JalnorexSheetEx

    '注意: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmZaiPjYosanInput))
        Dim SheetToolTipDataCollection1 As Framework.Data.SheetToolTipDataCollection = New Framework.Data.SheetToolTipDataCollection()
        Me.lblProjectName = New Framework.UI.JalnorexLabel()
        Me.uclProjectCodelabel = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.uclAtamaDashiKamokulabel = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.uclAtamaDashiKamoku = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwKamokuIDTextEditor()
        Me.lblYosanTotal = New Framework.UI.JalnorexLabel()
        Me.txtYosanTotal = New Framework.UI.JalnorexNumericEditor()
        Me.dgdProjectYosan = New GrapeCity.Win.ElTabelle.WorkBook()
        Me.shtProjectYosan = New Framework.UI.JalnorexSheetEx()
        Me.uclProjectCode = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwBumonIDTextEditor()
        CType(Me.txtYosanTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.dgdProjectYosan.SuspendLayout()
        CType(Me.shtProjectYosan, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'uclBaseHeader
        '
        Me.uclBaseHeader.IsDisplayBtnTodokede = True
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
        Me.btnBaseAffirmation.TabIndex = 5
        '
        'lblProjectName
        '
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblProjectName.Appearance = Appearance1
        Me.lblProjectName.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblProjectName.Location = New System.Drawing.Point(204, 48)
        Me.lblProjectName.Name = "lblProjectName"
        Me.lblProjectName.Size = New System.Drawing.Size(220, 20)
        Me.lblProjectName.TabIndex = 36
        '
        'uclProjectCodelabel
        '
        Me.uclProjectCodelabel.Location = New System.Drawing.Point(24, 48)
        Me.uclProjectCodelabel.Name = "uclProjectCodelabel"
        Me.uclProjectCodelabel.Size = New System.Drawing.Size(116, 20)
        Me.uclProjectCodelabel.TabIndex = 61
        Me.uclProjectCodelabel.TabStop = False
        Me.uclProjectCodelabel.Text = "プロジェクトコード"
        '
        'uclAtamaDashiKamokulabel
        '
        Me.uclAtamaDashiKamokulabel.Location = New System.Drawing.Point(56, 80)
        Me.uclAtamaDashiKamokulabel.Name = "uclAtamaDashiKamokulabel"
        Me.uclAtamaDashiKamokulabel.Size = New System.Drawing.Size(84, 20)
        Me.uclAtamaDashiKamokulabel.TabIndex = 63
        Me.uclAtamaDashiKamokulabel.TabStop = False
        Me.uclAtamaDashiKamokulabel.Text = "科目コード"
        '
        'uclAtamaDashiKamoku
        '
        Me.uclAtamaDashiKamoku.GuideData = Nothing
        Me.uclAtamaDashiKamoku.IsUseProjectOnlyFlg = True
        Me.uclAtamaDashiKamoku.Location = New System.Drawing.Point(148, 80)
        Me.uclAtamaDashiKamoku.Modified = False
        Me.uclAtamaDashiKamoku.Name = "uclAtamaDashiKamoku"
        Me.uclAtamaDashiKamoku.Size = New System.Drawing.Size(40, 20)
        Me.uclAtamaDashiKamoku.TabIndex = 1
        '
        'lblYosanTotal
        '
        Me.lblYosanTotal.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Appearance2.TextHAlignAsString = "Center"
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblYosanTotal.Appearance = Appearance2
        Me.lblYosanTotal.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblYosanTotal.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYosanTotal.Location = New System.Drawing.Point(512, 509)
        Me.lblYosanTotal.Name = "lblYosanTotal"
        Me.lblYosanTotal.Size = New System.Drawing.Size(152, 21)
        Me.lblYosanTotal.TabIndex = 65
        Me.lblYosanTotal.Text = "実行予算 "
        '
        'txtYosanTotal
        '
        Me.txtYosanTotal.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtYosanTotal.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtYosanTotal.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtYosanTotal.ClearAction = GrapeCity.Win.Input.ClearAction.Blank
        Me.txtYosanTotal.ControlEffect = GrapeCity.Win.Input.ControlEffect.None
        Me.txtYosanTotal.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,##0", "", "", "-", "", "", "")
        Me.txtYosanTotal.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.[Auto], System.Windows.Forms.FlatStyle.System)
        Me.txtYosanTotal.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtYosanTotal.Format = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtYosanTotal.Location = New System.Drawing.Point(512, 529)
        Me.txtYosanTotal.MaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.txtYosanTotal.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, -2147483648})
        Me.txtYosanTotal.Name = "txtYosanTotal"
        Me.txtYosanTotal.ReadOnly = True
        Me.txtYosanTotal.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtYosanTotal.Size = New System.Drawing.Size(152, 20)
        Me.txtYosanTotal.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.[Auto], System.Windows.Forms.FlatStyle.System)
        Me.txtYosanTotal.TabIndex = 4
        Me.txtYosanTotal.TabStop = False
        Me.txtYosanTotal.Value = Nothing
        '
        'dgdProjectYosan
        '
        Me.dgdProjectYosan.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.dgdProjectYosan.Controls.Add(Me.shtProjectYosan)
        Me.dgdProjectYosan.KeepHighlighted = False
        Me.dgdProjectYosan.Location = New System.Drawing.Point(145, 108)
        Me.dgdProjectYosan.Name = "dgdProjectYosan"
        Me.dgdProjectYosan.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgdProjectYosan.ShowTabs = False
        Me.dgdProjectYosan.Size = New System.Drawing.Size(345, 444)
        Me.dgdProjectYosan.TabFont = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.dgdProjectYosan.TabIndex = 3
        '
        'shtProjectYosan
        '
        Me.shtProjectYosan.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.shtProjectYosan.CustomToolTipInfo = SheetToolTipDataCollection1
        Me.shtProjectYosan.Data = CType(resources.GetObject("shtProjectYosan.Data"), GrapeCity.Win.ElTabelle.SheetData)
        Me.shtProjectYosan.HelpKind = Framework.Data.FwkConst.SheetHelpKind.Hantei
        Me.shtProjectYosan.HoldBackColor = System.Drawing.Color.Empty
        Me.shtProjectYosan.HoldForeColor = System.Drawing.Color.Empty
        Me.shtProjectYosan.Location = New System.Drawing.Point(2, 2)
        Me.shtProjectYosan.Name = "shtProjectYosan"
        Me.shtProjectYosan.Size = New System.Drawing.Size(324, 440)
        Me.shtProjectYosan.TabIndex = 3
        Me.shtProjectYosan.ToolTipDisplayPositionLowerRate = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'uclProjectCode
        '
        Me.uclProjectCode.BumonLevel = 0
        Me.uclProjectCode.GuideData = Nothing
        Me.uclProjectCode.IsHasseiBumon = False
        Me.uclProjectCode.IsKyotsuhiBumon = False
        Me.uclProjectCode.IsNinniShukeisaki = False
        Me.uclProjectCode.IsProject = True
        Me.uclProjectCode.Location = New System.Drawing.Point(148, 47)
        Me.uclProjectCode.MessageID = "Zai_Err_ProjectCode"
        Me.uclProjectCode.Modified = False
        Me.uclProjectCode.Name = "uclProjectCode"
        Me.uclProjectCode.Size = New System.Drawing.Size(40, 20)
        Me.uclProjectCode.TabIndex = 0
        '
        'frmZaiPjYosanInput
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(1016, 696)
        Me.Controls.Add(Me.uclProjectCode)
        Me.Controls.Add(Me.lblYosanTotal)
        Me.Controls.Add(Me.txtYosanTotal)
        Me.Controls.Add(Me.uclAtamaDashiKamoku)
        Me.Controls.Add(Me.uclAtamaDashiKamokulabel)
        Me.Controls.Add(Me.uclProjectCodelabel)
        Me.Controls.Add(Me.lblProjectName)
        Me.Controls.Add(Me.dgdProjectYosan)
        Me.Name = "frmZaiPjYosanInput"
        Me.Text = "プロジェクト予算額登録・訂正"
        Me.UseExclusion = True
        Me.UsePastNoEdit = True
        Me.Controls.SetChildIndex(Me.dgdProjectYosan, 0)
        Me.Controls.SetChildIndex(Me.lblProjectName, 0)
        Me.Controls.SetChildIndex(Me.uclProjectCodelabel, 0)
        Me.Controls.SetChildIndex(Me.uclAtamaDashiKamokulabel, 0)
        Me.Controls.SetChildIndex(Me.uclAtamaDashiKamoku, 0)
        Me.Controls.SetChildIndex(Me.txtYosanTotal, 0)
        Me.Controls.SetChildIndex(Me.lblYosanTotal, 0)
        Me.Controls.SetChildIndex(Me.uclBaseHeader, 0)
        Me.Controls.SetChildIndex(Me.staBaseStatusBar, 0)
        Me.Controls.SetChildIndex(Me.uclBaseFunction, 0)
        Me.Controls.SetChildIndex(Me.uclBaseFixGuide, 0)
        Me.Controls.SetChildIndex(Me.btnBaseAffirmation, 0)
        Me.Controls.SetChildIndex(Me.uclProjectCode, 0)
        CType(Me.txtYosanTotal, System.ComponentModel.ISupportInitialize).EndInit()
        Me.dgdProjectYosan.ResumeLayout(False)
        CType(Me.shtProjectYosan, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
