Option Strict Off
Option Explicit On

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmZaiSwShisanhyoKanjoShukei
    Inherits Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwFormBase

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents dgdShisanhyo As GrapeCity.Win.ElTabelle.WorkBook
    Friend WithEvents shtShisanhyo As Jalnorex.Ixvorio.Framework.UI.JalnorexSheetEx
    Friend WithEvents optAll As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optKanjoGokei As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optKanjoShukei As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents pnlTsuki As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents lblKi As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblTsuki As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblTsukiShitei As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents pnlKessanKbn As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents lblKessanKbn As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents optKessanAri As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents btnReDisp As Jalnorex.Ixvorio.Framework.UI.JalnorexButton
    Friend WithEvents mnuShiwake As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwShiwakeMenu
    Friend WithEvents txtTotal As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblTotal As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents txtShukkinTotal As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblShukkinTotal As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents txtNyukinTotal As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblNyukinTotal As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblShohizeiSyori As Jalnorex.Ixvorio.Zai.Fw2.UI.ZaiFw2ShoriSettei
    Friend WithEvents optKessanNashi As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents gpbShiji As Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
    Friend WithEvents pnlShisanhyo As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents uclTsuki As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwTsukiAppointTextEditor
    Friend WithEvents guiShiwakeGuide As Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwShiwakeGuide
    Friend WithEvents pnlShisanhyoTab As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    '注記: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmZaiSwShisanhyoKanjoShukei))
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim SheetToolTipDataCollection1 As Jalnorex.Ixvorio.Framework.Data.SheetToolTipDataCollection = New Jalnorex.Ixvorio.Framework.Data.SheetToolTipDataCollection
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.txtTotal = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.lblTotal = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.txtShukkinTotal = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.lblShukkinTotal = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.txtNyukinTotal = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.lblNyukinTotal = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.dgdShisanhyo = New GrapeCity.Win.ElTabelle.WorkBook
        Me.shtShisanhyo = New Jalnorex.Ixvorio.Framework.UI.JalnorexSheetEx
        Me.optAll = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.optKanjoGokei = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.optKanjoShukei = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.pnlTsuki = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
        Me.lblKi = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblTsuki = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.uclTsuki = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwTsukiAppointTextEditor
        Me.lblTsukiShitei = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
        Me.pnlKessanKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
        Me.lblKessanKbn = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
        Me.optKessanNashi = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.optKessanAri = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.gpbShiji = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
        Me.btnReDisp = New Jalnorex.Ixvorio.Framework.UI.JalnorexButton
        Me.mnuShiwake = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwShiwakeMenu
        Me.lblShohizeiSyori = New Jalnorex.Ixvorio.Zai.Fw2.UI.ZaiFw2ShoriSettei
        Me.pnlShisanhyo = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
        Me.pnlShisanhyoTab = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
        Me.guiShiwakeGuide = New Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwShiwakeGuide
        CType(Me.txtTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShukkinTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNyukinTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.dgdShisanhyo.SuspendLayout()
        CType(Me.shtShisanhyo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlTsuki.SuspendLayout()
        Me.pnlKessanKbn.SuspendLayout()
        CType(Me.gpbShiji, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbShiji.SuspendLayout()
        Me.pnlShisanhyo.SuspendLayout()
        Me.pnlShisanhyoTab.SuspendLayout()
        Me.SuspendLayout()
        '
        'uclBaseHeader
        '
        Me.uclBaseHeader.IsDisplayBtnTodokede = True
        '
        'staBaseStatusBar
        '
        Me.staBaseStatusBar.Location = New System.Drawing.Point(0, 653)
        '
        'uclBaseFunction
        '
        Me.uclBaseFunction.F6KeyText = "全て"
        Me.uclBaseFunction.F7KeyText = "勘定集計"
        Me.uclBaseFunction.F8KeyText = "勘定合計"
        Me.uclBaseFunction.Location = New System.Drawing.Point(0, 615)
        Me.uclBaseFunction.SF6KeyText = "明細前進"
        Me.uclBaseFunction.SF7KeyText = "明細後退"
        '
        'btnBaseAffirmation
        '
        Me.btnBaseAffirmation.Location = New System.Drawing.Point(910, 559)
        Me.btnBaseAffirmation.TabIndex = 1
        '
        'uclBaseFixGuide
        '
        Me.uclBaseFixGuide.FixGuideString = resources.GetString("uclBaseFixGuide.FixGuideString")
        Me.uclBaseFixGuide.Location = New System.Drawing.Point(0, 540)
        Me.uclBaseFixGuide.UseConfirmArea = False
        '
        'txtTotal
        '
        Me.txtTotal.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTotal.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTotal.ClearAction = GrapeCity.Win.Input.ClearAction.Empty
        Me.txtTotal.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtTotal.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtTotal.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTotal.Format = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtTotal.Location = New System.Drawing.Point(820, 140)
        Me.txtTotal.MaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.txtTotal.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, -2147483648})
        Me.txtTotal.Name = "txtTotal"
        Me.txtTotal.ReadOnly = True
        Me.txtTotal.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.MoveNext, GrapeCity.Win.Input.KeyActions.MovePrevious})
        Me.txtTotal.Size = New System.Drawing.Size(152, 20)
        Me.txtTotal.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtTotal.TabIndex = 7
        Me.txtTotal.TabStop = False
        Me.txtTotal.Value = Nothing
        '
        'lblTotal
        '
        Appearance23.TextHAlignAsString = "Center"
        Appearance23.TextVAlignAsString = "Middle"
        Me.lblTotal.Appearance = Appearance23
        Me.lblTotal.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblTotal.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTotal.Location = New System.Drawing.Point(820, 116)
        Me.lblTotal.Name = "lblTotal"
        Me.lblTotal.Size = New System.Drawing.Size(152, 24)
        Me.lblTotal.TabIndex = 6
        Me.lblTotal.Text = "伝票合計金額"
        '
        'txtShukkinTotal
        '
        Me.txtShukkinTotal.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShukkinTotal.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShukkinTotal.ClearAction = GrapeCity.Win.Input.ClearAction.Empty
        Me.txtShukkinTotal.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtShukkinTotal.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtShukkinTotal.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShukkinTotal.Format = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtShukkinTotal.Location = New System.Drawing.Point(820, 96)
        Me.txtShukkinTotal.MaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.txtShukkinTotal.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, -2147483648})
        Me.txtShukkinTotal.Name = "txtShukkinTotal"
        Me.txtShukkinTotal.ReadOnly = True
        Me.txtShukkinTotal.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.MoveNext, GrapeCity.Win.Input.KeyActions.MovePrevious})
        Me.txtShukkinTotal.Size = New System.Drawing.Size(152, 20)
        Me.txtShukkinTotal.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtShukkinTotal.TabIndex = 5
        Me.txtShukkinTotal.TabStop = False
        Me.txtShukkinTotal.Value = Nothing
        '
        'lblShukkinTotal
        '
        Appearance1.TextHAlignAsString = "Center"
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblShukkinTotal.Appearance = Appearance1
        Me.lblShukkinTotal.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblShukkinTotal.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShukkinTotal.Location = New System.Drawing.Point(820, 72)
        Me.lblShukkinTotal.Name = "lblShukkinTotal"
        Me.lblShukkinTotal.Size = New System.Drawing.Size(152, 24)
        Me.lblShukkinTotal.TabIndex = 4
        Me.lblShukkinTotal.Text = "出金合計"
        '
        'txtNyukinTotal
        '
        Me.txtNyukinTotal.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNyukinTotal.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNyukinTotal.ClearAction = GrapeCity.Win.Input.ClearAction.Empty
        Me.txtNyukinTotal.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNyukinTotal.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtNyukinTotal.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNyukinTotal.Format = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNyukinTotal.Location = New System.Drawing.Point(820, 52)
        Me.txtNyukinTotal.MaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.txtNyukinTotal.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, -2147483648})
        Me.txtNyukinTotal.Name = "txtNyukinTotal"
        Me.txtNyukinTotal.ReadOnly = True
        Me.txtNyukinTotal.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.MoveNext, GrapeCity.Win.Input.KeyActions.MovePrevious})
        Me.txtNyukinTotal.Size = New System.Drawing.Size(152, 20)
        Me.txtNyukinTotal.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtNyukinTotal.TabIndex = 3
        Me.txtNyukinTotal.TabStop = False
        Me.txtNyukinTotal.Value = Nothing
        '
        'lblNyukinTotal
        '
        Appearance3.TextHAlignAsString = "Center"
        Appearance3.TextVAlignAsString = "Middle"
        Me.lblNyukinTotal.Appearance = Appearance3
        Me.lblNyukinTotal.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblNyukinTotal.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNyukinTotal.Location = New System.Drawing.Point(820, 28)
        Me.lblNyukinTotal.Name = "lblNyukinTotal"
        Me.lblNyukinTotal.Size = New System.Drawing.Size(152, 24)
        Me.lblNyukinTotal.TabIndex = 2
        Me.lblNyukinTotal.Text = "入金合計"
        '
        'dgdShisanhyo
        '
        Me.dgdShisanhyo.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.dgdShisanhyo.Controls.Add(Me.shtShisanhyo)
        Me.dgdShisanhyo.KeepHighlighted = False
        Me.dgdShisanhyo.Location = New System.Drawing.Point(12, 28)
        Me.dgdShisanhyo.Name = "dgdShisanhyo"
        Me.dgdShisanhyo.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgdShisanhyo.ShowTabs = False
        Me.dgdShisanhyo.Size = New System.Drawing.Size(803, 404)
        Me.dgdShisanhyo.TabFont = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.dgdShisanhyo.TabIndex = 1
        '
        'shtShisanhyo
        '
        Me.shtShisanhyo.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.shtShisanhyo.CustomToolTipInfo = SheetToolTipDataCollection1
        Me.shtShisanhyo.Data = CType(resources.GetObject("shtShisanhyo.Data"), GrapeCity.Win.ElTabelle.SheetData)
        Me.shtShisanhyo.HoldBackColor = System.Drawing.Color.Empty
        Me.shtShisanhyo.HoldForeColor = System.Drawing.Color.Empty
        Me.shtShisanhyo.Location = New System.Drawing.Point(2, 2)
        Me.shtShisanhyo.Name = "shtShisanhyo"
        Me.shtShisanhyo.Size = New System.Drawing.Size(782, 400)
        Me.shtShisanhyo.TabIndex = 0
        Me.shtShisanhyo.ToolTipDisplayPositionLowerRate = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'optAll
        '
        Me.optAll.Appearance = System.Windows.Forms.Appearance.Button
        Me.optAll.BackColor = System.Drawing.Color.LightYellow
        Me.optAll.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optAll.Location = New System.Drawing.Point(3, 2)
        Me.optAll.Name = "optAll"
        Me.optAll.Size = New System.Drawing.Size(88, 24)
        Me.optAll.TabIndex = 0
        Me.optAll.Text = "全て"
        Me.optAll.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.optAll.UseVisualStyleBackColor = False
        '
        'optKanjoGokei
        '
        Me.optKanjoGokei.Appearance = System.Windows.Forms.Appearance.Button
        Me.optKanjoGokei.BackColor = System.Drawing.Color.LightYellow
        Me.optKanjoGokei.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optKanjoGokei.Location = New System.Drawing.Point(179, 2)
        Me.optKanjoGokei.Name = "optKanjoGokei"
        Me.optKanjoGokei.Size = New System.Drawing.Size(88, 24)
        Me.optKanjoGokei.TabIndex = 2
        Me.optKanjoGokei.Text = "勘定合計"
        Me.optKanjoGokei.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.optKanjoGokei.UseVisualStyleBackColor = False
        '
        'optKanjoShukei
        '
        Me.optKanjoShukei.Appearance = System.Windows.Forms.Appearance.Button
        Me.optKanjoShukei.BackColor = System.Drawing.Color.LightYellow
        Me.optKanjoShukei.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optKanjoShukei.Location = New System.Drawing.Point(91, 2)
        Me.optKanjoShukei.Name = "optKanjoShukei"
        Me.optKanjoShukei.Size = New System.Drawing.Size(88, 24)
        Me.optKanjoShukei.TabIndex = 1
        Me.optKanjoShukei.Text = "勘定集計"
        Me.optKanjoShukei.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.optKanjoShukei.UseVisualStyleBackColor = False
        '
        'pnlTsuki
        '
        Me.pnlTsuki.Controls.Add(Me.lblKi)
        Me.pnlTsuki.Controls.Add(Me.lblTsuki)
        Me.pnlTsuki.Controls.Add(Me.uclTsuki)
        Me.pnlTsuki.Controls.Add(Me.lblTsukiShitei)
        Me.pnlTsuki.Location = New System.Drawing.Point(12, 15)
        Me.pnlTsuki.Name = "pnlTsuki"
        Me.pnlTsuki.Size = New System.Drawing.Size(236, 24)
        Me.pnlTsuki.TabIndex = 0
        '
        'lblKi
        '
        Me.lblKi.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKi.Location = New System.Drawing.Point(110, 4)
        Me.lblKi.Name = "lblKi"
        Me.lblKi.Size = New System.Drawing.Size(38, 16)
        Me.lblKi.TabIndex = 1
        Me.lblKi.Text = "当期"
        '
        'lblTsuki
        '
        Me.lblTsuki.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTsuki.Location = New System.Drawing.Point(176, 6)
        Me.lblTsuki.Name = "lblTsuki"
        Me.lblTsuki.Size = New System.Drawing.Size(16, 16)
        Me.lblTsuki.TabIndex = 3
        Me.lblTsuki.Text = "月"
        '
        'uclTsuki
        '
        Me.uclTsuki.GuideData = Nothing
        Me.uclTsuki.Location = New System.Drawing.Point(152, 2)
        Me.uclTsuki.Modified = False
        Me.uclTsuki.Name = "uclTsuki"
        Me.uclTsuki.ShiwakeStartCheck = True
        Me.uclTsuki.Size = New System.Drawing.Size(24, 20)
        Me.uclTsuki.TabIndex = 2
        Me.uclTsuki.Value = Nothing
        '
        'lblTsukiShitei
        '
        Me.lblTsukiShitei.Location = New System.Drawing.Point(8, 4)
        Me.lblTsukiShitei.Name = "lblTsukiShitei"
        Me.lblTsukiShitei.Size = New System.Drawing.Size(96, 16)
        Me.lblTsukiShitei.TabIndex = 0
        Me.lblTsukiShitei.TabStop = False
        Me.lblTsukiShitei.Text = "月指定"
        '
        'pnlKessanKbn
        '
        Me.pnlKessanKbn.Controls.Add(Me.lblKessanKbn)
        Me.pnlKessanKbn.Controls.Add(Me.optKessanNashi)
        Me.pnlKessanKbn.Controls.Add(Me.optKessanAri)
        Me.pnlKessanKbn.Location = New System.Drawing.Point(12, 38)
        Me.pnlKessanKbn.Name = "pnlKessanKbn"
        Me.pnlKessanKbn.Size = New System.Drawing.Size(276, 24)
        Me.pnlKessanKbn.TabIndex = 1
        '
        'lblKessanKbn
        '
        Me.lblKessanKbn.Location = New System.Drawing.Point(8, 5)
        Me.lblKessanKbn.Name = "lblKessanKbn"
        Me.lblKessanKbn.Size = New System.Drawing.Size(96, 16)
        Me.lblKessanKbn.TabIndex = 0
        Me.lblKessanKbn.TabStop = False
        Me.lblKessanKbn.Text = "決算仕訳"
        '
        'optKessanNashi
        '
        Me.optKessanNashi.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optKessanNashi.Location = New System.Drawing.Point(192, 3)
        Me.optKessanNashi.Name = "optKessanNashi"
        Me.optKessanNashi.Size = New System.Drawing.Size(76, 20)
        Me.optKessanNashi.TabIndex = 2
        Me.optKessanNashi.Text = "含まない"
        '
        'optKessanAri
        '
        Me.optKessanAri.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optKessanAri.Location = New System.Drawing.Point(112, 3)
        Me.optKessanAri.Name = "optKessanAri"
        Me.optKessanAri.Size = New System.Drawing.Size(52, 20)
        Me.optKessanAri.TabIndex = 1
        Me.optKessanAri.Text = "含む"
        '
        'gpbShiji
        '
        Me.gpbShiji.Controls.Add(Me.btnReDisp)
        Me.gpbShiji.Controls.Add(Me.pnlKessanKbn)
        Me.gpbShiji.Controls.Add(Me.pnlTsuki)
        Me.gpbShiji.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance4.ForeColor = System.Drawing.Color.Blue
        Me.gpbShiji.HeaderAppearance = Appearance4
        Me.gpbShiji.Location = New System.Drawing.Point(24, 36)
        Me.gpbShiji.Name = "gpbShiji"
        Me.gpbShiji.Size = New System.Drawing.Size(380, 64)
        Me.gpbShiji.TabIndex = 2
        Me.gpbShiji.Text = "表示指示"
        '
        'btnReDisp
        '
        Me.btnReDisp.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnReDisp.ExecuteEnterClick = False
        Me.btnReDisp.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnReDisp.Location = New System.Drawing.Point(304, 32)
        Me.btnReDisp.MoveShiftEnter = True
        Me.btnReDisp.Name = "btnReDisp"
        Me.btnReDisp.Size = New System.Drawing.Size(60, 28)
        Me.btnReDisp.TabIndex = 2
        Me.btnReDisp.Text = "再表示"
        Me.btnReDisp.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'lblShohizeiSyori
        '
        Me.lblShohizeiSyori.BackColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(140, Byte), Integer))
        Me.lblShohizeiSyori.Location = New System.Drawing.Point(886, 36)
        Me.lblShohizeiSyori.Name = "lblShohizeiSyori"
        Me.lblShohizeiSyori.Size = New System.Drawing.Size(128, 24)
        Me.lblShohizeiSyori.TabIndex = 3
        Me.lblShohizeiSyori.TabStop = False
        '
        'pnlShisanhyo
        '
        Me.pnlShisanhyo.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pnlShisanhyo.Controls.Add(Me.dgdShisanhyo)
        Me.pnlShisanhyo.Controls.Add(Me.pnlShisanhyoTab)
        Me.pnlShisanhyo.Controls.Add(Me.txtNyukinTotal)
        Me.pnlShisanhyo.Controls.Add(Me.lblShukkinTotal)
        Me.pnlShisanhyo.Controls.Add(Me.txtShukkinTotal)
        Me.pnlShisanhyo.Controls.Add(Me.lblTotal)
        Me.pnlShisanhyo.Controls.Add(Me.txtTotal)
        Me.pnlShisanhyo.Controls.Add(Me.lblNyukinTotal)
        Me.pnlShisanhyo.Location = New System.Drawing.Point(20, 104)
        Me.pnlShisanhyo.Name = "pnlShisanhyo"
        Me.pnlShisanhyo.Size = New System.Drawing.Size(976, 436)
        Me.pnlShisanhyo.TabIndex = 0
        '
        'pnlShisanhyoTab
        '
        Me.pnlShisanhyoTab.Controls.Add(Me.optAll)
        Me.pnlShisanhyoTab.Controls.Add(Me.optKanjoGokei)
        Me.pnlShisanhyoTab.Controls.Add(Me.optKanjoShukei)
        Me.pnlShisanhyoTab.Location = New System.Drawing.Point(9, 3)
        Me.pnlShisanhyoTab.Name = "pnlShisanhyoTab"
        Me.pnlShisanhyoTab.Size = New System.Drawing.Size(320, 28)
        Me.pnlShisanhyoTab.TabIndex = 0
        '
        'guiShiwakeGuide
        '
        Me.guiShiwakeGuide.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.guiShiwakeGuide.GuideData = Nothing
        Me.guiShiwakeGuide.GuideFormType = Nothing
        Me.guiShiwakeGuide.GuidePosition = Jalnorex.Ixvorio.Framework.UI.JalnorexGuide2.GuidePos.CurrentPos
        Me.guiShiwakeGuide.GuidePositionID = Nothing
        Me.guiShiwakeGuide.GuideSize = New System.Drawing.Size(304, 400)
        Me.guiShiwakeGuide.ParentForm = Me
        Me.guiShiwakeGuide.ShiwakeStartCheck = True
        Me.guiShiwakeGuide.TargetControl = Me.uclTsuki
        Me.guiShiwakeGuide.TargetMRowSheetPosition = New GrapeCity.Win.ElTabelle.MPosition(0, 0, 0)
        Me.guiShiwakeGuide.TargetWorkSheetPosition = New GrapeCity.Win.ElTabelle.Position(0, 0)
        Me.guiShiwakeGuide.UserContext = Nothing
        '
        'frmZaiSwShisanhyoKanjoShukei
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(1016, 675)
        Me.Controls.Add(Me.pnlShisanhyo)
        Me.Controls.Add(Me.lblShohizeiSyori)
        Me.Controls.Add(Me.gpbShiji)
        Me.Menu = Me.mnuShiwake
        Me.Name = "frmZaiSwShisanhyoKanjoShukei"
        Me.Text = "試算表（勘定集計）画面"
        Me.UseConfirmArea = False
        Me.Controls.SetChildIndex(Me.uclBaseHeader, 0)
        Me.Controls.SetChildIndex(Me.staBaseStatusBar, 0)
        Me.Controls.SetChildIndex(Me.uclBaseFunction, 0)
        Me.Controls.SetChildIndex(Me.uclBaseFixGuide, 0)
        Me.Controls.SetChildIndex(Me.btnBaseAffirmation, 0)
        Me.Controls.SetChildIndex(Me.gpbShiji, 0)
        Me.Controls.SetChildIndex(Me.lblShohizeiSyori, 0)
        Me.Controls.SetChildIndex(Me.pnlShisanhyo, 0)
        CType(Me.txtTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShukkinTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNyukinTotal, System.ComponentModel.ISupportInitialize).EndInit()
        Me.dgdShisanhyo.ResumeLayout(False)
        CType(Me.shtShisanhyo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlTsuki.ResumeLayout(False)
        Me.pnlKessanKbn.ResumeLayout(False)
        CType(Me.gpbShiji, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbShiji.ResumeLayout(False)
        Me.pnlShisanhyo.ResumeLayout(False)
        Me.pnlShisanhyoTab.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
