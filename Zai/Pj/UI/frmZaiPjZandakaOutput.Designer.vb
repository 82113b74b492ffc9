Partial Class frmZaiPjZandakaOutput
    Inherits Jalnorex.Ixvorio.Zai.Fw.Report.frmZaiFwPrintShijiBase

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents pnlMonthShitei As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents pnlKingakuTanni As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents optKingakuTanni1 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optKingakuTanni0 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents uclKingakuTanni As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents lblFromTo As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblMonth As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents uclMonthShitei As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwTsukiAppointTextEditor
    Friend WithEvents uclMonth As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents pnlProjectRange As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents uclToProjectCode As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwBumonIDTextEditor
    Friend WithEvents uclFromProjectCode As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwBumonIDTextEditor
    Friend WithEvents uclProjectRange As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents txtToProjectName As Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
    Friend WithEvents txtFromProjectName As Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim JalnorexLabel1Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim JalnorexLabel2Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim JalnorexLabel3Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.pnlMonthShitei = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.lblMonth = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.uclMonthShitei = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwTsukiAppointTextEditor()
        Me.uclMonth = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.pnlKingakuTanni = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.optKingakuTanni1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optKingakuTanni0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.uclKingakuTanni = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.pnlProjectRange = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.txtToProjectName = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor()
        Me.txtFromProjectName = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor()
        Me.uclFromProjectCode = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwBumonIDTextEditor()
        Me.uclProjectRange = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.lblFromTo = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.uclToProjectCode = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwBumonIDTextEditor()
        Me.pnlOutputShurui.SuspendLayout()
        Me.pnlPrintShurui.SuspendLayout()
        CType(Me.JalnorexGroupBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlDuplex.SuspendLayout()
        Me.JalnorexPanel1.SuspendLayout()
        Me.pnlMonthShitei.SuspendLayout()
        Me.pnlKingakuTanni.SuspendLayout()
        Me.pnlProjectRange.SuspendLayout()
        CType(Me.txtToProjectName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFromProjectName, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'JalnorexPanel2
        '
        Me.JalnorexPanel2.Size = New System.Drawing.Size(524, 88)
        Me.JalnorexPanel2.TabIndex = 9
        '
        'optDirectPrint
        '
        Me.optDirectPrint.Checked = False
        Me.optDirectPrint.TabStop = False
        '
        'optFormPrint
        '
        Me.optFormPrint.Checked = True
        Me.optFormPrint.TabStop = True
        '
        'pnlOutputShurui
        '
        Me.pnlOutputShurui.TabIndex = 0
        '
        'pnlPrintShurui
        '
        Me.pnlPrintShurui.Location = New System.Drawing.Point(5, 488)
        Me.pnlPrintShurui.Visible = False
        '
        'optMultiPage
        '
        Me.optMultiPage.TabIndex = 4
        '
        'JalnorexGroupBox1
        '
        JalnorexLabel1Appearance.ForeColor = System.Drawing.Color.Blue
        Me.JalnorexGroupBox1.HeaderAppearance = JalnorexLabel1Appearance
        '
        'btnAllSelect
        '
        Me.btnAllSelect.TabIndex = 7
        '
        'btnAllClear
        '
        Me.btnAllClear.TabIndex = 8
        '
        'pnlDuplex
        '
        Me.pnlDuplex.Location = New System.Drawing.Point(5, 512)
        Me.pnlDuplex.Visible = False
        '
        'JalnorexPanel1
        '
        Me.JalnorexPanel1.Location = New System.Drawing.Point(5, 176)
        Me.JalnorexPanel1.TabIndex = 1
        '
        'optSinglePage
        '
        Me.optSinglePage.TabIndex = 3
        '
        'uclFunction
        '
        Me.uclFunction.SF12KeyText = "全終了"
        '
        'uclHeader
        '
        Me.uclHeader.IsDisplayBtnTodokede = True
        '
        'pnlMonthShitei
        '
        Me.pnlMonthShitei.Controls.Add(Me.lblMonth)
        Me.pnlMonthShitei.Controls.Add(Me.uclMonthShitei)
        Me.pnlMonthShitei.Controls.Add(Me.uclMonth)
        Me.pnlMonthShitei.Location = New System.Drawing.Point(5, 209)
        Me.pnlMonthShitei.Name = "pnlMonthShitei"
        Me.pnlMonthShitei.Size = New System.Drawing.Size(480, 28)
        Me.pnlMonthShitei.TabIndex = 4
        '
        'lblMonth
        '
        JalnorexLabel2Appearance.TextVAlignAsString = "Middle"
        Me.lblMonth.Appearance = JalnorexLabel2Appearance
        Me.lblMonth.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMonth.Location = New System.Drawing.Point(160, 3)
        Me.lblMonth.Name = "lblMonth"
        Me.lblMonth.Size = New System.Drawing.Size(25, 24)
        Me.lblMonth.TabIndex = 19
        Me.lblMonth.Text = "月"
        '
        'uclMonthShitei
        '
        Me.uclMonthShitei.GuideData = Nothing
        Me.uclMonthShitei.IsDrawGuideFlg = False
        Me.uclMonthShitei.Location = New System.Drawing.Point(132, 4)
        Me.uclMonthShitei.Modified = False
        Me.uclMonthShitei.Name = "uclMonthShitei"
        Me.uclMonthShitei.Size = New System.Drawing.Size(24, 20)
        Me.uclMonthShitei.TabIndex = 8
        Me.uclMonthShitei.Value = Nothing
        Me.uclMonthShitei.ZeroValid = True
        '
        'uclMonth
        '
        Me.uclMonth.Location = New System.Drawing.Point(4, 3)
        Me.uclMonth.Name = "uclMonth"
        Me.uclMonth.Size = New System.Drawing.Size(125, 24)
        Me.uclMonth.TabIndex = 17
        Me.uclMonth.TabStop = False
        Me.uclMonth.Text = "月指定"
        '
        'pnlKingakuTanni
        '
        Me.pnlKingakuTanni.Controls.Add(Me.optKingakuTanni1)
        Me.pnlKingakuTanni.Controls.Add(Me.optKingakuTanni0)
        Me.pnlKingakuTanni.Controls.Add(Me.uclKingakuTanni)
        Me.pnlKingakuTanni.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlKingakuTanni.Location = New System.Drawing.Point(5, 243)
        Me.pnlKingakuTanni.Name = "pnlKingakuTanni"
        Me.pnlKingakuTanni.Size = New System.Drawing.Size(480, 28)
        Me.pnlKingakuTanni.TabIndex = 5
        '
        'optKingakuTanni1
        '
        Me.optKingakuTanni1.Location = New System.Drawing.Point(216, 3)
        Me.optKingakuTanni1.Name = "optKingakuTanni1"
        Me.optKingakuTanni1.Size = New System.Drawing.Size(56, 24)
        Me.optKingakuTanni1.TabIndex = 10
        Me.optKingakuTanni1.Text = "千円"
        '
        'optKingakuTanni0
        '
        Me.optKingakuTanni0.Checked = True
        Me.optKingakuTanni0.Location = New System.Drawing.Point(132, 3)
        Me.optKingakuTanni0.Name = "optKingakuTanni0"
        Me.optKingakuTanni0.Size = New System.Drawing.Size(56, 24)
        Me.optKingakuTanni0.TabIndex = 9
        Me.optKingakuTanni0.TabStop = True
        Me.optKingakuTanni0.Text = "円"
        '
        'uclKingakuTanni
        '
        Me.uclKingakuTanni.Location = New System.Drawing.Point(4, 3)
        Me.uclKingakuTanni.Name = "uclKingakuTanni"
        Me.uclKingakuTanni.Size = New System.Drawing.Size(125, 24)
        Me.uclKingakuTanni.TabIndex = 0
        Me.uclKingakuTanni.TabStop = False
        Me.uclKingakuTanni.Text = "金額単位"
        '
        'pnlProjectRange
        '
        Me.pnlProjectRange.Controls.Add(Me.txtToProjectName)
        Me.pnlProjectRange.Controls.Add(Me.txtFromProjectName)
        Me.pnlProjectRange.Controls.Add(Me.uclFromProjectCode)
        Me.pnlProjectRange.Controls.Add(Me.uclProjectRange)
        Me.pnlProjectRange.Controls.Add(Me.lblFromTo)
        Me.pnlProjectRange.Controls.Add(Me.uclToProjectCode)
        Me.pnlProjectRange.Location = New System.Drawing.Point(5, 275)
        Me.pnlProjectRange.Name = "pnlProjectRange"
        Me.pnlProjectRange.Size = New System.Drawing.Size(584, 28)
        Me.pnlProjectRange.TabIndex = 6
        '
        'txtToProjectName
        '
        Me.txtToProjectName.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtToProjectName.ControlEffect = GrapeCity.Win.Input.ControlEffect.Flat
        Me.txtToProjectName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.Visible, System.Windows.Forms.FlatStyle.System)
        Me.txtToProjectName.Location = New System.Drawing.Point(403, 4)
        Me.txtToProjectName.Name = "txtToProjectName"
        Me.txtToProjectName.ReadOnly = True
        Me.txtToProjectName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Down, GrapeCity.Win.Input.KeyActions.Up})
        Me.txtToProjectName.Size = New System.Drawing.Size(169, 20)
        Me.txtToProjectName.TabIndex = 3
        Me.txtToProjectName.TabStop = False
        '
        'txtFromProjectName
        '
        Me.txtFromProjectName.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFromProjectName.ControlEffect = GrapeCity.Win.Input.ControlEffect.Flat
        Me.txtFromProjectName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.Visible, System.Windows.Forms.FlatStyle.System)
        Me.txtFromProjectName.Location = New System.Drawing.Point(171, 4)
        Me.txtFromProjectName.Name = "txtFromProjectName"
        Me.txtFromProjectName.ReadOnly = True
        Me.txtFromProjectName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Down, GrapeCity.Win.Input.KeyActions.Up})
        Me.txtFromProjectName.Size = New System.Drawing.Size(169, 20)
        Me.txtFromProjectName.TabIndex = 1
        Me.txtFromProjectName.TabStop = False
        '
        'uclFromProjectCode
        '
        Me.uclFromProjectCode.BumonLevel = 0
        Me.uclFromProjectCode.GuideData = Nothing
        Me.uclFromProjectCode.IsHasseiBumon = False
        Me.uclFromProjectCode.IsKyotsuhiBumon = False
        Me.uclFromProjectCode.IsNinniShukeisaki = False
        Me.uclFromProjectCode.IsProject = True
        Me.uclFromProjectCode.Location = New System.Drawing.Point(136, 4)
        Me.uclFromProjectCode.MessageID = "Zai_Err_ProjectCode"
        Me.uclFromProjectCode.Modified = False
        Me.uclFromProjectCode.Name = "uclFromProjectCode"
        Me.uclFromProjectCode.Size = New System.Drawing.Size(40, 20)
        Me.uclFromProjectCode.TabIndex = 0
        '
        'uclProjectRange
        '
        Me.uclProjectRange.Location = New System.Drawing.Point(4, 3)
        Me.uclProjectRange.Name = "uclProjectRange"
        Me.uclProjectRange.Size = New System.Drawing.Size(125, 24)
        Me.uclProjectRange.TabIndex = 0
        Me.uclProjectRange.TabStop = False
        Me.uclProjectRange.Text = "プロジェクト範囲"
        '
        'lblFromTo
        '
        JalnorexLabel3Appearance.TextVAlignAsString = "Middle"
        Me.lblFromTo.Appearance = JalnorexLabel3Appearance
        Me.lblFromTo.Location = New System.Drawing.Point(342, 3)
        Me.lblFromTo.Name = "lblFromTo"
        Me.lblFromTo.Size = New System.Drawing.Size(20, 24)
        Me.lblFromTo.TabIndex = 5
        Me.lblFromTo.Text = "～"
        '
        'uclToProjectCode
        '
        Me.uclToProjectCode.BumonLevel = 0
        Me.uclToProjectCode.GuideData = Nothing
        Me.uclToProjectCode.IsHasseiBumon = False
        Me.uclToProjectCode.IsKyotsuhiBumon = False
        Me.uclToProjectCode.IsNinniShukeisaki = False
        Me.uclToProjectCode.IsProject = True
        Me.uclToProjectCode.Location = New System.Drawing.Point(364, 4)
        Me.uclToProjectCode.MessageID = "Zai_Err_ProjectCode"
        Me.uclToProjectCode.Modified = False
        Me.uclToProjectCode.Name = "uclToProjectCode"
        Me.uclToProjectCode.Size = New System.Drawing.Size(40, 20)
        Me.uclToProjectCode.TabIndex = 2
        '
        'frmZaiPjZandakaOutput
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(8, 15)
        Me.ClientSize = New System.Drawing.Size(1016, 696)
        Me.Controls.Add(Me.pnlProjectRange)
        Me.Controls.Add(Me.pnlKingakuTanni)
        Me.Controls.Add(Me.pnlMonthShitei)
        Me.Etc1Caption = "部数"
        Me.Etc1Visible = True
        Me.GroupCode = New String() {"PjZandaka"}
        Me.HikaeVisible = False
        Me.JimushoHikaeVisible = False
        Me.JumenVisible = False
        Me.Name = "frmZaiPjZandakaOutput"
        Me.OutputOrderDirection = Jalnorex.Ixvorio.Framework.Report.Engine.frmFwkPrintShijiBase.Direction.Vertical
        Me.TeishutsuVisible = False
        Me.Text = "プロジェクト残高一覧表出力"
        Me.Controls.SetChildIndex(Me.JalnorexPanel2, 0)
        Me.Controls.SetChildIndex(Me.pnlMonthShitei, 0)
        Me.Controls.SetChildIndex(Me.pnlKingakuTanni, 0)
        Me.Controls.SetChildIndex(Me.JalnorexPanel1, 0)
        Me.Controls.SetChildIndex(Me.btnAllClear, 0)
        Me.Controls.SetChildIndex(Me.pnlDuplex, 0)
        Me.Controls.SetChildIndex(Me.pnlOutputShurui, 0)
        Me.Controls.SetChildIndex(Me.JalnorexGroupBox1, 0)
        Me.Controls.SetChildIndex(Me.pnlPrintShurui, 0)
        Me.Controls.SetChildIndex(Me.uclHeader, 0)
        Me.Controls.SetChildIndex(Me.btnAllSelect, 0)
        Me.Controls.SetChildIndex(Me.JalnorexStatusBar1, 0)
        Me.Controls.SetChildIndex(Me.uclFunction, 0)
        Me.Controls.SetChildIndex(Me.JalnorexFixGuide1, 0)
        Me.Controls.SetChildIndex(Me.pnlProjectRange, 0)
        Me.pnlOutputShurui.ResumeLayout(False)
        Me.pnlPrintShurui.ResumeLayout(False)
        CType(Me.JalnorexGroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlDuplex.ResumeLayout(False)
        Me.JalnorexPanel1.ResumeLayout(False)
        Me.pnlMonthShitei.ResumeLayout(False)
        Me.pnlKingakuTanni.ResumeLayout(False)
        Me.pnlProjectRange.ResumeLayout(False)
        CType(Me.txtToProjectName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFromProjectName, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
