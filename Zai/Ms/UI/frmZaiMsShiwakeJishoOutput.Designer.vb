<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmZaiMsShiwakeJishoOutput
    Inherits Zai.Fw.Report.frmZaiFwPrintShijiBase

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

    Friend WithEvents txtFromTorihikiTekiyoName As Framework.UI.JalnorexTextEditor
    Friend WithEvents txtToTorihikiTekiyoName As Framework.UI.JalnorexTextEditor
    Friend WithEvents lblTorihikiTekiyoFromTo As Framework.UI.JalnorexLabel
    Friend WithEvents uclTorihikiTekiyoName As Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Private WithEvents pnlTorihikiTekiyoName As Framework.UI.JalnorexPanel
    Friend WithEvents guiJishoGuide As Zai.Fw.UI.frmZaiFwGuideBase
    Friend WithEvents txtFromJishoCode As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtToJishoCode As Framework.UI.JalnorexNumericEditor

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmZaiMsShiwakeJishoOutput))
        Me.pnlTorihikiTekiyoName = New Framework.UI.JalnorexPanel
        Me.txtToJishoCode = New Framework.UI.JalnorexNumericEditor
        Me.txtFromJishoCode = New Framework.UI.JalnorexNumericEditor
        Me.txtToTorihikiTekiyoName = New Framework.UI.JalnorexTextEditor
        Me.txtFromTorihikiTekiyoName = New Framework.UI.JalnorexTextEditor
        Me.lblTorihikiTekiyoFromTo = New Framework.UI.JalnorexLabel
        Me.uclTorihikiTekiyoName = New Zai.Fw.UI.ZaiFwEqualLayoutWithColon
        Me.guiJishoGuide = New Zai.Fw.UI.frmZaiFwGuideBase
        Me.pnlOutputShurui.SuspendLayout()
        Me.pnlPrintShurui.SuspendLayout()
        CType(Me.JalnorexGroupBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlDuplex.SuspendLayout()
        Me.JalnorexPanel1.SuspendLayout()
        Me.pnlMyNumber.SuspendLayout()
        Me.pnlTorihikiTekiyoName.SuspendLayout()
        CType(Me.txtToJishoCode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFromJishoCode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtToTorihikiTekiyoName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFromTorihikiTekiyoName, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'JalnorexFixGuide1
        '
        Me.JalnorexFixGuide1.FixGuideString = resources.GetString("JalnorexFixGuide1.FixGuideString")
        '
        'JalnorexPanel2
        '
        Me.JalnorexPanel2.Size = New System.Drawing.Size(524, 72)
        Me.JalnorexPanel2.TabIndex = 3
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
        Me.pnlPrintShurui.Location = New System.Drawing.Point(5, 496)
        Me.pnlPrintShurui.TabIndex = 4
        Me.pnlPrintShurui.TabStop = False
        Me.pnlPrintShurui.Visible = False
        '
        'optMultiPage
        '
        Me.optMultiPage.Enabled = True
        '
        'pnlDuplex
        '
        Me.pnlDuplex.Location = New System.Drawing.Point(5, 528)
        Me.pnlDuplex.TabIndex = 5
        Me.pnlDuplex.TabStop = False
        Me.pnlDuplex.Visible = False
        '
        'JalnorexPanel1
        '
        Me.JalnorexPanel1.Location = New System.Drawing.Point(5, 176)
        Me.JalnorexPanel1.TabIndex = 1
        '
        'optSinglePage
        '
        Me.optSinglePage.Enabled = True
        '
        'uclFunction
        '
        Me.uclFunction.SF12KeyText = "全終了"
        '
        'uclHeader
        '
        Me.uclHeader.IsDisplayBtnTodokede = True
        '
        'pnlTorihikiTekiyoName
        '
        Me.pnlTorihikiTekiyoName.Controls.Add(Me.txtToJishoCode)
        Me.pnlTorihikiTekiyoName.Controls.Add(Me.txtFromJishoCode)
        Me.pnlTorihikiTekiyoName.Controls.Add(Me.txtToTorihikiTekiyoName)
        Me.pnlTorihikiTekiyoName.Controls.Add(Me.txtFromTorihikiTekiyoName)
        Me.pnlTorihikiTekiyoName.Controls.Add(Me.lblTorihikiTekiyoFromTo)
        Me.pnlTorihikiTekiyoName.Controls.Add(Me.uclTorihikiTekiyoName)
        Me.pnlTorihikiTekiyoName.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlTorihikiTekiyoName.Location = New System.Drawing.Point(5, 210)
        Me.pnlTorihikiTekiyoName.Name = "pnlTorihikiTekiyoName"
        Me.pnlTorihikiTekiyoName.Size = New System.Drawing.Size(840, 28)
        Me.pnlTorihikiTekiyoName.TabIndex = 2
        Me.pnlTorihikiTekiyoName.TabStop = True
        '
        'txtToJishoCode
        '
        Me.txtToJishoCode.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtToJishoCode.ClearAction = GrapeCity.Win.Input.ClearAction.DBNullValue
        Me.txtToJishoCode.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtToJishoCode.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("000", "", "", "", "", "", "")
        Me.txtToJishoCode.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtToJishoCode.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtToJishoCode.Format = New GrapeCity.Win.Input.NumberDisplayFormat("000", "", "", "", "", "", "")
        Me.txtToJishoCode.Location = New System.Drawing.Point(496, 4)
        Me.txtToJishoCode.MaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txtToJishoCode.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtToJishoCode.Name = "txtToJishoCode"
        Me.txtToJishoCode.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.Enter, GrapeCity.Win.Input.KeyActions.BackTab})
        Me.txtToJishoCode.Size = New System.Drawing.Size(40, 20)
        Me.txtToJishoCode.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtToJishoCode.TabIndex = 1
        Me.txtToJishoCode.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.txtToJishoCode.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtToJishoCode.Value = Nothing
        '
        'txtFromJishoCode
        '
        Me.txtFromJishoCode.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFromJishoCode.ClearAction = GrapeCity.Win.Input.ClearAction.DBNullValue
        Me.txtFromJishoCode.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtFromJishoCode.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("000", "", "", "", "", "", "")
        Me.txtFromJishoCode.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFromJishoCode.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFromJishoCode.Format = New GrapeCity.Win.Input.NumberDisplayFormat("000", "", "", "", "", "", "")
        Me.txtFromJishoCode.Location = New System.Drawing.Point(132, 4)
        Me.txtFromJishoCode.MaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txtFromJishoCode.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFromJishoCode.Name = "txtFromJishoCode"
        Me.txtFromJishoCode.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.Enter, GrapeCity.Win.Input.KeyActions.BackTab})
        Me.txtFromJishoCode.Size = New System.Drawing.Size(40, 20)
        Me.txtFromJishoCode.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFromJishoCode.TabIndex = 0
        Me.txtFromJishoCode.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.txtFromJishoCode.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFromJishoCode.Value = Nothing
        '
        'txtToTorihikiTekiyoName
        '
        Me.txtToTorihikiTekiyoName.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtToTorihikiTekiyoName.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtToTorihikiTekiyoName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtToTorihikiTekiyoName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtToTorihikiTekiyoName.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.txtToTorihikiTekiyoName.Location = New System.Drawing.Point(535, 4)
        Me.txtToTorihikiTekiyoName.Name = "txtToTorihikiTekiyoName"
        Me.txtToTorihikiTekiyoName.ReadOnly = True
        Me.txtToTorihikiTekiyoName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Enter, GrapeCity.Win.Input.KeyActions.BackTab})
        Me.txtToTorihikiTekiyoName.Size = New System.Drawing.Size(296, 20)
        Me.txtToTorihikiTekiyoName.TabIndex = 3
        Me.txtToTorihikiTekiyoName.TabStop = False
        Me.txtToTorihikiTekiyoName.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'txtFromTorihikiTekiyoName
        '
        Me.txtFromTorihikiTekiyoName.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFromTorihikiTekiyoName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFromTorihikiTekiyoName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFromTorihikiTekiyoName.Location = New System.Drawing.Point(171, 4)
        Me.txtFromTorihikiTekiyoName.Name = "txtFromTorihikiTekiyoName"
        Me.txtFromTorihikiTekiyoName.ReadOnly = True
        Me.txtFromTorihikiTekiyoName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Enter, GrapeCity.Win.Input.KeyActions.BackTab})
        Me.txtFromTorihikiTekiyoName.Size = New System.Drawing.Size(296, 20)
        Me.txtFromTorihikiTekiyoName.TabIndex = 1
        Me.txtFromTorihikiTekiyoName.TabStop = False
        Me.txtFromTorihikiTekiyoName.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'lblTorihikiTekiyoFromTo
        '
        Me.lblTorihikiTekiyoFromTo.Location = New System.Drawing.Point(472, 7)
        Me.lblTorihikiTekiyoFromTo.Name = "lblTorihikiTekiyoFromTo"
        Me.lblTorihikiTekiyoFromTo.Size = New System.Drawing.Size(24, 20)
        Me.lblTorihikiTekiyoFromTo.TabIndex = 2
        Me.lblTorihikiTekiyoFromTo.Text = "～"
        '
        'uclTorihikiTekiyoName
        '
        Me.uclTorihikiTekiyoName.Location = New System.Drawing.Point(4, 7)
        Me.uclTorihikiTekiyoName.Name = "uclTorihikiTekiyoName"
        Me.uclTorihikiTekiyoName.Size = New System.Drawing.Size(125, 16)
        Me.uclTorihikiTekiyoName.TabIndex = 2
        Me.uclTorihikiTekiyoName.TabStop = False
        Me.uclTorihikiTekiyoName.Text = "仕訳辞書名"
        '
        'guiJishoGuide
        '
        Me.guiJishoGuide.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.guiJishoGuide.GuideFormType = Nothing
        Me.guiJishoGuide.GuidePosition = Framework.UI.JalnorexGuide2.GuidePos.AutoOneRowMulti
        Me.guiJishoGuide.GuidePositionID = Nothing
        Me.guiJishoGuide.GuideSize = New System.Drawing.Size(304, 400)
        Me.guiJishoGuide.ParentForm = Me
        Me.guiJishoGuide.TargetMRowSheetPosition = New GrapeCity.Win.ElTabelle.MPosition(0, 0, 0)
        Me.guiJishoGuide.TargetWorkSheetPosition = New GrapeCity.Win.ElTabelle.Position(0, 0)
        Me.guiJishoGuide.UserContext = Nothing
        '
        'frmZaiMsShiwakeJishoOutput
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(8, 15)
        Me.ClientSize = New System.Drawing.Size(1016, 696)
        Me.Controls.Add(Me.pnlTorihikiTekiyoName)
        Me.Etc1Caption = "部数"
        Me.Etc1Visible = True
        Me.GroupCode = New String() {"MsShiwakeJisho"}
        Me.HikaeVisible = False
        Me.JimushoHikaeVisible = False
        Me.JumenVisible = False
        Me.Name = "frmZaiMsShiwakeJishoOutput"
        Me.OutputOrderDirection = Framework.Report.Engine.frmFwkPrintShijiBase.Direction.Vertical
        Me.TeishutsuVisible = False
        Me.Text = "仕訳辞書一覧表出力"
        Me.Controls.SetChildIndex(Me.pnlMyNumber, 0)
        Me.Controls.SetChildIndex(Me.JalnorexPanel2, 0)
        Me.Controls.SetChildIndex(Me.pnlTorihikiTekiyoName, 0)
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
        Me.pnlOutputShurui.ResumeLayout(False)
        Me.pnlPrintShurui.ResumeLayout(False)
        CType(Me.JalnorexGroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlDuplex.ResumeLayout(False)
        Me.JalnorexPanel1.ResumeLayout(False)
        Me.pnlMyNumber.ResumeLayout(False)
        Me.pnlTorihikiTekiyoName.ResumeLayout(False)
        CType(Me.txtToJishoCode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFromJishoCode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtToTorihikiTekiyoName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFromTorihikiTekiyoName, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
