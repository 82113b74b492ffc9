<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmZaiFwKamokuTaikeiList
    Inherits Jalnorex.Ixvorio.Framework.UI.FormBase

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

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim SheetToolTipDataCollection1 As Jalnorex.Ixvorio.Framework.Data.SheetToolTipDataCollection = New Jalnorex.Ixvorio.Framework.Data.SheetToolTipDataCollection()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmZaiFwKamokuTaikeiList))
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.JalnorexStatusBar1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexStatusBar()
        Me.JalnorexFunctionControl1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexFunctionControl()
        Me.WorkBook1 = New GrapeCity.Win.ElTabelle.WorkBook()
        Me.shtKamokuList = New Jalnorex.Ixvorio.Framework.UI.JalnorexSheetEx()
        Me.JalnorexHeaderControl1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexHeaderControl()
        Me.JalnorexGroupBox1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox()
        Me.lblKoteiGuide = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.pnl1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.optUnUse = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.lblopt = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.optUse = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.JalnorexLabel1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.btnKakunin = New Jalnorex.Ixvorio.Framework.UI.JalnorexButton()
        Me.btnUp = New Jalnorex.Ixvorio.Framework.UI.JalnorexButton()
        Me.btnDown = New Jalnorex.Ixvorio.Framework.UI.JalnorexButton()
        Me.txtNumber = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor()
        Me.pnl2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.optDisp = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.lblopt2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.optNoDisp = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.WorkBook1.SuspendLayout()
        CType(Me.shtKamokuList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.JalnorexGroupBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.JalnorexGroupBox1.SuspendLayout()
        Me.pnl1.SuspendLayout()
        CType(Me.txtNumber, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnl2.SuspendLayout()
        Me.SuspendLayout()
        '
        'JalnorexStatusBar1
        '
        Me.JalnorexStatusBar1.Location = New System.Drawing.Point(0, 673)
        Me.JalnorexStatusBar1.Name = "JalnorexStatusBar1"
        Me.JalnorexStatusBar1.Size = New System.Drawing.Size(1016, 23)
        Me.JalnorexStatusBar1.StatusPanelLoad = ""
        Me.JalnorexStatusBar1.TabIndex = 11
        '
        'JalnorexFunctionControl1
        '
        Me.JalnorexFunctionControl1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.JalnorexFunctionControl1.F10KeyText = "確認へ"
        Me.JalnorexFunctionControl1.F10ToolTipText = Nothing
        Me.JalnorexFunctionControl1.F11KeyText = Nothing
        Me.JalnorexFunctionControl1.F11ToolTipText = Nothing
        Me.JalnorexFunctionControl1.F12KeyText = "閉じる"
        Me.JalnorexFunctionControl1.F12ToolTipText = Nothing
        Me.JalnorexFunctionControl1.F1ToolTipText = Nothing
        Me.JalnorexFunctionControl1.F2KeyText = "上移動"
        Me.JalnorexFunctionControl1.F2ToolTipText = Nothing
        Me.JalnorexFunctionControl1.F3KeyText = "下移動"
        Me.JalnorexFunctionControl1.F3ToolTipText = Nothing
        Me.JalnorexFunctionControl1.F4KeyText = Nothing
        Me.JalnorexFunctionControl1.F4ToolTipText = Nothing
        Me.JalnorexFunctionControl1.F5KeyText = Nothing
        Me.JalnorexFunctionControl1.F5ToolTipText = Nothing
        Me.JalnorexFunctionControl1.F6ToolTipText = Nothing
        Me.JalnorexFunctionControl1.F7KeyText = "名称変更"
        Me.JalnorexFunctionControl1.F7ToolTipText = Nothing
        Me.JalnorexFunctionControl1.F8KeyText = Nothing
        Me.JalnorexFunctionControl1.F8ToolTipText = Nothing
        Me.JalnorexFunctionControl1.F9KeyText = Nothing
        Me.JalnorexFunctionControl1.F9ToolTipText = Nothing
        Me.JalnorexFunctionControl1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexFunctionControl1.Location = New System.Drawing.Point(0, 635)
        Me.JalnorexFunctionControl1.Name = "JalnorexFunctionControl1"
        Me.JalnorexFunctionControl1.SF10KeyText = Nothing
        Me.JalnorexFunctionControl1.SF11KeyText = Nothing
        Me.JalnorexFunctionControl1.SF2KeyText = Nothing
        Me.JalnorexFunctionControl1.SF3KeyText = Nothing
        Me.JalnorexFunctionControl1.SF4KeyText = Nothing
        Me.JalnorexFunctionControl1.SF5KeyText = Nothing
        Me.JalnorexFunctionControl1.SF6KeyText = "明細前進"
        Me.JalnorexFunctionControl1.SF7KeyText = "明細後退"
        Me.JalnorexFunctionControl1.SF8KeyText = "複写"
        Me.JalnorexFunctionControl1.SF9KeyText = Nothing
        Me.JalnorexFunctionControl1.Size = New System.Drawing.Size(1016, 38)
        Me.JalnorexFunctionControl1.TabIndex = 6
        Me.JalnorexFunctionControl1.TabStop = False
        '
        'WorkBook1
        '
        Me.WorkBook1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.WorkBook1.Controls.Add(Me.shtKamokuList)
        Me.WorkBook1.Location = New System.Drawing.Point(64, 112)
        Me.WorkBook1.Name = "WorkBook1"
        Me.WorkBook1.ProcessTabKey = False
        Me.WorkBook1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.WorkBook1.ShowTabs = False
        Me.WorkBook1.Size = New System.Drawing.Size(608, 312)
        Me.WorkBook1.TabFont = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.WorkBook1.TabIndex = 20
        '
        'shtKamokuList
        '
        Me.shtKamokuList.AlterLineColor = True
        Me.shtKamokuList.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.shtKamokuList.CustomToolTipInfo = SheetToolTipDataCollection1
        Me.shtKamokuList.Data = CType(resources.GetObject("shtKamokuList.Data"), GrapeCity.Win.ElTabelle.SheetData)
        Me.shtKamokuList.EnterMoveDirection = Jalnorex.Ixvorio.Framework.UI.JalnorexSheetEx.Direction.Down
        Me.shtKamokuList.EvenBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(191, Byte), Integer))
        Me.shtKamokuList.HoldBackColor = System.Drawing.Color.Empty
        Me.shtKamokuList.HoldForeColor = System.Drawing.Color.Empty
        Me.shtKamokuList.Location = New System.Drawing.Point(2, 2)
        Me.shtKamokuList.Name = "shtKamokuList"
        Me.shtKamokuList.Size = New System.Drawing.Size(587, 308)
        Me.shtKamokuList.TabIndex = 0
        Me.shtKamokuList.TabStop = False
        Me.shtKamokuList.ToolTipDisplayPositionLowerRate = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'JalnorexHeaderControl1
        '
        Me.JalnorexHeaderControl1.ActiveSubSystem = ""
        Me.JalnorexHeaderControl1.BackColor = System.Drawing.Color.White
        Me.JalnorexHeaderControl1.ColumnColor = System.Drawing.Color.White
        Me.JalnorexHeaderControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.JalnorexHeaderControl1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexHeaderControl1.GyomuName = "勘定科目体系一覧"
        Me.JalnorexHeaderControl1.IsDisplayKomonInfo = False
        Me.JalnorexHeaderControl1.IsKanendo = False
        Me.JalnorexHeaderControl1.KanendoImage = Nothing
        Me.JalnorexHeaderControl1.KomonKubun = 1
        Me.JalnorexHeaderControl1.KomonName = ""
        Me.JalnorexHeaderControl1.KomonNumber = ""
        Me.JalnorexHeaderControl1.KubunColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.JalnorexHeaderControl1.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexHeaderControl1.Name = "JalnorexHeaderControl1"
        Me.JalnorexHeaderControl1.NendoFrom = ""
        Me.JalnorexHeaderControl1.NendoTo = ""
        Me.JalnorexHeaderControl1.Size = New System.Drawing.Size(1016, 36)
        Me.JalnorexHeaderControl1.SubSystemColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.JalnorexHeaderControl1.TabIndex = 6
        Me.JalnorexHeaderControl1.TabStop = False
        '
        'JalnorexGroupBox1
        '
        Me.JalnorexGroupBox1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(182, Byte), Integer))
        Me.JalnorexGroupBox1.Controls.Add(Me.lblKoteiGuide)
        Me.JalnorexGroupBox1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.JalnorexGroupBox1.Font = New System.Drawing.Font("MS UI Gothic", 10.0!)
        Appearance1.ForeColor = System.Drawing.Color.Blue
        Me.JalnorexGroupBox1.HeaderAppearance = Appearance1
        Me.JalnorexGroupBox1.Location = New System.Drawing.Point(0, 561)
        Me.JalnorexGroupBox1.Name = "JalnorexGroupBox1"
        Me.JalnorexGroupBox1.Size = New System.Drawing.Size(1016, 74)
        Me.JalnorexGroupBox1.TabIndex = 27
        '
        'lblKoteiGuide
        '
        Me.lblKoteiGuide.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblKoteiGuide.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!)
        Me.lblKoteiGuide.Location = New System.Drawing.Point(3, 3)
        Me.lblKoteiGuide.Name = "lblKoteiGuide"
        Me.lblKoteiGuide.Size = New System.Drawing.Size(1010, 68)
        Me.lblKoteiGuide.TabIndex = 0
        '
        'pnl1
        '
        Me.pnl1.Controls.Add(Me.optUnUse)
        Me.pnl1.Controls.Add(Me.lblopt)
        Me.pnl1.Controls.Add(Me.optUse)
        Me.pnl1.Location = New System.Drawing.Point(56, 64)
        Me.pnl1.Name = "pnl1"
        Me.pnl1.Size = New System.Drawing.Size(504, 48)
        Me.pnl1.TabIndex = 2
        '
        'optUnUse
        '
        Me.optUnUse.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optUnUse.Location = New System.Drawing.Point(368, 16)
        Me.optUnUse.Name = "optUnUse"
        Me.optUnUse.Size = New System.Drawing.Size(120, 24)
        Me.optUnUse.TabIndex = 2
        Me.optUnUse.TabStop = True
        Me.optUnUse.Text = "使用しない"
        '
        'lblopt
        '
        Me.lblopt.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblopt.Location = New System.Drawing.Point(8, 18)
        Me.lblopt.Name = "lblopt"
        Me.lblopt.Size = New System.Drawing.Size(232, 24)
        Me.lblopt.TabIndex = 0
        Me.lblopt.Text = "製造原価科目を使用しますか？"
        '
        'optUse
        '
        Me.optUse.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optUse.Location = New System.Drawing.Point(248, 16)
        Me.optUse.Name = "optUse"
        Me.optUse.Size = New System.Drawing.Size(120, 24)
        Me.optUse.TabIndex = 1
        Me.optUse.TabStop = True
        Me.optUse.Text = "使用する"
        '
        'JalnorexLabel1
        '
        Me.JalnorexLabel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.JalnorexLabel1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLabel1.Location = New System.Drawing.Point(832, 465)
        Me.JalnorexLabel1.Name = "JalnorexLabel1"
        Me.JalnorexLabel1.Size = New System.Drawing.Size(105, 24)
        Me.JalnorexLabel1.TabIndex = 30
        Me.JalnorexLabel1.Text = "科目体系選択"
        '
        'btnKakunin
        '
        Me.btnKakunin.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnKakunin.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnKakunin.ExecuteEnterClick = False
        Me.btnKakunin.Location = New System.Drawing.Point(920, 512)
        Me.btnKakunin.MoveShiftEnter = True
        Me.btnKakunin.Name = "btnKakunin"
        Me.btnKakunin.Size = New System.Drawing.Size(80, 32)
        Me.btnKakunin.TabIndex = 1
        Me.btnKakunin.Text = "確認"
        Me.btnKakunin.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnUp
        '
        Me.btnUp.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.btnUp.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnUp.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnUp.Location = New System.Drawing.Point(688, 240)
        Me.btnUp.Name = "btnUp"
        Me.btnUp.Size = New System.Drawing.Size(75, 32)
        Me.btnUp.TabIndex = 3
        Me.btnUp.TabStop = False
        Me.btnUp.Text = "↑"
        Me.btnUp.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnDown
        '
        Me.btnDown.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.btnDown.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnDown.Location = New System.Drawing.Point(688, 280)
        Me.btnDown.Name = "btnDown"
        Me.btnDown.Size = New System.Drawing.Size(75, 32)
        Me.btnDown.TabIndex = 4
        Me.btnDown.TabStop = False
        Me.btnDown.Text = "↓"
        Me.btnDown.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'txtNumber
        '
        Me.txtNumber.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtNumber.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNumber.Format = "9"
        Me.txtNumber.HighlightText = True
        Me.txtNumber.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtNumber.Location = New System.Drawing.Point(936, 462)
        Me.txtNumber.MaxHistoryCount = 0
        Me.txtNumber.MaxLength = 4
        Me.txtNumber.Name = "txtNumber"
        Me.txtNumber.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNumber.Size = New System.Drawing.Size(40, 20)
        Me.txtNumber.TabIndex = 0
        '
        'pnl2
        '
        Me.pnl2.Controls.Add(Me.optDisp)
        Me.pnl2.Controls.Add(Me.lblopt2)
        Me.pnl2.Controls.Add(Me.optNoDisp)
        Me.pnl2.Location = New System.Drawing.Point(56, 64)
        Me.pnl2.Name = "pnl2"
        Me.pnl2.Size = New System.Drawing.Size(504, 48)
        Me.pnl2.TabIndex = 31
        '
        'optDisp
        '
        Me.optDisp.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optDisp.Location = New System.Drawing.Point(296, 16)
        Me.optDisp.Name = "optDisp"
        Me.optDisp.Size = New System.Drawing.Size(120, 24)
        Me.optDisp.TabIndex = 2
        Me.optDisp.Text = "表示する"
        '
        'lblopt2
        '
        Me.lblopt2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblopt2.Location = New System.Drawing.Point(8, 18)
        Me.lblopt2.Name = "lblopt2"
        Me.lblopt2.Size = New System.Drawing.Size(160, 24)
        Me.lblopt2.TabIndex = 0
        Me.lblopt2.Text = "使用しない科目体系："
        '
        'optNoDisp
        '
        Me.optNoDisp.Checked = True
        Me.optNoDisp.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optNoDisp.Location = New System.Drawing.Point(176, 16)
        Me.optNoDisp.Name = "optNoDisp"
        Me.optNoDisp.Size = New System.Drawing.Size(120, 24)
        Me.optNoDisp.TabIndex = 1
        Me.optNoDisp.TabStop = True
        Me.optNoDisp.Text = "表示しない"
        '
        'frmZaiFwKamokuTaikeiList
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(8, 15)
        Me.AutoScroll = False
        Me.ClientSize = New System.Drawing.Size(1016, 696)
        Me.Controls.Add(Me.pnl2)
        Me.Controls.Add(Me.txtNumber)
        Me.Controls.Add(Me.btnDown)
        Me.Controls.Add(Me.btnUp)
        Me.Controls.Add(Me.btnKakunin)
        Me.Controls.Add(Me.JalnorexLabel1)
        Me.Controls.Add(Me.pnl1)
        Me.Controls.Add(Me.JalnorexGroupBox1)
        Me.Controls.Add(Me.JalnorexHeaderControl1)
        Me.Controls.Add(Me.WorkBook1)
        Me.Controls.Add(Me.JalnorexFunctionControl1)
        Me.Controls.Add(Me.JalnorexStatusBar1)
        Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Name = "frmZaiFwKamokuTaikeiList"
        Me.Text = "勘定科目体系一覧"
        Me.WorkBook1.ResumeLayout(False)
        CType(Me.shtKamokuList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.JalnorexGroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.JalnorexGroupBox1.ResumeLayout(False)
        Me.pnl1.ResumeLayout(False)
        CType(Me.txtNumber, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnl2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents JalnorexStatusBar1 As Jalnorex.Ixvorio.Framework.UI.JalnorexStatusBar
    Friend WithEvents JalnorexFunctionControl1 As Jalnorex.Ixvorio.Framework.UI.JalnorexFunctionControl
    Friend WithEvents WorkBook1 As GrapeCity.Win.ElTabelle.WorkBook
    Friend WithEvents JalnorexHeaderControl1 As Framework.UI.JalnorexHeaderControl
    Protected WithEvents JalnorexGroupBox1 As Framework.UI.JalnorexGroupBox
    Friend WithEvents lblKoteiGuide As Framework.UI.JalnorexLabel
    Friend WithEvents pnl1 As Framework.UI.JalnorexPanel
    Friend WithEvents lblopt As Framework.UI.JalnorexLabel
    Friend WithEvents optUse As Framework.UI.JalnorexRadioButton
    Friend WithEvents optUnUse As Framework.UI.JalnorexRadioButton
    Friend WithEvents JalnorexLabel1 As Framework.UI.JalnorexLabel
    Friend WithEvents btnKakunin As Framework.UI.JalnorexButton
    Friend WithEvents btnUp As Framework.UI.JalnorexButton
    Friend WithEvents btnDown As Framework.UI.JalnorexButton
    Friend WithEvents txtNumber As Framework.UI.JalnorexTextEditor
    Friend WithEvents shtKamokuList As Framework.UI.JalnorexSheetEx
    Friend WithEvents pnl2 As Framework.UI.JalnorexPanel
    Friend WithEvents optDisp As Framework.UI.JalnorexRadioButton
    Friend WithEvents lblopt2 As Framework.UI.JalnorexLabel
    Friend WithEvents optNoDisp As Framework.UI.JalnorexRadioButton
End Class
