<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmZaiFwShiwakeFilter
    Inherits Jalnorex.Ixvorio.Framework.UI.FormBase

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

    Friend WithEvents shtSelectData As Framework.UI.JalnorexList
    Friend WithEvents lblTitle As Framework.UI.JalnorexLabel
    Friend WithEvents flpSearchPartial As Framework.UI.JalnorexFlowLayoutPanel
    Friend WithEvents txtSearchText As Framework.UI.JalnorexTextEditor
    Friend WithEvents btnAllClear As Framework.UI.JalnorexFunctionButton
    Friend WithEvents pnlMain As Framework.UI.JalnorexPanel
    Friend WithEvents pnlSearchNumeric As Framework.UI.JalnorexPanel
    Friend WithEvents txtSearchNumeric As Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblSearchValue As Framework.UI.JalnorexLabel
    Friend WithEvents pnlSearchText As Framework.UI.JalnorexPanel
    Friend WithEvents lblSearchText As Framework.UI.JalnorexLabel
    Friend WithEvents lblValuePlaceholder As Framework.UI.JalnorexLabel
    Friend WithEvents btnClose As Framework.UI.JalnorexFunctionButton
    Friend WithEvents btnFilter As Framework.UI.JalnorexFunctionButton
    Friend WithEvents btnAllSelect As Framework.UI.JalnorexFunctionButton
    Friend WithEvents pnlFilterClose As Framework.UI.JalnorexPanel

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmZaiFwShiwakeFilter))
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.btnClose = New Jalnorex.Ixvorio.Framework.UI.JalnorexFunctionButton()
        Me.btnFilter = New Jalnorex.Ixvorio.Framework.UI.JalnorexFunctionButton()
        Me.btnAllSelect = New Jalnorex.Ixvorio.Framework.UI.JalnorexFunctionButton()
        Me.pnlFilterClose = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.shtSelectData = New Jalnorex.Ixvorio.Framework.UI.JalnorexList()
        Me.lblTitle = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.flpSearchPartial = New Jalnorex.Ixvorio.Framework.UI.JalnorexFlowLayoutPanel()
        Me.pnlSearchText = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.txtSearchText = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor()
        Me.lblSearchText = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.pnlSearchNumeric = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.lblValuePlaceholder = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.txtSearchNumeric = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.lblSearchValue = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.btnAllClear = New Jalnorex.Ixvorio.Framework.UI.JalnorexFunctionButton()
        Me.pnlMain = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.pnlFilterClose.SuspendLayout()
        CType(Me.shtSelectData, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.flpSearchPartial.SuspendLayout()
        Me.pnlSearchText.SuspendLayout()
        CType(Me.txtSearchText, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlSearchNumeric.SuspendLayout()
        CType(Me.txtSearchNumeric, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlMain.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnClose.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnClose.ExecuteEnterClick = False
        Me.btnClose.FunctionButtonText = "閉じる"
        Me.btnClose.FunctionImage = CType(resources.GetObject("btnClose.FunctionImage"), System.Drawing.Image)
        Me.btnClose.Location = New System.Drawing.Point(98, 3)
        Me.btnClose.MoveShiftEnter = True
        Me.btnClose.Name = "btnClose"
        Me.btnClose.ShiftButtonText = Nothing
        Me.btnClose.ShiftImage = Nothing
        Me.btnClose.Size = New System.Drawing.Size(88, 31)
        Me.btnClose.TabIndex = 11
        Me.btnClose.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnFilter
        '
        Me.btnFilter.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnFilter.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnFilter.ExecuteEnterClick = False
        Me.btnFilter.FunctionButtonText = "反映"
        Me.btnFilter.FunctionImage = CType(resources.GetObject("btnFilter.FunctionImage"), System.Drawing.Image)
        Me.btnFilter.Location = New System.Drawing.Point(3, 3)
        Me.btnFilter.MoveShiftEnter = True
        Me.btnFilter.Name = "btnFilter"
        Me.btnFilter.ShiftButtonText = Nothing
        Me.btnFilter.ShiftImage = Nothing
        Me.btnFilter.Size = New System.Drawing.Size(88, 31)
        Me.btnFilter.TabIndex = 10
        Me.btnFilter.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnAllSelect
        '
        Me.btnAllSelect.AcceptsFocus = False
        Me.btnAllSelect.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnAllSelect.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnAllSelect.ExecuteEnterClick = False
        Me.btnAllSelect.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnAllSelect.FunctionButtonText = "全て選択"
        Me.btnAllSelect.FunctionImage = CType(resources.GetObject("btnAllSelect.FunctionImage"), System.Drawing.Image)
        Me.btnAllSelect.Location = New System.Drawing.Point(12, 346)
        Me.btnAllSelect.MoveShiftEnter = True
        Me.btnAllSelect.Name = "btnAllSelect"
        Me.btnAllSelect.ShiftButtonText = Nothing
        Me.btnAllSelect.ShiftImage = Nothing
        Me.btnAllSelect.Size = New System.Drawing.Size(88, 31)
        Me.btnAllSelect.TabIndex = 12
        Me.btnAllSelect.TabStop = False
        Me.btnAllSelect.Tag = ""
        Me.btnAllSelect.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'pnlFilterClose
        '
        Me.pnlFilterClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlFilterClose.Controls.Add(Me.btnFilter)
        Me.pnlFilterClose.Controls.Add(Me.btnClose)
        Me.pnlFilterClose.Location = New System.Drawing.Point(233, 343)
        Me.pnlFilterClose.Name = "pnlFilterClose"
        Me.pnlFilterClose.Size = New System.Drawing.Size(189, 37)
        Me.pnlFilterClose.TabIndex = 1
        '
        'shtSelectData
        '
        Me.shtSelectData.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.shtSelectData.CheckBoxes = True
        Me.shtSelectData.CheckOnClick = True
        Me.shtSelectData.Dock = System.Windows.Forms.DockStyle.Fill
        Me.shtSelectData.Font = CType(New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), System.Drawing.Font)
        Me.shtSelectData.Items.AddRange(New GrapeCity.Win.Input.ListItem() {New GrapeCity.Win.Input.ListItem(0I, Nothing, "111 ：現金", "111", "111", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True, True)})
        Me.shtSelectData.Location = New System.Drawing.Point(0, 30)
        Me.shtSelectData.Name = "shtSelectData"
        Me.shtSelectData.ScrollBarMode = GrapeCity.Win.Input.ScrollBarMode.Default
        Me.shtSelectData.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.shtSelectData.SelectionMode = System.Windows.Forms.SelectionMode.MultiExtended
        Me.shtSelectData.Size = New System.Drawing.Size(416, 276)
        Me.shtSelectData.TabIndex = 0
        '
        'lblTitle
        '
        Me.lblTitle.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitle.Location = New System.Drawing.Point(3, 12)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(265, 23)
        Me.lblTitle.TabIndex = 14
        Me.lblTitle.Text = "絞り込み条件を指定してください："
        '
        'flpSearchPartial
        '
        Me.flpSearchPartial.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.flpSearchPartial.Controls.Add(Me.pnlSearchText)
        Me.flpSearchPartial.Controls.Add(Me.pnlSearchNumeric)
        Me.flpSearchPartial.Dock = System.Windows.Forms.DockStyle.Top
        Me.flpSearchPartial.FlowDirection = System.Windows.Forms.FlowDirection.TopDown
        Me.flpSearchPartial.Location = New System.Drawing.Point(0, 0)
        Me.flpSearchPartial.Margin = New System.Windows.Forms.Padding(0)
        Me.flpSearchPartial.Name = "flpSearchPartial"
        Me.flpSearchPartial.Size = New System.Drawing.Size(416, 30)
        Me.flpSearchPartial.TabIndex = 0
        Me.flpSearchPartial.Visible = False
        '
        'pnlSearchText
        '
        Me.pnlSearchText.Controls.Add(Me.txtSearchText)
        Me.pnlSearchText.Controls.Add(Me.lblSearchText)
        Me.pnlSearchText.Location = New System.Drawing.Point(0, 0)
        Me.pnlSearchText.Margin = New System.Windows.Forms.Padding(0)
        Me.pnlSearchText.Name = "pnlSearchText"
        Me.pnlSearchText.Size = New System.Drawing.Size(414, 28)
        Me.pnlSearchText.TabIndex = 16
        Me.pnlSearchText.Visible = False
        '
        'txtSearchText
        '
        Me.txtSearchText.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtSearchText.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtSearchText.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSearchText.HighlightText = True
        Me.txtSearchText.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtSearchText.Location = New System.Drawing.Point(78, 5)
        Me.txtSearchText.MaxLength = 72
        Me.txtSearchText.Name = "txtSearchText"
        Me.txtSearchText.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtSearchText.Size = New System.Drawing.Size(335, 20)
        Me.txtSearchText.TabIndex = 0
        '
        'lblSearchText
        '
        Me.lblSearchText.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSearchText.Location = New System.Drawing.Point(8, 7)
        Me.lblSearchText.Name = "lblSearchText"
        Me.lblSearchText.Size = New System.Drawing.Size(79, 19)
        Me.lblSearchText.TabIndex = 16
        Me.lblSearchText.Text = "部分検索："
        '
        'pnlSearchNumeric
        '
        Me.pnlSearchNumeric.Controls.Add(Me.lblValuePlaceholder)
        Me.pnlSearchNumeric.Controls.Add(Me.txtSearchNumeric)
        Me.pnlSearchNumeric.Controls.Add(Me.lblSearchValue)
        Me.pnlSearchNumeric.Location = New System.Drawing.Point(414, 0)
        Me.pnlSearchNumeric.Margin = New System.Windows.Forms.Padding(0)
        Me.pnlSearchNumeric.Name = "pnlSearchNumeric"
        Me.pnlSearchNumeric.Size = New System.Drawing.Size(414, 28)
        Me.pnlSearchNumeric.TabIndex = 17
        Me.pnlSearchNumeric.Visible = False
        '
        'lblValuePlaceholder
        '
        Appearance1.BackColor = System.Drawing.Color.White
        Appearance1.ForeColor = System.Drawing.Color.Gray
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblValuePlaceholder.Appearance = Appearance1
        Me.lblValuePlaceholder.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblValuePlaceholder.Location = New System.Drawing.Point(79, 5)
        Me.lblValuePlaceholder.Name = "lblValuePlaceholder"
        Me.lblValuePlaceholder.Size = New System.Drawing.Size(138, 18)
        Me.lblValuePlaceholder.TabIndex = 18
        Me.lblValuePlaceholder.Text = "入力した値を検索します"
        '
        'txtSearchNumeric
        '
        Me.txtSearchNumeric.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSearchNumeric.ClearAction = GrapeCity.Win.Input.ClearAction.UndoAllOrClear
        Me.txtSearchNumeric.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtSearchNumeric.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtSearchNumeric.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSearchNumeric.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtSearchNumeric.Location = New System.Drawing.Point(78, 4)
        Me.txtSearchNumeric.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSearchNumeric.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSearchNumeric.Name = "txtSearchNumeric"
        Me.txtSearchNumeric.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtSearchNumeric.Size = New System.Drawing.Size(140, 20)
        Me.txtSearchNumeric.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtSearchNumeric.TabIndex = 17
        Me.txtSearchNumeric.Value = Nothing
        '
        'lblSearchValue
        '
        Me.lblSearchValue.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSearchValue.Location = New System.Drawing.Point(8, 7)
        Me.lblSearchValue.Name = "lblSearchValue"
        Me.lblSearchValue.Size = New System.Drawing.Size(79, 19)
        Me.lblSearchValue.TabIndex = 16
        Me.lblSearchValue.Text = "値検索："
        '
        'btnAllClear
        '
        Me.btnAllClear.AcceptsFocus = False
        Me.btnAllClear.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnAllClear.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnAllClear.ExecuteEnterClick = False
        Me.btnAllClear.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnAllClear.FunctionButtonText = "全て外す"
        Me.btnAllClear.FunctionImage = CType(resources.GetObject("btnAllClear.FunctionImage"), System.Drawing.Image)
        Me.btnAllClear.Location = New System.Drawing.Point(106, 346)
        Me.btnAllClear.MoveShiftEnter = True
        Me.btnAllClear.Name = "btnAllClear"
        Me.btnAllClear.ShiftButtonText = Nothing
        Me.btnAllClear.ShiftImage = Nothing
        Me.btnAllClear.Size = New System.Drawing.Size(88, 31)
        Me.btnAllClear.TabIndex = 18
        Me.btnAllClear.TabStop = False
        Me.btnAllClear.Tag = ""
        Me.btnAllClear.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'pnlMain
        '
        Me.pnlMain.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlMain.Controls.Add(Me.shtSelectData)
        Me.pnlMain.Controls.Add(Me.flpSearchPartial)
        Me.pnlMain.Location = New System.Drawing.Point(3, 29)
        Me.pnlMain.Name = "pnlMain"
        Me.pnlMain.Size = New System.Drawing.Size(416, 308)
        Me.pnlMain.TabIndex = 0
        '
        'frmZaiFwShiwakeFilter
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(424, 385)
        Me.Controls.Add(Me.pnlMain)
        Me.Controls.Add(Me.btnAllClear)
        Me.Controls.Add(Me.lblTitle)
        Me.Controls.Add(Me.pnlFilterClose)
        Me.Controls.Add(Me.btnAllSelect)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(392, 220)
        Me.Name = "frmZaiFwShiwakeFilter"
        Me.Text = "絞込条件指定"
        Me.pnlFilterClose.ResumeLayout(False)
        CType(Me.shtSelectData, System.ComponentModel.ISupportInitialize).EndInit()
        Me.flpSearchPartial.ResumeLayout(False)
        Me.pnlSearchText.ResumeLayout(False)
        CType(Me.txtSearchText, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlSearchNumeric.ResumeLayout(False)
        CType(Me.txtSearchNumeric, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlMain.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
