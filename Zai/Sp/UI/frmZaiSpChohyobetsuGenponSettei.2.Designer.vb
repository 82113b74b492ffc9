Partial Class frmZaiSpChohyobetsuGenponSettei
    Inherits Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwFormBase

    '''<summary>
    '''デザイナー サポートに必要なメソッドです。
    '''コード エディターを使用して内容を変更しないでください。
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim sheetToolTipDataCollection1 As Jalnorex.Ixvorio.Framework.Data.SheetToolTipDataCollection = New Jalnorex.Ixvorio.Framework.Data.SheetToolTipDataCollection
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmZaiSpChohyobetsuGenponSettei))
        Dim sheetToolTipDataCollection2 As Jalnorex.Ixvorio.Framework.Data.SheetToolTipDataCollection = New Jalnorex.Ixvorio.Framework.Data.SheetToolTipDataCollection
        Dim sheetToolTipDataCollection3 As Jalnorex.Ixvorio.Framework.Data.SheetToolTipDataCollection = New Jalnorex.Ixvorio.Framework.Data.SheetToolTipDataCollection
        Dim sheetToolTipDataCollection4 As Jalnorex.Ixvorio.Framework.Data.SheetToolTipDataCollection = New Jalnorex.Ixvorio.Framework.Data.SheetToolTipDataCollection
        Dim sheetToolTipDataCollection5 As Jalnorex.Ixvorio.Framework.Data.SheetToolTipDataCollection = New Jalnorex.Ixvorio.Framework.Data.SheetToolTipDataCollection
        Dim sheetToolTipDataCollection6 As Jalnorex.Ixvorio.Framework.Data.SheetToolTipDataCollection = New Jalnorex.Ixvorio.Framework.Data.SheetToolTipDataCollection
        Dim appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim sheetToolTipDataCollection7 As Jalnorex.Ixvorio.Framework.Data.SheetToolTipDataCollection
        Dim UltraTab1 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab2 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab3 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab4 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab5 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab6 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        sheetToolTipDataCollection7 = New Jalnorex.Ixvorio.Framework.Data.SheetToolTipDataCollection
        Me.mstChohyoInyoKamoku0 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.dgdChohyoInyoKamoku0 = New GrapeCity.Win.ElTabelle.WorkBook
        Me.shtChohyoInyoKamoku0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexSheetEx
        Me.mstChohyoInyoKamoku1 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.dgdChohyoInyoKamoku1 = New GrapeCity.Win.ElTabelle.WorkBook
        Me.shtChohyoInyoKamoku1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexSheetEx
        Me.mstChohyoInyoKamoku2 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.dgdChohyoInyoKamoku2 = New GrapeCity.Win.ElTabelle.WorkBook
        Me.shtChohyoInyoKamoku2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexSheetEx
        Me.mstChohyoInyoKamoku3 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.dgdChohyoInyoKamoku3 = New GrapeCity.Win.ElTabelle.WorkBook
        Me.shtChohyoInyoKamoku3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexSheetEx
        Me.mstChohyoInyoKamoku4 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.dgdChohyoInyoKamoku4 = New GrapeCity.Win.ElTabelle.WorkBook
        Me.shtChohyoInyoKamoku4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexSheetEx
        Me.mstChohyoInyoKamoku5 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.dgdChohyoInyoKamoku5 = New GrapeCity.Win.ElTabelle.WorkBook
        Me.shtChohyoInyoKamoku5 = New Jalnorex.Ixvorio.Framework.UI.JalnorexSheetEx
        Me.lblTitle = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.uclUnuseKamoku = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
        Me.pnlUnuseKamoku = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
        Me.optUnuseKamoku1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.optUnuseKamoku0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.gpbInyoKamoku = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
        Me.btnAllDelete = New Jalnorex.Ixvorio.Framework.UI.JalnorexButton
        Me.btnDelete = New Jalnorex.Ixvorio.Framework.UI.JalnorexButton
        Me.lstInyoKamoku = New Jalnorex.Ixvorio.Framework.UI.JalnorexList
        Me.mstHyoKbnName = New Jalnorex.Ixvorio.Framework.UI.JalnorexTabControl
        Me.mstChohyoInyoKamoku = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
        Me.shtKamoku = New Jalnorex.Ixvorio.Framework.UI.JalnorexSheetEx
        Me.lblHeader = New System.Windows.Forms.Label
        Me.mstChohyoInyoKamoku0.SuspendLayout()
        CType(Me.dgdChohyoInyoKamoku0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.shtChohyoInyoKamoku0, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.mstChohyoInyoKamoku1.SuspendLayout()
        CType(Me.dgdChohyoInyoKamoku1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.shtChohyoInyoKamoku1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.mstChohyoInyoKamoku2.SuspendLayout()
        CType(Me.dgdChohyoInyoKamoku2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.shtChohyoInyoKamoku2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.mstChohyoInyoKamoku3.SuspendLayout()
        CType(Me.dgdChohyoInyoKamoku3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.shtChohyoInyoKamoku3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.mstChohyoInyoKamoku4.SuspendLayout()
        CType(Me.dgdChohyoInyoKamoku4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.shtChohyoInyoKamoku4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.mstChohyoInyoKamoku5.SuspendLayout()
        CType(Me.dgdChohyoInyoKamoku5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.shtChohyoInyoKamoku5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlUnuseKamoku.SuspendLayout()
        CType(Me.gpbInyoKamoku, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbInyoKamoku.SuspendLayout()
        CType(Me.lstInyoKamoku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.mstHyoKbnName, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.mstHyoKbnName.SuspendLayout()
        CType(Me.shtKamoku, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'uclBaseHeader
        '
        Me.uclBaseHeader.GyomuName = "01 新サンプル法人用"
        Me.uclBaseHeader.IsDisplayBtnTodokede = True
        Me.uclBaseHeader.IsDisplayKomonInfo = False
        '
        'uclBaseFunction
        '
        Me.uclBaseFunction.F10KeyText = "確認へ"
        Me.uclBaseFunction.F12KeyText = "閉じる"
        Me.uclBaseFunction.F2KeyText = "案内前進"
        Me.uclBaseFunction.F3KeyText = "案内後退"
        Me.uclBaseFunction.F9KeyText = "出力指示"
        Me.uclBaseFunction.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclBaseFunction.SF12KeyText = ""
        Me.uclBaseFunction.SF6KeyText = "明細前進"
        Me.uclBaseFunction.SF7KeyText = "明細後退"
        Me.uclBaseFunction.TabIndex = 8
        '
        'btnBaseAffirmation
        '
        Me.btnBaseAffirmation.TabIndex = 11
        '
        'mstChohyoInyoKamoku0
        '
        Me.mstChohyoInyoKamoku0.Controls.Add(Me.dgdChohyoInyoKamoku0)
        Me.mstChohyoInyoKamoku0.Location = New System.Drawing.Point(1, 24)
        Me.mstChohyoInyoKamoku0.Name = "mstChohyoInyoKamoku0"
        Me.mstChohyoInyoKamoku0.Size = New System.Drawing.Size(649, 417)
        '
        'dgdChohyoInyoKamoku0
        '
        Me.dgdChohyoInyoKamoku0.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.dgdChohyoInyoKamoku0.Controls.Add(Me.shtChohyoInyoKamoku0)
        Me.dgdChohyoInyoKamoku0.Location = New System.Drawing.Point(3, 8)
        Me.dgdChohyoInyoKamoku0.Name = "dgdChohyoInyoKamoku0"
        Me.dgdChohyoInyoKamoku0.ShowTabs = False
        Me.dgdChohyoInyoKamoku0.Size = New System.Drawing.Size(643, 411)
        Me.dgdChohyoInyoKamoku0.TabFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.dgdChohyoInyoKamoku0.TabIndex = 2
        '
        'shtChohyoInyoKamoku0
        '
        Me.shtChohyoInyoKamoku0.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.shtChohyoInyoKamoku0.CustomToolTipInfo = sheetToolTipDataCollection1
        Me.shtChohyoInyoKamoku0.Data = CType(resources.GetObject("shtChohyoInyoKamoku0.Data"), GrapeCity.Win.ElTabelle.SheetData)
        Me.shtChohyoInyoKamoku0.HelpKind = Jalnorex.Ixvorio.Framework.Data.FwkConst.SheetHelpKind.ModeContext
        Me.shtChohyoInyoKamoku0.HoldBackColor = System.Drawing.Color.Empty
        Me.shtChohyoInyoKamoku0.HoldForeColor = System.Drawing.Color.Empty
        Me.shtChohyoInyoKamoku0.Location = New System.Drawing.Point(2, 2)
        Me.shtChohyoInyoKamoku0.Name = "shtChohyoInyoKamoku0"
        Me.shtChohyoInyoKamoku0.Size = New System.Drawing.Size(622, 390)
        Me.shtChohyoInyoKamoku0.TabIndex = 2
        Me.shtChohyoInyoKamoku0.ToolTipDisplayPositionLowerRate = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'mstChohyoInyoKamoku1
        '
        Me.mstChohyoInyoKamoku1.Controls.Add(Me.dgdChohyoInyoKamoku1)
        Me.mstChohyoInyoKamoku1.Location = New System.Drawing.Point(-10000, -10000)
        Me.mstChohyoInyoKamoku1.Name = "mstChohyoInyoKamoku1"
        Me.mstChohyoInyoKamoku1.Size = New System.Drawing.Size(649, 417)
        '
        'dgdChohyoInyoKamoku1
        '
        Me.dgdChohyoInyoKamoku1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.dgdChohyoInyoKamoku1.Controls.Add(Me.shtChohyoInyoKamoku1)
        Me.dgdChohyoInyoKamoku1.Location = New System.Drawing.Point(3, 8)
        Me.dgdChohyoInyoKamoku1.Name = "dgdChohyoInyoKamoku1"
        Me.dgdChohyoInyoKamoku1.ShowTabs = False
        Me.dgdChohyoInyoKamoku1.Size = New System.Drawing.Size(643, 411)
        Me.dgdChohyoInyoKamoku1.TabFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.dgdChohyoInyoKamoku1.TabIndex = 3
        '
        'shtChohyoInyoKamoku1
        '
        Me.shtChohyoInyoKamoku1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.shtChohyoInyoKamoku1.CustomToolTipInfo = sheetToolTipDataCollection2
        Me.shtChohyoInyoKamoku1.Data = CType(resources.GetObject("shtChohyoInyoKamoku1.Data"), GrapeCity.Win.ElTabelle.SheetData)
        Me.shtChohyoInyoKamoku1.HelpKind = Jalnorex.Ixvorio.Framework.Data.FwkConst.SheetHelpKind.ModeContext
        Me.shtChohyoInyoKamoku1.HoldBackColor = System.Drawing.Color.Empty
        Me.shtChohyoInyoKamoku1.HoldForeColor = System.Drawing.Color.Empty
        Me.shtChohyoInyoKamoku1.Location = New System.Drawing.Point(2, 2)
        Me.shtChohyoInyoKamoku1.Name = "shtChohyoInyoKamoku1"
        Me.shtChohyoInyoKamoku1.Size = New System.Drawing.Size(622, 390)
        Me.shtChohyoInyoKamoku1.TabIndex = 3
        Me.shtChohyoInyoKamoku1.ToolTipDisplayPositionLowerRate = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'mstChohyoInyoKamoku2
        '
        Me.mstChohyoInyoKamoku2.Controls.Add(Me.dgdChohyoInyoKamoku2)
        Me.mstChohyoInyoKamoku2.Location = New System.Drawing.Point(-10000, -10000)
        Me.mstChohyoInyoKamoku2.Name = "mstChohyoInyoKamoku2"
        Me.mstChohyoInyoKamoku2.Size = New System.Drawing.Size(649, 417)
        '
        'dgdChohyoInyoKamoku2
        '
        Me.dgdChohyoInyoKamoku2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.dgdChohyoInyoKamoku2.Controls.Add(Me.shtChohyoInyoKamoku2)
        Me.dgdChohyoInyoKamoku2.Location = New System.Drawing.Point(3, 8)
        Me.dgdChohyoInyoKamoku2.Name = "dgdChohyoInyoKamoku2"
        Me.dgdChohyoInyoKamoku2.ShowTabs = False
        Me.dgdChohyoInyoKamoku2.Size = New System.Drawing.Size(643, 411)
        Me.dgdChohyoInyoKamoku2.TabFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.dgdChohyoInyoKamoku2.TabIndex = 4
        '
        'shtChohyoInyoKamoku2
        '
        Me.shtChohyoInyoKamoku2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.shtChohyoInyoKamoku2.CustomToolTipInfo = sheetToolTipDataCollection3
        Me.shtChohyoInyoKamoku2.Data = CType(resources.GetObject("shtChohyoInyoKamoku2.Data"), GrapeCity.Win.ElTabelle.SheetData)
        Me.shtChohyoInyoKamoku2.HelpKind = Jalnorex.Ixvorio.Framework.Data.FwkConst.SheetHelpKind.ModeContext
        Me.shtChohyoInyoKamoku2.HoldBackColor = System.Drawing.Color.Empty
        Me.shtChohyoInyoKamoku2.HoldForeColor = System.Drawing.Color.Empty
        Me.shtChohyoInyoKamoku2.Location = New System.Drawing.Point(2, 2)
        Me.shtChohyoInyoKamoku2.Name = "shtChohyoInyoKamoku2"
        Me.shtChohyoInyoKamoku2.Size = New System.Drawing.Size(622, 390)
        Me.shtChohyoInyoKamoku2.TabIndex = 4
        Me.shtChohyoInyoKamoku2.ToolTipDisplayPositionLowerRate = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'mstChohyoInyoKamoku3
        '
        Me.mstChohyoInyoKamoku3.Controls.Add(Me.dgdChohyoInyoKamoku3)
        Me.mstChohyoInyoKamoku3.Location = New System.Drawing.Point(-10000, -10000)
        Me.mstChohyoInyoKamoku3.Name = "mstChohyoInyoKamoku3"
        Me.mstChohyoInyoKamoku3.Size = New System.Drawing.Size(649, 417)
        '
        'dgdChohyoInyoKamoku3
        '
        Me.dgdChohyoInyoKamoku3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.dgdChohyoInyoKamoku3.Controls.Add(Me.shtChohyoInyoKamoku3)
        Me.dgdChohyoInyoKamoku3.Location = New System.Drawing.Point(3, 8)
        Me.dgdChohyoInyoKamoku3.Name = "dgdChohyoInyoKamoku3"
        Me.dgdChohyoInyoKamoku3.ShowTabs = False
        Me.dgdChohyoInyoKamoku3.Size = New System.Drawing.Size(643, 411)
        Me.dgdChohyoInyoKamoku3.TabFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.dgdChohyoInyoKamoku3.TabIndex = 5
        '
        'shtChohyoInyoKamoku3
        '
        Me.shtChohyoInyoKamoku3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.shtChohyoInyoKamoku3.CustomToolTipInfo = sheetToolTipDataCollection4
        Me.shtChohyoInyoKamoku3.Data = CType(resources.GetObject("shtChohyoInyoKamoku3.Data"), GrapeCity.Win.ElTabelle.SheetData)
        Me.shtChohyoInyoKamoku3.HelpKind = Jalnorex.Ixvorio.Framework.Data.FwkConst.SheetHelpKind.ModeContext
        Me.shtChohyoInyoKamoku3.HoldBackColor = System.Drawing.Color.Empty
        Me.shtChohyoInyoKamoku3.HoldForeColor = System.Drawing.Color.Empty
        Me.shtChohyoInyoKamoku3.Location = New System.Drawing.Point(2, 2)
        Me.shtChohyoInyoKamoku3.Name = "shtChohyoInyoKamoku3"
        Me.shtChohyoInyoKamoku3.Size = New System.Drawing.Size(622, 390)
        Me.shtChohyoInyoKamoku3.TabIndex = 5
        Me.shtChohyoInyoKamoku3.ToolTipDisplayPositionLowerRate = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'mstChohyoInyoKamoku4
        '
        Me.mstChohyoInyoKamoku4.Controls.Add(Me.dgdChohyoInyoKamoku4)
        Me.mstChohyoInyoKamoku4.Location = New System.Drawing.Point(-10000, -10000)
        Me.mstChohyoInyoKamoku4.Name = "mstChohyoInyoKamoku4"
        Me.mstChohyoInyoKamoku4.Size = New System.Drawing.Size(649, 417)
        '
        'dgdChohyoInyoKamoku4
        '
        Me.dgdChohyoInyoKamoku4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.dgdChohyoInyoKamoku4.Controls.Add(Me.shtChohyoInyoKamoku4)
        Me.dgdChohyoInyoKamoku4.Location = New System.Drawing.Point(3, 8)
        Me.dgdChohyoInyoKamoku4.Name = "dgdChohyoInyoKamoku4"
        Me.dgdChohyoInyoKamoku4.ShowTabs = False
        Me.dgdChohyoInyoKamoku4.Size = New System.Drawing.Size(643, 411)
        Me.dgdChohyoInyoKamoku4.TabFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.dgdChohyoInyoKamoku4.TabIndex = 6
        '
        'shtChohyoInyoKamoku4
        '
        Me.shtChohyoInyoKamoku4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.shtChohyoInyoKamoku4.CustomToolTipInfo = sheetToolTipDataCollection5
        Me.shtChohyoInyoKamoku4.Data = CType(resources.GetObject("shtChohyoInyoKamoku4.Data"), GrapeCity.Win.ElTabelle.SheetData)
        Me.shtChohyoInyoKamoku4.HelpKind = Jalnorex.Ixvorio.Framework.Data.FwkConst.SheetHelpKind.ModeContext
        Me.shtChohyoInyoKamoku4.HoldBackColor = System.Drawing.Color.Empty
        Me.shtChohyoInyoKamoku4.HoldForeColor = System.Drawing.Color.Empty
        Me.shtChohyoInyoKamoku4.Location = New System.Drawing.Point(2, 2)
        Me.shtChohyoInyoKamoku4.Name = "shtChohyoInyoKamoku4"
        Me.shtChohyoInyoKamoku4.Size = New System.Drawing.Size(622, 390)
        Me.shtChohyoInyoKamoku4.TabIndex = 6
        Me.shtChohyoInyoKamoku4.ToolTipDisplayPositionLowerRate = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'mstChohyoInyoKamoku5
        '
        Me.mstChohyoInyoKamoku5.Controls.Add(Me.dgdChohyoInyoKamoku5)
        Me.mstChohyoInyoKamoku5.Location = New System.Drawing.Point(-10000, -10000)
        Me.mstChohyoInyoKamoku5.Name = "mstChohyoInyoKamoku5"
        Me.mstChohyoInyoKamoku5.Size = New System.Drawing.Size(649, 417)
        '
        'dgdChohyoInyoKamoku5
        '
        Me.dgdChohyoInyoKamoku5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.dgdChohyoInyoKamoku5.Controls.Add(Me.shtChohyoInyoKamoku5)
        Me.dgdChohyoInyoKamoku5.Location = New System.Drawing.Point(3, 8)
        Me.dgdChohyoInyoKamoku5.Name = "dgdChohyoInyoKamoku5"
        Me.dgdChohyoInyoKamoku5.ShowTabs = False
        Me.dgdChohyoInyoKamoku5.Size = New System.Drawing.Size(643, 411)
        Me.dgdChohyoInyoKamoku5.TabFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.dgdChohyoInyoKamoku5.TabIndex = 7
        '
        'shtChohyoInyoKamoku5
        '
        Me.shtChohyoInyoKamoku5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.shtChohyoInyoKamoku5.CustomToolTipInfo = sheetToolTipDataCollection6
        Me.shtChohyoInyoKamoku5.Data = CType(resources.GetObject("shtChohyoInyoKamoku5.Data"), GrapeCity.Win.ElTabelle.SheetData)
        Me.shtChohyoInyoKamoku5.HelpKind = Jalnorex.Ixvorio.Framework.Data.FwkConst.SheetHelpKind.ModeContext
        Me.shtChohyoInyoKamoku5.HoldBackColor = System.Drawing.Color.Empty
        Me.shtChohyoInyoKamoku5.HoldForeColor = System.Drawing.Color.Empty
        Me.shtChohyoInyoKamoku5.Location = New System.Drawing.Point(2, 2)
        Me.shtChohyoInyoKamoku5.Name = "shtChohyoInyoKamoku5"
        Me.shtChohyoInyoKamoku5.Size = New System.Drawing.Size(622, 390)
        Me.shtChohyoInyoKamoku5.TabIndex = 7
        Me.shtChohyoInyoKamoku5.ToolTipDisplayPositionLowerRate = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'lblTitle
        '
        appearance1.ImageVAlign = Infragistics.Win.VAlign.Middle
        Me.lblTitle.Appearance = appearance1
        Me.lblTitle.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitle.Location = New System.Drawing.Point(16, 48)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(248, 20)
        Me.lblTitle.TabIndex = 61
        '
        'uclUnuseKamoku
        '
        Me.uclUnuseKamoku.Location = New System.Drawing.Point(16, 80)
        Me.uclUnuseKamoku.Name = "uclUnuseKamoku"
        Me.uclUnuseKamoku.Size = New System.Drawing.Size(112, 20)
        Me.uclUnuseKamoku.TabIndex = 62
        Me.uclUnuseKamoku.TabStop = False
        Me.uclUnuseKamoku.Text = "使用しない科目"
        '
        'pnlUnuseKamoku
        '
        Me.pnlUnuseKamoku.Controls.Add(Me.optUnuseKamoku1)
        Me.pnlUnuseKamoku.Controls.Add(Me.optUnuseKamoku0)
        Me.pnlUnuseKamoku.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlUnuseKamoku.Location = New System.Drawing.Point(136, 80)
        Me.pnlUnuseKamoku.Name = "pnlUnuseKamoku"
        Me.pnlUnuseKamoku.Size = New System.Drawing.Size(208, 20)
        Me.pnlUnuseKamoku.TabIndex = 0
        '
        'optUnuseKamoku1
        '
        Me.optUnuseKamoku1.Location = New System.Drawing.Point(112, 0)
        Me.optUnuseKamoku1.Name = "optUnuseKamoku1"
        Me.optUnuseKamoku1.Size = New System.Drawing.Size(80, 20)
        Me.optUnuseKamoku1.TabIndex = 1
        Me.optUnuseKamoku1.Text = "表示する"
        '
        'optUnuseKamoku0
        '
        Me.optUnuseKamoku0.Checked = True
        Me.optUnuseKamoku0.Location = New System.Drawing.Point(0, 0)
        Me.optUnuseKamoku0.Name = "optUnuseKamoku0"
        Me.optUnuseKamoku0.Size = New System.Drawing.Size(96, 20)
        Me.optUnuseKamoku0.TabIndex = 0
        Me.optUnuseKamoku0.TabStop = True
        Me.optUnuseKamoku0.Text = "表示しない"
        '
        'gpbInyoKamoku
        '
        Me.gpbInyoKamoku.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbInyoKamoku.Controls.Add(Me.btnAllDelete)
        Me.gpbInyoKamoku.Controls.Add(Me.btnDelete)
        Me.gpbInyoKamoku.Controls.Add(Me.lstInyoKamoku)
        Me.gpbInyoKamoku.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        appearance2.ForeColor = System.Drawing.Color.Blue
        Me.gpbInyoKamoku.HeaderAppearance = appearance2
        Me.gpbInyoKamoku.Location = New System.Drawing.Point(832, 124)
        Me.gpbInyoKamoku.Name = "gpbInyoKamoku"
        Me.gpbInyoKamoku.Size = New System.Drawing.Size(180, 421)
        Me.gpbInyoKamoku.TabIndex = 8
        '
        'btnAllDelete
        '
        Me.btnAllDelete.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnAllDelete.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnAllDelete.ExecuteEnterClick = False
        Me.btnAllDelete.Location = New System.Drawing.Point(94, 385)
        Me.btnAllDelete.Name = "btnAllDelete"
        Me.btnAllDelete.Size = New System.Drawing.Size(80, 32)
        Me.btnAllDelete.TabIndex = 10
        Me.btnAllDelete.Text = "全削除"
        Me.btnAllDelete.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnDelete
        '
        Me.btnDelete.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnDelete.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnDelete.ExecuteEnterClick = False
        Me.btnDelete.Location = New System.Drawing.Point(6, 385)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(80, 32)
        Me.btnDelete.TabIndex = 9
        Me.btnDelete.Text = "削除"
        Me.btnDelete.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'lstInyoKamoku
        '
        Me.lstInyoKamoku.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lstInyoKamoku.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lstInyoKamoku.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.lstInyoKamoku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lstInyoKamoku.Location = New System.Drawing.Point(6, 11)
        Me.lstInyoKamoku.Name = "lstInyoKamoku"
        Me.lstInyoKamoku.Size = New System.Drawing.Size(168, 361)
        Me.lstInyoKamoku.TabIndex = 8
        '
        'mstHyoKbnName
        '
        Me.mstHyoKbnName.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.mstHyoKbnName.Controls.Add(Me.mstChohyoInyoKamoku5)
        Me.mstHyoKbnName.Controls.Add(Me.mstChohyoInyoKamoku4)
        Me.mstHyoKbnName.Controls.Add(Me.mstChohyoInyoKamoku3)
        Me.mstHyoKbnName.Controls.Add(Me.mstChohyoInyoKamoku2)
        Me.mstHyoKbnName.Controls.Add(Me.mstChohyoInyoKamoku1)
        Me.mstHyoKbnName.Controls.Add(Me.mstChohyoInyoKamoku)
        Me.mstHyoKbnName.Controls.Add(Me.mstChohyoInyoKamoku0)
        Me.mstHyoKbnName.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.mstHyoKbnName.Location = New System.Drawing.Point(180, 102)
        Me.mstHyoKbnName.Name = "mstHyoKbnName"
        Me.mstHyoKbnName.SharedControlsPage = Me.mstChohyoInyoKamoku
        Me.mstHyoKbnName.Size = New System.Drawing.Size(653, 444)
        Me.mstHyoKbnName.TabIndex = 2
        UltraTab1.TabPage = Me.mstChohyoInyoKamoku0
        UltraTab2.TabPage = Me.mstChohyoInyoKamoku1
        UltraTab3.TabPage = Me.mstChohyoInyoKamoku2
        UltraTab4.TabPage = Me.mstChohyoInyoKamoku3
        UltraTab5.TabPage = Me.mstChohyoInyoKamoku4
        UltraTab6.TabPage = Me.mstChohyoInyoKamoku5
        Me.mstHyoKbnName.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab1, UltraTab2, UltraTab3, UltraTab4, UltraTab5, UltraTab6})
        '
        'mstChohyoInyoKamoku
        '
        Me.mstChohyoInyoKamoku.Location = New System.Drawing.Point(-10000, -10000)
        Me.mstChohyoInyoKamoku.Name = "mstChohyoInyoKamoku"
        Me.mstChohyoInyoKamoku.Size = New System.Drawing.Size(649, 417)
        '
        'shtKamoku
        '
        Me.shtKamoku.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.shtKamoku.Cursor = System.Windows.Forms.Cursors.Default
        Me.shtKamoku.CustomToolTipInfo = sheetToolTipDataCollection7
        Me.shtKamoku.Data = CType(resources.GetObject("shtKamoku.Data"), GrapeCity.Win.ElTabelle.SheetData)
        Me.shtKamoku.EvenFocusBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.shtKamoku.HoldBackColor = System.Drawing.Color.Empty
        Me.shtKamoku.HoldForeColor = System.Drawing.Color.Empty
        Me.shtKamoku.Location = New System.Drawing.Point(6, 102)
        Me.shtKamoku.Name = "shtKamoku"
        Me.shtKamoku.Size = New System.Drawing.Size(173, 443)
        Me.shtKamoku.TabIndex = 1
        Me.shtKamoku.TabStop = False
        Me.shtKamoku.ToolTipDisplayPositionLowerRate = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'lblHeader
        '
        Me.lblHeader.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblHeader.BackColor = System.Drawing.SystemColors.Control
        Me.lblHeader.Location = New System.Drawing.Point(643, 136)
        Me.lblHeader.Name = "lblHeader"
        Me.lblHeader.Size = New System.Drawing.Size(104, 16)
        Me.lblHeader.TabIndex = 64
        Me.lblHeader.Text = "設定科目"
        Me.lblHeader.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'frmZaiSpChohyobetsuGenponSettei
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(1016, 696)
        Me.Controls.Add(Me.lblHeader)
        Me.Controls.Add(Me.shtKamoku)
        Me.Controls.Add(Me.mstHyoKbnName)
        Me.Controls.Add(Me.gpbInyoKamoku)
        Me.Controls.Add(Me.pnlUnuseKamoku)
        Me.Controls.Add(Me.uclUnuseKamoku)
        Me.Controls.Add(Me.lblTitle)
        Me.Name = "frmZaiSpChohyobetsuGenponSettei"
        Me.Text = "帳表別設定"
        Me.UseProgress = True
        Me.Controls.SetChildIndex(Me.lblTitle, 0)
        Me.Controls.SetChildIndex(Me.uclUnuseKamoku, 0)
        Me.Controls.SetChildIndex(Me.pnlUnuseKamoku, 0)
        Me.Controls.SetChildIndex(Me.gpbInyoKamoku, 0)
        Me.Controls.SetChildIndex(Me.mstHyoKbnName, 0)
        Me.Controls.SetChildIndex(Me.uclBaseHeader, 0)
        Me.Controls.SetChildIndex(Me.staBaseStatusBar, 0)
        Me.Controls.SetChildIndex(Me.uclBaseFunction, 0)
        Me.Controls.SetChildIndex(Me.uclBaseFixGuide, 0)
        Me.Controls.SetChildIndex(Me.btnBaseAffirmation, 0)
        Me.Controls.SetChildIndex(Me.shtKamoku, 0)
        Me.Controls.SetChildIndex(Me.lblHeader, 0)
        Me.mstChohyoInyoKamoku0.ResumeLayout(False)
        CType(Me.dgdChohyoInyoKamoku0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.shtChohyoInyoKamoku0, System.ComponentModel.ISupportInitialize).EndInit()
        Me.mstChohyoInyoKamoku1.ResumeLayout(False)
        CType(Me.dgdChohyoInyoKamoku1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.shtChohyoInyoKamoku1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.mstChohyoInyoKamoku2.ResumeLayout(False)
        CType(Me.dgdChohyoInyoKamoku2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.shtChohyoInyoKamoku2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.mstChohyoInyoKamoku3.ResumeLayout(False)
        CType(Me.dgdChohyoInyoKamoku3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.shtChohyoInyoKamoku3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.mstChohyoInyoKamoku4.ResumeLayout(False)
        CType(Me.dgdChohyoInyoKamoku4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.shtChohyoInyoKamoku4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.mstChohyoInyoKamoku5.ResumeLayout(False)
        CType(Me.dgdChohyoInyoKamoku5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.shtChohyoInyoKamoku5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlUnuseKamoku.ResumeLayout(False)
        CType(Me.gpbInyoKamoku, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbInyoKamoku.ResumeLayout(False)
        CType(Me.lstInyoKamoku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.mstHyoKbnName, System.ComponentModel.ISupportInitialize).EndInit()
        Me.mstHyoKbnName.ResumeLayout(False)
        CType(Me.shtKamoku, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
